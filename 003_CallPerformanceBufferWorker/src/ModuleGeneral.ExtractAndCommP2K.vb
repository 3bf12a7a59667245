' Sends test commands to a radio and unpacks the hex replies. extractData reads a hex-digit string
' one field at a time, keeping a static read position between calls, and turns each field into
' text, raw hex, or an unsigned or signed number. CommP2K sends one opcode and its hex payload
' either through the CommP2KPtr driver or as a broadcast to BRPC, chosen by RunAs. It then logs
' the sent and returned frames, maps the status into Cans, and returns the reply in HexOut. It
' shares FullSendData, FullReturnData, CmdFormat, CmdTimeout and OldTimeout with the rest of the
' module, so a call overwrites the previous command's values.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Module ModuleGeneral
	'
	' -----------------------------------------------------------------------
	' Description:   Local function to extract the specified data from a string.
	'
	' Called methods: MID - Extracts a string from a string
	'
	' -------------------------------------------------------------------------
	'
	Private Function extractData(ByRef tempString As String, ByRef Bytes As Short, Optional ByRef dataAs As String = "ASCII", Optional ByRef comd As String = "NO") As String
		Dim MyString As String
		Dim i As Integer
		Dim ReverseString As String
		Dim Integer_Value As Integer
		Dim temp_ascii_byte, Hex_String As String
        Dim idx, Loops As Integer
        Dim sTemp As String
		' Read position kept between calls, so consecutive calls walk through one string field by
		' field. Until a "RESET" call sets it to 1 it is 0, and then Mid raises, so the Catch
		' returns an empty string.
		Static start As Short
		
		Try
			
			Hex_String = ""
			ReverseString = ""
			If comd = "RESET" Then
				start = 1
				extractData = ""
				Exit Function
			End If
			' Each byte is two hex digits, so Bytes = 3 takes 6 characters.
			Loops = 2 * Bytes
			' Extract data to be parsed from total string.
			sTemp = Mid(tempString, start, Loops)
			
			' The cursor advances even past the end of the string, and later calls then get a
			' short or empty chunk from Mid.
			start = start + Loops
			
			' Reverses byte order, not digit order: with Bytes = 2, "1234" becomes "34" & "12" =
			' "3412".
			If comd = "REVERSE" Then
				For idx = 1 To Bytes
					ReverseString = ReverseString & Mid(sTemp, ((Bytes - idx) * 2) + 1, 2)
				Next idx
				sTemp = ReverseString
			End If
			
			' An unrecognised dataAs matches no case, so the empty Hex_String is returned,
			' although the cursor has still moved.
			Select Case dataAs
				Case "ASCII"
					Hex_String = ""
					For i = 1 To (Len(sTemp) / 2)
						' Each pair of hex digits becomes one character through Val("&H..").
						temp_ascii_byte = Mid(sTemp, (i * 2) - 1, 2)
						Hex_String = Hex_String & Chr(Val("&H" & temp_ascii_byte))
					Next i
				Case "ASCII_NULL"
					Hex_String = ""
					For i = 1 To (Len(sTemp) / 2)
						temp_ascii_byte = Mid(sTemp, (i * 2) - 1, 2)
						' Stops at the first zero byte, so only the text before a null terminator
						' is returned and later bytes in the field are dropped.
						If temp_ascii_byte = "00" Then Exit For
						Hex_String = Hex_String & Chr(Val("&H" & temp_ascii_byte))
					Next i
				Case "HEX"
					Hex_String = sTemp
				Case "INTEGER"
					Hex_String = CStr(Hex2Dec(sTemp))
				Case "1s COMPLEMENT"
					Integer_Value = Convert.ToInt32(Hex2Dec(sTemp))
					' Values above half the field's range are negative. For Bytes = 1, Loops = 2
					' and the limit is 256/2 - 1 = 127, so FE (254) gives 254 - 256 + 1 = -1.
					If Integer_Value > (16 ^ Loops) / 2 - 1 Then
						Hex_String = CStr(Integer_Value - (16 ^ Loops) + 1)
					Else
						Hex_String = CStr(Integer_Value)
					End If
				Case "2s COMPLEMENT"
					Integer_Value = Convert.ToInt32(Hex2Dec(sTemp))
					' Same limit as the 1s complement case without the +1: FE (254) gives 254 -
					' 256 = -2.
					If Integer_Value > (16 ^ Loops) / 2 - 1 Then
						Hex_String = CStr(Integer_Value - (16 ^ Loops))
					Else
						Hex_String = CStr(Integer_Value)
					End If
			End Select
			extractData = Hex_String
			
		Catch ex As Exception
			
			MyString = ""
			' Any failure, including a bad hex value or an overflow in Convert.ToInt32, yields an
			' empty string and leaves the cursor wherever it reached.
			extractData = ""
			
		End Try
		
	End Function
	

    ''' <summary>
    ''' Runs one command and reports the result in Cans: the raw status on failure, or a normalised
    ''' success code. Tracing is written through PrintStatus only when WritePort is True. When
    ''' WritePort is False, HexOut is set to the full sent frame and Cans is not assigned on a
    ''' normal run.
    ''' </summary>
    Public Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        'replacement for send2base subroutine
        'works with new BRPC and P2KMarien.dll
        Dim TCStatus As TCStatusP2K
        Dim TCTime As Double
        Dim cTemp As String
        Dim PollString As String
        Dim i As Integer
        Dim TempString As String
        Dim TestStringArray() As String

        Try
            PollString = "" 'reset port polling data
            cTemp = "" 'reset error string
            HexOut = ""
            ' Cleared first so that a failed send leaves no frames from the previous command.
            FullSendData = ""
            FullReturnData = ""

            If WritePort = True Then
                PrintStatus("NEW", 0)
            End If
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            HexIn = UCase(HexIn) 'force input hex string to upper case
            If WritePort = True Then
                PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...", 0)
            End If

            ' Opcode 004A with payload 0000000600 gets FSACCmdTimeout. In RADIOCOMM mode the
            ' timeout is set on the driver; otherwise CmdTimeout is saved in OldTimeout and then
            ' swapped out.
            If Cmd = "OPCODE=004A" And HexIn = "0000000600" Then
                If RunAs = "RADIOCOMM" Then
                    'for FSAC
                    IntResponse = CommP2KPtr.SetCmdTimeout(FSACCmdTimeout)
                Else
                    OldTimeout = CmdTimeout
                    CmdTimeout = FSACCmdTimeout
                End If
            ElseIf Cmd = "OPCODE=004A" And HexIn <> "0000000600" Then
                If RunAs = "RADIOCOMM" Then
                    'for slow responses
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                Else
                    CmdTimeout = OldTimeout
                End If
            Else
                ' For every other command OldTimeout matches CmdTimeout, so the restore at
                ' CommandDone leaves the timeout unchanged.
                OldTimeout = CmdTimeout
            End If

            Try

                'dispatch the command and get the hexout returned
                If RunAs = "RADIOCOMM" Then
                    TCStatus = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
                    ' Execution time rounded to three decimals; the driver's error text is built
                    ' now for use in the failure report.
                    TCTime = Math.Round(Val(CommP2KPtr.Command_Execution_Time()), 3)         'to be used in error message
                    cTemp = "Error Description ==> " & CommP2KPtr.USB_GetLastDriverError(TCStatus)
                Else
                    TempString = ""
                    'Broadcast to send command
                    SendToBRPC("CMD=GENERIC_COMMAND;<>;CTRL=STRING=" & Cmd.Substring(7) & HexIn & "|TCI=UMTS|TIMEOUT=" & CmdTimeout & "|READ=YES", TempString) 'format is connection string then message
                    ' The reply is key/value fields separated by ";<>;".
                    TestStringArray = Split(TempString, ";<>;")

                    For i = 0 To UBound(TestStringArray)
                        ' Each Substring skips the key plus one separator character:
                        ' "Full_Send_Data" is 14 characters, so the value starts at index 15. The
                        ' same rule gives 17, 21, 16, 10, 15 and 13 for the other keys. The checks
                        ' run in order, and the first key contained in the field wins.
                        If TestStringArray(i).Contains("Full_Send_Data") = True Then
                            FullSendData = TestStringArray(i).Substring(15)
                        ElseIf TestStringArray(i).Contains("Full_Return_Data") = True Then
                            FullReturnData = TestStringArray(i).Substring(17)
                        ElseIf TestStringArray(i).Contains("opcode_data_received") = True Then
                            HexOut = TestStringArray(i).Substring(21)
                        ElseIf TestStringArray(i).Contains("cmd_format_used") = True Then
                            CmdFormat = TestStringArray(i).Substring(16)
                        ElseIf TestStringArray(i).Contains("Error_num") = True Then
                            TCStatus = CInt(TestStringArray(i).Substring(10))
                        ElseIf TestStringArray(i).Contains("Execution_time") Then
                            ' The reply gives milliseconds; dividing by 1000 gives seconds, for
                            ' example 1534 becomes 1.534.
                            TCTime = Convert.ToDouble(TestStringArray(i).Substring(15)) / 1000
                            TCTime = Math.Round(TCTime, 3)

                        ElseIf TestStringArray(i).Contains("Error_String") Then
                            cTemp = "Error Description ==>" & TestStringArray(i).Substring(13)
                        End If
                    Next

                    Try
                        'typical output result: Returned opcodes: 0D00CCCCCCCCCCCC004A005A0050000006a5fdfdff
                        HexOut = Mid(HexOut, 5) 'strip off the result code returned and package length making this like P2PComm ex: 00CCCCCCCCCCCC004A005A
                    Catch ex As Exception
                    End Try
                End If

            Catch
                PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                ' Cans gets whatever status was set before the failure. The jump skips all frame
                ' logging but still runs the timeout restore and clears the port flag.
                Cans = TCStatus
                GoTo CommandDone
            End Try

            If WritePort = True Then
                PrintStatus("Sent to radio:", 0)
                ' A sent frame starting with hex 4154 is treated as a text command and logged
                ' decoded rather than split into header and data.
                If Mid(FullSendData, 1, 4) = "4154" Then
                    PrintStatus("ASCII format: " & Hex2Ascii(FullSendData, False), 0)
                Else
                    If RunAs = "RADIOCOMM" Then
                        CmdFormat = CommP2KPtr.Command_Format
                    End If
                    ' P2K frames have a 16-digit (8-byte) send header after 16 leading digits;
                    ' other formats have a 24-digit header, so the data starts at 33 or 41.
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
                    ' A text-mode reply containing this byte sequence is marked Fail_NoOKResponse,
                    ' even if the transport reported success.
                    If FullReturnData.Contains("4552524F52") = True Then
                        TCStatus = TCStatusP2K.Fail_NoOKResponse 'wrong return header (usually ERROR)
                    End If
                Else
                    If CmdFormat = "P2K" Then
                        PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 16), 0)
                        PrintStatus("TC Receive Data: " & Mid(FullReturnData, 29), 0)
                        ' When the header parser returns "PARSEASCII", the reply data is an error
                        ' message and is logged as text.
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
                PrintStatus("", 0) 'extra line feed

                ' Any status outside these four success codes counts as a failure and its status
                ' code goes to Cans unchanged.
                If (TCStatus <> TCStatusP2K.TCSuccess_DataP2K) And (TCStatus <> TCStatusP2K.TCSuccess_NoDataP2K) And (TCStatus <> TCStatusP2K.TCSuccess_DataPresentBitNotSet) And (TCStatus <> TCStatusP2K.TCSuccess_FailBitSet) Then
                    PrintStatus(Cmd & " ==>FAILED", 2)
                    Select Case (TCStatus)
                        Case TCStatusP2K.Fail_NoOKResponse
                            PrintStatus("OK Response not received", 2)
                        Case TCStatusP2K.Fail_NotEnoughReturnData
                            PrintStatus("Not enough return data from radio", 2)
                        Case TCStatusP2K.Fail_SequenceTagMismatch
                            PrintStatus("Sequence tag mismatch", 2)
                        Case Else
                            PrintStatus("Driver answer ==> " & TCStatus, 2)
                    End Select
                    PrintStatus(cTemp, 2)
                    PrintStatus("Time to execute command: " & TCTime & " seconds.", 2)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 2)
                    PrintStatus("LINEFEED", 2)
                    Cans = TCStatus
                ElseIf TCStatus = TCStatusP2K.TCSuccess_DataPresentBitNotSet Then
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                    PrintStatus("DataPresentBit not Set", 3)
                    PrintStatus("Time to execute command: " & TCTime & " seconds.", 3)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                    PrintStatus("LINEFEED", 3)
                    ' DataPresentBitNotSet and FailBitSet are logged as successes but returned as
                    ' TCSuccess_NoDataP2K, so callers see only the two plain success codes.
                    Cans = TCStatusP2K.TCSuccess_NoDataP2K
                ElseIf TCStatus = TCStatusP2K.TCSuccess_FailBitSet Then
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                    PrintStatus("FailBit is Set", 3)
                    PrintStatus("Time to execute command: " & TCTime & " seconds.", 3)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                    PrintStatus("LINEFEED", 3)
                    Cans = TCStatusP2K.TCSuccess_NoDataP2K
                Else
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                    PrintStatus("Time to execute command: " & TCTime & " seconds.", 1)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 1)
                    PrintStatus("LINEFEED", 1)
                    Cans = TCStatus
                End If
            Else
                ' With logging off, HexOut is replaced by the full sent frame, and the parsed
                ' reply is discarded.
                HexOut = FullSendData
            End If

