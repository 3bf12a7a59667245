' Sends one named test command with hex data to the radio through CommQCPtr, retries failed
' attempts, and reports each stage to the status display. Shared module flags coordinate callers.
' The script start and end markers toggle SuspendDongleCheck. Serial_Polling_State blocks commands
' while a poll runs. Comm_Port_In_Use lets only one command be in flight at a time. Each attempt
' fills FullSendData and FullReturnData, converts both from escape form and may log them. A
' passing reply can be followed by a port poll whose result lands in PollingHexData.
Option Strict Off
Option Explicit On

Module Comm_QC

    ''' <summary>
    ''' Pass, HexOut and the shared Full*Data strings are cleared first, so a caller that leaves
    ''' early still sees a failed, empty result. HexIn is ByRef and comes back upper-cased once
    ''' sending starts. With WritePort False, HexOut returns the outgoing frame instead of the
    ''' reply.
    ''' </summary>
    Public Sub CommQC(ByRef Cmd As String, ByRef Pass As Boolean, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)

        Dim AnswerQC As TCStatusQC
        Dim Data As String
        Dim retries As Short
        ' Records whether this call set Comm_Port_In_Use, so the outer Catch releases only a flag
        ' it took itself and never one held by another command still in progress.
        Dim lockTaken As Boolean = False

        Try
            Data = ""
            Pass = False
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""

            ' The two script markers only flip the suspend flag and return at once; nothing is
            ' sent and Pass stays False.
            If Cmd = "START_OF_SCRIPT" Then
                'indicates to RadioComm that it is safe to suppress dongle checking for long command operations
                SuspendDongleCheck = True
                Exit Sub
            ElseIf Cmd = "END_OF_SCRIPT" Then
                'Resume dongle checks
                SuspendDongleCheck = False
                Exit Sub
            End If

            'If this version of RadioComm requires dongle checking, then check it here - security key check
            If PerformSecurityKeyCheck And (SuspendDongleCheck = False) Then
                ' The dongle is rechecked at most once per ten minutes: with DongleCheckTime 11
                ' minutes back the check runs, and at 10 minutes or fewer it is skipped.
                If DateDiff(DateInterval.Minute, DongleCheckTime, DateTime.Now) > 10 Then
                    CheckSecurityDongle()
                End If
            End If

            ' These device kinds are refused on all three USB modes; the refusal happens before
            ' the busy flag is taken, so there is nothing to release.
            If (SubMA = SubMAType.i510x Or SubMA = SubMAType.i510x_iden) And _
               (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then
                'iDen does not have USB test commands available
                IntResponse = MsgBox("PhoneT commands cannot be sent via USB.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If Serial_Polling_State = True Then
                IntResponse = MsgBox("Serial Port Polling is currently enabled.  No test commands can be sent while polling the serial port.  Please turn Serial Port Polling off and then retry.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Check-and-set of the busy flag; every later exit path has to clear it, which is why
            ' the exits inside the loop reset it before leaving.
            If Comm_Port_In_Use = True Then
                IntResponse = MsgBox("A command has already been sent to the radio and it is not yet complete.  Cannot send more than one command to the radio at a time.  Please wait for the previous command to complete then try again.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            Else
                Comm_Port_In_Use = True
                lockTaken = True
            End If

            If WritePort Then PrintStatus("NEW", 0)

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            retries = 0
            If WritePort Then PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...", 0)

            ' Upper-casing happens after the status line, so that line shows the caller's text as
            ' given while the driver and the log get the upper-case form.
            HexIn = UCase(HexIn)
            ' Repeats until the driver reports success or retries reaches CmdRetries, so
            ' CmdRetries of 2 allows at most three attempts (retries 0, 1 and 2).
            Do
                If (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) And OKToUseUSBwiththisOSVersion = False Then
                    IntResponse = MsgBox("The RadioComm USB driver only supports Win 2000, Win XP or Win7.  Cannot send USB test commands with this version of OS.", MsgBoxStyle.Critical, "Error")
                    Comm_Port_In_Use = False
                    Exit Sub
                End If

                Try
                    ' TESTCMD fills HexOut, FullSendData and FullReturnData; both full strings are
                    ' then converted in place from escape form before they are shown or logged.
                    AnswerQC = CommQCPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
                    CommQCPtr.Convert_From_Escape(FullSendData, FullSendData)
                    CommQCPtr.Convert_From_Escape(FullReturnData, FullReturnData)
                    ' When logging is ticked, appends one comma-separated line per attempt: time,
                    ' QC, command, data, driver status, sent frame and returned frame.
                    If FormMDIMainPtr.MenuTestCommandLogging.Checked Then IO.File.AppendAllText(IO.Path.Combine(RCAppPath, "TestCommandLog.txt"), Now & ",QC," & Cmd & "," & HexIn & "," & AnswerQC & "," & FullSendData & "," & FullReturnData & vbCrLf)
                Catch
                    PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                    PrintStatus("Error number is: " & Err.Number, 2)
                    PrintStatus("Error description is: " & Err.Description, 2)
                    PrintStatus("LINEFEED", 2)
                    Pass = False
                    ' A driver exception ends all attempts without a retry; jumping to RETURN_NOW
                    ' with Pass False skips polling but still releases the busy flag.
                    GoTo RETURN_NOW
                End Try

                ' The not-open status is treated specially only in RS232 mode; in other modes it
                ' falls through to the ordinary failure and retry path.
                If AnswerQC = TCStatusQC.SerialPortNotOpenQC And CommMode = CommModeType.RS232 Then
                    PrintStatus("Serial Port Not open!", 2) : PrintStatus("LINEFEED", 2)
                    IntResponse = MsgBox("There is no serial port open to send the test command.  Please select a com port in the RS232 settings menu and try again.", MsgBoxStyle.Critical, "Error")
                    Comm_Port_In_Use = False
                    Exit Sub
                End If

                If WritePort Then
                    If Compile = CompileType.FullVersion Then PrintStatus("Sent to radio: " & FullSendData, 0)
                    ' A sent frame beginning with 4154 is also printed as ASCII, and the same test
                    ' on the sent frame decides whether the reply is printed that way too.
                    If Compile = CompileType.FullVersion Then If Mid(FullSendData, 1, 4) = "4154" Then PrintStatus("ASCII format: " & Hex2Ascii(FullSendData), 0)
                Else
                    ' With WritePort False the sent frame replaces HexOut and the loop ends after
                    ' the first attempt; Pass stays False, so no poll follows.
                    HexOut = FullSendData
                    GoTo RETURN_NOW
                End If

                If Compile = CompileType.FullVersion Then PrintStatus("Returned from radio: " & FullReturnData, 0)
                If Compile = CompileType.FullVersion Then If Mid(FullSendData, 1, 4) = "4154" Then PrintStatus("ASCII format: " & Hex2Ascii(FullReturnData), 0)

                ' Success leaves the loop before any failure text is printed; every other status
                ' counts as a failed attempt.
                If AnswerQC = TCStatusQC.TCSuccess_DataQC Then Exit Do
                PrintStatus(Cmd & " ==>FAILED", 2)
                PrintStatus("Driver answer ==> " & AnswerQC, 2)

                Select Case CommMode
                    ' Driver error text is looked up through CommP2KPtr only for these modes.
                    Case CommModeType.PSTUSB, CommModeType.PSTTCPIPUSB, CommModeType.MLINKUSB, CommModeType.MLINKTCPIPUSB, CommModeType.MLINKTCPIP
                        PrintStatus("Error Description ==> " & CommP2KPtr.USB_GetLastDriverError(AnswerQC), 2)
                End Select

                PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", 2)
                PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 2)
                PrintStatus("LINEFEED", 2)
                Pass = False
                ' The check comes before the increment, so the last failed attempt still prints
                ' its failure details.
                If retries >= CmdRetries Then Exit Do
                retries = retries + 1
            Loop

            If AnswerQC = TCStatusQC.TCSuccess_DataQC Then
                PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", 1)
                PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", 1)
                PrintStatus("LINEFEED", 1)
                Pass = True
            End If

            ' While a script is being recorded, a wait step is added after each command except
            ' SetBaudRate. DisableResultsDisplay suppresses the results display only while that
            ' button handler runs.
            If SaveScript And Cmd <> "SetBaudRate" Then
                If FormCustomButtonsPtr.chkAutoAddWaitBetweenCommands.Checked Then
                    DisableResultsDisplay = True
                    FormCustomButtonsPtr.cmdAddWait_Click(FormCustomButtonsPtr, New System.EventArgs())
                    DisableResultsDisplay = False
                End If
            End If

RETURN_NOW:
            ' Polling runs only after a pass. Raising Serial_Polling_State meanwhile makes any
            ' other call to this routine refuse to send until the poll ends.
            If Pass And Poll_After_Command Then
                PrintStatus("Polling started...", 0)
                Serial_Polling_State = True
                AnswerQC = CommQCPtr.Port_Polling(Data)
                PrintStatus("Polling Data: " & Data & vbNewLine, 1)
                PrintStatus("Polling completed..." & vbNewLine, 1)
                PollingHexData = Data
                Serial_Polling_State = False
            End If

            Comm_Port_In_Use = False
            Cursor.Current = System.Windows.Forms.Cursors.Default

        Catch ex As Exception
            ' Cleanup runs only if this call took the busy flag; a failure before that point must
            ' not clear a flag owned by another command.
            If lockTaken Then
                Serial_Polling_State = False
                Comm_Port_In_Use = False
                Cursor.Current = System.Windows.Forms.Cursors.Default
            End If
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Module
