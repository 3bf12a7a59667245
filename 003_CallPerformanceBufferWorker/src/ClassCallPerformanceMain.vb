Imports System.IO
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.FileIO
Imports System.text
Imports System.Runtime.InteropServices

Public Class ClassCallPerformanceMain

    ''' <summary>
    ''' Downloads the call-drop log from the radio over the device link, saves it as hex text, then
    ''' converts it through Convert. CtrlStringIn carries "|" separated KEY=value tokens. The result
    ''' is "ANSWER=FAIL|ERROR=..." or whatever Convert returns.
    ''' </summary>
    Public Function Download_Convert(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String

        Dim ExitClean As Boolean = False

        Try

            Dim HexFilename As String = ""
            Dim UnitData As String = ""
            ' Default read acknowledge for P2K. LJ and AND overwrite it with 6 below.
            Dim ReadAck As Integer = 8
            Dim ReturnString As String = ""
            Dim Filename As String = ""
            Dim UnitType As String = ""
            Dim PostOption As String = ""
            Dim contents As String = ""
            Dim FileLength As String = ""

            ' These are shared fields that Convert also sets. A later call without CommPtr keeps
            ' the CommP2KPtr left by an earlier call.
            If CommPtr IsNot Nothing Then
                CommP2KPtr = CommPtr
                RunAs = "RADIOCOMM"
            Else
                RunAs = "ANTHEM"
            End If
            StatusBoxPtr = StatusPtr

            'get and validate user parameters
            Filename = GetTokenValue(CtrlStringIn, "SOURCE", "|", "", "=")
            UnitType = UCase(GetTokenValue(CtrlStringIn, "METHOD", "|", "", "="))
            ' DESTINATION is the local save path, or "PROMPT" to ask the user.
            FileLength = GetTokenValue(CtrlStringIn, "DESTINATION", "|", "", "=")

            'let the radio know we are going to be reading the fs
            CommP2K("OPCODE=0036", AnsP2K, "00", HexOut, True)
            ' Only P2K, LJ and AND set PreOption, contents, PostOption and the read acknowledge.
            ' Any other METHOD leaves them as they were and contents empty.
            Select Case AnsP2K
                Case 6
                    Select Case UnitType
                        Case "P2K"
                            ' PreOption leads every later open, read and close request, so all
                            ' three use the same prefix.
                            PreOption = "0000"
                            contents = "000000000000"
                            PostOption = ""
                        Case "LJ"
                            PreOption = "0001"
                            contents = "000000000000"
                            ReadAck = 6
                            PostOption = ""
                        Case "AND"
                            PreOption = "0001"
                            contents = "000007070707"
                            PostOption = "00"
                            ReadAck = 6
                    End Select
                Case Else
                    ReturnString = "SUSPEND command failed."
                    GoTo ExitWithError
            End Select

            'get the ascii to hex conversion of the file name
            HexFilename = Ascii2Hex(Filename)

            'let the user know that we are working
            Cursor.Current = Cursors.WaitCursor
            Application.DoEvents()

            'open the file
            HexIn = String.Format("{0}{1}{2}{3}", PreOption, contents, HexFilename, PostOption)
            CommP2K("OPCODE=004A", AnsP2K, HexIn, HexOut, True)
            ' Open counts as successful on answer 6, or on answer 8 with a "00" payload. ExitClean
            ' makes the Finally block send a close even if a later step fails.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
                ExitClean = True
            Else
                ReturnString = "FSAC Open File command failed."
                GoTo ExitWithError
            End If

            UnitData = ""

            Do
                'read one record
                HexIn = String.Format("{0}000100000400", PreOption)
                CommP2K("OPCODE=004A", AnsP2K, HexIn, HexOut, True)
                If AnsP2K <> ReadAck Then
                    ReturnString = "FSAC read command failed."
                    GoTo ExitWithError
                End If

                ' A "08" payload marks end of file and is not appended to the data.
                If HexOut = "08" Then
                    'last record
                    Exit Do
                End If

                'if hexout = "" then the last record was already read or no file exists.
                If HexOut = "" Then
                    ReturnString = "FSAC read command is no longer returning data and is also not sending the EOF notice."
                    GoTo ExitWithError
                End If

                'let the user know that we are working
                Cursor.Current = Cursors.WaitCursor

                UnitData &= HexOut

            Loop

            'close the file
            HexIn = String.Format("{0}0004", PreOption)
            CommP2K("OPCODE=004A", AnsP2K, HexIn, HexOut, True)
            ' Uses the same success rule as the open. Once closed, Finally needs no second close.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
                ExitClean = False
            Else
                ReturnString = "FSAC command to Close File failed."
                GoTo ExitWithError
            End If


            ' When nothing was read, no jump is needed: execution falls through to ExitWithError
            ' just below with this message.
            If UnitData = "" Then
                ReturnString = "The call drop log file is either empty or is not supported by this radio."
            Else

                'let the user know that we are done
                Cursor.Current = Cursors.Default


                ' "PROMPT" is matched case-insensitively. A cancelled dialog stops before anything
                ' is written.
                If UCase(FileLength) = "PROMPT" Then
                    ' get the file path and name from the user
                    Dim fsd As New SaveFileDialog
                    fsd.DefaultExt = ".cpb"
                    ' The phone file's name is offered, as the LJ parser tells 2G_CALL and 3G_CALL
                    ' files apart by the name they are saved under.
                    fsd.FileName = IO.Path.GetFileNameWithoutExtension(Filename)
                    If fsd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        'if the user has selected a file name, then go ahead and take that path/name
                        FileLength = fsd.FileName
                    Else
                        'if the user cancels the save file dialog, abort
                        ReturnString = "User canceled saving file.  Cannot continue."
                        GoTo ExitWithError
                    End If
                End If

                'open the file to save data
                Try
                    ' File number 1 is fixed. The FileClose(1) in Finally releases it if PrintLine
                    ' fails.
                    FileOpen(1, FileLength, OpenMode.Output)
                    ' Writes the hex text exactly as received, followed by a line break. Convert
                    ' reads this saved file back.
                    PrintLine(1, UnitData)
                    FileClose(1)
                Catch
                    'error in opening file
                    ReturnString = "Could not open file to save data."
                    GoTo ExitWithError
                End Try

                'now file has been saved, call the conversion routine

                Dim ConversionParams As String = ""

                'Conversion metod
                ConversionParams = "METHOD=" & UnitType
                'method of execution  'SINGLE or BATCH
                ConversionParams = ConversionParams & "|OPERATION=SINGLE"
                ' Batch convert?  wildcard type (only applicable for batch operation)
                ConversionParams = ConversionParams & "|BATCH_CONVERSION="
                ' folder to batch convert OR file to convert (single only)
                ConversionParams = ConversionParams & "|SOURCE=" & FileLength
                ' flag to display file
                ConversionParams = ConversionParams & "|DISPLAY_FILE=" & UCase(GetTokenValue(CtrlStringIn, "DISPLAY_FILE", "|", "", "="))
                ' Converts the file just saved as a single operation. Passes the shared
                ' CommP2KPtr, so Convert's RunAs follows that field rather than this call's
                ' CommPtr alone.
                Dim thisString As String = Convert(ConversionParams, CommP2KPtr, StatusPtr)

                Return thisString
            End If

ExitWithError:
            Return "ANSWER=FAIL|ERROR=" + ReturnString
        Catch ex As Exception
            Dim exceptionString As String = ""
            Return "ANSWER=FAIL|ERROR=" & ex.Message

        Finally
            'sanity check: Make sure that the file on the radio is closed
            If ExitClean Then
                HexIn = String.Format("{0}0004", PreOption)
                CommP2K("OPCODE=004A", AnsP2K, HexIn, HexOut, True)
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
                    ExitClean = False
                End If
            End If
            'sanity check: Make sure the local file is NOT open
            FileClose(1)
        End Try

    End Function
    ''' <summary>
    ''' Converts one saved log, or every matching log in a folder, using the METHOD parser. SINGLE
    ''' shows the result. BATCH writes one CSV for the whole folder. Returns "ANSWER=PASS" when no
    ''' exception occurs.
    ''' </summary>
    Public Function Convert(ByVal CtrlStringIn As String, Optional ByVal CommPtr As System.Object = Nothing, Optional ByVal StatusPtr As System.Object = Nothing) As String
        Try
            Dim Args(10000) As String
            Dim ReadFileName As String = ""
            Dim Filename As String = ""
            Dim FileData As Object = Nothing
            Dim WriteSpreadSheet As String = ""
            Dim ReadDir As String = ""
            Dim BatchConvert As String = ""
            Dim Operation As String = ""
            Dim SourceDevice As String = ""
            Dim Method As String = ""
            Dim DirPosition As Int16

            'catch pointer info and place in global variables
            If CommPtr IsNot Nothing Then
                CommP2KPtr = CommPtr
                RunAs = "RADIOCOMM"
            Else
                RunAs = "ANTHEM"
            End If
            StatusBoxPtr = StatusPtr

            'User options
            Dim DisplayOutput As String
            DisplayOutput = UCase(GetTokenValue(CtrlStringIn, "DISPLAY_FILE", "|", "", "="))
            If DisplayOutput = "YES" Then
                ShowUserFile = True
            Else
                ShowUserFile = False
            End If

            'get primary operating parameters
            BatchConvert = UCase(GetTokenValue(CtrlStringIn, "BATCH_CONVERSION", "|", "", "="))
            Operation = UCase(GetTokenValue(CtrlStringIn, "OPERATION", "|", "", "="))
            ' A path with "/" (as dialogs give it under Mono) is split at "\" below like any other.
            SourceDevice = Replace(GetTokenValue(CtrlStringIn, "SOURCE", "|", "", "="), "/", "\")  'file or folder path
            Method = UCase(GetTokenValue(CtrlStringIn, "METHOD", "|", "", "="))  'P2K, LJ, AND

            'do the magic based on single or batch conversion
            Select Case Operation
                Case "SINGLE"
                    ' Splits at the last "\". Example: "C:\logs\a.cpb" (length 13), reversed "\"
                    ' at 6, gives DirPosition 13-6+2 = 9. ReadFileName is "a.cpb" and ReadDir is
                    ' "C:\logs". Without any "\", ReadFileName is empty, nothing is converted, and
                    ' PASS is still returned.
                    DirPosition = Len(SourceDevice) - InStr(StrReverse(SourceDevice), "\") + 2
                    ReadFileName = Mid(SourceDevice, DirPosition)  'this variable is to get the file name with extension
                    ReadDir = Mid(SourceDevice, 1, DirPosition - 2) ' this will hold the path
                Case "BATCH"
                    ' Only "*.CPB" and "*.*" set a pattern. Any other value leaves Filename empty.
                    Select Case BatchConvert
                        Case "*.CPB"
                            Filename = "*.cpb"
                        Case "*.*"
                            Filename = "*.*"
                    End Select
                    'find the first file in the folder matching the specified criteria
                    ReadFileName = Dir(SourceDevice & "\" & Filename, FileAttribute.Normal)
                    If ReadFileName = "" Then
                        ' This reply starts with "ANSWER=BATCH" rather than PASS or FAIL.
                        Return "ANSWER=BATCH Operation failed.  thisfile is empty"
                    End If
                    ReadDir = SourceDevice
                    WriteSpreadSheet = ReadFileName
                    ' The CSV is named after the first matching file, with its last four
                    ' characters replaced. Example: "log1.cpb" becomes "<folder>\log1.csv". All
                    ' files in the batch go into this one CSV, and its header is written once
                    ' here.
                    WriteSpreadSheet = ReadDir & "\" & Mid(WriteSpreadSheet, 1, Len(WriteSpreadSheet) - 4) & ".csv"
                    Call printCsvHeader(WriteSpreadSheet)
            End Select

            'if source=SINGLE, then execute one conversion.
            'else, execute the entire list of files found
            Do While ReadFileName <> ""

                'the read serialization routine will take care of the file read
                Select Case Method
                    Case "P2K"
                        Call ReadCallPerformanceBuffer(ReadDir, ReadFileName, FileData)
                    Case "LJ", "AND"
                        Call ReadCallPerformanceBuffer_LJ(ReadDir, ReadFileName, FileData)
                End Select

                Select Case Operation
                    Case "SINGLE"
                        Select Case Method
                            Case "P2K"
                                Call ShowData(ReadDir & "\" & ReadFileName, FileData)
                            Case "LJ", "AND"
                                Call ShowData_LJ(ReadDir & "\" & ReadFileName, FileData)
                        End Select
                    Case Else
                        Select Case Method
                            Case "P2K"
                                Call PutInCsvFile(FileData, WriteSpreadSheet)
                            Case "LJ", "AND"
                                Call PutInCsvFile_LJ(FileData, WriteSpreadSheet)
                        End Select
                End Select

                ' when doing one file at a time, ReadFileName must be re-initialized.
                ReadFileName = ""

                If Operation = "BATCH" Then
                    ' Dir() with no arguments returns the next match of the pattern given to the
                    ' last Dir call. It returns "" when the folder is exhausted.
                    ReadFileName = Dir()
                End If

            Loop

            If Operation = "BATCH" Then
                ' Only a batch CSV is opened for the user here. The SINGLE path hands the data to
                ' ShowData.
                If ShowUserFile = True Then
                    Call OpenFileForUser(WriteSpreadSheet)
                End If
            End If

            'if everything went well, send a pass, else send fail
            Return "ANSWER=PASS"

        Catch ex As Exception
            Dim exceptionString As String = ""
            Return "ANSWER=FAIL|ERROR=" & ex.Message
        End Try

    End Function

End Class
