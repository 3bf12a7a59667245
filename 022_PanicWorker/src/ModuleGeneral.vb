' Sends test commands to a radio and reports each exchange in a status text box. CommP2K is the
' entry point. It picks a command timeout and sends the command in one of two ways: through the
' CommP2KPtr driver when RunAs is "RADIOCOMM", or as a framed request over a local TCP socket
' through SendToBRPC. It then prints the send and receive headers, reduces the status to Cans, and
' can poll the port afterwards. ParseTestCommandheader tells CommP2K when the returned data holds
' ASCII error text, and PrintStatus appends each message and colours the box. Calls share state
' through module-level globals such as CmdTimeout, OldTimeout, CmdFormat, FullSendData,
' FullReturnData and Comm_Port_In_Use.
Option Strict Off
Option Explicit On

Imports System.Text
Imports System.Math

Module ModuleGeneral

    ''' <summary>
    ''' Looks up a key in a delimited key=value string. For example, with cString "|A=1|B= x=y ",
    ''' field "b" and the default separators, the segment "B= x=y " splits into "B", " x" and "y ".
    ''' These are rejoined with "=" after trimming, giving "x=y".
    ''' </summary>
    Public Function GetTokenValue(ByVal cString As String, ByVal field As String, Optional ByVal Delimiter As String = "|", Optional ByVal DefaultReturn As String = "", Optional ByVal Equals As String = "=") As String
        Dim ReturnValue As String = ""
        Try


            ' Only one leading delimiter is removed, so the first key is not lost in an empty
            ' first segment.
            If Microsoft.VisualBasic.Left(cString, 1) = Delimiter Then
                cString = Mid(cString, 2) 'Shorten string, remove leading delimiter
            End If

            Dim Values() As String = Split(cString, Delimiter) 'Fill array with data
            For n As Integer = 0 To UBound(Values)
                Dim Bits() As String = Split(Values(n), Equals)
                ' Keys are compared trimmed and case-insensitively, and the first matching segment
                ' wins even if the key appears again later.
                If Trim(UCase(Bits(0))) = Trim(UCase(field)) Then
                    ' Every part after the first separator is rejoined with Equals, so a value
                    ' that itself contains the separator comes back whole. Each part is trimmed on
                    ' its own.
                    For n1 As Integer = 1 To UBound(Bits)
                        If n1 = 1 Then
                            ReturnValue = ReturnValue & Trim(Bits(n1))
                        Else
                            ReturnValue = ReturnValue & Equals & Trim(Bits(n1))
                        End If
                    Next

                    ' Exit Try jumps past the default check. A key that is found with an empty
                    ' value, or with no Equals at all, therefore returns "" rather than
                    ' DefaultReturn.
                    Exit Try

                End If
            Next

            If ReturnValue = "" Then ReturnValue = DefaultReturn

        Catch ex As Exception

            ' Any exception during parsing yields DefaultReturn.
            ReturnValue = DefaultReturn

        End Try


        GetTokenValue = ReturnValue

    End Function

    ''' <summary>
    ''' Sends Cmd with HexIn and leaves the reply data in HexOut and the final status in Cans. With
    ''' WritePort false nothing is printed or classified, HexOut is replaced by the full send
    ''' buffer, and Cans is left as the caller passed it.
    ''' </summary>
    Public Sub CommP2K(ByRef Cmd As String, _
                  ByRef Cans As Integer, _
                  ByRef HexIn As String, _
                  ByRef HexOut As String, _
                    Optional ByRef WritePort As Boolean = True) 'WritePort When false is used to just build packet but do not send it to the port

        Dim TC_Data As String, TC_Response_Mesg As String
        Dim LastError As ModuleGlobalVars.TCStatusP2K
        Dim Execution_Time As Double = 0
        Dim ErrStr As String = ""
        Dim Poll_Data As String = ""

        Try
            TC_Data = ""
            TC_Response_Mesg = ""
            HexOut = ""
            ' The shared send and return buffers are cleared, so a failed exchange cannot show
            ' bytes left over from the previous command.
            FullSendData = ""
            FullReturnData = ""
            If WritePort = True Then
                PrintStatus("NEW", 0)
            End If

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' HexIn is ByRef, so the caller's string is uppercased as well.
            HexIn = UCase(HexIn)

            If WritePort = True Then
                PrintStatus("Sending '" + Cmd + "' command with data '" + HexIn + _
                        "' to the radio...", 0)
            End If

            ' This one opcode/data pair gets FSACCmdTimeout. In driver mode it is set on the
            ' driver. In script mode the current CmdTimeout is saved in OldTimeout first, so
            ' Comm_Exit can put it back after this single call.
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
                ' For any other command, OldTimeout is set to the current timeout so that the
                ' restore at Comm_Exit leaves CmdTimeout unchanged.
                OldTimeout = CmdTimeout
            End If

            '*****Send command to module*****
            Try
                If RunAs = "RADIOCOMM" Then
                    ' The driver fills HexOut and both full buffers through its ByRef arguments
                    ' and returns the status code.
                    LastError = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)

                    Execution_Time = Round(Val(CommP2KPtr.Command_Execution_Time), 3)
                    ErrStr = "Error Description ==> " & CommP2KPtr.USB_GetLastDriverError(LastError)
                Else
                    'Scripts
                    TC_Response_Mesg = ""

                    Dim StrCommand As String

                    ' Substring(7) strips the "OPCODE=" prefix, so "OPCODE=004A" with data
                    ' "0000000600" becomes "CTRL=STRING=0040000000600"… more exactly, the opcode
                    ' "004A" followed directly by the data, then the TCI, TIMEOUT and READ fields.
                    StrCommand = "CMD=GENERIC_COMMAND;<>;CTRL=STRING=" & Cmd.Substring(7) & HexIn & "|TCI=UMTS|TIMEOUT=" & CmdTimeout & "|READ=YES"
                    SendToBRPC(StrCommand, TC_Response_Mesg)

                    Dim sstr As String = TC_Response_Mesg

                    ' Each reply field is a name, one separator character and a value, so every
                    ' Substring offset is the name length plus one; for example "Error_num" has 9
                    ' characters and uses Substring(10). Names are tested in this order and the
                    ' first Contains match wins.
                    Dim Args() As String = Split(sstr, ";<>;")

                    For j As Integer = 0 To UBound(Args)
                        If Args(j).Contains("Full_Send_Data") = True Then
                            FullSendData = Args(j).Substring(15)
                        ElseIf Args(j).Contains("Full_Return_Data") = True Then
                            FullReturnData = Args(j).Substring(17)
                        ElseIf Args(j).Contains("opcode_data_received") = True Then
                            HexOut = Args(j).Substring(21)
                        ElseIf Args(j).Contains("cmd_format_used") = True Then
                            CmdFormat = Args(j).Substring(16)
                        ElseIf Args(j).Contains("Error_num") = True Then
                            LastError = CInt(Args(j).Substring(10))
                        ElseIf Args(j).Contains("Execution_time") = True Then
                            Execution_Time = Convert.ToDouble(Args(j).Substring(15))
                            ' The script reports milliseconds; for example, "1234" becomes 1.234
                            ' seconds.
                            Execution_Time = Execution_Time / 1000
                            Execution_Time = Round(Execution_Time, 3)
                        ElseIf Args(j).Contains("Error_String") = True Then
                            ErrStr = "Error Description ==>" & Args(j).Substring(13)
                        End If
                    Next j

                    Try
                        ' The first four characters of the received opcode data are dropped. Mid
                        ' returns an empty string when the text is shorter than that.
                        HexOut = Mid(HexOut, 5)
                    Catch ex As Exception
                        'OK.  Do nothing.
                    End Try
                End If
            Catch
                ' Any exception from the driver or the socket lands here. Cans gets whatever
                ' LastError held when the failure occurred, and printing and classification are
                ' skipped.
                PrintStatus("Error occured while sending '" + Cmd + "' with data '" + HexIn + "'.", 2)
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                Cans = LastError
                GoTo Comm_Exit
            End Try

            If WritePort = True Then

                PrintStatus("Sent to radio:", 0)
                ' A send buffer that begins with the hex pair 4154 is shown decoded as a whole.
                ' Any other buffer is split into header and data at fixed offsets.
                If Mid(FullSendData, 1, 4) = "4154" Then
                    PrintStatus("ASCII format: " & Hex2Ascii(FullSendData, False), 0)
                Else
                    If RunAs = "RADIOCOMM" Then
                        CmdFormat = CommP2KPtr.Command_Format
                    End If
                    ' The send buffer carries 16 hex characters before the header. The header is
                    ' 16 characters long for "P2K", and every other format takes the 24-character
                    ' layout.
                    If CmdFormat = "P2K" Then
                        PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 16), 0)
                        PrintStatus("TC Send Data: " & Mid(FullSendData, 33), 0)
                    Else
                        PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 24), 0)
                        PrintStatus("TC Send Data: " & Mid(FullSendData, 41), 0)
                    End If

                End If
                PrintStatus("", 0)
                PrintStatus("Returned from radio:", 0)
                If Mid(FullSendData, 1, 4) = "4154" Then
                    PrintStatus("ASCII format: " & Hex2Ascii(FullReturnData, False), 0)
                    ' For these text commands, a reply containing the hex sequence 4552524F52
                    ' forces Fail_NoOKResponse even when the driver reported success.
                    If FullReturnData.Contains("4552524F52") Then
                        LastError = TCStatusP2K.Fail_NoOKResponse
                    End If
                Else
                    ' The receive buffer carries 12 hex characters before its header. When the
                    ' parser answers "PARSEASCII", the data after the header is also shown decoded
                    ' as text.
                    If CmdFormat = "P2K" Then
                        PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 16), 0)
                        PrintStatus("TC Receive Data: " & Mid(FullReturnData, 29), 0)
                        If ParseTestCommandheader("P2K", Mid(FullReturnData, 13, 16), False) = "PARSEASCII" Then
                            PrintStatus("TC ASCII Error: " & Hex2Ascii(Mid(FullReturnData, 29), False), 0)
                        End If
                    Else
                        PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 24), 0)
                        PrintStatus("TC Receive Data: " & Mid(FullReturnData, 37), 0)
                        If ParseTestCommandheader("P2K05", Mid(FullReturnData, 13, 24), False) = "PARSEASCII" Then
                            PrintStatus("TC ASCII Error: " & Hex2Ascii(Mid(FullReturnData, 37), False), 0)
                        End If
                    End If
                End If
                PrintStatus("", 0)

                If LastError <> TCStatusP2K.TCSuccess_DataP2K And _
                   LastError <> TCStatusP2K.TCSuccess_NoDataP2K And _
                   LastError <> TCStatusP2K.TCSuccess_DataPresentBitNotSet And _
                   LastError <> TCStatusP2K.TCSuccess_FailBitSet Then

                    PrintStatus(Cmd + " ==>FAILED", 2)

                    Select Case LastError
                        Case TCStatusP2K.Fail_NoOKResponse
                            PrintStatus("OK Response not received", 2)
                        Case TCStatusP2K.Fail_NotEnoughReturnData
                            PrintStatus("Not enough return data from radio", 2)
                        Case TCStatusP2K.Fail_SequenceTagMismatch
                            PrintStatus("Sequence tag mismatch", 2)
                        Case Else
                            PrintStatus("Driver answer ==> " & LastError, 2)
                    End Select

                    PrintStatus(ErrStr, 2)
                    PrintStatus("Time to execute command: " & Execution_Time & " seconds.", 2)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 2)
                    PrintStatus("LINEFEED", 2)

                    Cans = LastError
                Else

                    ' These two codes print with PassFail 3, which PrintStatus does not map, so
                    ' the box keeps the white background set by the earlier calls. Cans is
                    ' normalised to TCSuccess_NoDataP2K.
                    If LastError = TCStatusP2K.TCSuccess_DataPresentBitNotSet Then
                        PrintStatus(Cmd + " ==>SUCCESSFUL", 3)
                        PrintStatus("DataPresentBit not Set", 3)
                        PrintStatus("Time to execute command: " & Execution_Time & " seconds.", 3)
                        PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                        PrintStatus("LINEFEED", 3)

                        Cans = TCStatusP2K.TCSuccess_NoDataP2K

                    ElseIf LastError = TCStatusP2K.TCSuccess_FailBitSet Then
                        PrintStatus(Cmd + " ==>SUCCESSFUL", 3)
                        PrintStatus("FailBit is Set", 3)
                        PrintStatus("Time to execute command: " & Execution_Time & " seconds.", 3)
                        PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                        PrintStatus("LINEFEED", 3)

                        Cans = TCStatusP2K.TCSuccess_NoDataP2K

                    Else
                        PrintStatus(Cmd + " ==>SUCCESSFUL", 1)
                        PrintStatus("Time to execute command: " & Execution_Time & " seconds.", 1)
                        PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 1)
                        PrintStatus("LINEFEED", 1)

                        Cans = LastError

                    End If

                End If

            Else
                ' A packet-only call returns the full send buffer instead of the reply data.
                HexOut = FullSendData
            End If

