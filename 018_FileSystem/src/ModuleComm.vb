' Sends test commands to a radio and logs each exchange, either through the driver object
' CommP2KPtr/CommQCPtr or, when RunAs is not "RADIOCOMM", by relaying the command over a local TCP
' connection and parsing the key/value reply. CommP2K and CommQC each clear the shared
' FullSendData/FullReturnData buffers, send one command, and print the sent and returned frames,
' split into header and data when the frame is not the 4154 special case. Each then turns the
' driver status into a result code or pass flag and may run a port poll afterwards. CommP2K asks
' ParseTestCommandheader whether the returned data holds ASCII error text. SetupCommPort and
' SetupUSBMode configure the driver's port, timeout and connection mode, which the send routines
' rely on.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Net.Sockets
Module ModuleComm
    ''' <summary>
    ''' Decides the header width used when printing frames. It is set from the driver's
    ''' Command_Format in RADIOCOMM mode, or from the "cmd_format_used" field of a relayed reply,
    ''' and keeps its last value between calls when a reply lacks that field.
    ''' </summary>
    Dim CmdFormat As String = ""

    ''Sub is used to send command to the radio through Interface DLL command (TESTCMD) with Header & Data.
    Public Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        ' Cans receives the raw status on failure or plain success, and TCSuccess_NoDataP2K for
        ' the DataPresentBitNotSet and FailBitSet success variants. Cans is assigned only when
        ' WritePort is True or the send throws. With WritePort False nothing is printed and HexOut
        ' is replaced by the full sent frame.
        Dim FullStatusP2K As TCStatusP2K
        Dim TCExecutionTime As Double
        Dim StrTemp, StrErrorDescription, PollingData As String
        Dim ArrTemp() As String
        Dim LoopValue As Integer
        Try
            PollingData = ""
            StrErrorDescription = ""
            ' The shared buffers are cleared first so that a failed send cannot leave the previous
            ' command's frames to be printed or parsed.
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""
            If WritePort = True Then
                PrintStatus("NEW", 0)
            End If
            Cursor.Current = Cursors.WaitCursor

            ' HexIn is ByRef, so the caller's string is also upper-cased. The comparisons with
            ' "0000000600" below depend on this upper-case form.
            HexIn = UCase(HexIn)
            If WritePort = True Then
                PrintStatus("Sending '" + Cmd + "' command with data '" + HexIn + "' to the radio...", 0)
            End If
            'Update for RadioComm Command Timing
            If RunAs = "RADIOCOMM" Then 'For ~automatic~ gets, BP should have updated DLL timeout if saved; so read BP timeout here...for polls this code wont run
                ' This one opcode/data pair gets the longer FSACCmdTimeout; the RestoreTimeout
                ' block puts CmdTimeout back once the command has finished.
                If Cmd = "OPCODE=004A" And HexIn = "0000000600" Then 'Opgroup/Opgroup2/SW/FPGA(ES)
                    IntResponse = CommP2KPtr.SetCmdTimeout(FSACCmdTimeout)
                ElseIf Cmd = "OPCODE=004A" And HexIn <> "0000000600" Then 'Model name/Serial number
                    ' Any other data with opcode 004A runs with the normal CmdTimeout.
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                End If
            End If
            Try
                If RunAs = "RADIOCOMM" Then
                    ' The driver fills HexOut, FullSendData and FullReturnData through its ByRef
                    ' arguments and returns the status code.
                    FullStatusP2K = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
                    TCExecutionTime = Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3)
                    StrErrorDescription = "Error Description ==> " & CommP2KPtr.USB_GetLastDriverError(FullStatusP2K)
                Else 'Running as BP spawned application
                    StrTemp = ""
                    ' Substring(7) drops the seven-character "OPCODE=" prefix, so Cmd
                    ' "OPCODE=004A" with HexIn "0000000600" is sent as
                    ' "CTRL=STRING=004A0000000600". The reply, or "" if the relay fails, comes
                    ' back in StrTemp.
                    SendToBRPC("CMD=GENERIC_COMMAND;<>;CTRL=STRING=" & Cmd.Substring(7) & HexIn & "|TCI=UMTS|TIMEOUT=" & CmdTimeout & "|READ=YES", StrTemp)
                    ' The reply is a list of "Name=value" fields joined by ";<>;". Each Substring
                    ' offset below is the field name's length plus one for the "=", e.g.
                    ' "Full_Send_Data" has 14 characters, so the value starts at index 15.
                    ArrTemp = Split(StrTemp, ";<>;")
                    For LoopValue = 0 To UBound(ArrTemp)
                        If ArrTemp(LoopValue).Contains("Full_Send_Data") Then
                            FullSendData = ArrTemp(LoopValue).Substring(15)
                        ElseIf ArrTemp(LoopValue).Contains("Full_Return_Data") Then
                            FullReturnData = ArrTemp(LoopValue).Substring(17)
                        ElseIf ArrTemp(LoopValue).Contains("opcode_data_received") Then
                            HexOut = ArrTemp(LoopValue).Substring(21)
                        ElseIf ArrTemp(LoopValue).Contains("cmd_format_used") Then
                            CmdFormat = ArrTemp(LoopValue).Substring(16)
                        ElseIf ArrTemp(LoopValue).Contains("Error_num") Then
                            ' With Option Strict Off, the numeric text is implicitly converted to
                            ' the TCStatusP2K status.
                            FullStatusP2K = ArrTemp(LoopValue).Substring(10)
                        ElseIf ArrTemp(LoopValue).Contains("Execution_time") Then
                            ' The relayed time is divided by 1000 before rounding, so "1234"
                            ' becomes 1.234, matching the seconds printed in the log.
                            TCExecutionTime = Math.Round(Convert.ToDouble(ArrTemp(LoopValue).Substring(15)) / 1000.0, 3)
                        ElseIf ArrTemp(LoopValue).Contains("Error_String") Then
                            StrErrorDescription = "Error Description ==>" & ArrTemp(LoopValue).Substring(13)
                        End If
                    Next
                End If
            Catch
                ' The legacy Err object still carries the number and description of the exception
                ' caught by this bare Catch.
                PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                ' Cans gets whatever FullStatusP2K held when the exception occurred, which is its
                ' default if no status had been assigned yet.
                Cans = FullStatusP2K
                ' The jump skips all frame logging but still restores the timeout and may start
                ' polling.
                GoTo RestoreTimeout
            End Try

            If WritePort = True Then
                PrintStatus("Sent to radio:", 0)
                ' Frames that begin with these four hex characters are printed whole in ASCII
                ' instead of being split into header and data.
                If Mid(FullSendData, 1, 4) = "4154" Then ' special case for 4154xxxxxxyy.
                    PrintStatus("ASCII format: " + Hex2Ascii(FullSendData, False), 0)
                Else

                    If RunAs = "RADIOCOMM" Then
                        ' Only the driver path refreshes CmdFormat here; in relay mode it was
                        ' already taken from the reply.
                        CmdFormat = CommP2KPtr.Command_Format
                    End If

                    ' Mid is 1-based and counts hex characters. A P2K send header is the 16
                    ' characters after the first 16, and its data starts at 33. Any other format
                    ' uses a 24-character header with data from 41.
                    If CmdFormat = "P2K" Then
                        PrintStatus("TC Send Header: " + Mid(FullSendData, 17, 16), 0)
                        PrintStatus("TC Send Data: " + Mid(FullSendData, 33), 0)
                    Else
                        PrintStatus("TC Send Header: " + Mid(FullSendData, 17, 24), 0)
                        PrintStatus("TC Send Data: " + Mid(FullSendData, 41), 0)
                    End If
                End If
                PrintStatus("", 0)
                PrintStatus("Returned from radio:", 0)

                If Mid(FullSendData, 1, 4) = "4154" Then ' special case for 4154xxxxxxyy.
                    PrintStatus("ASCII format: " + Hex2Ascii(FullReturnData, False), 0)
                    ' A returned frame containing this hex sequence overrides the driver status
                    ' with Fail_NoOKResponse, so it is reported as a failure below.
                    If FullReturnData.Contains("4552524F52") Then 'Check for Fail_NoOKResponse
                        FullStatusP2K = TCStatusP2K.Fail_NoOKResponse
                    End If
                Else
                    If CmdFormat = "P2K" Then
                        ' Returned frames have a 12-character prefix, so the header starts at 13.
                        ' P2K data then begins at 29 (13 + 16), and other formats at 37 (13 + 24).
                        PrintStatus("TC Receive Header: " + Mid(FullReturnData, 13, 16), 0)
                        PrintStatus("TC Receive Data: " + Mid(FullReturnData, 29), 0)
                        ' "PARSEASCII" means the header's status marks the data as an error text,
                        ' which is then also printed as ASCII.
                        If ParseTestCommandheader("P2K", Mid(FullReturnData, 13, 16), False) = "PARSEASCII" Then
                            PrintStatus("TC ASCII Error: " & Hex2Ascii(Mid(FullReturnData, 29), False), 0)
                        End If
                    Else
                        PrintStatus("TC Receive Header: " + Mid(FullReturnData, 13, 24), 0)
                        PrintStatus("TC Receive Data: " + Mid(FullReturnData, 37), 0)
                        If ParseTestCommandheader("P2K05", Mid(FullReturnData, 13, 24), False) = "PARSEASCII" Then
                            PrintStatus("TC ASCII Error: " & Hex2Ascii(Mid(FullReturnData, 37), False), 0)
                        End If
                    End If
                End If
                PrintStatus("", 0)
                ' Only these four statuses count as success; every other value, including the
                ' Fail_ codes set above, is logged as a failure with the timing details.
                If FullStatusP2K <> TCStatusP2K.TCSuccess_DataP2K And FullStatusP2K <> TCStatusP2K.TCSuccess_NoDataP2K And FullStatusP2K <> TCStatusP2K.TCSuccess_DataPresentBitNotSet And FullStatusP2K <> TCStatusP2K.TCSuccess_FailBitSet Then
                    PrintStatus(Cmd & " ==>FAILED", 2)

                    Select Case FullStatusP2K
                        Case TCStatusP2K.Fail_NoOKResponse
                            PrintStatus("OK Response not received", 2)
                        Case TCStatusP2K.Fail_NotEnoughReturnData
                            PrintStatus("Not enough return data from radio", 2)
                        Case TCStatusP2K.Fail_SequenceTagMismatch
                            PrintStatus("Sequence tag mismatch", 2)
                        Case Else
                            PrintStatus("Driver answer ==> " & FullStatusP2K, 2)
                    End Select

                    PrintStatus(StrErrorDescription, 2)
                    PrintStatus("Time to execute command: " & TCExecutionTime & " seconds.", 2)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 2)
                    PrintStatus("LINEFEED", 2)
                    Cans = FullStatusP2K
                ElseIf FullStatusP2K = TCStatusP2K.TCSuccess_DataPresentBitNotSet Then
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                    PrintStatus("DataPresentBit not Set", 3)
                    PrintStatus("Time to execute command: " & TCExecutionTime & " seconds.", 3)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                    PrintStatus("LINEFEED", 3)
                    ' The two flagged success variants are reported to the caller as
                    ' TCSuccess_NoDataP2K, so callers only need to check the plain success codes.
                    Cans = TCStatusP2K.TCSuccess_NoDataP2K
                ElseIf FullStatusP2K = TCStatusP2K.TCSuccess_FailBitSet Then
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                    PrintStatus("FailBit is Set", 3)
                    PrintStatus("Time to execute command: " & TCExecutionTime & " seconds.", 3)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                    PrintStatus("LINEFEED", 3)
                    Cans = TCStatusP2K.TCSuccess_NoDataP2K
                Else
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                    PrintStatus("Time to execute command: " & TCExecutionTime & " seconds.", 1)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 1)
                    PrintStatus("LINEFEED", 1)
                    ' Plain success passes the driver's own status through unchanged, either
                    ' TCSuccess_DataP2K or TCSuccess_NoDataP2K.
                    Cans = FullStatusP2K
                End If

            Else
                ' Without logging, HexOut ends up holding the sent frame rather than the returned
                ' opcode data.
                HexOut = FullSendData
            End If
RestoreTimeout:
            'Restore the setting of CmdTimeout as Service Programming is complete.
            If RunAs = "RADIOCOMM" Then
                'Check if we have finished Read OpGroup, Read OpGroup2, Read SW Version, or Read EEPROM.
                'If so, set the timeout value back to CmdTimeout.
                If Cmd = "OPCODE=004A" And HexIn = "0000000600" Then 'Opgroup/Opgroup2/SW/FPGA(ES)
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                End If
                ' Polling runs only in RADIOCOMM mode, after a success code in Cans, and when
                ' Poll_After_Command is set. Cans is read here even on the WritePort False path,
                ' where this call did not assign it.
                If (Cans = TCStatusP2K.TCSuccess_NoDataP2K Or Cans = TCStatusP2K.TCSuccess_DataP2K) And Poll_After_Command = True Then  'Start polling if active
                    PrintStatus("Polling started...", 0)
                    ' Serial_Polling_State is True only while Port_Polling runs. The poll's text
                    ' is kept in PollingHexData for later use.
                    Serial_Polling_State = True
                    FullStatusP2K = CommP2KPtr.Port_Polling(PollingData)
                    PrintStatus("Polling Data: " & PollingData & vbCrLf, 1)
                    PrintStatus("Polling completed..." & vbCrLf, 1)
                    PollingHexData = PollingData
                    Serial_Polling_State = False
                End If
            End If
            ' Comm_Port_In_Use is cleared both here and in the outer Catch, so a thrown exception
            ' still releases the port flag.
            Comm_Port_In_Use = False

            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Dim ErrDescriptoin As String = ""
            Comm_Port_In_Use = False
            Cursor.Current = Cursors.Default
            ErrorHandler(ex)
        End Try
    End Sub
    '-----------------------------------
    ''QC Commun Sub
    Public Sub CommQC(ByRef Cmd As String, ByRef Pass As Boolean, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        ' This differs from CommP2K in several ways: it always uses the QC driver, never changes
        ' the timeout, and reports a Boolean Pass instead of a status code. Pass is set False
        ' first and becomes True only on the logging path with TCSuccess_DataQC.
        Dim QCStatus As TCStatusQC
        Dim PollingData As String
        Dim AddtionalCmdCount As Short
        Try
            PollingData = ""
            Pass = False
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""
            If WritePort = True Then
                PrintStatus("NEW")
            End If
            Cursor.Current = Cursors.WaitCursor

            AddtionalCmdCount = 0
            If WritePort = True Then
                ' This message is printed before HexIn is upper-cased, so the log shows the
                ' caller's original casing.
                PrintStatus("Sending '" + Cmd + "' command with data '" + HexIn + "' to the radio...")
            End If
            HexIn = UCase(HexIn)
            Try
                QCStatus = CommQCPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData)
            Catch
                PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                Pass = False
                ' On a send exception the routine returns immediately with Pass False, skipping
                ' the logging and polling steps.
                Exit Sub
            End Try

            If WritePort = True Then
                PrintStatus("Sent to radio: " + FullSendData)
                If Mid(FullSendData, 1, 4) = "4154" Then ' special case for 4154xxxxxxyy.
                    PrintStatus("ASCII format: " + Hex2Ascii(FullSendData))
                End If
                PrintStatus("Returned from radio: " + FullReturnData)
                If Mid(FullSendData, 1, 4) = "4154" Then ' special case for 4154xxxxxxyy.
                    PrintStatus("ASCII format: " + Hex2Ascii(FullReturnData))
                End If
                ' Only TCSuccess_DataQC counts as success here; there are no flagged success
                ' variants as in CommP2K.
                If QCStatus <> TCStatusQC.TCSuccess_DataQC Then
                    PrintStatus(Cmd + " ==>FAILED", 2)
                    PrintStatus("Driver answer ==> " & QCStatus, 2)
                    PrintStatus("Time to execute command: " & Math.Round(Val(CommQCPtr.Command_Execution_Time), 3) & " seconds.", 2)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 2)
                    PrintStatus("LINEFEED", 2)
                    Pass = False
                Else
                    PrintStatus(Cmd + " ==>SUCCESSFUL")
                    PrintStatus("Time to execute command: " & Math.Round(Val(CommQCPtr.Command_Execution_Time), 3) & " seconds.")
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.")
                    PrintStatus("LINEFEED")
                    Pass = True
                End If
            Else
                ' Pass stays False on this path, so the polling step below never runs when
                ' WritePort is False.
                HexOut = FullSendData
            End If

            ' Polling follows only a logged success and an active Poll_After_Command.
            ' Serial_Polling_State brackets the Port_Polling call.
            If Pass = True And Poll_After_Command = True Then  'Start polling if active
                PrintStatus("Polling started...")
                Serial_Polling_State = True
                QCStatus = CommQCPtr.Port_Polling(PollingData)
                PrintStatus("Polling Data: " & PollingData & vbCrLf)
                PrintStatus("Polling completed..." & vbCrLf)
                PollingHexData = PollingData
                Serial_Polling_State = False
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    '-------------------------------------------------------------------------
    Public Function ParseTestCommandheader(ByVal CommandType As String, ByVal Inputstring As String, ByVal DisplayResult As Boolean) As String
        ' Returns "PARSEASCII" only when the header's status bit marks a failure and the return
        ' code is one of the listed error codes; every other input yields "". CommandType selects
        ' the layout: "P2K" for the 16-character header and "P2K05" for the 24-character one.
        Dim HexData As String
        Dim BinData As String
        Dim DecNum As Long
        Dim ReturnStatus As String
        Dim PointNumber As Integer
        Dim SuccessBit As Boolean
        ParseTestCommandheader = ""

        ' Comparing Nothing with "" is True in Visual Basic, so the first test already covers a
        ' null header.
        If Inputstring = "" Or Inputstring Is Nothing Then
            Exit Function
        End If
        If CommandType = "P2K" Then
            HexData = Inputstring
            SuccessBit = False ''mode 0
            ' The first four hex characters are one 16-bit word. Its binary text supplies the
            ' status bit that chooses the success or error path.
            DecNum = HEX2DEC(Mid(HexData, 1, 4)) ''Convert Response bytes from Hex2decimal
            BinData = DEC2Bin(DecNum) ''Convert decimal2binary 
            ' Longer binary text is read from position 17; otherwise from position 1, the leftmost
            ' character. The same rule is applied to the second word below.
            If Len(BinData) > 16 Then ''checkthe length of binary data then set the pointer
                PointNumber = 17
            Else
                PointNumber = 1
            End If
            ReturnStatus = Mid(BinData, PointNumber, 1)
            ' A "0" at the chosen position marks success. The success branch never assigns a
            ' result, so a successful header always returns "".
            If ReturnStatus = "0" Then
                SuccessBit = True 'success bit =1 then the ReturnCode byte
            ElseIf ReturnStatus = "1" Then

            End If
            DecNum = HEX2DEC(Mid(HexData, 5, 4))
            BinData = DEC2Bin(DecNum)

            If Len(BinData) > 16 Then
                PointNumber = 17
            Else
                PointNumber = 1
            End If
            If SuccessBit = True Then ''mode 0
                ReturnStatus = Mid(BinData, PointNumber, 4)
                If ReturnStatus = "0000" Then
                ElseIf ReturnStatus = "0001" Then '''add 1 byte of data length
                End If
            Else
                ' On the error path, eight bits of the second word, starting at PointNumber, form
                ' the return code.
                ReturnStatus = Mid(BinData, PointNumber, 8)
                ' The eight bits read here are turned back into a hex code before being matched
                ' against the listed codes.
                Select Case DEC2Hex(BIN2DEC(ReturnStatus), 1)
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

                    ' Codes 00 to 0F and any unlisted code leave the result "". Only 80, 83, 84,
                    ' 85, 87, 8A, 8C and 91 ask the caller to print the data as ASCII.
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
            HexData = Inputstring
            ' The first two hex characters, one byte, are converted, and the character at position
            ' 9 of their binary text picks the branch. A "0" never sets a result.
            DecNum = HEX2DEC(Mid(HexData, 1, 2))
            ReturnStatus = Mid(DEC2Bin(DecNum), 9, 1)
            If ReturnStatus = "0" Then
                DecNum = HEX2DEC(Mid(HexData, 9, 4))
                ReturnStatus = Mid(DEC2Bin(DecNum), 16, 1)
                If ReturnStatus = "0" Then
                ElseIf ReturnStatus = "1" Then
                End If
            ElseIf ReturnStatus = "1" Then
                ' Positions 14 to 16 of the same binary text are read in turn, but none of them
                ' changes the result.
                DecNum = HEX2DEC(Mid(HexData, 1, 2))
                BinData = DEC2Bin(DecNum)
                ReturnStatus = Mid(BinData, 14, 1)
                If ReturnStatus = "0" Then
                ElseIf ReturnStatus = "1" Then
                End If

                ReturnStatus = Mid(BinData, 15, 1)
                If ReturnStatus = "0" Then
                ElseIf ReturnStatus = "1" Then
                End If

                ReturnStatus = Mid(BinData, 16, 1)
                If ReturnStatus = "0" Then
                ElseIf ReturnStatus = "1" Then
                End If
                ' Here the return code is read directly as hex characters 11 and 12 of the header,
                ' with no bit conversion. For example, "8A" returns "PARSEASCII", while "05" or
                ' "11" returns "".
                ReturnStatus = Mid(HexData, 11, 2)
                Select Case ReturnStatus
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


                    Case "10"


                    Case "11"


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

        End If
    End Function
    '-------------------
    ''Setup Communication -------------------------------------------
    Public Sub SetupCommPort(ByRef PortNumber As Integer, ByRef BaudRate As Integer)
        ' Port numbers -1 and 0 close the port and return. 1 to 4 are passed through unchanged.
        ' Any other value leaves IntPortNumber at 0 and still goes on to set up port 0.
        Dim CommConnected As Short
        Dim IntPortNumber As Integer
        Try
            CommConnected = 0
            Select Case PortNumber
                Case -1
                    IntPortNumber = -1
                    CommConnected = CommP2KPtr.CloseComPort
                    Exit Sub
                Case 0
                    IntPortNumber = 0
                    CommConnected = CommP2KPtr.CloseComPort
                    Exit Sub
                Case 1
                    IntPortNumber = 1
                Case 2
                    IntPortNumber = 2
                Case 3
                    IntPortNumber = 3
                Case 4
                    IntPortNumber = 4
            End Select
            ' The command timeout is given to the driver before the port is opened. Only a return
            ' of 1 from SetupComPort counts as connected.
            CommConnected = CommP2KPtr.SetCmdTimeout(CmdTimeout)
            CommConnected = CommP2KPtr.SetupComPort(IntPortNumber, BaudRate)
            If CommConnected <> 1 Then
                IntPortNumber = 0
                Exit Sub
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub SetupUSBMode(ByVal Mode As String, Optional ByVal MasterMode As String = "")
        ' The driver's USB link is always shut down first, even for "SHUTDOWN", which then returns
        ' with no new mode. DoEvents lets the interface process pending messages after the
        ' shutdown.
        Dim CommConnected As Short
        Dim WinSockPort As Integer
        Dim WinSockPort2 As Integer
        Dim WinSockIP As String
        Try
            WinSockIP = "192.168.0.254"
            WinSockPort = 11000
            WinSockPort2 = 0
            CommConnected = 0
            CommConnected = CommP2KPtr.USB_Shutdown
            System.Windows.Forms.Application.DoEvents()
            Select Case Mode
                Case "SHUTDOWN"
                    Exit Sub
                Case "TCPIPUSB"
                    ' TCP modes give the driver a socket target before SetCommMode switches to the
                    ' new mode. "PSTTCPIPUSB" does not call SetSocketsInfo here.
                    IntResponse = CommP2KPtr.SetSocketsInfo("203.0.113.2", 11000)
                    CommMode = CommModeType.TCPIPUSB
                Case "PSTTCPIPUSB"
                    CommMode = CommModeType.PSTTCPIPUSB
                Case "MLINKTCPIPUSB"
                    IntResponse = CommP2KPtr.SetSocketsInfo("192.168.0.254", 11000)
                    CommMode = CommModeType.MLINKTCPIPUSB
                Case "PSTUSB", "PSTUSBMODEM"
                    CommMode = CommModeType.PSTUSB
                    ' A MasterMode of "QC" selects the modem variant of each USB mode. The two PST
                    ' variants return early, before SetCommMode, when the driver already reports
                    ' the target mode.
                    If MasterMode = "QC" Then
                        If CommP2KPtr.Com_Mode = "PSTUSBMODEM" Then
                            Exit Sub
                        End If
                        Mode = "PSTUSBMODEM"
                    Else
                        If CommP2KPtr.Com_Mode = "PSTUSB" Then
                            Exit Sub
                        End If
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
            ' A Mode not matched above reaches SetCommMode as given, without CommMode being
            ' changed.
            IntResponse = CommP2KPtr.SetCommMode(Mode)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        Finally
            ' Finally also runs after the Exit Sub paths above, so DoEvents is called on every
            ' return.
            System.Windows.Forms.Application.DoEvents()
        End Try
    End Sub
    ''' <summary>
    ''' Relays one command to a local process. The command goes out as one byte per character, a
    ''' first reply is read and discarded, and "EXEC" is sent. Then an 8-character ASCII length,
    ''' which counts its own 8 characters, is read, and the remaining bytes are read up to the first
    ''' NUL. On any exception the client is closed and OutputString is left as the caller passed it.
    ''' </summary>
    Private Sub SendToBRPC(ByVal InputString As String, ByRef OutputString As String)
        Const Recieve_Port_Number As String = "13000"  'Port number set at BP as 13000. 
        Const HostIP As String = "127.0.0.1"
        Dim OffSet As Long = 0
        Dim TCPClient As New TcpClient()
        Dim NWStream As NetworkStream
        Dim PointCount As Integer
        Dim ValidData As String
        Dim ReturnedBytes As Long = 0
        Dim RxStream As String
        Dim BytesToRead As Long
        Dim InComingData As Byte()
        Dim ActualCount As Long = 0
        Dim CharIndex As Integer
        RxStream = ""
        BytesToRead = 0
        ValidData = ""
        Try
            TCPClient.Connect(HostIP, Recieve_Port_Number)
            NWStream = TCPClient.GetStream()
            If NWStream.CanRead = False Or NWStream.CanWrite = False Then
                TCPClient.Close()
                Exit Sub
            End If

            ' CByte(AscW(...)) throws for characters above 255, and the outer Catch then abandons
            ' the whole exchange.
            ReDim TxData(InputString.Length - 1)
            For PointCount = 0 To InputString.Length - 1
                TxData(PointCount) = CByte(AscW(InputString.Chars(PointCount)))
            Next
            NWStream.Write(TxData, 0, TxData.GetLength(0))
            TCPClient.ReceiveBufferSize = 1000
            ' ReDim takes an upper bound, so RxData gets ReceiveBufferSize + 1 elements.
            ReDim RxData(TCPClient.ReceiveBufferSize)
            NWStream.ReadTimeout = 10000
            NWStream.Read(RxData, 0, TCPClient.ReceiveBufferSize)
            ReDim TxData(3)
            TxData(0) = Asc("E")
            TxData(1) = Asc("X")
            TxData(2) = Asc("E")
            TxData(3) = Asc("C")
            NWStream.Write(TxData, 0, TxData.GetLength(0))
            ReDim RxData(8)
            NWStream.Read(RxData, 0, 8)
            RxStream = System.Text.Encoding.ASCII.GetString(RxData)
            ' An 8-character field such as "00000120" gives 120 - 8 = 112 bytes still to read.
            BytesToRead = CLng(RxStream) - 8&
            ' The bound BytesToRead makes one slot more than the payload. That last element stays
            ' zero and ends the NUL scan below.
            ReDim RxData(BytesToRead)
            NWStream.ReadTimeout = 256000
            'This allows us to read large size data return such as NPO_HDLC_Send, NPO_GetCodePlugSections, 
            'and NPO_GetCodePlugSectionItemData without losing data OR causing the program to timeout.
            'This code continues to loop until we have read all data from the stream.
            Do
                ' Data is read in chunks of at most 5000 bytes. Each chunk buffer also has one
                ' extra element, which is why the final copy, of the remaining bytes plus one,
                ' fits exactly in RxData.
                ActualCount = Math.Min(5000, BytesToRead)
                InComingData = New Byte(ActualCount) {}

                Try
                    ReturnedBytes = NWStream.Read(InComingData, 0, ActualCount)
                Catch ex As SocketException
                    PrintStatus(ex.Message, 0)
                End Try

                ' A read that returns zero bytes means the other side closed the connection. The
                ' exception goes to the outer Catch, which closes the client without setting
                ' OutputString.
                If ReturnedBytes = 0 Then
                    Throw New System.IO.IOException("Connection closed before all data was received.")
                End If
                ' The whole chunk buffer is copied, but OffSet advances only by ReturnedBytes, so
                ' the next chunk overwrites any unused tail.
                InComingData.CopyTo(RxData, OffSet)
                BytesToRead = BytesToRead - ReturnedBytes
                OffSet = OffSet + ReturnedBytes
            Loop Until BytesToRead <= 0
            RxStream = System.Text.Encoding.ASCII.GetString(RxData)
            ValidData = "" 'move the processing of RxData which holds data into RxStream string object
            CharIndex = 0
            ' Characters are copied up to the first NUL, which ends the reply text; the zero slot
            ' left by the ReDim guarantees one exists.
            Do While RxStream.Chars(CharIndex) <> ChrW(0)
                ValidData = ValidData & RxStream.Chars(CharIndex)
                CharIndex = CharIndex + 1
            Loop
            ' The client is closed here on success and in the Catch on any failure, so each path
            ' releases the connection.
            TCPClient.Close()
            OutputString = ValidData
        Catch Ex As Exception
            TCPClient.Close()
        End Try
    End Sub
 
End Module
