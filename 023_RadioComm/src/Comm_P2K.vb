' Sends one radio test command through the shared CommP2KPtr driver. Before sending, it handles
' the script marker commands, the dongle timer and the busy flags. It then calls TESTCMD inside a
' retry loop, prints the sent and returned frames split into header and data, and records a result
' code in Cans. The loop is left by GoTo labels: successes, exhausted retries and the
' WritePort-off path all fall through AddWaitCheck and ConnectionError, which restore the FSAC
' timeout, may poll the port and clear Comm_Port_In_Use. Module-level flags are shared with the
' rest of the program: Comm_Port_In_Use blocks overlapping commands, Serial_Polling_State blocks
' commands while polling, and SuspendDongleCheck is raised by a START_OF_SCRIPT call and lowered
' by an END_OF_SCRIPT call.
Option Explicit On

Module Comm_P2K
    ''' <summary>
    ''' Cans is assigned only on paths that reach the result checks or the send-error handler. The
    ''' marker commands, the busy and polling refusals, the USB OS refusal, an unopened serial port
    ''' and the WritePort-off path all leave the caller's value unchanged. HexIn is ByRef and is
    ''' upper-cased in place, so the caller's variable changes too.
    ''' </summary>
    Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, Optional ByRef HexIn As String = "", Optional ByRef HexOut As String = "", _
                Optional ByRef WritePort As Boolean = True)

        Try

            ' ******************************************************************************
            ' This subroutine sends a test command with its hex data to the radio through the
            ' communication driver.  The data sent to and returned from the radio is written
            ' to the status window.  The test command data returned by the radio is passed
            ' back in HexOut.  If the command fails it is retried up to CmdRetries times and
            ' a "FAILED" message is written to the status window.
            ' ******************************************************************************

            ' Variables:
            ' Cmd = test command to send to phone
            ' Cans (return variable) = status of the test command
            ' HexIn = hex data to send with test command.
            ' HexOut = hex data returned across serial port from the phone.
            ' WritePort (optional) = If "True" (default), the result of the command is checked and
            '   written to the status window.  If "False", HexOut returns the data sent to the radio.

            Dim Counter As Short

            Dim TCStatus As TCStatusP2K
            Dim PollingData As String
            Dim DVCResponse As String

            ' HexOut and the shared frame buffers are cleared before any early exit, so even a
            ' refused or marker call leaves them empty instead of holding the previous command's
            ' frames.
            PollingData = ""
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""

            ' Suspend the security dongle check while a script is running.
            If Cmd = "START_OF_SCRIPT" Then
                ' The marker is never sent to the radio; it only pauses the periodic dongle check
                ' until an END_OF_SCRIPT call arrives.
                SuspendDongleCheck = True
                Exit Sub
            End If

            ' Check to see if the last command in the script has finished.
            If Cmd = "END_OF_SCRIPT" Then
                SuspendDongleCheck = False
                Exit Sub
            End If

            ' Check the security dongle if the last check is more than 10 minutes ago.
            If PerformSecurityKeyCheck And SuspendDongleCheck = False Then
                ' DateDiff with DateInterval.Minute counts minute boundaries crossed rather than
                ' elapsed time, so the check runs once more than 10 boundaries separate
                ' DongleCheckTime from now.
                If DateDiff(DateInterval.Minute, DongleCheckTime, System.DateTime.Now) > 10 Then
                    Call CheckSecurityDongle()
                End If
            End If

            ' This refusal happens before Comm_Port_In_Use is set, so no flag needs undoing and
            ' the wait cursor has not yet been shown.
            If Serial_Polling_State Then
                IntResponse = MsgBox("Serial Port Polling is currently enabled.  No test commands can be sent " & _
                                     "while polling the serial port.  Please turn Serial Port Polling off and " & _
                                     "then retry.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If Comm_Port_In_Use Then
                IntResponse = MsgBox("A command has already been sent to the radio and it is not yet complete.  Cannot" & _
                                     " send more than one command to the radio at a time.  Please wait for the " & _
                                     "previous command to complete then try again.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' From here on, every exit path clears this flag again: the USB refusal, the unopened
            ' serial port, the normal end, and the outer Catch.
            Comm_Port_In_Use = True

            If WritePort Then
                Call PrintStatus("NEW")
            End If

            ' The wait cursor is reset to the default at the normal end and in the outer Catch.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' Retry the command (CmdRetries) number of times if it fails.
            Counter = 0

            ' Upper-casing keeps the status text, the log file and the FSAC data comparison
            ' consistent whatever case the caller supplied.
            HexIn = UCase(HexIn)

            ' Each failed pass increments Counter until it reaches CmdRetries, so the command is
            ' tried CmdRetries + 1 times; for example, CmdRetries = 2 gives attempts at Counter 0,
            ' 1 and 2.
            Do

                ' The check sits inside the loop, so it runs on every attempt before the driver is
                ' called.
                If (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) And Not OKToUseUSBwiththisOSVersion Then
                    IntResponse = MsgBox("The RadioComm USB driver only supports Win 2000, Win XP or Win7.  Cannot send USB test commands with this version of OS.", MsgBoxStyle.Critical, "Error")
                    Comm_Port_In_Use = False
                    Exit Sub
                End If

                If WritePort Then
                    Call PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")
                End If

                'Set cmd timeout value. If FSAC when calibrating the format is different
                If Cmd = "FSAC" And HexIn = "0000000600" Then
                    ' Only FSAC changes the driver timeout: the calibration data gets
                    ' FSACCmdTimeout and any other FSAC data gets CmdTimeout. Every other command
                    ' runs with whatever timeout the driver already holds, and the status bar
                    ' mirrors the value set.
                    IntResponse = CommP2KPtr.SetCmdTimeout(FSACCmdTimeout)
                    FormMDIMainPtr.StatusBarCT.Text = " CT: " & FSACCmdTimeout & " "
                ElseIf Cmd = "FSAC" And HexIn <> "0000000600" Then
                    IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                    FormMDIMainPtr.StatusBarCT.Text = " CT: " & CmdTimeout & " "
                End If

                ' Send command, get response data
                Try
                    ' TESTCMD fills HexOut and both frame buffers by reference and returns the
                    ' status that drives everything below.
                    TCStatus = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
                    ' The log line is comma-separated: timestamp, P2K, command, data, status, sent
                    ' frame, returned frame. Because it sits in the same Try as TESTCMD, an error
                    ' writing the log is reported as a send error.
                    If FormMDIMainPtr.MenuTestCommandLogging.Checked Then IO.File.AppendAllText(IO.Path.Combine(RCAppPath, "TestCommandLog.txt"), Now & ",P2K," & Cmd & "," & HexIn & "," & TCStatus & "," & FullSendData & "," & FullReturnData & vbCrLf)
                Catch Exception As Exception
                    Call PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                    Call PrintStatus("Error number is: " & Err.Number, 2)
                    Call PrintStatus("Error description is: " & Err.Description, 2)
                    Call PrintStatus("LINEFEED", 2)
                    ' TCStatus here still holds the previous attempt's status, or the enum default
                    ' on the first attempt. The jump to ConnectionError skips both the retry loop
                    ' and the auto-wait step.
                    Cans = TCStatus
                    GoTo ConnectionError
                End Try

                ' Only RS232 mode is handled this way, and there is no retry. This path exits
                ' without reaching ConnectionError, so it restores the FSAC timeout itself.
                If TCStatus = TCStatusP2K.SerialPortNotOpenP2K And CommMode = CommModeType.RS232 Then
                    'DLL has alerted us that serial port is not open
                    Call PrintStatus("Serial Port Not open!", 2)
                    Call PrintStatus("LINEFEED", 2)
                    IntResponse = MsgBox("There is no serial port open to send the test command.  Please select a com port in " & _
                        "the RS232 settings menu and try again.", MsgBoxStyle.Critical, "Error")
                    If Cmd = "FSAC" And HexIn = "0000000600" Then
                        'Reset cmd timeout value
                        IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                        FormMDIMainPtr.StatusBarCT.Text = " CT: " & CmdTimeout & " "
                    End If
                    Comm_Port_In_Use = False
                    Exit Sub
                End If

                ' With WritePort off, the display, the status check and the retries are all
                ' skipped, and the jump lands where HexOut is overwritten with the sent frame.
                If Not WritePort Then
                    GoTo NoWritePort
                End If

                Select Case CommMode
                    Case CommModeType.PSTUSB, CommModeType.PSTTCPIPUSB, CommModeType.MLINKUSB, CommModeType.MLINKTCPIPUSB
                        ' The USB modes ask the driver which frame format it is using. When that
                        ' differs from CmdFormat, the matching format menu handler is invoked.
                        DVCResponse = CommP2KPtr.Command_Format
                        If DVCResponse <> CmdFormat Then
                            If DVCResponse = "P2K" Then
                                FormMDIMainPtr.MenuCmdFormatP2K_Click(FormMDIMainPtr, New System.EventArgs) 'Tick/untick format menu
                            End If
                            If DVCResponse = "P2K05" Then
                                FormMDIMainPtr.MenuCmdFormatP2K05_Click(FormMDIMainPtr, New System.EventArgs) 'Tick/untick format menu
                            End If
                        End If
                End Select

                ' Frames are only printed in the full build, but the status check after this block
                ' runs in every build.
                If Compile = CompileType.FullVersion Then
                    Call PrintStatus("Sent to radio:")

                    ' Frames beginning with 4154 are shown whole as ASCII instead of being split
                    ' into header and data.
                    If Mid(FullSendData, 1, 4) = "4154" Then
                        Call PrintStatus("ASCII format: " & Hex2Ascii(FullSendData))
                    ElseIf CmdFormat = "P2K" Then
                        If CommMode = CommModeType.RS232 Then
                            ' Offsets are 1-based hex-character positions. With SPPT on, 12
                            ' leading characters are skipped and the data length Len - 32 stops 4
                            ' characters short of the end; for example, a 40-character frame
                            ' prints data positions 29 to 36. This send-side display has no length
                            ' guard.
                            If SPPTState = "TRUE" Then
                                Call PrintStatus("TC Send Header: " & Mid(FullSendData, 13, 16))
                                Call PrintStatus("TC Send Data: " & _
                                    Mid(FullSendData, 29, Len(FullSendData) - 3 - 29))
                            Else
                                Call PrintStatus("TC Send Header: " & Mid(FullSendData, 1, 16))
                                Call PrintStatus("TC Send Data: " & Mid(FullSendData, 17))
                            End If
                        Else
                            ' Over USB and TCP/IP, the sent frame carries 16 leading characters
                            ' before the 16-character P2K header.
                            Call PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 16))
                            Call PrintStatus("TC Send Data: " & Mid(FullSendData, 33))
                        End If
                    Else
                        If CommMode = CommModeType.RS232 Then
                            If SPPTState = "TRUE" Then
                                ' The P2K05 header is 24 characters rather than 16, so every data
                                ' offset in this branch moves 8 characters further than in the P2K
                                ' branch.
                                Call PrintStatus("TC Send Header: " & Mid(FullSendData, 13, 24))
                                Call PrintStatus("TC Send Data: " & _
                                    Mid(FullSendData, 37, Len(FullSendData) - 3 - 37))
                            Else
                                Call PrintStatus("TC Send Header: " & Mid(FullSendData, 1, 24))
                                Call PrintStatus("TC Send Data: " & Mid(FullSendData, 25))
                            End If
                        Else
                            Call PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 24))
                            Call PrintStatus("TC Send Data: " & Mid(FullSendData, 41))
                        End If
                    End If

                    Call PrintStatus("")
                    Call PrintStatus("Returned from radio:")

                    If Mid(FullSendData, 1, 4) = "4154" Then
                        Call PrintStatus("ASCII format: " & Hex2Ascii(FullReturnData))
                        ' A returned frame containing this hex sequence turns the status into
                        ' Fail_NoOKResponse, which fails the check below and causes a retry.
                        ' Because the override sits inside the full-build display block, other
                        ' builds do not apply it.
                        If FullReturnData.Contains("4552524F52") Then
                            TCStatus = TCStatusP2K.Fail_NoOKResponse
                        End If
                    ElseIf CmdFormat = "P2K" Then
                        If CommMode = CommModeType.RS232 Then
                            If SPPTState = "TRUE" Then
                                ' The guard keeps the Mid length Len - 48 from going negative: a
                                ' 48-character frame gives an empty data field, and anything
                                ' shorter is printed raw.
                                If Len(FullReturnData) >= 48 Then
                                    Call PrintStatus("TC Receive Header: " & Mid(FullReturnData, 29, 16))
                                    Call PrintStatus("TC Receive Data: " & _
                                       Mid(FullReturnData, 45, Len(FullReturnData) - 3 - 45))
                                    ' When the header parser answers PARSEASCII, the data field is
                                    ' also printed as ASCII error text.
                                    If ParseTestCommandheader("P2K", Mid(FullReturnData, 29, 16)) = "PARSEASCII" Then
                                        Call PrintStatus("TC ASCII Error: " & _
                                        Hex2Ascii(Mid(FullReturnData, 45, Len(FullReturnData) - 3 - 45)))
                                    End If
                                Else
                                    Call PrintStatus("TC Receive Raw Data: " & FullReturnData)
                                End If
                            Else
                                Call PrintStatus("TC Receive Header: " & Mid(FullReturnData, 1, 16))
                                Call PrintStatus("TC Receive Data: " & Mid(FullReturnData, 17))
                                If ParseTestCommandheader("P2K", Mid(FullReturnData, 1, 16)) = "PARSEASCII" Then
                                    Call PrintStatus("TC ASCII Error: " & _
                                    Hex2Ascii(Mid(FullReturnData, 17)))
                                End If
                            End If
                        Else
                            ' On the return side over USB and TCP/IP, only 12 characters precede
                            ' the header, unlike the 16 on the send side, so the header starts at
                            ' 13.
                            Call PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 16))
                            Call PrintStatus("TC Receive Data: " & Mid(FullReturnData, 29))
                            If ParseTestCommandheader("P2K", Mid(FullReturnData, 13, 16)) = "PARSEASCII" Then
                                Call PrintStatus("TC ASCII Error: " & _
                                Hex2Ascii(Mid(FullReturnData, 29)))
                            End If
                        End If
                    Else
                        If CommMode = CommModeType.RS232 Then
                            If SPPTState = "TRUE" Then
                                ' The same guard for the longer P2K05 header: 56 characters is the
                                ' minimum for which Len - 56 is not negative.
                                If Len(FullReturnData) >= 56 Then
                                    Call PrintStatus("TC Receive Header: " & Mid(FullReturnData, 29, 24))
                                    Call PrintStatus("TC Receive Data: " & _
                                        Mid(FullReturnData, 53, Len(FullReturnData) - 3 - 53))
                                    If ParseTestCommandheader("P2K05", Mid(FullReturnData, 29, 24)) = "PARSEASCII" Then
                                        Call PrintStatus("TC ASCII Error: " & _
                                        Hex2Ascii(Mid(FullReturnData, 53, Len(FullReturnData) - 3 - 53)))
                                    End If
                                Else
                                    Call PrintStatus("TC Receive Raw Data: " & FullReturnData)
                                End If
                            Else
                                Call PrintStatus("TC Receive Header: " & Mid(FullReturnData, 1, 24))
                                Call PrintStatus("TC Receive Data: " & Mid(FullReturnData, 25))
                                If ParseTestCommandheader("P2K05", Mid(FullReturnData, 1, 24)) = "PARSEASCII" Then
                                    Call PrintStatus("TC ASCII Error: " & _
                                        Hex2Ascii(Mid(FullReturnData, 25)))
                                End If
                            End If
                        Else
                            Call PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 24))
                            Call PrintStatus("TC Receive Data: " & Mid(FullReturnData, 37))
                            If ParseTestCommandheader("P2K05", Mid(FullReturnData, 13, 24)) = "PARSEASCII" Then
                                Call PrintStatus("TC ASCII Error: " & _
                                    Hex2Ascii(Mid(FullReturnData, 37)))
                            End If
                        End If
                    End If

                    Call PrintStatus("")
                End If

                ' Check result of send, and
                ' test for any problems understanding serial string
                If TCStatus = TCStatusP2K.TCSuccess_DataP2K Or _
                  TCStatus = TCStatusP2K.TCSuccess_NoDataP2K Or _
                  TCStatus = TCStatusP2K.TCSuccess_DataPresentBitNotSet Or _
                  TCStatus = TCStatusP2K.TCSuccess_FailBitSet Then
                    ' These four statuses count as success and leave the loop at once through
                    ' NextStep, with no retry.
                    GoTo NextStep
                Else
                    ' Failure output uses level 2, while successes use 1 or 3.
                    Call PrintStatus(Cmd & " ==>FAILED", 2)
                    Select Case TCStatus
                        Case TCStatusP2K.Fail_NoOKResponse
                            Call PrintStatus("OK Response not received", 2)
                        Case TCStatusP2K.Fail_NotEnoughReturnData
                            Call PrintStatus("Not enough return data from radio", 2)
                        Case TCStatusP2K.Fail_SequenceTagMismatch
                            Call PrintStatus("Sequence tag mismatch", 2)
                        Case Else
                            Call PrintStatus("Driver answer ==> " & TCStatus, 2)
                    End Select

                    Select Case CommMode
                        Case CommModeType.PSTUSB, CommModeType.PSTTCPIPUSB, CommModeType.MLINKUSB, CommModeType.MLINKTCPIPUSB, CommModeType.MLINKTCPIP
                            ' The extra driver error text is only fetched for the USB and TCP/IP
                            ' modes listed here.
                            Call PrintStatus("Error Description ==> " & CommP2KPtr.USB_GetLastDriverError(TCStatus), 2)
                    End Select

                    ' Val parses the driver's time string before rounding to three places; for
                    ' example, "1.23456" prints as 1.235.
                    Call PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", 2)
                    Call PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 2)
                    Call PrintStatus("LINEFEED", 2)
                    ' Cans is refreshed on every failed attempt, so after the last retry it holds
                    ' the final failure status.
                    Cans = TCStatus
                    If Counter >= CmdRetries Then
                        Exit Do
                    Else
                        Counter += 1
                        ' Retry the command
                    End If
                End If

            Loop

            ' Only Exit Do reaches this line, after the retries are used up; the jump skips the
            ' success reporting.
            GoTo EndOfLoop

