' Sends test commands to a radio handset, moves files to and from it, and logs each exchange to a
' status text box. CommP2K is the central step. It sends one command either through the CommP2KPtr
' driver (when RunAs is "RADIOCOMM") or through SendToBRPC, a length-prefixed TCP exchange with a
' local service. It then splits the reply into header and data, logs it and reports a result code
' through Cans. DownloadFileFromRadio and UploadFileToRadio chain open, read or write, and close
' commands through CommP2K, with results passed back in the shared AnsP2K and HexOut. CommP2K also
' swaps and restores the shared CmdTimeout around calls, so the timeout state depends on the order
' of calls.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Module ModuleGeneral

    ''' <summary>
    ''' Splits cString on Delimiter, splits each token on Equals, and takes the value from the first
    ''' token whose key matches field. For example, cString "|A=1|B=x=y" with field "b" drops the
    ''' leading "|" and gives tokens "A=1" and "B=x=y". The second token splits into "B", "x" and
    ''' "y", so the result is "x=y". Pieces after the first are rejoined with a literal "=",
    ''' whatever Equals is.
    ''' </summary>
    Public Function GetTokenValue(ByVal cString As String, ByVal field As String, Optional ByVal Delimiter As String = "|", Optional ByVal DefaultReturn As String = "", Optional ByVal Equals As String = "=") As String
        'Description:
        '       Returns a token value from within a C-like token=value string
        'Parameters:
        '   Output:    ByVal cString (String):
        'Returns:
        '      The value of the field or string found.
        'Date of Mod:
        '       7/11/02
        'Modification History
        '       changed from viewing the first character (which had to be a delimiter) to looking for the field as a token (5/4/00)
        '       changed the return value of the function after modifications to Loop From EvalValue (7/11/02)
        Dim Retval As String = ""
        Dim j As Integer
        Dim i As Integer
        Dim Tokens() As String
        Dim Values() As String

        Try
            ' Only one leading delimiter is removed, so a string that starts with the delimiter
            ' does not produce an empty first token whose key is "".
            If Microsoft.VisualBasic.Left(cString, 1) = Delimiter Then cString = Mid(cString, 2)
            Tokens = Split(cString, Delimiter)
            For j = 0 To UBound(Tokens)
                Values = Split(Tokens(j), Equals)
                ' Both sides are trimmed and uppercased, so " a " matches "A". A matching token
                ' with no Equals sign has no pieces after the key and yields "".
                If Trim(UCase(Values(0))) = Trim(UCase(field)) Then
                    For i = 1 To UBound(Values)
                        If i = 1 Then
                            Retval = Retval & Trim(Values(i))
                        Else
                            Retval = Retval & "=" & Trim(Values(i))
                        End If
                    Next i
                    ' Exit Try leaves at the first match, so later duplicate keys are ignored and
                    ' the DefaultReturn check below is skipped.
                    Exit Try
                End If
            Next
            ' This is reached only when no key matched, so a key that is present with an empty
            ' value returns "" rather than DefaultReturn.
            If Retval = "" Then
                Retval = DefaultReturn
            End If
        Catch ex As Exception
            ' Any exception, for example from a Nothing argument, also yields DefaultReturn.
            Retval = DefaultReturn
        End Try
        Return Retval
    End Function


    ''' <summary>
    ''' Sends Cmd with the data HexIn, returns the reply through HexOut and the outcome through
    ''' Cans. Cans is the status code itself for plain success and failure, and 6 for the two
    ''' flagged-success statuses. With WritePort False nothing is logged, Cans is not set except on
    ''' an error, and HexOut ends up holding the sent data.
    ''' </summary>
    Public Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        Dim PollingData As String
        Dim ElapsedTime As Double
        Dim StatusP2K As TCStatusP2K
        Dim sError As String
        Try
            Dim sErrorDescription As String
            Dim sResult As String
            PollingData = ""
            sErrorDescription = ""
            ' Clears the shared FullSendData and FullReturnData so that values left from the
            ' previous command are never logged as this one's.
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""

            If WritePort = True Then
                ' "NEW" clears the status box, so each logged command starts with an empty log.
                Call PrintStatus("NEW")
            End If

            Cursor.Current = Cursors.WaitCursor

            ' Uppercasing makes the "0000000600" comparisons below and at GetOut match lowercase
            ' input too.
            HexIn = UCase(HexIn)

            If WritePort = True Then
                Call PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")
            End If

            ' OPCODE=004A with exactly this data runs under FSACCmdTimeout. In driver mode the
            ' driver is told directly. Otherwise CmdTimeout is saved to OldTimeout and replaced,
            ' and it is restored at GetOut.
            If Cmd = "OPCODE=004A" And HexIn = "0000000600" Then
                If RunAs = "RADIOCOMM" Then
                    IntResponse = CommP2KPtr.SetCmdTimeout(FSACCmdTimeout)
                Else
                    OldTimeout = CmdTimeout
                    CmdTimeout = FSACCmdTimeout
                End If
            ElseIf Cmd = "OPCODE=004A" And HexIn <> "0000000600" Then
                If RunAs = "RADIOCOMM" Then
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                Else
                    CmdTimeout = OldTimeout
                End If
            Else
                'If its regular command we remember what the global timeout is set at 
                OldTimeout = CmdTimeout
            End If

            Try
                If RunAs = "RADIOCOMM" Then
                    ' In driver mode the status comes from TESTCMD, and the execution time is
                    ' rounded to three decimals for the log.
                    StatusP2K = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
                    ElapsedTime = Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3)
                    sErrorDescription = "Error Description ==> " & CommP2KPtr.USB_GetLastDriverError(StatusP2K)
                Else
                    sResult = ""
                    'if it is RSD then we use the RSD method for performing test commands
                    SendToBRPC("CMD=GENERIC_COMMAND;<>;CTRL=STRING=" & Cmd.Substring(7) & HexIn & "|TCI=UMTS|TIMEOUT=" & CmdTimeout & "|READ=YES", sResult)
                    Dim Tokens() As String
                    Dim i As Integer
                    ' The reply is a list of ";<>;"-separated fields. Each Substring skips the
                    ' field name plus one separator character; for example "Full_Send_Data" is 14
                    ' characters, so Substring(15) is used. A field the reply lacks keeps its
                    ' reset value, and CmdFormat keeps whatever it held before.
                    Tokens = Split(sResult, ";<>;")
                    For i = 0 To UBound(Tokens)
                        If Tokens(i).Contains("Full_Send_Data") Then
                            FullSendData = Tokens(i).Substring(15)
                        ElseIf Tokens(i).Contains("Full_Return_Data") Then
                            FullReturnData = Tokens(i).Substring(17)
                        ElseIf Tokens(i).Contains("opcode_data_received") Then
                            HexOut = Tokens(i).Substring(21)
                        ElseIf Tokens(i).Contains("cmd_format_used") Then
                            CmdFormat = Tokens(i).Substring(16)
                        ElseIf Tokens(i).Contains("Error_num") Then
                            ' The error number text is converted to an integer and used directly
                            ' as the TCStatusP2K status.
                            StatusP2K = CType(CInt(Tokens(i).Substring(10)), TCStatusP2K)
                        ElseIf Tokens(i).Contains("Execution_time") Then
                            ' The reported time is divided by 1000 and rounded, so 1234 becomes
                            ' 1.234, which the log prints as seconds.
                            ElapsedTime = Math.Round(Convert.ToDouble(Tokens(i).Substring(15)) / 1000, 3)
                        ElseIf Tokens(i).Contains("Error_String") Then
                            sErrorDescription = "Error Description ==>" & Tokens(i).Substring(13)
                        End If
                    Next
                    Try
                        ' In this path only, the first four hex characters of the received data
                        ' are dropped, so "00AB1234" becomes "1234". Mid returns "" for shorter
                        ' strings.
                        HexOut = Mid(HexOut, 5)
                    Catch ex As Exception

                    End Try
                End If
            Catch

                ' A failure while sending is logged in red, and Cans gets whatever StatusP2K held
                ' at that point. Control then jumps to GetOut, which skips the header logging but
                ' still restores the timeout and releases the port flag.
                PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                Cans = StatusP2K

                GoTo GetOut
            End Try

            If WritePort = True Then
                PrintStatus("Sent to radio:")

                ' Data that begins with "4154" is logged as ASCII text in both directions instead
                ' of being split into header and data.
                If Mid(FullSendData, 1, 4) = "4154" Then
                    PrintStatus("ASCII format: " & Hex2Ascii(FullSendData, False))
                Else

                    If RunAs = "RADIOCOMM" Then
                        ' Only the driver path reads the format here; the TCP path took it from
                        ' the cmd_format_used field.
                        CmdFormat = CType(CommP2KPtr.Command_Format, String)
                    End If
                    ' The send header starts after 16 leading hex characters. For P2K it is 16
                    ' digits long (characters 17 to 32) with data from 33; for any other format it
                    ' is 24 digits long with data from 41.
                    If CmdFormat = "P2K" Then
                        PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 16))
                        PrintStatus("TC Send Data: " & Mid(FullSendData, 33))
                    Else
                        PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 24))
                        PrintStatus("TC Send Data: " & Mid(FullSendData, 41))
                    End If
                End If

                PrintStatus("")

                PrintStatus("Returned from radio:")

                If Mid(FullSendData, 1, 4) = "4154" Then
                    PrintStatus("ASCII format: " & Hex2Ascii(FullReturnData, False))
                    ' Finding this hex sequence in the reply overrides the status with
                    ' Fail_NoOKResponse, even if the transport reported success.
                    If FullReturnData.Contains("4552524F52") Then
                        StatusP2K = TCStatusP2K.Fail_NoOKResponse
                    End If
                Else
                    If CmdFormat = "P2K" Then
                        ' The receive header starts after only 12 leading hex characters. For P2K
                        ' it covers characters 13 to 28 with data from 29; for P2K05 it covers 13
                        ' to 36 with data from 37.
                        PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 16))
                        PrintStatus("TC Receive Data: " & Mid(FullReturnData, 29))
                        ' When the header parser reports "PARSEASCII", the reply data is also
                        ' logged as text.
                        If ParseTestCommandheader("P2K", Mid(FullReturnData, 13, 16), False) = "PARSEASCII" Then
                            PrintStatus("TC ASCII Error: " & Hex2Ascii(Mid(FullReturnData, 29), False))
                        End If
                    Else
                        PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 24))
                        PrintStatus("TC Receive Data: " & Mid(FullReturnData, 37))
                        If ParseTestCommandheader("P2K05", Mid(FullReturnData, 13, 24), False) = "PARSEASCII" Then
                            PrintStatus("TC ASCII Error: " & Hex2Ascii(Mid(FullReturnData, 37), False))
                        End If
                    End If
                End If
                PrintStatus("")

                ' Only these four statuses count as success. Any other status is logged in red
                ' with its cause, and Cans gets the raw status.
                If StatusP2K <> TCStatusP2K.TCSuccess_DataP2K And _
                StatusP2K <> TCStatusP2K.TCSuccess_NoDataP2K And _
                StatusP2K <> TCStatusP2K.TCSuccess_DataPresentBitNotSet And _
                StatusP2K <> TCStatusP2K.TCSuccess_FailBitSet Then
                    PrintStatus(Cmd & " ==>FAILED", 2)
                    Select Case StatusP2K
                        Case TCStatusP2K.Fail_NoOKResponse
                            PrintStatus("OK Response not received", 2)
                        Case TCStatusP2K.Fail_NotEnoughReturnData
                            PrintStatus("Not enough return data from radio", 2)
                        Case TCStatusP2K.Fail_SequenceTagMismatch
                            PrintStatus("Sequence tag mismatch", 2)
                        Case Else
                            PrintStatus("Driver answer ==> " & StatusP2K, 2)
                    End Select
                    PrintStatus(sErrorDescription, 2)
                    PrintStatus("Time to execute command: " & ElapsedTime & " seconds.", 2)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 2)
                    PrintStatus("LINEFEED", 2)
                    Cans = StatusP2K
                ElseIf StatusP2K = TCStatusP2K.TCSuccess_DataPresentBitNotSet Then
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                    PrintStatus("DataPresentBit not Set", 3)
                    PrintStatus("Time to execute command: " & ElapsedTime & " seconds.", 3)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                    PrintStatus("LINEFEED", 3)
                    Cans = CInt(6)
                Else
                    If StatusP2K = TCStatusP2K.TCSuccess_FailBitSet Then
                        PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                        PrintStatus("FailBit is Set", 3)
                        PrintStatus("Time to execute command: " & ElapsedTime & " seconds.", 3)
                        PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                        PrintStatus("LINEFEED", 3)
                        Cans = CInt(6)

                    Else
                        ' Plain success turns the box green and reports the status itself, which
                        ' the polling test at GetOut relies on.
                        PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                        PrintStatus("Time to execute command: " & ElapsedTime & " seconds.", 1)
                        PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 1)
                        PrintStatus("LINEFEED", 1)
                        Cans = CInt(StatusP2K)
                    End If
                End If
            Else
                ' Without logging, HexOut is overwritten with the full sent data, so the caller
                ' gets the sent data rather than the reply.
                HexOut = FullSendData
            End If

GetOut:
            ' Driver mode resets the driver timeout after the FSAC-timeout command. Otherwise
            ' CmdTimeout is restored from OldTimeout, which equals CmdTimeout for ordinary
            ' commands, so those see no change.
            If RunAs = "RADIOCOMM" Then
                If Cmd = "OPCODE=004A" And HexIn = "0000000600" Then
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                End If
                'Added for Serial Polling
                If (Cans = TCStatusP2K.TCSuccess_NoDataP2K Or Cans = TCStatusP2K.TCSuccess_DataP2K) And Poll_After_Command = True Then
                    PrintStatus("Polling started...")
                    Serial_Polling_State = True
                    StatusP2K = CommP2KPtr.Port_Polling(PollingData)
                    PrintStatus("Polling Data: " & PollingData & vbCrLf, 1)
                    PrintStatus("Polling completed..." & vbCrLf, 1)
                    PollingHexData = PollingData
                    Serial_Polling_State = False
                End If
            Else
                CmdTimeout = OldTimeout
            End If

            ' An exception before this point is caught by the outer Catch, which also clears
            ' Comm_Port_In_Use and the wait cursor.
            Comm_Port_In_Use = False
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            sError = ""
            ' An unexpected exception still reports the last status in Cans.
            Cans = StatusP2K
            Comm_Port_In_Use = False
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Opens the named file on the radio, reads segments until the "08" marker, closes the file,
    ''' and returns the concatenated hex data. Every failure returns an error message in the same
    ''' string instead, so callers must tell data and message apart by content.
    ''' </summary>
    Public Function DownloadFileFromRadio(ByVal PathFileinAscii As String) As String
        Dim UploadData As String
        Dim StrError As String
        Try
            UploadData = ""
            StrError = ""
            Dim cmd As String
            Dim TestPoint As String
            Dim LocalSegmentData As String

            cmd = "OPCODE=004A"
            ' The file path is sent as hex after a fixed prefix and ends with "00".
            TestPoint = "0001000007070707" & Ascii2Hex(PathFileinAscii) & "00"

            ' The outcome comes back through the shared AnsP2K and HexOut, which later calls
            ' overwrite.
            CommP2K(cmd, AnsP2K, TestPoint, HexOut)

            ' The open must return exactly TCSuccess_NoDataP2K; a success with data also counts as
            ' failure.
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                StrError = "FSAC Open File command failed."
                ' The open failed, so there is no file on the handset to close.
                GoTo CleanOut
            End If

            UploadData = ""
            ' The loop repeats the same read command and ends only on the end marker, an empty
            ' reply or a failed read.
            While 1

                CommP2K("OPCODE=004A", AnsP2K, "0001000100000400", HexOut)

                ' A failed read closes the remote file before returning the error.
                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    StrError = "FSAC read command failed."
                    CommP2K("OPCODE=004A", AnsP2K, "00010004", HexOut)
                    GoTo CleanOut
                End If

                ' In TCP mode CommP2K has already removed the first four hex characters of HexOut,
                ' so this compares the remainder.
                If HexOut = "08" Then
                    'EOF received
                    Exit While
                ElseIf HexOut = "" Then
                    StrError = "FSAC read command is no longer returning data and is also not sending the EOF notice."
                    CommP2K("OPCODE=004A", AnsP2K, "00010004", HexOut)
                    GoTo CleanOut
                Else
                    ' CommP2K resets the cursor on every call, so the wait cursor is set again for
                    ' each segment.
                    Cursor.Current = Cursors.WaitCursor
                    LocalSegmentData = HexOut
                    UploadData = UploadData & LocalSegmentData
                End If
            End While
            'Close the EGGFS Files
            CommP2K("OPCODE=004A", AnsP2K, "00010004", HexOut)
            ' A failed close discards the data already read and returns the error text instead.
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                StrError = "FSAC command to Close File failed."
                GoTo CleanOut
            Else
                DownloadFileFromRadio = UploadData
                Exit Function
            End If