Comm_Exit:
            If RunAs = "RADIOCOMM" Then
                'This Timeout command is reseting to orginal FSAC timeout
                If Cmd = "OPCODE=004A" And HexIn = "0000000600" Then
                    ' After the special command, the driver timeout goes back to CmdTimeout,
                    ' undoing the FSAC setting made before the send.
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                End If

                'If polling is on and command send succesfully then
                If (Cans = TCStatusP2K.TCSuccess_NoDataP2K _
                           Or Cans = TCStatusP2K.TCSuccess_DataP2K) And _
                           Poll_After_Command = True Then
                    PrintStatus("Polling started...", 0)
                    Serial_Polling_State = True
                    LastError = CommP2KPtr.Port_Polling(Poll_Data)
                    PrintStatus("Polling Data: " & Poll_Data & vbNewLine, 1)
                    PrintStatus("Polling completed..." & vbNewLine, 1)
                    PollingHexData = Poll_Data
                    Serial_Polling_State = False
                End If
            Else 'update globals from driver
                ' Script mode restores the timeout saved before the send. For ordinary commands
                ' this writes back the same value.
                CmdTimeout = OldTimeout
            End If

            ' Reached on both the success path and the error path, because the inner Catch jumps
            ' to Comm_Exit.
            Comm_Port_In_Use = False

            Cursor.Current = System.Windows.Forms.Cursors.Default

        Catch Err_Out As Exception

            Dim ErrDesc As String = ""

        End Try

    End Sub

    ''' <summary>
    ''' Returns "PARSEASCII" when the header's return code marks the following data as ASCII error
    ''' text, and "" in every other case.
    ''' </summary>
    Public Function ParseTestCommandheader(ByVal CommandType As String, ByVal Inputstring As String, ByVal DisplayResult As Boolean) As String

        ParseTestCommandheader = ""

        ' Empty or Nothing input returns "".
        If Inputstring = "" Or Inputstring Is Nothing Then
            Exit Function
        End If

        Dim bInputstring As String
        Dim bHighByte As Boolean
        Dim Istart As Integer

        If CommandType = "P2K" Then

            bInputstring = Inputstring

            'Highbyte
            bHighByte = False
            Dim BinStr As String
            Dim Retcode As String

            ' The first header word is turned into binary text, and the first bit of its 16-bit
            ' window chooses how the second word is read.
            BinStr = Dec2Bin(Hex2Dec(Mid(bInputstring, 1, 4)))
            ' When the binary text is longer than 16 characters, reading starts at character 17,
            ' so the first 16 are skipped.
            If Len(BinStr) > 16 Then Istart = 17 Else Istart = 1

            Select Case Mid(BinStr, Istart, 1)
                Case "0"
                    bHighByte = True
                Case "1"

            End Select

            BinStr = Dec2Bin(Hex2Dec(Mid(bInputstring, 5, 4)))
            If Len(BinStr) > 16 Then Istart = 17 Else Istart = 1

            ' This branch only inspects a 4-bit field and assigns nothing, so it always returns
            ' "".
            If bHighByte = True Then
                Select Case Mid(BinStr, Istart, 4)
                    Case "0000"   'No error
                    Case "0001"

                End Select

            Else

                ' Eight bits of the second word become a hex code. Only the codes from "80" upward
                ' that are listed below return "PARSEASCII".
                Retcode = Dec2Hex(Bin2Dec(Mid(BinStr, Istart, 8)), 1)
                Select Case Retcode
                    Case "00"   'No error
                    Case "01"   'Too many items in list
                    Case "02"   'No memory
                    Case "03"   'Invalid value
                    Case "04"   'Not Initialized
                    Case "05"   'No items match query
                    Case "06"   'Failed to encode response to query
                    Case "07"   'Failed to decode response to query
                    Case "08"   'Out Of Service for response to query
                    Case "09"   'Busy for response to query
                    Case "0A"   'No answer for response to query
                    Case "0B"   'Value read is not correct
                    Case "0C"   'Value write is not correct
                    Case "0D"   'Service cannot be activated
                    Case "0E"   'Service cannot be deactivated
                    Case "0F"   'Service not enabled for response to query
                    Case "80"   'General test command error
                        ParseTestCommandheader = "PARSEASCII"
                    Case "83"   'SMS discard method failure
                        ParseTestCommandheader = "PARSEASCII"
                    Case "84"   'SMS sent timeout
                        ParseTestCommandheader = "PARSEASCII"
                    Case "85"   'SMS sent failure
                        ParseTestCommandheader = "PARSEASCII"
                    Case "87"   'Cell Broadcast handling fail
                        ParseTestCommandheader = "PARSEASCII"
                    Case "8A"   'Invalid destination address
                        ParseTestCommandheader = "PARSEASCII"
                    Case "8C"   'SMS read failure
                        ParseTestCommandheader = "PARSEASCII"
                    Case "91"   'SMS save timeout
                        ParseTestCommandheader = "PARSEASCII"

                End Select
            End If

        ElseIf CommandType = "P2K05" Then

            bInputstring = Inputstring

            Dim BinStr As String

            BinStr = Dec2Bin(Hex2Dec(Mid(bInputstring, 1, 2)))
            ' The "0" branch only inspects bits and assigns nothing, so it always returns "".
            Select Case Mid(BinStr, 9, 1)
                Case "0"
                    BinStr = Dec2Bin(Hex2Dec(Mid(bInputstring, 9, 4)))
                    Select Case Mid(BinStr, 16, 1)
                        Case "0"      'NoError
                        Case "1"      'Error
                    End Select
                Case "1"
                    BinStr = Dec2Bin(Hex2Dec(Mid(bInputstring, 1, 2)))
                    Select Case Mid(BinStr, 14, 1)
                        Case "0"      'NoError
                        Case "1"      'Error
                    End Select
                    Select Case Mid(BinStr, 15, 1)
                        Case "0"      'NoError
                        Case "1"      'Error
                    End Select
                    Select Case Mid(BinStr, 16, 1)
                        Case "0"      'NoError
                        Case "1"      'Error
                    End Select

                    ' The return code is taken directly as hex characters 11–12 of the header and
                    ' compared as text. A lowercase "8a" therefore does not match "8A".
                    Select Case Mid(bInputstring, 11, 2)
                        Case "00"   'Test Executed Successfully
                        Case "01"   'Test exists but permission is denied
                        Case "02"   'Parameter Item Does Not Exist
                        Case "03"   'Encode Failure
                        Case "04"   'IO Time Out
                        Case "05"   'Modem is busy
                        Case "06"   'Decode Failure
                        Case "07"   'Performance Failure
                        Case "08"   'Value Out Of Range
                        Case "09"   'Radio Not Power Up
                        Case "0A"   'Test Does Not Exists
                        Case "0B"   'Secure Condition
                        Case "0C"   'Radio Uninitialized
                        Case "0D"   'Invalid Parm Request
                        Case "0E"   'Generic Error
                        Case "0F"   'Invalid Cmd Request Length
                        Case "10"   'Generic Com Error
                        Case "11"   'Generic Get Error
                        Case "80"   'General test command error
                            ParseTestCommandheader = "PARSEASCII"
                        Case "83"   'SMS discard method failure
                            ParseTestCommandheader = "PARSEASCII"
                        Case "84"   'SMS sent timeout
                            ParseTestCommandheader = "PARSEASCII"
                        Case "85"   'SMS sent failure
                            ParseTestCommandheader = "PARSEASCII"
                        Case "87"   'Cell Broadcast handling fail
                            ParseTestCommandheader = "PARSEASCII"
                        Case "8A"   'Invalid destination address
                            ParseTestCommandheader = "PARSEASCII"
                        Case "8C"   'SMS read failure
                            ParseTestCommandheader = "PARSEASCII"
                        Case "91"   'SMS save timeout
                            ParseTestCommandheader = "PARSEASCII"
                    End Select
            End Select
        End If

    End Function

    ''' <summary>
    ''' Appends a line to the status box and sets its background from PassFail. A few reserved words
    ''' act as commands instead of text.
    ''' </summary>
    Public Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)
        Try
            Dim Info As String

            ' "CLEAR" and "NEW" both empty the box, "LINEFEED" adds a blank line, and "COLOR"
            ' leaves the text untouched.
            Select Case DatatoSend
                Case "CLEAR"
                    StatusBoxPtr.txtStatus.Text = ""
                Case "COLOR"
                Case "NEW"
                    StatusBoxPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    StatusBoxPtr.txtStatus.Text = StatusBoxPtr.txtStatus.Text & vbNewLine
                Case Else

                    Info = StatusBoxPtr.txtStatus.Text

                    ' When the box is empty, the text is placed without a newline, so the box
                    ' never starts with a blank line.
                    If Info = "" Then
                        StatusBoxPtr.txtStatus.Text = DatatoSend
                    Else
                        StatusBoxPtr.txtStatus.Text = StatusBoxPtr.txtStatus.Text & vbNewLine & DatatoSend
                    End If

            End Select

            ' 0 gives white, 1 green and 2 red. Any other value, such as the 3 used by CommP2K,
            ' leaves the background as it was.
            Select Case PassFail
                Case 0 'neutral
                    StatusBoxPtr.txtStatus.BackColor = Color.White
                Case 1 'pass
                    StatusBoxPtr.txtStatus.BackColor = Color.LawnGreen
                Case 2 'fail
                    StatusBoxPtr.txtStatus.BackColor = Color.Red
            End Select

            ' Lets the box repaint while the caller is blocked waiting on the radio.
            Application.DoEvents()
        Catch ex As Exception

            ' Any exception is ignored, so status output never interrupts a command.
            Dim ErrDesc As String = ""

        End Try

    End Sub

    ''' <summary>
    ''' Exchanges one request with a local listener on port 13000 in three steps. It sends the
    ''' length-prefixed command and reads an acknowledgement, sends "EXEC", then reads a length
    ''' header and the body it announces.
    ''' </summary>
    Private Sub SendToBRPC(ByVal InputString As String, ByRef OutputString As String)

        Dim c As Long = 0
        Dim status As String = ""
        Dim l As Long = 0
        Dim RM As Long = 0
        Dim PL As Long = 0
        Dim i As Integer

        Dim TcpClntA As New System.Net.Sockets.TcpClient
        Dim NtwkStrmA As System.Net.Sockets.NetworkStream
        Dim _port As String = "13000"

        Try

            TcpClntA.Connect("127.0.0.1", CInt(_port))

            ' Interrogate network connection
            NtwkStrmA = TcpClntA.GetStream

            'Make sure we can read and write
            If Not NtwkStrmA.CanRead Or Not NtwkStrmA.CanWrite Then
                TcpClntA.Close()
                Exit Sub
            End If

            'Add 4 digit number on front of command that contains the number of characters
            InputString = EnsureStringLength(CStr(Len(InputString)), 4, -1) & InputString

            ' TxData gets one element per character of the prefixed command, filled with each
            ' character's AscW code.
            ReDim TxData(InputString.Length - 1)

            'Load transmit variable
            For i = 0 To InputString.Length - 1
                TxData(i) = AscW(InputString(i))
            Next

            'Send Command
            NtwkStrmA.Write(TxData, 0, TxData.GetLength(0))

            'Define Buffers
            TcpClntA.ReceiveBufferSize = 1000
            ReDim RxData(TcpClntA.ReceiveBufferSize)

            'Wait for response
            NtwkStrmA.ReadTimeout = 10000
            ' This first reply serves only as an acknowledgement, and its content is not used. The
            ' read times out after 10 seconds.
            NtwkStrmA.Read(RxData, 0, TcpClntA.ReceiveBufferSize)

            ' These four bytes spell "EXEC" and ask the listener to run the command.
            ReDim TxData(3)
            TxData(0) = Asc("E")
            TxData(1) = Asc("X")
            TxData(2) = Asc("E")
            TxData(3) = Asc("C")

            'Send Command
            NtwkStrmA.Write(TxData, 0, TxData.GetLength(0))

            'Read the number of bytes of the response
            ReDim RxData(8)

            ' The 8-character ASCII length counts the header itself. For example, "00000120"
            ' leaves RM = 112 bytes of body to read.
            NtwkStrmA.Read(RxData, 0, 8)
            status = Encoding.ASCII.GetString(RxData)
            RM = CLng(status) - 8

            ReDim RxData(CInt(RM))

            ' The body may take much longer than the acknowledgement, so the read timeout is
            ' raised to 256 seconds.
            NtwkStrmA.ReadTimeout = 256000

            Do

                ' The body is read in chunks of at most 5000 bytes. Because Read can return fewer
                ' bytes than asked, RM and l track what remains and where the next chunk goes.
                PL = Math.Min(5000, RM)
                Dim tmpBuf(CInt(PL)) As Byte

                'Preform the read
                Try
                    c = NtwkStrmA.Read(tmpBuf, 0, CInt(PL))
                Catch ex As System.Net.Sockets.SocketException
                    PrintStatus(ex.Message, 0)
                End Try

                ' A read of zero bytes means the listener closed the connection early. The
                ' resulting IOException reaches the Catch below.
                If c = 0 Then
                    Throw New System.IO.IOException("Connection closed before all data was received.")
                End If

                'Copy to main buffer
                tmpBuf.CopyTo(RxData, l)

                'Decrease remaining bytes count
                RM = RM - c

                'Increase array index counter
                l = l + c

            Loop While RM > 0

            'Convert to string
            status = Encoding.ASCII.GetString(RxData)

            Dim Response As String = ""
            Dim counter As Integer

            counter = 0
            ' The response ends at the first zero byte, so any unfilled tail of RxData is left
            ' out.
            Do While status(counter) <> ChrW(0)
                Response &= CStr(status(counter))
                counter += 1
            Loop

            'Clean up
            TcpClntA.Close()

            ' OutputString is set only here. On the early exit the caller's value stays as it was,
            ' so CommP2K parses no fields. Other failures are passed on to the caller.
            OutputString = Response

        Catch ex As System.Exception

            ' The socket is closed and the exception is passed on, so CommP2K's inner Catch
            ' reports the failure and sets Cans.
            TcpClntA.Close()
            Throw

        End Try

    End Sub

End Module