NextStep:
            ' Data-present-bit and fail-bit outcomes are reported as successes at level 3 but
            ' returned to the caller as TCSuccess_NoDataP2K. Only a plain success passes its own
            ' status back in Cans.
            If TCStatus = TCStatusP2K.TCSuccess_DataPresentBitNotSet Then
                Call PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                Call PrintStatus("DataPresentBit not Set", 3)
                Call PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", 3)
                Call PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                Call PrintStatus("LINEFEED", 3)
                Cans = TCStatusP2K.TCSuccess_NoDataP2K
            ElseIf TCStatus = TCStatusP2K.TCSuccess_FailBitSet Then
                Call PrintStatus(Cmd & " ==>SUCCESSFUL", 3)
                Call PrintStatus("FailBit is Set", 3)
                Call PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", 3)
                Call PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 3)
                Call PrintStatus("LINEFEED", 3)
                Cans = TCStatusP2K.TCSuccess_NoDataP2K
            Else
                Call PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                Call PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", 1)
                Call PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 1)
                Call PrintStatus("LINEFEED", 1)
                Cans = TCStatus
            End If

EndOfLoop:
            ' This jump steps over NoWritePort, so HexOut keeps the radio's returned data on every
            ' path except the WritePort-off one.
            GoTo AddWaitCheck