CleanOut:
            DownloadFileFromRadio = StrError
        Catch ex As Exception
            ' Exceptions return their message in place of data.
            DownloadFileFromRadio = ex.Message

        End Try

    End Function


    ''' <summary>
    ''' Opens the named file on the radio, writes the local file to it in segments of 1024 bytes,
    ''' and closes it. Returns "PASS" or an error message.
    ''' </summary>
    Public Function UploadFileToRadio(ByVal PathFileinAscii As String, ByVal LocalFilePath As String) As String
        Dim RemoteFileOpen As Boolean = False
        Try
            Dim TestPoint As String
            TestPoint = ""
            Dim cmd As String
            Dim StrError As String
            StrError = ""
            Dim StrSize As String
            Dim uploadDataByte() As Byte
            Dim FStream As System.IO.FileStream
            Dim FBinaryReader As System.IO.BinaryReader
            Dim FFileSize As Long
            Dim i As Integer
            Dim j As Integer
            Dim uploadData As String
            Dim LocalSegmentData As String
            cmd = "OPCODE=004A"
            TestPoint = "0001000007070707" & Ascii2Hex(PathFileinAscii) & "00"
            CommP2K(cmd, AnsP2K, TestPoint, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                StrError = "FSAC Open File command failed."
                GoTo CleanOut
            End If
            ' This is set only after a successful open, so the Catch below sends a close only when
            ' a remote file is open.
            RemoteFileOpen = True

            '2 - Encode the file
            'Open file
            FStream = New System.IO.FileStream(LocalFilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            FBinaryReader = New System.IO.BinaryReader(FStream)
            FFileSize = FStream.Length
            ' The whole file is read into memory at once, and CInt limits its length to the Int32
            ' range.
            uploadDataByte = FBinaryReader.ReadBytes(CInt(FFileSize))
            FBinaryReader.Close()
            FStream.Close()
            'Convert to Hexa
            uploadData = ""
            ' Each byte is converted with Dec2Hex and appended, building one hex string for the
            ' whole file.
            For i = 0 To uploadDataByte.GetUpperBound(0)
                uploadData = uploadData & Dec2Hex(uploadDataByte(i), 1)
            Next

            ' A step of 2048 hex characters is 1024 bytes. A 2500-byte file gives 5000 hex
            ' characters, sent from positions 1, 2049 and 4097 as 1024, 1024 and 452 bytes. An
            ' empty file skips the loop and is only opened and closed.
            For j = 1 To uploadData.Length Step (1024 * 2)
                LocalSegmentData = Mid(uploadData, j, (1024 * 2))
                ' The size field is the segment's byte count, which is half its hex length, for
                ' example 452 for the last segment above.
                StrSize = Dec2Hex(CDbl(Len(LocalSegmentData) / 2), 4)
                TestPoint = "00010002" & StrSize & LocalSegmentData
                CommP2K("OPCODE=004A", AnsP2K, TestPoint, HexOut)
                ' A failed write closes the remote file before returning the error.
                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    StrError = "FSAC Write File command failed."
                    CommP2K("OPCODE=004A", AnsP2K, "00010004", HexOut)
                    GoTo CleanOut
                End If
            Next

            'Close the EGGFS Files
            CommP2K("OPCODE=004A", AnsP2K, "00010004", HexOut)
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                StrError = "FSAC command to Close File failed."
                GoTo CleanOut
            End If

            UploadFileToRadio = "PASS"
            Exit Function
CleanOut:
            UploadFileToRadio = StrError
        Catch ex As Exception
            UploadFileToRadio = ex.Message
            ' An exception after the open, for example a missing local file, still closes the
            ' remote file; the exception message is returned.
            If RemoteFileOpen Then
                CommP2K("OPCODE=004A", AnsP2K, "00010004", HexOut)
            End If

        End Try

    End Function

    ''' <summary>
    ''' Maps an eight-digit hex element ID to a display name by exact string match. Case matters, so
    ''' "0000100a" gives "Unknown", as does any ID that is not listed.
    ''' </summary>
    Public Function IDtoName(ByVal ElementID As String) As String
        Try
            Select Case ElementID
                Case "00000000"
                    IDtoName = "WCDMA Phasing Table 1"
                Case "00000001"
                    IDtoName = "WCDMA Phasing Table 2"
                Case "00000002"
                    IDtoName = "WCDMA Phasing Table 3"
                Case "00000003"
                    IDtoName = "WCDMA Phasing Table 4"
                Case "00000004"
                    IDtoName = "WCDMA Phasing Table 5"
                Case "00000005"
                    IDtoName = "WCDMA UTRA Band Mapping Table"
                Case "00000006"
                    IDtoName = "WCDMA Common Record 1"
                Case "00000007"
                    IDtoName = "WCDMA Common Record 2"
                Case "00000008"
                    IDtoName = "WCDMA Common Record 3"
                Case "00000009"
                    IDtoName = "WCDMA Common Record 4"
                Case "00001000"
                    IDtoName = "GSM PA Cal Record 1"
                Case "00001001"
                    IDtoName = "GSM PA Cal Record 2"
                Case "00001002"
                    IDtoName = "GSM PA Cal Record 3"
                Case "00001003"
                    IDtoName = "GSM PA Cal Record 4"
                Case "00001004"
                    IDtoName = "GSM PA Cal Record 5"
                Case "00001005"
                    IDtoName = "GSM PA Cal Record 6"
                Case "00001006"
                    IDtoName = "GSM PA Cal Record 7"
                Case "00001007"
                    IDtoName = "GSM PA Cal Record 8"
                Case "00001008"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 1"
                Case "00001009"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 2"
                Case "0000100A"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 3"
                Case "0000100B"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 4"
                Case "0000100C"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 5"
                Case "0000100D"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 6"
                Case "0000100E"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 7"
                Case "0000100F"
                    IDtoName = "GSM TX DBM Target Lookup Table Record 8"
                Case "00001010"
                    IDtoName = "GSM Common Record 1"
                Case "00001011"
                    IDtoName = "GSM Common Record 2"
                Case "00001012"
                    IDtoName = "GSM AGC Record 1"
                Case "00001013"
                    IDtoName = "GSM AGC Record 2"
                Case "00001014"
                    IDtoName = "GSM AGC Record 3"
                Case "00001015"
                    IDtoName = "GSM AGC Record 4"
                Case "00001016"
                    IDtoName = "GSM RXIQ Imbalance Record 1"
                Case "00001017"
                    IDtoName = "GSM RXIQ Imbalance Record 2"
                Case "00001018"
                    IDtoName = "GSM RXIQ Imbalance Record 3"
                Case "00001019"
                    IDtoName = "GSM RXIQ Imbalance Record 4"
                Case "0000101A"
                    IDtoName = "Phase Xtal"
                Case "00002000"
                    IDtoName = "LTE 2G All Bands"
                Case "00002001"
                    IDtoName = "LTE 3G All Bands"
                Case "00002002"
                    IDtoName = "LTE 4G All Bands"
                Case "00003000"
                    IDtoName = "Phasing Checksum"
                Case "00003001"
                    IDtoName = "AFC Adjust"
                Case "00004000"
                    IDtoName = "Battery Offset"
                Case "00004001"
                    IDtoName = "Battery Phasing"
                Case "00004002"
                    IDtoName = "Battery Tuning"
                Case "00005000"
                    IDtoName = "External Camera Cal"
                Case "00005001"
                    IDtoName = "Internal Camera Cal"
                Case "00006000"
                    IDtoName = "Wifi NVS Mapping"
                Case "00007000"
                    IDtoName = "GPS TCXO"
                Case "00008000"
                    IDtoName = "Factory Tracking Info"
                Case "00008001"
                    IDtoName = "IMEI Datablock"
                Case "00009000"
                    IDtoName = "BT MAC Address"
                Case Else
                    IDtoName = "Unknown"
            End Select
        Catch ex As Exception
            IDtoName = ex.Message
        End Try
    End Function

    'This function parse a test command header and return the way it is formatted.
    'The TC header of the P2K formatting is 16 Hex digits long and the one of the P2K05 formatting is 24 Hex digits long.

    Public Function ParseTestCommandheader(ByVal CommandType As String, ByVal Inputstring As String, ByVal DisplayResult As Boolean) As String

        ' Returns "PARSEASCII" only when the header carries one of the error codes 80, 83, 84, 85,
        ' 87, 8A, 8C or 91; every other path returns "". CommP2K uses the result to decide whether
        ' to log the reply data as text.
        ParseTestCommandheader = ""
        ' Empty or Nothing input returns "".
        If Inputstring = "" Or Inputstring Is Nothing Then GoTo GetOut

        Dim Header As String
        Dim RA As Boolean

        If CommandType = "P2K" Then


            Header = Inputstring


            RA = False
            Dim StrBinData As String
            Dim intBit As Integer
            Dim BitNo15 As String
            Dim LongP2KTemp As Long

            ' The flag is the first character of the binary form of the first four hex digits, or
            ' the 17th character when Dec2Bin returns more than 16. "0" selects the RA form.
            LongP2KTemp = Hex2Dec(Mid(Header, 1, 4))
            StrBinData = Dec2Bin(LongP2KTemp)
            If Len(StrBinData) > 16 Then intBit = 17 Else intBit = 1
            BitNo15 = Mid(StrBinData, intBit, 1)

            Select Case BitNo15
                Case "0"
                    RA = True
                Case "1"
                    RA = False
            End Select

            ' The second four hex digits are converted the same way, and the same position rule
            ' selects where the error bits start.
            LongP2KTemp = Hex2Dec(Mid(Header, 5, 4))
            StrBinData = Dec2Bin(LongP2KTemp)
            If Len(StrBinData) > 16 Then intBit = 17 Else intBit = 1

            ' In the RA form only four bits are read, and every case ends with "", so this form
            ' never returns "PARSEASCII".
            If RA = True Then
                Dim RAError As String
                RAError = Mid(StrBinData, intBit, 4)
                Select Case RAError
                    Case "0000"
                        'No Error
                        Exit Function

                    Case "0001"

                End Select
            Else
                Dim DecHex2 As String
                Dim RAerror As String
                ' For example, the bits "10000011" give 131, which Dec2Hex turns into "83", so the
                ' result is "PARSEASCII".
                RAerror = Mid(StrBinData, intBit, 8)
                ' Takes the top eight bits of the second word as the error code.
                DecHex2 = Dec2Hex(Bin2Dec(RAerror), 1)

                ' Codes 00 to 0F have empty arms and leave the result "", as does any code that is
                ' not listed.
                Select Case DecHex2
                    Case "00"
                    Case "01"
                    Case "02"
                    Case "03"
                    Case "04"
                    Case "05"
                    Case "06"
                    Case "07"
                    Case "08"
                    Case "09"
                    Case "0A"
                    Case "0B"
                    Case "0C"
                    Case "0D"
                    Case "0E"
                    Case "0F"
                    Case "80"
                        ParseTestCommandheader = "PARSEASCII"
                    Case "83"
                        ParseTestCommandheader = "PARSEASCII"
                    Case "84"
                        ParseTestCommandheader = "PARSEASCII"
                    Case "85"
                        ParseTestCommandheader = "PARSEASCII"
                    Case "87"
                        ParseTestCommandheader = "PARSEASCII"
                    Case "8A"
                        ParseTestCommandheader = "PARSEASCII"
                    Case "8C"
                        ParseTestCommandheader = "PARSEASCII"
                    Case "91"
                        ParseTestCommandheader = "PARSEASCII"

                End Select
            End If

        ElseIf CommandType = "P2K05" Then

            ' The P2K05 header is 24 hex digits long. In this branch only the byte tested below
            ' and the error code at hex digits 11 and 12 affect the result.
            Header = Inputstring

            Dim StrBinData As String
            Dim Length As String
            Dim SasBit As String
            Dim erc As String
            Dim RABit As String
            Dim LongP2KTemp As Long

            'SendResponse.i.Byte0 = Sequence Tag
            'Shifted 8 bits to the left => SendReceive.i.Byte1 = Control Byte 
            'Shifted 16 bits to the left => SendResponse.i.Byte2 = Operation Code
            'Shifted 24 bits to the left => SendResponse.i.Byte3 = Sub Operation Code
            'RESPONSE for TESTCMSCOMMAND => SendResponse.Byte4 = Length MSB
            'RESPONSE for TESTCMSCOMMAND => SendResponse.Byte5 = Length LSB
            'The other TEMs Place these value in a new order where the top 2 bytes
            'of the control bus is placed in the higher 2 bytes of the response
            'due to the piggyback structure of the protocol

            LongP2KTemp = Hex2Dec(Mid(Header, 1, 2))
            StrBinData = Dec2Bin(LongP2KTemp)
            ' SasBit is the ninth character of the binary form of the first two hex digits. If
            ' Dec2Bin returns fewer characters, Mid gives "", neither case matches, and the result
            ' stays "".
            SasBit = Mid(StrBinData, 9, 1)

            Select Case SasBit
                Case "0"

                    'Get SEQUENCETAG/RESERVED/ERC
                    'The segment that we want to check in here is from Bit #16 to Bit #9
                    'In our case, this is the second octet
                    'Due to the P2K communication, we must parse the response =>
                    'Get ERC/LENGTH/RESERVED/RESERVED
                    'We must loop from Bit#9 to Bit#16 and get the response back
                    LongP2KTemp = Hex2Dec(Mid(Header, 9, 4))
                    erc = Mid(Dec2Bin(LongP2KTemp), 16, 1)
                    Select Case erc
                        Case "0"
                            Exit Function
                        Case "1"

                    End Select

                Case "1"
                    'Get DATA / CONTORL BUS Byte1 / OPERATION CODE
                    'The segment that we want to check in here is from Bit #8 to Bit#1
                    'In our case, this is the first octet
                    'Due to the P2K communication, we must parse the response =>
                    'Get OPERATION CODE / SAS BIT / DATA PRESENT BIT / SEQUENCE NO
                    'We must loop from Bit#1 to Bit#8 and get the response back
                    LongP2KTemp = Hex2Dec(Mid(Header, 1, 2))
                    ' RABit, EncapsulationBit and OperationBit are read, but their Select arms are
                    ' empty, so they do not change the result.
                    Length = Dec2Bin(LongP2KTemp)

                    RABit = Mid(Length, 14, 1)

                    Select Case RABit
                        Case "0"
                        Case "1"

                    End Select

                    Dim EncapsulationBit As String
                    EncapsulationBit = Mid(Length, 15, 1)

                    Select Case EncapsulationBit
                        Case "0"

                        Case "1"

                    End Select

                    Dim OperationBit As String
                    OperationBit = Mid(Length, 16, 1)
                    Select Case OperationBit
                        Case "0"
                        Case "1"

                    End Select
                    Dim DecHex2 As String
                    ' The error code is taken directly as hex digits 11 and 12 and compared as
                    ' text, so case matters. Codes 00 to 11 return "".
                    DecHex2 = Mid(Header, 11, 2)

                    Select Case DecHex2
                        Case "00"
                            Exit Function
                        Case "01"
                            Exit Function
                        Case "02"
                            Exit Function
                        Case "03"
                            Exit Function
                        Case "04"
                            Exit Function
                        Case "05"
                            Exit Function
                        Case "06"
                            Exit Function
                        Case "07"
                            Exit Function
                        Case "08"
                            Exit Function
                        Case "09"
                            Exit Function
                        Case "0A"
                            Exit Function
                        Case "0B"
                            Exit Function
                        Case "0C"
                            Exit Function
                        Case "0D"
                            Exit Function
                        Case "0E"
                            Exit Function
                        Case "0F"
                            Exit Function
                        Case "10"
                            Exit Function
                        Case "11"
                            Exit Function
                        Case "80"
                            ParseTestCommandheader = "PARSEASCII"
                        Case "83"
                            ParseTestCommandheader = "PARSEASCII"
                        Case "84"
                            ParseTestCommandheader = "PARSEASCII"
                        Case "85"
                            ParseTestCommandheader = "PARSEASCII"
                        Case "87"
                            ParseTestCommandheader = "PARSEASCII"
                        Case "8A"
                            ParseTestCommandheader = "PARSEASCII"
                        Case "8C"
                            ParseTestCommandheader = "PARSEASCII"
                        Case "91"
                            ParseTestCommandheader = "PARSEASCII"
                    End Select
            End Select
        End If

GetOut:
        Exit Function
    End Function

    ''' <summary>
    ''' Appends DatatoSend to the status box as a new line, or treats the keywords CLEAR, NEW,
    ''' LINEFEED and COLOR as commands, so those words can never be logged as text. It then sets the
    ''' background from PassFail. Because PassFail defaults to 0, any plain call turns a red or
    ''' green box back to white. For example, "Polling started..." after a failure clears the red.
    ''' </summary>
    Public Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)
        '0 = status
        '1 = pass
        '2 = fail
        Dim strTemp As String
        Try
            Select Case DatatoSend
                Case "CLEAR"
                    StatusBoxPtr.txtStatus.Text = ""
                Case "COLOR"
                    ' COLOR skips the text update and only applies the colour.
                    GoTo ApplyColor
                Case "NEW"
                    StatusBoxPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    ' LINEFEED appends a bare line break, and the next message adds its own, which
                    ' leaves a blank line between logged commands.
                    StatusBoxPtr.txtStatus.Text = StatusBoxPtr.txtStatus.Text & vbCrLf
                Case Else
                    strTemp = StatusBoxPtr.txtStatus.Text
                    ' An empty box takes the text without a leading line break.
                    If strTemp = "" Then
                        StatusBoxPtr.txtStatus.Text = DatatoSend
                    Else
                        StatusBoxPtr.txtStatus.Text = StatusBoxPtr.txtStatus.Text & vbCrLf & DatatoSend
                    End If
            End Select

ApplyColor:
            ' Values other than 0, 1 and 2, such as the 3 that CommP2K uses, leave the background
            ' unchanged.
            Select Case PassFail
                Case 0
                    StatusBoxPtr.txtStatus.BackColor = Color.White
                Case 1
                    StatusBoxPtr.txtStatus.BackColor = Color.LawnGreen
                Case 2
                    StatusBoxPtr.txtStatus.BackColor = Color.Red
            End Select

            ' DoEvents lets the form repaint between commands, so the log stays visible during
            ' long transfers.
            Application.DoEvents()
        Catch ex As Exception
            ' Errors are swallowed, so logging never raises an exception into CommP2K or the file
            ' transfers.
            strTemp = ""
        End Try
    End Sub

    ''' <summary>
    ''' Connects to port 13000 on the local machine and sends the request with a length prefix. It
    ''' reads a first reply of up to 1000 bytes without using it, then sends "EXEC" and reads an
    ''' eight-character total length. It reads the rest in chunks and returns the text up to the
    ''' first NUL. On any failure OutputString is left as it was, so CommP2K parses an empty reply.
    ''' </summary>
    Private Sub SendToBRPC(ByVal InputString As String, ByRef OutputString As String)

        Dim ReadBytesTotal As Long = 0
        Dim Client As System.Net.Sockets.TcpClient
        Dim NetStream As System.Net.Sockets.NetworkStream
        Dim TxPointer As Integer
        Dim strReturn As String
        Dim strLenHeader As String = ""
        Dim RxHeader As Long = 0
        Dim ReadData() As Byte
        Dim ReadBytes As Long = 0
        Dim dblBytesToRead As Long = 0
        Dim i As Integer

        strReturn = ""
        strLenHeader = ""

        'create the TcpClient
        Client = New System.Net.Sockets.TcpClient()

        Try
            ' With Option Strict Off, the port given as the string "13000" is converted to an
            ' integer.
            Client.Connect("127.0.0.1", "13000")   'IP Address of opbrs machine

            'Retrieve the network stream
            NetStream = Client.GetStream()

            ' A stream that cannot both read and write ends the call, with OutputString left
            ' unchanged.
            If NetStream.CanRead = False Or NetStream.CanWrite = False Then
                'disconnect form it, Return ** RIAI Starvation **
                Client.Close()
                Exit Sub
            End If

            'Transmit beginning of Request: write 4 Digit Length + Request
            InputString = EnsureStringLength(Len(InputString), 4, -1) & InputString


            ReDim TxData(InputString.Length - 1)
            ' Each character's AscW code is copied into TxData one element at a time.
            For TxPointer = 0 To InputString.Length - 1
                TxData(TxPointer) = Microsoft.VisualBasic.AscW(InputString(TxPointer))
            Next

            NetStream.Write(TxData, 0, TxData.GetLength(0))           '***Send the message

            Client.ReceiveBufferSize = 1000  'always  1000
            ReDim RxData(Client.ReceiveBufferSize)

            'Receive the TcpServer
            NetStream.ReadTimeout = 10000
            ' The first read is not examined; it only has to finish before the "EXEC" ready signal
            ' is sent.
            NetStream.Read(RxData, 0, Client.ReceiveBufferSize)   'read the first 1000

            'Read the Length and Calculate the remaining data to READ
            ReDim TxData(3)
            TxData(0) = AscW("E")
            TxData(1) = AscW("X")
            TxData(2) = AscW("E")
            TxData(3) = AscW("C")
            NetStream.Write(TxData, 0, TxData.GetLength(0))        'Send the Ready signal
            ReDim RxData(8)
            NetStream.Read(RxData, 0, 8)                           'read the Length from the Stream

            strLenHeader = System.Text.Encoding.ASCII.GetString(RxData)
            ' The length in the header includes the eight header bytes, so "00001208" leaves 1200
            ' bytes still to read.
            RxHeader = CLng(strLenHeader) - 8
            ReDim RxData(RxHeader)

            NetStream.ReadTimeout = 256000

            Do
                'Calculate Real Length of Data and transfer it to the variable dblBytesToRead
                dblBytesToRead = Math.Min(5000, RxHeader)
                ReDim ReadData(dblBytesToRead)
                Try
                    ReadBytes = NetStream.Read(ReadData, 0, dblBytesToRead) 'read only remaining data unless it is the last
                Catch err As System.Net.Sockets.SocketException
                    PrintStatus(err.Message)
                End Try
                ' A read of zero bytes means the server has closed the connection, so the call
                ' returns without setting OutputString.
                If ReadBytes = 0 Then
                    Client.Close()
                    Exit Sub
                End If
                ' Each chunk is placed after the bytes already received, at offset ReadBytesTotal.
                ReadData.CopyTo(RxData, ReadBytesTotal)
                RxHeader -= ReadBytes
                ReadBytesTotal += ReadBytes

            Loop Until (RxHeader <= 0)

            strLenHeader = System.Text.Encoding.ASCII.GetString(RxData)

            strReturn = ""
            i = 0
            ' The reply ends at the first NUL character, and the zeroed space left in the buffer
            ' after the data supplies that NUL.
            Do While strLenHeader(i) <> ChrW(0)
                strReturn = strReturn & strLenHeader(i)
                i += 1
            Loop
            'Close Communication and return the Value
            Client.Close()

            OutputString = strReturn

        Catch e As Exception
            ' Any exception, including a connection or read timeout, closes the client and leaves
            ' OutputString unchanged.
            Client.Close()

        End Try

    End Sub


End Module
