Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Provides shared helpers that load helper components at run time, route caught exceptions to a
''' loaded error-handler object, parse delimited key=value strings, shorten the product version and
''' unpack .gz or .zip files. InitializeObjects must run first, because ErrorHandler depends on the
''' EmailNotifierPtr and ErrorHandlerPtr globals that InitializeObjects fills through LoadDll. Most
''' failures inside these helpers are caught locally. They either become a return value such as
''' "ERROR", an empty string or Nothing, or are passed on to ErrorHandler. UncompressFile filters
''' zip entries through IsInsideFolder and drains the gzip stream with ReadAllBytesFromStream.
''' </summary>
Module ModuleGeneral

    ' Error handler function and support function(s)
    ' ---------------------------------------------------------------------

    Function ErrorHandler(ByVal ex As System.Exception, ByVal DataIn As Object, _
                            Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer

        Try
            Dim RetVal As Integer
            Dim AppVeriosn As String

            ' Without a loaded handler object the user gets a message box and 0 is returned; this
            ' is the state before InitializeObjects has run, or after ErrorHandler.dll failed to
            ' load.
            If ErrorHandlerPtr Is Nothing Then
                MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in ModuleGeneral.ErrorHandler function" & vbNewLine, MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
                Return 0
            End If

            AppVeriosn = Application.ProductVersion()
            ' Initialize is called again on every error with a fixed pipe-delimited settings
            ' string; MFlashVersion is Nothing until assigned elsewhere, and + then adds no text
            ' for it.
            RetVal = ErrorHandlerPtr.Initialize("AppName=MFlash|AppVersion=" + MFlashVersion + "|RecipientList=user01,user02|SuppressNotification=YES|FilePath=c:\anthem\logs", "")

            ' The notifier is attached at most once: the global flag is set only when the
            ' late-bound call returns a nonzero value, so a failed attempt is retried on the next
            ' error.
            If (ErrorHandlerEmailSetup = False) And (Not EmailNotifierPtr Is Nothing) Then
                RetVal = ErrorHandlerPtr.SetEmailNotificationState(EmailNotifierPtr, "EmailState=ON", "")
                If RetVal Then ErrorHandlerEmailSetup = True
            End If

            ' The handler object's own result is passed back unchanged; all calls on it are
            ' late-bound on Object, so a missing member fails only at run time and lands in the
            ' Catch below.
            Return ErrorHandlerPtr.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)

        Catch ex2 As Exception
            ' After the message box the function falls through and returns the Integer default 0.
            Dim ErrMsg As String = ex2.Message
            If Not ex2.InnerException Is Nothing Then ErrMsg = ex2.InnerException.Message
            MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & ErrMsg, MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
        End Try
    End Function

    Sub InitializeObjects()

        Try
            ' LoadDll reports a failed load by returning Nothing rather than throwing, so the
            ' notifier being Nothing does not stop the error handler from loading.
            EmailNotifierPtr = LoadDll(MFlashAppPath, "EmailNotifier.dll", "ClassSendEmail")
            ErrorHandlerPtr = LoadDll(MFlashAppPath, "ErrorHandler.dll", "ClassErrorHandler")
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub

    Function GetTokenValue(ByVal cString As String, ByVal field As String, _
                    Optional ByVal Delimiter As String = "|") As String

        ' PARAMETERS:
        '           ByVal cString = string being parsed
        '           ByVal field = field to extract
        '           Optional Parameter ByVal delimiter = individual token delimiter [Default= "|" (pipe)]
        ' Notes:    cString should be passed as follows:
        '               tok1=value1<DELIMITER>tok2=value2<DELIMITER>tok3=value3<DELIMITER> ... tokn=valuen<DELIMITER>
        ' Returns:  Function returns value1, value2, value3 or valuen depending on field
        Dim varPair() As String
        Dim strtmp() As String
        Dim i As Integer

        Try

            ' A leading delimiter is dropped so the first token is not empty. Example: "|A=1|B=2"
            ' with field "b" splits into "A=1" and "B=2"; keys are compared trimmed and
            ' case-insensitively, so "B=2" matches and "2" is returned.
            If Left(cString, 1) = Delimiter Then cString = Mid(cString, 2)
            varPair = Split(cString, Delimiter)
            For i = 0 To UBound(varPair)
                ' Only the first '=' separates key from value, since Split puts later parts into
                ' further elements; for "K=a=b" the value returned is "a".
                strtmp = Split(varPair(i), "=")
                If Trim(UCase(strtmp(0))) = Trim(UCase(field)) Then
                    ' When a key repeats, the first match wins. If the matching token has no '=',
                    ' strtmp(1) raises an exception that the empty Catch absorbs, and the function
                    ' returns Nothing rather than an empty string.
                    GetTokenValue = Trim(strtmp(1))
                    Exit Function
                End If
            Next i
            GetTokenValue = ""

        Catch Ex As Exception
        End Try
        Return GetTokenValue

    End Function

    Function LoadDll(ByVal PathName As String, ByVal DllName As String, ByVal DllClass As String) As Object

        Dim RetObject As Object
        Dim ObjectSplit() As String
        Dim myAssembly As System.Reflection.Assembly
        Dim path, objectName As String

        ' VBNetDll describes only the latest call: it stays True after a reflection load and also
        ' when both attempts fail, and becomes False only when the COM fallback succeeds.
        VBNetDll = True
        ObjectSplit = Split(DllName, ".")
        path = PathName & "\" & DllName
        ' The type name is built from the DLL's base name, so "ErrorHandler.dll" with
        ' "ClassErrorHandler" gives "ErrorHandler.ClassErrorHandler"; the COM fallback below uses
        ' the same string as its ProgID.
        objectName = ObjectSplit(0) + "." + DllClass
        RetObject = Nothing

        Try
            myAssembly = System.Reflection.Assembly.LoadFrom(path)
            Dim theType As Type = myAssembly.GetType(objectName)
            ' If the assembly lacks that type, GetType returns Nothing and CreateInstance throws,
            ' which also leads to the COM fallback.
            RetObject = System.Activator.CreateInstance(theType)
        Catch ex As Exception

            Try
                Select Case NewInstance
                    Case False : RetObject = GetObject("", ObjectSplit(0) + "." + DllClass)
                    Case True : RetObject = CreateObject(ObjectSplit(0) + "." + DllClass)
                End Select
                VBNetDll = False

            Catch Exx As Exception
                RetObject = Nothing
            End Try
        End Try

        Return RetObject

    End Function

    Function StripVersion(ByRef Vers As String) As String

        Dim PeriodLoc1, PeriodLoc2, PeriodLoc3 As Integer
        Dim VersString As String

        Try
            VersString = Application.ProductVersion

            PeriodLoc1 = InStr(1, VersString, ".")
            PeriodLoc2 = InStr(PeriodLoc1 + 1, VersString, ".")
            PeriodLoc3 = InStr(PeriodLoc2 + 1, VersString, ".")
            Vers = Mid(VersString, 1, Len(VersString) - Len(Mid(VersString, PeriodLoc3)))
            StripVersion = Vers
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
        Return StripVersion

    End Function

    Function UncompressFile(ByRef Filename As String) As String

        UncompressFile = "ERROR"

        If Filename.EndsWith(".gz") = True Then
            Dim inFile As System.IO.FileStream = Nothing
            Dim outFile As System.IO.FileStream = Nothing
            Dim decompressor As GZipStream = Nothing
            Try
                inFile = New System.IO.FileStream(Filename, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
                ' The output name is the input's full path without its last three characters,
                ' ".gz", so "C:\d\a.bin.gz" becomes "C:\d\a.bin", which is created or overwritten.
                outFile = New System.IO.FileStream(Mid(inFile.Name, 1, Len(inFile.Name) - 3), System.IO.FileMode.Create)

                Dim rawLength(3) As Byte
                Dim length As Integer = 0
                Dim read As Integer = 0

                ' A gzip file ends with the uncompressed size modulo 2^32 as four little-endian
                ' bytes, which BitConverter reads as an Int32 on a little-endian machine; the
                ' stream is rewound before decompression.
                inFile.Position = inFile.Length - 4
                inFile.Read(rawLength, 0, 4)
                inFile.Position = 0

                length = BitConverter.ToInt32(rawLength, 0)

                decompressor = New GZipStream(inFile, CompressionMode.Decompress)

                ' The array has length + 101 elements because ReadAllBytesFromStream always asks
                ' for 100 bytes at the current offset. For a size of 250 the buffer holds 351
                ' bytes, and reads land at offsets 0, 100 and 200. The final call at offset 250
                ' still has room for 100 and returns 0.
                Dim buffer(length + 100) As Byte
                Dim numRead As Integer = ReadAllBytesFromStream(decompressor, buffer)

                outFile.Write(buffer, 0, numRead)

                inFile.Close()
                decompressor.Close()
                outFile.Close()

                ' On success the decompressed file's path is returned; on any failure the result
                ' is "ERROR", and the Finally closes whichever streams were opened.
                UncompressFile = outFile.Name()

            Catch ex As Exception
                UncompressFile = "ERROR"
            Finally
                If Not decompressor Is Nothing Then decompressor.Close()
                If Not inFile Is Nothing Then inFile.Close()
                If Not outFile Is Nothing Then outFile.Close()
            End Try

        ElseIf Filename.EndsWith(".zip") = True Then
            Dim fis As java.io.FileInputStream = Nothing
            Dim zis As java.util.zip.ZipInputStream = Nothing
            Dim fos As java.io.FileOutputStream = Nothing
            Try

                fis = New java.io.FileInputStream(Filename)
                zis = New java.util.zip.ZipInputStream(fis)
                Dim buffer(1024) As SByte
                Dim entry As java.util.zip.ZipEntry
                Dim path As String

                ' Keeps the archive's folder including the trailing backslash: for "C:\d\a.zip"
                ' LastIndexOf gives 4 and Mid takes 5 characters, "C:\d\". Without a backslash the
                ' prefix is empty, and entries are written relative to the current directory.
                path = Mid(Filename, 1, Filename.LastIndexOf("\") + 1)

                While True

                    entry = zis.getNextEntry
                    If entry Is Nothing Then
                        Exit While
                    End If

                    'Skip directory entries
                    If entry.isDirectory Then
                        Continue While
                    End If

                    'Skip entries that would land outside the archive's folder
                    If Not IsInsideFolder(path, entry.getName) Then
                        Continue While
                    End If

                    'Write file
                    fos = New java.io.FileOutputStream(path & entry.getName)
                    ' Each extracted entry overwrites the return value, so the result is the last
                    ' written file's path, or "ERROR" if no file entry passed the checks.
                    UncompressFile = (path & entry.getName)

                    Dim numRead As Integer

                    Do
                        ' read returns -1 at the end of the current entry, not of the whole
                        ' archive, which ends the copy loop for that entry.
                        numRead = zis.read(buffer)
                        If (numRead >= 0) Then
                            fos.write(buffer, 0, numRead)
                        Else
                            Exit Do
                        End If
                    Loop

                    'Done with this entry
                    fos.close()
                End While


                'Close the stream
                zis.close()
                fis.close()

            Catch ex As Exception
                UncompressFile = "ERROR"
            Finally
                If Not fos Is Nothing Then fos.close()
                If Not zis Is Nothing Then zis.close()
                If Not fis Is Nothing Then fis.close()
            End Try

        Else
            UncompressFile = "ERROR"
        End If

    End Function

    Private Function IsInsideFolder(ByVal baseFolder As String, ByVal fileName As String) As Boolean
        ' An empty base folder stands for the current directory, and GetFullPath resolves any ".."
        ' segments in both paths before they are compared.
        Dim baseFull As String = System.IO.Path.GetFullPath(If(baseFolder.Length = 0, ".", baseFolder))
        ' The trailing separator keeps a sibling folder with a longer name from passing the prefix
        ' test: base "C:\d\" rejects "C:\dx\f".
        If Not baseFull.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
            baseFull &= System.IO.Path.DirectorySeparatorChar
        End If
        ' An entry named "..\f" under "C:\d\" resolves to "C:\f", which does not start with the
        ' base, so the result is False; case is ignored.
        Dim fullName As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(baseFull, fileName))
        Return fullName.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Reads chunks of at most 100 bytes until Read returns 0, then returns the total. The caller
    ''' must size the buffer so that offset + 100 never exceeds its length, or Read throws.
    ''' </summary>
    Function ReadAllBytesFromStream(ByVal stream As Stream, ByVal buffer() As Byte) As Integer
        Dim offset As Integer = 0
        Dim totalCount As Integer = 0
        While True
            Dim bytesRead = stream.Read(buffer, offset, 100)
            If bytesRead = 0 Then
                Exit While
            End If
            offset += bytesRead
            totalCount += bytesRead
        End While
        Return totalCount
    End Function

End Module
