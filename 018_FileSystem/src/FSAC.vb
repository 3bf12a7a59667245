Option Explicit On
Imports System.Text.RegularExpressions
Imports System
''' <summary>
''' Wraps the handset file-system commands. Every file command goes through CommP2K with opcode
''' 004A, and its data is PreOption followed by a four-hex-digit subcommand. The subcommands used
''' here are 0000 open/create, 0001 read, 0002 write, 0004 close, 0005 delete, 0007 count, 0008 list
''' and 000A volumes. After each call the reply code is read from Ans and the reply data from
''' HexOut; codes 6 and 8 are treated as accepted.
''' </summary>
Public Class FSAC

    '------------------------------------------------------------------------------------------------
    'GetModel
    '------------------------------------------------------------------------------------------------
    Public Function GetModel() As String
        ' Returns an empty string when no PSTUSB device enumerates or when an exception is
        ' reported, so callers cannot tell the two apart.
        Dim ExceptionError As Exception
        Dim Instruction As String

        Try
            If ClassStartUpPtr.WaitForEnumeration("PSTUSB", "", False) = 0 Then
                GetModel = ""
                Exit Function
            End If
            GetModel = ReturnModel()
        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            ' In the diagnostic text {0} is the field separator character Û and {1} is the last
            ' reply data.
            Instruction = String.Format("HexOut= {1}{0}", "Û"c, _
                ModuleGlobalVars.HexOut)
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
            GetModel = ""
        End Try

    End Function

    '----------------------------------------------------------------------------------------------------
    'FSAC Enable
    '----------------------------------------------------------------------------------------------------
    'Name:              Restart
    '
    'Inputs:            (None)
    '
    'Returns:           Integer         1=Success
    '                                   0=Failed
    '
    'Description:       Restarts the communications with the phone.
    '----------------------------------------------------------------------------------------------------
    Public Function Restart() As Integer
        Dim Instruction As String
        Dim ExceptionError As Exception

        Try

            ' Lets the form process pending messages before the blocking device call.
            System.Windows.Forms.Application.DoEvents() ' 2.1.0.1, CheckForPhone

            ' -----------------------------------------------------
            ' Send the Restart Result.
            ' -----------------------------------------------------
            CommP2K("OPCODE=0022", Ans, "", "", True)
            If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                Restart = 1
                Exit Function
            Else
                Restart = 0
            End If
        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""

            Instruction = String.Format("HexOut= {1}{0}", "Û"c, _
                ModuleGlobalVars.HexOut)
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
            Restart = 0
        End Try

    End Function

    '----------------------------------------------------------------------------------------------------
    'FSAC File System Searching Functions and Subroutines
    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------
    'Name:              FileSearch()
    '
    'Inputs:            ReturnArray()   String          Empty array of type String.
    '                   SearchVolume    String          Optional Parameter
    'Returns:           Integer         0 = Success
    '                                   -1 = Failed
    'Public Variables:  PhoneFilesArray() String        Discovered files and/or
    '                                                   directories on the FSAC system.
    '                   PhoneDelimiter  String          Filepath directory delimiter.
    '
    'Description:       Searches the file system for all files/directories on every volume.
    '----------------------------------------------------------------------------------------------------
    Public Function FileSearch(ByRef ReturnArray() As String, _
                               Optional ByVal SearchVolume As String = "") As Integer


        '----------------------------------------------------------------------------------------------------
        Dim Status As String
        Dim TotalFileCount As Integer
        Dim Filecnt As Integer
        Dim Position As Integer
        Dim LoopDirectory As Integer
        Dim VolumeList() As String
        Dim SearchTmpStr As String
        Dim ExceptionError As Exception
        Dim Instruction As String
        Dim DoLoop As Integer
        Dim ItemSize As Integer
        Dim SearchLoop As Short
        Dim VolumeCounter As Integer
        Dim HoldTheData() As String
        Dim SearchVolStr As String

        Filecnt = 0
        SearchTmpStr = ""
        DoLoop = 0

        Try
            SearchVolStr = "^(01|02|03|04|05|06|07|08|0B|0C|0E|0F|10|11|12|13|14|15|16|17|18|19|1A|1B|1C|1D|1E|1F)"
            VolumeCounter = 0
            TotalFileCount = 0
            ' Reset PhoneDelimiter.
            ' PhoneDelimiter gets set when the first file is searched and an array of volume
            ' identifiers are enumerated.
            PhoneDelimiter = ""
            ' Clears the previous search results; entries are filled from index 1, so index 0
            ' stays unused.
            PhoneSearchArray = Nothing
            PhoneFilesArray = Nothing

            ' -----------------------------------------------------
            ' a change was made to allow working with the FSAC P2K_ROM. 
            ' This needs to be ruled out.
            ' -----------------------------------------------------
            If InStr(ModuleGlobalVars.Model, "LinuxJava") = 0 Then
                ' -----------------------------------------------------
                ' Query the file system for a complete listing of volumes.
                ' -----------------------------------------------------
                FSACPtr.GetVolumes(ExtraBytes)
                ' -----------------------------------------------------
                ' Check for any options 
                ' -----------------------------------------------------
                VolumeList = Split(HexOut, "FFFE")
            Else
                ' Do not look for volumes.
                ReDim VolumeList(0)
            End If

            ' -----------------------------------------------------
            ' Set the upper bound of the array.
            ' -----------------------------------------------------
            VolumeCounter = VolumeList.GetUpperBound(0)
            ' Init the file counter.
            Filecnt = 0

            ' A VolumeCounter of 0 means a single entry: either no FFFE separator came back, or
            ' the model contains LinuxJava. In that case the count request is sent without a
            ' volume prefix.
            For SearchLoop = 0 To VolumeCounter
                If VolumeCounter = 0 Then
                    IntResponse = FSACPtr.NumOfFiles(ExtraBytes)
                Else
                    ' The first eight hex characters of each entry, which are four bytes, identify
                    ' the volume. A negative Ans after this request triggers one retry with the
                    ' longer pattern.
                    IntResponse = FSACPtr.NumOfFiles(Mid(VolumeList(SearchLoop), 1, 8) & "002FFFFE002A0000")
                    If (Ans < 0) Then
                        ' MadDog, bug #218, modify extension search
                        IntResponse = FSACPtr.NumOfFiles(Mid(VolumeList(SearchLoop), 1, 8) & "002FFFFE002A002E002A0000")
                    End If
                End If

                ' The search gives up with -1 only when Ans is neither 6 nor 8 and NumOfFiles also
                ' returned something other than 1.
                If (Ans <> TCStatusP2K.TCSuccess_NoDataP2K) And (Ans <> TCStatusP2K.TCSuccess_DataP2K) And (IntResponse <> 1) Then
                    FileSearch = -1
                    Exit Function
                End If

                ' The listing is requested again after each page is parsed. The only way out to
                ' the next volume is a reply that contains no sixteen-zero delimiter.
                Do

                    DoLoop = 1
                    Do
                        ' -----------------------------------------------------
                        ' Acquire a list of the file and directory information
                        ' -----------------------------------------------------
                        FSACPtr.GetFileList(ExtraBytes)
                        ' -----------------------------------------------------
                        ' Split the data by the delimter.
                        ' -----------------------------------------------------
                        HoldTheData = Split(HexOut, "0000000000000000")

                        ' A reply that splits into more than one piece holds entries and is
                        ' parsed. An unsplit reply moves straight on to the next volume, because
                        ' DoLoop is already 1 here.
                        If HoldTheData.GetUpperBound(0) <> 0 Then
                            Exit Do
                        Else
                            If DoLoop > 0 Then
                                Continue For
                            End If
                        End If
                        ' Update the while counter.
                        DoLoop = DoLoop + 1
                    Loop

                    ' -----------------------------------------------------
                    ' Get the number of files.
                    ' -----------------------------------------------------
                    LoopDirectory = 0

                    ' Counts the non-empty pieces; there is one more piece than there are items.
                    For Position = 0 To HoldTheData.GetUpperBound(0)
                        If Not HoldTheData(Position) = "" Then
                            LoopDirectory = LoopDirectory + 1
                        End If
                    Next

                    ' Item width in hex characters is the reply length minus the eight-character
                    ' header, shared by the items. For example, a reply of 368 characters with
                    ' four pieces gives (368 - 8) / 3 = 120 characters, which is 60 bytes. With
                    ' only one non-empty piece the divisor is zero, and the Integer conversion
                    ' throws into the Catch.
                    ItemSize = (Len(HexOut) - 8) / (LoopDirectory - 1)

                    ' extractData keeps its own reading position, so it must be reset before each
                    ' new reply.
                    Status = extractData("", 1, "", "RESET") ' reset the reading position.

                    ' Lengths passed to extractData are in bytes, so 4 skips the eight-character
                    ' header and ItemSize / 2 reads one item.
                    Status = extractData(HexOut, 4, "HEX", "NO") ' skip the header

                    Do
                        Status = extractData(HexOut, ItemSize / 2, "HEX", "NO") ' get one item

                        ' Check to see if the data exits.
                        If Len(Status) > 0 Then
                        Else
                            ' An empty extract means the page is used up; control returns to
                            ' request the next listing.
                            Exit Do
                        End If
                        Filecnt = Filecnt + 1

                        ' Both arrays grow by one per item so that index Filecnt lines up in each.
                        ReDim Preserve PhoneSearchArray(Filecnt)
                        ReDim Preserve PhoneFilesArray(Filecnt)
                        ' Splitting hex text on "00" can consume the last digit of a name byte
                        ' that ends in 0. For example, the name "A0" is 4130 followed by the null;
                        ' the split yields 413, and the odd-length check below appends the missing
                        ' 0 to restore 4130.
                        HoldTheData = Split(Status, "00")


                        'Length of filename must be in the multiples of two
                        If ((Len(HoldTheData(0)) Mod 2) = 1) Then
                            HoldTheData(0) = HoldTheData(0) & "0"
                        End If

                        PhoneSearchArray(Filecnt).FileName = Hex2Ascii(HoldTheData(0), False)

                        'Extract the status from the right and populate the array of search information.
                        Status = Right(Status, 16) ' get the status of the %date modified...etc
                        ' Only the first name containing a backslash or a slash sets
                        ' PhoneDelimiter. If no name contains either, it stays empty.
                        If PhoneDelimiter = "" Then

                            If InStr(PhoneSearchArray(Filecnt).FileName, "\") <> 0 Then
                                PhoneDelimiter = "\"
                            ElseIf InStr(PhoneSearchArray(Filecnt).FileName, "/") <> 0 Then
                                PhoneDelimiter = "/"
                            End If
                        End If
                        'Determine the files attributes.
                        SearchTmpStr = Mid(Status, 1, 4)
                        ' The last 16 hex characters of an item hold the attribute (four
                        ' characters), the owner (four characters) and the size (eight characters,
                        ' four bytes).
                        PhoneSearchArray(Filecnt).FileAttribute = FileAttributes(SearchTmpStr)

                        'Determine the Owner ID that has rights to the file/directory.
                        SearchTmpStr = Mid(Status, 5, 4)
                        PhoneSearchArray(Filecnt).FileOwnerID = FileOwnerIDs(SearchTmpStr)
                        ' Determine the file size.
                        SearchTmpStr = Mid(Status, 9, 8)
                        PhoneSearchArray(Filecnt).FileSize = Hex2Dec(SearchTmpStr)
                        ' Each entry is a pipe-separated list of KEY=value pairs, for example
                        ' FILENAME=x|ATTRIBUTES=y|OWNER=z|SIZE=n.
                        PhoneFilesArray(Filecnt) = String.Format("FILENAME={0}|ATTRIBUTES={1}|OWNER=" & _
                                                       "{2}|SIZE={3}", _
                                                       PhoneSearchArray(Filecnt).FileName, _
                                                       PhoneSearchArray(Filecnt).FileAttribute, _
                                                       PhoneSearchArray(Filecnt).FileOwnerID, _
                                                       PhoneSearchArray(Filecnt).FileSize)
                    Loop
                Loop
            Next

            ' -----------------------------------------------------
            ' Copy the FilesList() array.
            ' -----------------------------------------------------
            ReturnArray = PhoneFilesArray

        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            ' The FileSize shown is from the entry being built when the exception occurred; when
            ' the array is Nothing an empty string is used instead. After an exception FileSearch
            ' returns -1.
            Instruction = String.Format("HexOut= {1}{0}TotalFileCount= {2}{0}PhoneSearchArray" & _
                "(TotalFileCount).FileSize= {3}", "Û"c, _
                ModuleGlobalVars.HexOut, Filecnt, _
                If(PhoneSearchArray Is Nothing, "", PhoneSearchArray(Filecnt).FileSize))
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
            FileSearch = -1
        End Try

    End Function

    '----------------------------------------------------------------------------------------------------
    'FSAC File Access Functions
    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------
    'Name:              FileOpen()
    '
    'Inputs:            Filename        String          Filename of file to open.
    '
    'Returns:           Integer         1 = Success
    '                                   0 = Failed
    '
    'Description:       Opens the designated file.
    '----------------------------------------------------------------------------------------------------
    Public Function FileOpen(ByVal Filename As String) As Integer
        Dim ExceptionError As Exception
        Dim Instruction As String
        Dim HexFile As String

        Try
            HexFile = ""

            ' A name containing ":" is sent unchanged; any other name is prefixed with the
            ' PhoneDelimiter found by the last FileSearch.
            If InStr(Filename, ":") <> 0 Then
                HexFile = Ascii2Hex(Filename)
            Else
                HexFile = Ascii2Hex(ModuleGlobalVars.PhoneDelimiter & Filename)
            End If

            ' Any file still open is closed first, and the result of that close is ignored.
            FSACPtr.FileClose()

            System.Windows.Forms.Application.DoEvents()
            ' The FFFFFFFF mode field is used when opening an existing file; FileCreate sends a
            ' user-chosen mode in this position instead.
            CommP2K("OPCODE=004A", Ans, ModuleGlobalVars.PreOption & _
                                        "0000FFFFFFFF" & HexFile, HexOut, True)
            If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                ' Check for file already exists.
                If HexOut = "09" Or HexOut = "0B" Then
                    FileOpen = 0
                    Exit Function
                Else
                    FileOpen = 1
                    Exit Function
                End If
            Else
                FileOpen = 0
                Exit Function
            End If
        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
        End Try

    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              FileRead()
    '
    'Inputs:            None
    '
    'Returns:           String          Data of file buffer is returned.
    '                   Integer         0 = Failed
    '
    'Description:       Reads the an already open file.
    '----------------------------------------------------------------------------------------------------
    Public Function FileRead() As String
        Dim ExceptionError As Exception
        Dim Instruction As String

        Try
            FileRead = ""

            System.Windows.Forms.Application.DoEvents()
            ' The file is read in repeated 0001 requests until a reply of exactly "08" marks the
            ' last segment. Each reply's data is appended in order.
            Do
                CommP2K("OPCODE=004A", Ans, ModuleGlobalVars.PreOption & "000100000400", HexOut, True)

                If Ans <> TCStatusP2K.TCSuccess_NoDataP2K And Ans <> TCStatusP2K.TCSuccess_DataP2K And Ans <> TCStatusP2K.TCSuccess_FailBitSet Then
                    FileRead = CStr(0)
                    Exit Function
                End If

                ' -----------------------------------------------------
                ' Check the return status for the last segment.
                ' -----------------------------------------------------
                If HexOut = "08" Then
                    Exit Do
                Else
                    ' File does not exsist. Send status.
                    If HexOut = "" Then
                        ' Failure returns the text "0" rather than an empty string; an exception
                        ' returns "".
                        FileRead = CStr(0)
                        Exit Function
                    Else
                        FileRead = FileRead & HexOut
                    End If
                End If
            Loop

        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
            FileRead = ""
        End Try
    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              FileWrite()
    '
    'Inputs:            WriteData   String  Data to be written to the phone file system
    '                                       must be formatted at pass via hex bytes.
    '
    'Returns:           Integer     1       Success
    '                               0       Failed
    '
    'Description:       Writes the data to the currently open file. If the data
    '                   to be writtent cannot be fitted into a single command then multiple
    '                   commands are sent.
    '----------------------------------------------------------------------------------------------------
    Public Function FileWrite(Optional ByVal WriteData As String = "") As Integer

        Dim ExceptionError As Exception
        Dim Instruction As String
        Dim ByteLines As String
        Dim ByteCnt As String
        Dim Position As Integer

        Try
            ' With no data given, the content kept in ReadData by the last FileCopy is written
            ' back.
            If WriteData = "" Then WriteData = ReadData

            System.Windows.Forms.Application.DoEvents()

            ' The data is sent in slices of 2000 hex characters, which is 1000 bytes. For example,
            ' 4500 characters go out as slices of 2000, 2000 and 500 characters with counts 03E8,
            ' 03E8 and 00FA.
            For Position = 1 To WriteData.Length() Step 2000
                ByteLines = Mid(WriteData, Position, 2000)
                ByteCnt = Dec2Hex((Len(ByteLines) / 2), 4)

                CommP2K("OPCODE=004A", Ans, ModuleGlobalVars.PreOption & _
                       "0002" & ByteCnt & ByteLines, HexOut, True)
                If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K Then
                    ' File write successful.
                    Continue For
                Else
                    FileWrite = 0
                    Exit Function
                End If
            Next
            ' Empty input with empty ReadData sends nothing and still returns 1. An exception
            ' returns 0.
            FileWrite = 1


        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""

            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)

        End Try


    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              FileClose()
    '
    'Inputs:            (None)
    '       
    '
    'Returns:           Integer     1 = Success
    '                               0 = Failed
    '
    'Description:       Closes the currently open file on the FSAC file system.
    '----------------------------------------------------------------------------------------------------
    Public Function FileClose() As Integer

        Dim ExceptionError As Exception
        Dim Instruction As String

        Try
            System.Windows.Forms.Application.DoEvents()
            CommP2K("OPCODE=004A", Ans, ModuleGlobalVars.PreOption & "0004", HexOut, True)
            If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                FileClose = 1
                Exit Function
            Else
                ' File close failed
                FileClose = 0
            End If


        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
        End Try
    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              FileCreate()
    '
    'Inputs:            Filename        String          Name of file to be created.
    '       
    '
    'Returns:           Integer     1 = Success
    '                               0 = Failed
    '
    'Description:       Creates a file on the FSAC file system.
    '----------------------------------------------------------------------------------------------------
    Public Function FileCreate(ByVal Filename As String) As Integer

        Dim ExceptionError As Exception
        Dim Instruction As String
        Dim Mode As String
        Dim HexFile As String

        Try
            Mode = "00000000" ' Default value.

            ' The name rules are the same as in FileOpen: a name with ":" is sent unchanged,
            ' otherwise PhoneDelimiter is prefixed.
            If InStr(Filename, ":") <> 0 Then
                HexFile = Ascii2Hex(Filename)
            Else
                HexFile = Ascii2Hex(ModuleGlobalVars.PhoneDelimiter & Filename)
            End If

            TargetProcess = "FSAC"

            FormFilePropertiesPtr.Text = Filename & " Properties"
            ' The properties dialog is modal, and nothing is sent to the phone unless it closes
            ' with OK.
            FormFilePropertiesPtr.ShowDialog()

            If (FormFilePropertiesPtr.FormResponse = MsgBoxResult.Ok) Then

                ' The mode chosen in the dialog is sent as four bytes (eight hex digits) in the
                ' field where FileOpen sends FFFFFFFF.
                Mode = Dec2Hex(FormFilePropertiesPtr.Mode, 4)

                System.Windows.Forms.Application.DoEvents()
                ' Open file request
                CommP2K("OPCODE=004A", Ans, ModuleGlobalVars.PreOption & "0000" & Mode & HexFile, HexOut, True)
                If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                    FileCreate = 1
                    Exit Function
                Else
                    ' File open failed
                    FileCreate = 0
                    Exit Function
                End If
            Else
                ' FileCreate cancel
                FileCreate = 0
                Exit Function
            End If

        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
        End Try
    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              FileDelete()
    '
    'Inputs:            Filename        String          Name of file to be deleted.
    '       
    '
    'Returns:           Integer     1 = Success
    '                               0 = Failed
    '
    'Description:       Deletes a file on the P2K file system.
    '----------------------------------------------------------------------------------------------------
    Public Function FileDelete(ByVal Filename As String) As Integer

        Dim ExceptionError As Exception
        Dim Instruction As String
        Dim HexFile As String
        Dim Status As String

        Try
            HexFile = ""
            Status = ""

            If InStr(Filename, ":") <> 0 Then
                HexFile = Ascii2Hex(Filename)
            Else
                HexFile = Ascii2Hex(ModuleGlobalVars.PhoneDelimiter & Filename)
            End If


            System.Windows.Forms.Application.DoEvents()

            ' On failure the message goes to PrintStatus; unlike FileCopy and FilePaste, no
            ' message box is shown.
            CommP2K("OPCODE=004A", Ans, ModuleGlobalVars.PreOption & "0005" & HexFile, HexOut, True)
            If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                FileDelete = 1
                Exit Function
            Else
                ' File delete failed
                Status = "FSAC Delete File command failed."
                Call PrintStatus(Status, 3)
                FileDelete = 0
                Exit Function
            End If

        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
        End Try
    End Function

    '---------------------------------------------------------------------------------------------
    'Name:              FileCopy()
    '
    'Inputs:            FileName        String      File to be copied.
    '
    'Returns:           String                      Contents of file.
    '
    'Description:       Returns the contents of a file.
    '---------------------------------------------------------------------------------------------
    Public Function FileCopy(ByVal Filename As String) As String
        Dim ReadStatus As Boolean
        Dim ErrorStr As String

        Dim ExceptionError As Exception

        ErrorStr = ""
        ReadStatus = False

        Try
            FileCopy = ""
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' If FSAC enable is selected then send the FSAC commands.
            If FSACPtr.FileOpen(Filename) Then
                ' FileOpen returns an Integer, and any nonzero value counts as success here. The
                ' content is kept in ReadData so that a later FileWrite without data can write it
                ' back.
                ReadData = FSACPtr.FileRead()

                ' The close is still attempted after a failed read, so the file is not left open.
                ' A close failure returns at once with the errors collected so far.
                If ReadData = "" Or ReadData = CStr(0) Then
                    ReadData = ""
                    ErrorStr = "FSAC read command failed." & vbCrLf
                End If

                ' Close the command.
                If FSACPtr.FileClose() = 0 Then
                    ErrorStr = ErrorStr & "FSAC command to Close File failed."
                    Call PrintStatus(ErrorStr, 3)
                    FileCopy = ""
                    Exit Function
                End If
            Else
                ErrorStr = "FSAC Open File command failed."
                Call PrintStatus(ErrorStr, 3)
                FileCopy = ""
                Exit Function
            End If


            ' A successful close with an earlier read error still returns an empty string.
            If ErrorStr = "" Then
                ReadStatus = 1
                FileCopy = ReadData
                Exit Function
            Else
                ReadStatus = 0
                FileCopy = ""
                Exit Function
            End If


        Catch Excep As Exception
            ExceptionError = Excep
            ErrorStr = String.Format("FsacName= {1}{0}ReadStatus= {2}", "Û"c, _
                                     Filename, ReadStatus)
            Call ErrorHandler(ExceptionError, ErrorStr, Nothing, Nothing)
            FileCopy = ""
        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            ' Finally runs after every Exit Function above, so every collected error is also shown
            ' in a message box. After an exception the box shows the diagnostic text instead.
            If Not (ErrorStr = "") Then IntResponse = MsgBox(ErrorStr, MsgBoxStyle.Critical, "Error")

        End Try

    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              FilePaste()
    '
    'Inputs:            FileName        String          File to be updated.
    '                   WriteData       String          New contents of file.
    '
    'Returns:           Integer         1               Success
    '                                   0               Failed
    '
    'Description:       Overwrites the file with the given information.
    '----------------------------------------------------------------------------------------------------
    Public Function FilePaste(ByVal FileName As String, ByVal WriteData As String) As Integer
        Dim ErrorStr As String
        Dim ExceptionError As Exception

        ' Init variables.
        ErrorStr = ""

        Try
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' Logic check.
            If SuspendPhone() <> 1 Then
                ' If the phone cannot be suspended, the function returns 0 with no message.
                Exit Function
            End If

            ' A cancelled properties dialog also returns 0 here, so it is reported as an open
            ' failure.
            If FSACPtr.FileCreate(FileName) Then
                ' The close is attempted even after a failed write, so the file is not left open.
                If FSACPtr.FileWrite(WriteData) = 0 Then
                    ErrorStr = "FSAC write command failed." & vbCrLf
                End If

                ' Close the command.
                If FSACPtr.FileClose() = 0 Then
                    ErrorStr = ErrorStr & "FSAC command to Close File failed."
                    Call PrintStatus(ErrorStr, 3)
                    FilePaste = 0
                    Exit Function
                End If
            Else
                ErrorStr = "FSAC Open File command failed."
                Call PrintStatus(ErrorStr, 3)
                FilePaste = 0
                Exit Function
            End If
            If ErrorStr = "" Then
                FilePaste = 1
                Exit Function
            Else
                FilePaste = 0
                Exit Function
            End If

        Catch Excep As Exception
            ExceptionError = Excep
            Call ErrorHandler(ExceptionError, ErrorStr, Nothing, Nothing)
        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            If Not (ErrorStr = "") Then IntResponse = MsgBox(ErrorStr, MsgBoxStyle.Critical, "Error")

        End Try

    End Function

    '----------------------------------------------------------------------------------------------------
    'FSAC File System Information Functions
    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------
    'Name:              GetFileList()
    '
    'Inputs:            Bytes                   String          Optional command bytes.
    '
    'Returns:           Integer                 Not used.
    'Public Variables:  HexOut                  String          File listing returned by the phone.
    '
    'Description:       Lists the files and directories within the current working
    '                   directory.
    '
    '----------------------------------------------------------------------------------------------------
    Public Function GetFileList(Optional ByVal Bytes As String = "") As Integer
        Dim ExceptionError As Exception
        Dim Instruction As String

        Try
            HexOut = ""
            ' Any subcommand bytes are appended after the 0008 list request. The reply is left in
            ' HexOut for the caller to split.
            HexIn = String.Format("{0}0008{1}", PreOption, Bytes)
            ' File listing request
            CommP2K("OPCODE=004A", Ans, HexIn, HexOut, True)
        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
        End Try
    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              GetVolumes()
    '
    'Inputs:            Bytes                   String          Optional command bytes.
    '
    'Returns:           Integer                 Not used.
    'Public Variables:  HexOut                  String          Volume listing returned by the phone.
    '
    'Description:       Lists the volumes of the file system.
    '
    '----------------------------------------------------------------------------------------------------
    Public Function GetVolumes(Optional ByVal Bytes As String = "") As Integer
        Dim ExceptionError As Exception
        Dim Instruction As String
        Try
            HexOut = ""
            HexIn = String.Format("{0}000A{1}", PreOption, Bytes)
            ' Get Volumes 
            CommP2K("OPCODE=004A", Ans, HexIn, HexOut, True)
            If Regex.Match(HexOut, "FFFE").Success Then
                ' Whenever FFFE occurs anywhere in the reply, the last four hex characters (two
                ' bytes) are removed, even if the reply does not end with FFFE.
                HexOut = Mid(HexOut, 1, Len(HexOut) - 4)
            End If
        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
        End Try

    End Function

    '----------------------------------------------------------------------------------------------------
    'Name:              NumOfFiles()
    '
    'Inputs:            Bytes                   String          Optional command bytes.
    '
    'Returns:           Integer                 1 = Success
    '                                           0 = Failed
    'Public Variables:  (None)
    '
    'Description:       Returns the number of directories and files inside the current working
    '                   directory.
    '
    '----------------------------------------------------------------------------------------------------
    Public Function NumOfFiles(Optional ByVal Bytes As String = "") As Integer
        Dim ExceptionError As Exception
        Dim Instruction As String

        Try
            HexOut = ""
            HexIn = String.Format("{0}0007{1}", PreOption, Bytes)
            ' Check Number of Files request
            CommP2K("OPCODE=004A", Ans, HexIn, HexOut, True)
            ' Returns 1 only for an accepted reply that carries data. An accepted but empty reply
            ' takes the next branch and prints a status message.
            If (Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K) And (HexOut <> "") Then
                Return 1
            ElseIf (HexOut = "") Then
                ' Both status lines are printed before 0 is returned; an exception also returns 0.
                Call PrintStatus("NEW", 3)
                Call PrintStatus("Search File Request(FSACSREQ)fails to return data for 'Number" & _
                    " of Files'", 3)
                NumOfFiles = 0
                Exit Function
            Else
                Return 0
            End If
        Catch Excep As Exception
            ExceptionError = Excep
            Instruction = ""
            Call ErrorHandler(ExceptionError, Instruction, Nothing, Nothing)
        End Try
    End Function

End Class