CommandDone:
            If RunAs = "RADIOCOMM" Then
                'for FSAC
                If Cmd = "OPCODE=004A" And HexIn = "0000000600" Then
                    ' Puts the driver's normal timeout back after the FSAC request.
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                End If

                ' Polls only when the final code is a plain success and Poll_After_Command is set.
                ' The poll reuses TCStatus, but Cans has already been set.
                If (((Cans = TCStatusP2K.TCSuccess_NoDataP2K) Or (Cans = TCStatusP2K.TCSuccess_DataP2K)) And Poll_After_Command = True) Then
                    PrintStatus("Polling started...", 0)

                    ' Raised only while the driver polls and lowered as soon as the poll ends.
                    Serial_Polling_State = True
                    TCStatus = CommP2KPtr.Port_Polling(PollString)
                    PrintStatus("Polling Data: " & PollString & vbCrLf, 1)
                    PrintStatus("Polling completed..." & vbCrLf, 1)
                    PollingHexData = PollString

                    Serial_Polling_State = False
                End If
            Else
                ' In non-RADIOCOMM mode the saved timeout is restored for every command that
                ' reaches this point.
                CmdTimeout = OldTimeout
            End If
            Comm_Port_In_Use = False

            Cursor.Current = System.Windows.Forms.Cursors.Default

        Catch ex As Exception
            Dim exdata As String = ""
            ' An unexpected error still frees the port and restores the cursor, but Cans is left
            ' unchanged.
            Comm_Port_In_Use = False
            Cursor.Current = System.Windows.Forms.Cursors.Default
            PrintStatus("Error occured while handling '" & Cmd & "': " & ex.Message, 2)
            PrintStatus("LINEFEED", 2)
        End Try

    End Sub
End Module