NoWritePort:
            ' With WritePort off, HexOut returns the complete sent frame rather than the radio's
            ' reply.
            HexOut = FullSendData

AddWaitCheck:
            ' If set, automatically add wait command into the script after the test command.
            If SaveScript And Cmd <> "SET_BAUD" Then 'Add baudtest cmd but dont add wait
                ' SET_BAUD commands never get an automatic wait. DisableResultsDisplay is raised
                ' around the button handler and lowered right after it.
                If FormCustomButtonsPtr.chkAutoAddWaitBetweenCommands.Checked Then
                    DisableResultsDisplay = True
                    FormCustomButtonsPtr.cmdAddWait_Click(FormCustomButtonsPtr, New System.EventArgs) 'Add the Wait command to the script  
                    DisableResultsDisplay = False
                End If
            End If

ConnectionError:
            ' Every label path ends here, including send errors, so the calibration timeout is
            ' always put back to CmdTimeout.
            If Cmd = "FSAC" And HexIn = "0000000600" Then
                'Reset cmd timeout value
                IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                FormMDIMainPtr.StatusBarCT.Text = " CT: " & CmdTimeout & " "
            End If

            ' If set, poll the serial port after the command.
            If (Cans = TCStatusP2K.TCSuccess_NoDataP2K Or Cans = TCStatusP2K.TCSuccess_DataP2K) And Poll_After_Command Then
                ' Polling runs only when Cans holds a plain data or no-data success, which
                ' includes the normalised bit-status successes.
                Call PrintStatus("Polling started...")
                Serial_Polling_State = True
                Try
                    ' The polling status overwrites TCStatus but is not used afterwards; the
                    ' polled data is kept in PollingHexData.
                    TCStatus = CommP2KPtr.Port_Polling(PollingData)
                    Call PrintStatus("Polling Data: " & PollingData & Chr(13) & Chr(10), 1)
                    Call PrintStatus("Polling completed..." & Chr(13) & Chr(10), 1)
                    PollingHexData = PollingData
                Finally
                    ' Finally clears the polling flag even if Port_Polling throws, otherwise later
                    ' commands would be refused at the polling check.
                    Serial_Polling_State = False
                End Try
            End If

            ' Clearing the busy flag last lets the next command in only after the timeout reset
            ' and any polling have finished.
            Comm_Port_In_Use = False
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Catch ex As Exception
            ' Any exception that escapes the inner handling is reported here, and the busy flag
            ' and the cursor are reset so later commands are not blocked.
            ErrorHandler(ex)
            Comm_Port_In_Use = False
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        End Try

    End Sub

End Module
