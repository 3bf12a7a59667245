Option Explicit On

Imports System
Imports System.IO
Imports System.Collections
Imports System.Text.RegularExpressions


Friend Module ModuleGeneral

    Private SelectedNodes() As TreeNode

    ''' <summary>
    ''' Fills three global lookup collections. Collection.Add takes the item first and the key
    ''' second. BatchCompleteMessage and UnsolicitedResponseStatus are therefore keyed by the
    ''' 4-digit code and return the name. PlayMacroLogging is read by position and returns the code.
    ''' Each collection is cleared first because adding an existing key raises an error.
    ''' </summary>
    Public Sub PolulateCollections()
        'Purpose: Collects definition of status codes

        With BatchCompleteMessage
            .Clear()
            .Add("BATCH_API_RSP_SUCCESS", "0000")
            .Add("BATCH_API_RSP_FAIL", "0001")
            .Add("BATCH_API_RSP_FAIL_MALLOC", "0002")
            .Add("BATCH_API_RSP_HALTED", "0003")
            .Add("BATCH_API_RSP_FAIL_INVALID_FILENAME", "0100")
            .Add("BATCH_API_RSP_FAIL_LOG_WRITE", "0101")
            .Add("BATCH_API_RSP_FAIL_BATCH_CLOSE", "0102")
            .Add("BATCH_API_RSP_FAIL_LOG_CLOSE", "0103")
            .Add("BATCH_API_RSP_FAIL_BATCH_OPEN", "0104")
            .Add("BATCH_API_RSP_FAIL_LOG_OPEN", "0105")
            .Add("BATCH_API_RSP_FAIL_BATCH_READ", "0106")
            .Add("BATCH_API_RSP_FAIL_BATCH_INVALID_OP", "0200")
            .Add("BATCH_API_RSP_FAIL_OP_TOO_SHORT", "0201")
            .Add("BATCH_API_RSP_FAIL_BATCH_HEADER_TYPE", "0202")
            .Add("BATCH_API_RSP_FAIL_BATCH_HEADER_VERSION", "0203")
            .Add("BATCH_API_RSP_FAIL_RECURSION_MAX", "0204")
            .Add("BATCH_API_RSP_FAIL_TCMD_RSP_FAILUE", "0300")
            .Add("BATCH_API_RSP_FAIL_TCMD_RSP_TIMEOUT", "0301")
            .Add("BATCH_API_RSP_FAIL_TCMD_SEND_FAILURE", "0302")
            .Add("BATCH_API_RSP_FAIL_TCMD_RSP_PARSE_FAILURE", "0303")
            .Add("BATCH_API_RSP_FAIL_CLIENT_REQ_TOO_SHORT", "0400")
        End With

        'Purpose:  Collects defination of log options
        With PlayMacroLogging
            .Clear()
            ' Order matters here. Playmacro reads item SelectedIndex + 1, because Collections are
            ' 1-based, so these four entries must stay in the same order as
            ' ComboBoxMacroPlayLogging.
            .Add("0000", "No logging")
            .Add("0001", "Log successful responses")
            .Add("0002", "Log error responses")
            .Add("0007", "Log all commands")
        End With

        'Purpose: Collects defination of Unsolicited Responce statuses
        With UnsolicitedResponseStatus
            .Clear()
            ' ParseUnsolicitedResponses looks up names by these codes. A code missing here raises
            ' an error there.
            .Add("Start", "0000")
            .Add("Stop", "0001")
            .Add("Get State", "0002")
            .Add("Get Batch version", "0003")
            .Add("Get File Descriptor", "0004")
            .Add("Batch file complete", "8000")
            .Add("Batch file generic data to follow", "8001")
            .Add("Internal batch TCMD response", "8002")
            .Add("Host command", "8003")
        End With
    End Sub


    ''' <summary>
    ''' Startup: sets RunAs, loads PhoneComm.dll from the "phonecomm" folder beside the application
    ''' folder, and shows the main form modally. RunAs is set to "Anthem" here, so every RunAs =
    ''' "RADIOCOMM" test takes the other branch when the program starts through Main. There is no
    ''' Try here: if LoadDll returns Nothing, the SetCommMode call fails with an unhandled
    ''' exception.
    ''' </summary>
    Public Sub Main()
        'Purpose:   Lanch application

        'Assign the RunAs variable;  This way we only have to change it one place. (Here!)
        RunAs = "Anthem"

        'Get the applications run path.
        TCMD_Batch_Application_ToolAppPath = Application.StartupPath

        'Load the phone communication DLL
        CommP2KPtr = LoadDll(IO.Path.GetDirectoryName(TCMD_Batch_Application_ToolAppPath) & "\phonecomm", "PhoneComm.dll", "CommP2K")

        'Set the default communication mode
        CommP2KPtr.SetCommMode("PSTUSB")

        'Launch the Application
        FormMainPtr.ShowDialog()
    End Sub

    ''' <summary>
    ''' Loads the e-mail and error handler DLLs. Under RADIOCOMM they come from the application
    ''' folder. Otherwise they come from a "dll" folder beside it: a startup path of
    ''' C:\Tools\App\bin gives C:\Tools\App\dll. A failure leaves the globals Nothing without
    ''' raising an error.
    ''' </summary>
    Public Sub InitializeObjects()
        'Purpose:   Create instances of all the DLL's that are called dynamically.
        'Input:     N/A
        'Output:     N/A

        Try
            If RunAs = "RADIOCOMM" Then
                EMAILNOTIFIER = LoadDll(TCMD_Batch_Application_ToolAppPath, "EmailNotifier.dll", "ClassSendEmail")
                ERR_HANDLER = LoadDll(TCMD_Batch_Application_ToolAppPath, "ErrorHandler.dll", "ClassErrorHandler")
            Else
                EMAILNOTIFIER = LoadDll(IO.Path.GetDirectoryName(TCMD_Batch_Application_ToolAppPath) & "\dll", "EmailNotifier.dll", "ClassSendEmail")
                ERR_HANDLER = LoadDll(IO.Path.GetDirectoryName(TCMD_Batch_Application_ToolAppPath) & "\dll", "ErrorHandler.dll", "ClassErrorHandler")
            End If


        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Passes an exception to the ErrorHandler.dll object, loading it on first use. Returns that
    ''' object's result, or 0 when the object cannot be loaded or the call fails.
    ''' </summary>
    Public Function ErrorHandler(ByVal ex As System.Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        'Purpose:   Check if global variable is initialized, if not re-call function to initialize, check again if not intiailized.

        'Input:     ex = Error object
        '           DataIn = Data to be displayed/logged 
        '           DataIn_2 = Data to be displayed/logged 
        '           DataIn_3 = Data to be displayed/logged 
        'Output:    Result of the error handler

        Dim x As DialogResult
        Dim ApplicationExeName As String
        Dim Z As Integer

        Try

            If (ERR_HANDLER Is Nothing) Then
                ' LoadDll returns Nothing rather than throwing when a DLL is missing, so this
                ' second check is the only sign of failure.
                InitializeObjects() 'Load globals
                If (ERR_HANDLER Is Nothing) Then
                    'Global Failed
                    x = MsgBox("Missing pointer to ERRORHANDLER object" & ControlChars.CrLf & " in ModuleGeneral.ErrorHandler function" & ControlChars.CrLf & ControlChars.CrLf & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
                    ' False becomes 0 in the Integer result.
                    Return False
                End If
            End If

            ' The application details and e-mail notification are set again on every call, before
            ' the error is passed on.
            ApplicationExeName = StripVersion()

            'Set exe name and version
            Z = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":TCMD_Batch_Application_Tool|AppVersion=" & ApplicationExeName, "")

            'Turn e-mail notification on
            Z = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")

            'Launch error handler
            Z = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            Return Z


        Catch ex2 As Exception 'Using this function here so it does not cause infinite loop
            ' This path only shows a message box and never calls ErrorHandler, which would loop
            ' while the handler object itself is failing. The function then returns 0.
            x = MsgBox("Error in ModuleGeneral.ErrorHandler function" & ControlChars.CrLf & ControlChars.CrLf & If(ex2.InnerException IsNot Nothing, ex2.InnerException.Message, ex2.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
        End Try
    End Function

    ''' <summary>
    ''' Shows a status line, and PassFail selects the background colour (see PrintStatusLocal). In
    ''' RADIOCOMM mode the same text also goes to Engine.DisplayData.
    ''' </summary>
    Public Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = (Success.None))
        'Purpose: Writes data to the status window, and to the engine display when run from the radio communication tool.

        'Input:     DatatoSend = Data to be used to PrintStatus()
        'Output:    Written to txtstatus field

        Dim Passfail8Bit As Int16

        Try

            If RunAs <> "RADIOCOMM" Then

                'Added the printing local to support surpression of debugging information from screen.
                Passfail8Bit = CShort(PassFail)
                ' PrintStatusLocal takes an Int16 ByRef, hence the conversion. A PassFail outside
                ' the Int16 range raises OverflowException, which goes to ErrorHandler.
                PrintStatusLocal(DatatoSend, Passfail8Bit)
                PassFail = CInt(Passfail8Bit)

                Exit Sub

            Else

                'Added the printing local to support surpression of debugging information from screen.
                Passfail8Bit = CShort(PassFail)
                PrintStatusLocal(DatatoSend, Passfail8Bit)
                PassFail = CInt(Passfail8Bit)

                Engine.DisplayData(DatatoSend, PassFail)

                Exit Sub

            End If

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Appends InputString to txtStatus, except for the keywords CLEAR, COLOR, NEW and LINEFEED.
    ''' Success sets the background: 0 white, 1 green, 2 red, 3 light yellow. Any other value keeps
    ''' the current colour, so the colour always reflects the most recent message that set one.
    ''' </summary>
    Public Sub PrintStatusLocal(ByRef InputString As String, Optional ByRef Success As Int16 = (ModuleGlobalVariables.Success.None))
        'Purpose: Simply prints passed string information to the Status window of the specified form.  Handles carriage returns and extra line feeds.

        'Input: InputString - contains string to be displayed in Status window.
        '       Success - contains passed/failed informationUsed

        Try
            'Use the special names as needed:  CLEAR, COLOR,
            Select Case InputString
                Case "CLEAR"
                    FormMainPtr.txtStatus.Text = ""

                ' COLOR adds no text; only the colour step below runs.
                Case "COLOR"

                Case "NEW"
                    If FormMainPtr.optStatusSingleEntry.Checked Then
                        FormMainPtr.txtStatus.Text = ""
                    End If

                Case "LINEFEED"
                    FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbCrLf
                Case Else
                    'This case handles all other regular cases.

                    Select Case FormMainPtr.txtStatus.Text
                        ' The first line is written without a leading line break.
                        Case ""
                            FormMainPtr.txtStatus.Text = InputString
                        Case Else
                            FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbCrLf & InputString
                    End Select
            End Select

            Select Case Success
                Case Is = 0
                    FormMainPtr.txtStatus.BackColor = Color.White
                Case Is = 1
                    FormMainPtr.txtStatus.BackColor = Color.LawnGreen
                Case 2
                    FormMainPtr.txtStatus.BackColor = Color.Red
                Case 3
                    FormMainPtr.txtStatus.BackColor = Color.LightYellow
            End Select

            FormMainPtr.txtStatus.ScrollToCaret()
            ' DoEvents repaints the box during long operations. It also lets queued UI events run,
            ' so handlers can re-enter while a command is in progress.
            Application.DoEvents()

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Always shuts the USB port down first. "SHUTDOWN" stops there; any other Mode is passed to
    ''' SetCommMode.
    ''' </summary>
    Public Sub SetupUSBMode(ByVal Mode As String)
        'Purpose:   set the driver to P2K mode or to shutdown the port mode
        'Input:     Mode = P2k / PST shutdown
        'Output:    Sets driver mode

        Try

            'shut down the radio and change the mode if required.
            AnsGeneral = CommP2KPtr.USB_Shutdown
            Select Case Mode
                Case "SHUTDOWN"
                    Exit Sub
            End Select

            'Set the mode PST/P2K
            AnsGeneral = CommP2KPtr.SetCommMode(Mode)

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Sends one test command through CommP2KPtr.TESTCMD and returns the driver status in Cans.
    ''' When WritePort is True, the sent and received data are printed. Both warning outcomes return
    ''' TCSuccess_DataPresentBitNotSet in Cans, and only those start polling when Poll_After_Command
    ''' is set. With WritePort False nothing is printed, HexOut is replaced by the full frame that
    ''' was sent, and Cans is not assigned.
    ''' </summary>
    Public Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        'Purpose:	Controls the entire P2k command driver and allows the set up of commands, multiple parameters, to be sent to the driver DLL. This program will return the entire return string.  The function calls the actual command sender routine and then prints the out put to the screen in either ascii or hex modes.
        'Arguments:	ByRef Cmd As String O, Is The 4 digit command string, ByRef Cans As Integer O, Is the DLL result response variable. ByRef HexIn As String O, Is the command parameters and any attached data. ByRef HexOut As String O, Is the data returned. WritePort, if true sends status messages to the status window.
        'Returns:	None

        'Local variable declarations
        Dim temp3 As String
        Dim WaitCursor As Cursor
        Dim PollingStatus As ModuleGlobalVariables.TCStatusP2K

        Try

            'Setup variables
            temp3 = ""
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""


            ' "NEW" clears the status box only when single-entry mode is selected.
            If WritePort Then PrintStatus("NEW")

            'Set cursor to busy
            WaitCursor = Cursors.WaitCursor
            System.Windows.Forms.Cursor.Current = WaitCursor

            'Change User Data to Upper Case
            HexIn = UCase(HexIn)

            If WritePort Then PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")

            'Timeout will error at 60Seconds= 0.01667Hours, so change limit to 30min for the selection to 
            'be a change.
            'SetCmdTimeout(ByVal CommandTimeoutIn As Single) as integer'Defined in phonecomm.dll
            If Cmd = "FSAC" And HexIn = "0000000600" Then
                ' FSAC with data 0000000600 gets the longer FSACCmdTimeout, which is put back to
                ' CmdTimeout after the command. HexIn was upper-cased first, so the caller's
                ' letter case does not affect the match.
                IntResponse = CommP2KPtr.SetCmdTimeout(FSACCmdTimeout)
            ElseIf Cmd = "FSAC" And HexIn <> "0000000600" Then
                ' Any other FSAC request sets CmdTimeout explicitly, so an earlier long timeout
                ' does not carry over. Commands other than FSAC leave the timeout unchanged.
                IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
            End If

            Try

                'TESTCMD(ByRef Cmd As string, ByRef HexIn As string, ByRef HexOut As string, ByRef FullSendData as string, ByRef FullReturnData as string ,ByRef DisplayResults as Boolean=true) As Integer
                PollingStatus = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)

            Catch

                PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", Success.Failed)
                PrintStatus("Error number is: " & Err.Number, Success.Failed)
                PrintStatus("Error description is: " & Err.Description, Success.Failed)
                PrintStatus("LINEFEED", Success.Failed)
                ' PollingStatus still holds its default value here, because TESTCMD did not
                ' return.
                Cans = PollingStatus
                ' The jump skips all display, but the timeout is still restored and
                ' Comm_Port_In_Use is still cleared.
                GoTo CommandComplete

            End Try

            If WritePort = True Then

                'Print out the data sent to the radio
                PrintStatus("Sent to radio:")

                ' A frame that starts with 4154 is shown decoded as text. Other frames are split
                ' into test-command header and data.
                If Mid(FullSendData, 1, 4) = "4154" Then
                    PrintStatus("ASCII format: " & Hex2Ascii(FullSendData, False))
                Else

                    'Command format can be either P2K or P2K05.
                    CmdFormat = CommP2KPtr.Command_Format

                    If CmdFormat = "P2K" Then
                        ' Offsets are in hex characters. The first 16 characters (8 bytes) come
                        ' before the header. A P2K header is 16 characters (8 bytes), and a P2K05
                        ' header is 24 characters (12 bytes).
                        PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 16))
                        PrintStatus("TC Send Data: " & Mid(FullSendData, 33))
                    Else
                        PrintStatus("TC Send Header: " & Mid(FullSendData, 17, 24))
                        PrintStatus("TC Send Data: " & Mid(FullSendData, 41))

                    End If
                End If

                PrintStatus("")

                'Print out the data returned from the radio.
                PrintStatus("Returned from radio:")

                ' The way the reply is shown follows the sent frame: this test reads FullSendData,
                ' not FullReturnData.
                If Mid(FullSendData, 1, 4) = "4154" Then

                    PrintStatus("ASCII format: " & Hex2Ascii(FullReturnData, False))

                    'Evaluate the ascii response for an error
                    If FullReturnData.Contains("4552524F52") Then

                        'Set the paramater to failed
                        PollingStatus = TCStatusP2K.Fail_NoOKResponse

                    End If

                Else

                    'Command format can be either P2K or P2K05. But first we have to removed the bytecount header.
                    If CmdFormat = "P2K" Then
                        ' The returned data starts with a 12-character (6-byte) byte-count prefix,
                        ' so the header starts at character 13.
                        PrintStatus("TC Receive Header: " & Mid(FullReturnData, 13, 16))
                        PrintStatus("TC Receive Data: " & Mid(FullReturnData, 29))

                        ' PARSEASCII means the header carries an error code whose data is text, so
                        ' the data is decoded for display.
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


                'If the return value is invalid then what is it.
                If PollingStatus <> TCStatusP2K.TCSuccess_DataP2K And PollingStatus <> TCStatusP2K.TCSuccess_NoDataP2K And PollingStatus <> TCStatusP2K.TCSuccess_DataPresentBitNotSet And PollingStatus <> TCStatusP2K.TCSuccess_FailBitSet Then
                    'Some kind of problem occured while sending command to radio
                    PrintStatus(Cmd & " ==>FAILED", Success.Failed)

                    'Replace with a simple status display string for uses who do not want to see numbers
                    'All failures need to be filtered out here for this display method rather than the
                    'specific error displayed below.
                    Select Case PollingStatus
                        ' Anything other than the four success codes counts as a failure. The
                        ' listed cases get a short text; all others show the raw status number.
                        Case Is = TCStatusP2K.Fail_NoOKResponse
                            PrintStatus("OK Response not received", Success.Failed)
                        Case Is = TCStatusP2K.Fail_NotEnoughReturnData
                            PrintStatus("Not enough return data from radio", Success.Failed)
                        Case Is = TCStatusP2K.Fail_SequenceTagMismatch
                            PrintStatus("Sequence tag mismatch", Success.Failed)
                        Case Else
                            PrintStatus("Driver answer ==> " & PollingStatus, Success.Failed)
                    End Select

                    PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", Success.Failed)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", Success.Failed)

                    'Line Feed
                    PrintStatus("LINEFEED", (Success.Failed))

                    'Set the results to value passing back from TESTCMD function
                    Cans = PollingStatus

                ElseIf PollingStatus = TCStatusP2K.TCSuccess_DataPresentBitNotSet Then
                    PrintStatus(Cmd & " ==>SUCCESSFUL", Success.Warning)
                    PrintStatus("DataPresentBit not Set", Success.Warning)
                    PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", Success.Warning)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", Success.Warning)
                    'Line Feed
                    PrintStatus("LINEFEED", Success.Warning)


                    'Set the results to value passing back from TESTCMD function
                    Cans = TCStatusP2K.TCSuccess_DataPresentBitNotSet


                ElseIf PollingStatus = TCStatusP2K.TCSuccess_FailBitSet Then
                    ' The fail-bit case also reports TCSuccess_DataPresentBitNotSet in Cans, so
                    ' callers get the same value as in the data-present case.
                    PrintStatus(Cmd & " ==>SUCCESSFUL", Success.Warning)
                    PrintStatus("FailBit is Set", Success.Warning)
                    PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", Success.Warning)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", Success.Warning)
                    'Line Feed
                    PrintStatus("LINEFEED", Success.Warning)

                    'Set the results to value passing back from TESTCMD function
                    Cans = TCStatusP2K.TCSuccess_DataPresentBitNotSet

                Else
                    PrintStatus(Cmd & " ==>SUCCESSFUL", Success.Single)
                    PrintStatus("Time to execute command: " & Math.Round(Val(CommP2KPtr.Command_Execution_Time), 3) & " seconds.", Success.Single)
                    PrintStatus("Command timeout set to : " & CmdTimeout & " seconds.", Success.Single)
                    'Line Feed
                    PrintStatus("LINEFEED", Success.Single)

                    'Set the results to value passing back from TESTCMD function
                    Cans = PollingStatus
                End If

            Else
                ' Without display, HexOut gets the sent frame, replacing whatever TESTCMD wrote
                ' there.
                HexOut = FullSendData

            End If

CommandComplete:
            'Reset Command Timeout after this command is complete.
            If Cmd = "FSAC" And HexIn = "0000000600" Then
                IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
            End If

            'Now check to see if Polling after command is active
            If (Cans = TCStatusP2K.TCSuccess_DataPresentBitNotSet Or Cans = TCStatusP2K.TCSuccess_FailBitSet) And Poll_After_Command = True Then

                'start polling if activated
                PrintStatus("Polling started...")
                ' Serial_Polling_State is True only while Port_Polling runs. The polled data is
                ' kept in PollingHexData, which Playmacro reads after this call.
                Serial_Polling_State = True
                PollingStatus = CommP2KPtr.Port_Polling(temp3)
                PrintStatus("Polling Data: " & temp3 & vbCrLf, Success.Single)
                PrintStatus("Polling completed..." & vbCrLf, Success.Single)

                'Save polled data for querying by program later on.
                PollingHexData = temp3
                Serial_Polling_State = False

            End If

            ' Reached on every path, including a failed send.
            Comm_Port_In_Use = False

            'Set cursor back to normal
            WaitCursor = Cursors.Default
            System.Windows.Forms.Cursor.Current = WaitCursor

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns "PARSEASCII" when the response header carries one of the listed error codes whose
    ''' data is text. Every other case returns an empty string, including empty input and an unknown
    ''' CommandType. Bit positions below are 1-based character indexes into the string returned by
    ''' Dec2Bin.
    ''' </summary>
    Public Function ParseTestCommandheader(ByVal CommandType As String, ByVal Inputstring As String, ByVal DisplayResult As Boolean) As String
        'Searches the return header for specific values after a test command has been sent.
        'There is only one response code that allows for ASCII response text.  Other responses allow none.
        'This function parses the test command header to see if it failed.
        'Passed CommandType should be either P2K or P2K05

        Dim Temp As String

        ParseTestCommandheader = ""

        If Inputstring = "" Or Inputstring Is Nothing Then
            Exit Function
        Else

            If CommandType = "P2K" Then

                Temp = Inputstring

                'Decode header
                Dim DataDec As Int64

                'Check for failure
                Dim BinString As String
                Dim GetBits As Integer
                Dim SawBit As Boolean
                SawBit = False

                'Convert Next two bytes to binary string.
                DataDec = Hex2Dec(Mid(Temp, 1, 4))
                ' When Dec2Bin returns more than 16 characters, the bit is read at position 17
                ' instead of position 1.
                BinString = Dec2Bin(DataDec)

                'Find the starting point to extract data.
                If Len(BinString) > 16 Then
                    GetBits = 17
                Else
                    GetBits = 1
                End If

                Select Case Mid(BinString, GetBits, 1)
                    Case "0"
                        ' A 0 in this bit leads to an empty result on every path below. Only a 1
                        ' lets the error code be examined.
                        SawBit = True

                    Case "1"

                End Select

                'Convert Next two bytes to binary string.
                DataDec = Hex2Dec(Mid(Temp, 5, 4))
                BinString = Dec2Bin(DataDec)

                'Find the starting point to extract data.
                If Len(BinString) > 16 Then
                    GetBits = 17
                Else
                    GetBits = 1
                End If

                If SawBit Then

                    Select Case Mid(BinString, GetBits, 4)
                        Case "0000"
                            Exit Function

                        Case "0001"  'Means data present bit is set
                            'Leave the header as default value

                    End Select

                Else
                    Select Case Dec2Hex(Bin2Dec(Mid(BinString, GetBits, 8)), 1)

                        Case "00"
                            'No Error Response. No error response means success.
                            Exit Function

                        Case "01"
                            'Genaric Response

                        Case "02"
                            'Feature not Supported

                        Case "03"
                            'Invalid Parameter

                        Case "04"
                            'File System Error

                        Case "05"
                            'Invalid Phone number

                        Case "06"
                            'Phone Locked

                        Case "07"
                            'Phone Busy

                        Case "08"
                            'No ANI

                        Case "09"
                            'Time Limit Exceeded

                        Case "0A"
                            'Read Only Error

                        Case "0B"
                            'No SIM Card

                        Case "0C"
                            'Invalid Lock Code

                        Case "0D"
                            'Power off Command Refused

                        Case "0E"
                            'Attempt to lock current write lock

                        Case "0F"
                            'Reserved

                        Case "80"
                            'Invalid message command specified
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

                Temp = Inputstring

                'Decode header
                Dim DataDec As Int64
                Dim Temp3 As String

                'Convert Next two bytes to binary string and check if NackBit is a 1
                DataDec = Hex2Dec(Mid(Temp, 1, 2))
                ' The Nack bit is taken from position 9 of the bit string of the first byte.
                Select Case Mid(Dec2Bin(DataDec), 9, 1)


                    Case "0"
                        'Nack bit was zero so check Fail bit
                        DataDec = Hex2Dec(Mid(Temp, 9, 4))

                        'Check Fail bit
                        Select Case Mid(Dec2Bin(DataDec), 16, 1)
                            Case "0"
                                'Success
                                'Return blank parsed header, no error
                                Exit Function

                            Case "1"
                                'Nothing to do just let the function return
                                'Pass through failure respose to original function
                        End Select


                    Case "1"
                        'Failure Case
                        DataDec = Hex2Dec(Mid(Temp, 1, 2))
                        Temp3 = Dec2Bin(DataDec)

                        'General Acknowledgement
                        Select Case Mid(Temp3, 14, 1)
                            Case "0"
                                'No Action

                            Case "1"
                                'Not being used any more


                        End Select

                        'Message Rejected
                        Select Case Mid(Temp3, 15, 1)
                            Case "0"
                                'Don't use currently

                            Case "1"

                        End Select

                        'Message Rejected
                        Select Case Mid(Temp3, 16, 1)

                            'Don't use currently
                            Case "0"

                            Case "1"

                        End Select

                        'Parse the failure response message.
                        Select Case Mid(Temp, 11, 2)

                            ' The failure code is the byte at characters 11-12. Only the codes
                            ' that return PARSEASCII change the result.
                            Case "00"
                                'Iden Duplicate Message

                            Case "01"
                                'Message Invalid

                            Case "02"
                                'Message Busy

                            Case "03"
                                'Message Pre-empted

                            Case "04"
                                'Remote Not Live 

                            Case "05"
                                'Remote Not Operational

                            Case "06"
                                'Invalid Destination ID

                            Case "07"
                                'Invalid Source ID

                            Case "08"
                                'Invalid User

                            Case "09"
                                'No Access

                            Case "0A"
                                'Affiliation Required

                            Case "0B"
                                'Illegal Source ID for this Destination ID

                            Case "0C"
                                'Illegal Destination ID for this Source ID

                            Case "0D"
                                'Message Queued

                            Case "0E"
                                'ComBus Dest Queue Full

                            Case "0F"
                                'ComBus Down

                            Case "10"
                                'End of Transmission, Applies to Block, Start Stop Data, not Short Data Mode.

                            Case "11"
                                'Terminated, Applies to Block, Start Stop Data, not Short Data Mode.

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

        End If


    End Function

    ''' <summary>
    ''' Loads an assembly from a path and creates an instance of the class named after the part of
    ''' DllName before its first dot, plus "." and DllClass. Example: "PhoneComm.dll" with "CommP2K"
    ''' gives "PhoneComm.CommP2K". Any failure, including a missing file or class, returns Nothing
    ''' rather than raising an error.
    ''' </summary>
    Public Function LoadDll(ByVal PathName As String, ByVal DllName As String, ByVal DllClass As String) As Object
        'Purpose:   Loads all the DLL's that are required and can be called dynamically.
        'Input:     PathName = Current Directory that application is running from
        '           DllName = Name of the DLL
        '           DllClass = Name of class (.vb file) that is in internal method in DLL
        'Output:    DLL Poiner

        Dim AssyObj As Reflection.Assembly
        Dim AssyLibrary As String
        Dim AssyLibraryFunc As String
        Dim Z() As String
        Dim objDllInstance As Object

        Z = Nothing
        AssyLibrary = ""
        AssyLibraryFunc = ""
        objDllInstance = Nothing
        Z = Strings.Split(DllName, ".")
        AssyLibrary = PathName & "\" & DllName
        AssyLibraryFunc = Z(0) & "." & DllClass

        Try
            AssyObj = Reflection.Assembly.LoadFrom(AssyLibrary)
            ' GetType returns Nothing for an unknown name. CreateInstance then throws, and the
            ' Catch returns Nothing.
            Dim ClassTypes As Type = AssyObj.GetType(AssyLibraryFunc)
            objDllInstance = Activator.CreateInstance(ClassTypes)

        Catch
            objDllInstance = Nothing

        End Try

        Return objDllInstance
    End Function

    ''' <summary>
    ''' Saves HeaderForm's text as plain text when the name contains .TXT (in any case) or
    ''' FilterIndex is 2. Otherwise it saves through HeaderForm.SaveFile. HeaderForm is late bound,
    ''' so it must provide Text and SaveFile at run time. An empty FileNamee asks the user for a
    ''' name; a given name is saved without a dialog.
    ''' </summary>
    Public Sub SaveDisplayToFileRTF(ByRef HeaderForm As Object, Optional ByVal FilterIndex As Integer = 3, Optional ByRef FileNamee As String = "")
        'Purpose: Determines file to save data to, file types, name and location.
        'Input: HeaderForm = Data variable to write to file
        '           FilterIndex and optional Filename which is null for this function call.
        'Output:    None

        Dim FileName As String

        Try
            If FileNamee = "" Then


                SaveFileDialogPtr.Filter = "All Files (*.*)|*.*|Text Files (*.txt)|*.txt|Rich Text Files (*.rtf)|*.rtf"
                SaveFileDialogPtr.FilterIndex = FilterIndex
                SaveFileDialogPtr.DefaultExt = ".rtf"
                ' The name is cleared first, so a cancelled dialog leaves it empty and the sub
                ' exits.
                SaveFileDialogPtr.FileName = ""
                SaveFileDialogPtr.Title = "Save to File"
                SaveFileDialogPtr.OverwritePrompt = True

                SaveFileDialogPtr.ShowDialog()

                FileName = SaveFileDialogPtr.FileName

                If FileName = "" Then Exit Sub

                Try
                    If (InStr(1, UCase(FileName), ".TXT") > 0 Or FilterIndex = 2) Then
                        ' File number 1 is fixed. If number 1 is already open elsewhere, this open
                        ' fails and the error message box is shown.
                        FileOpen(1, FileName, OpenMode.Output)
                        PrintLine(1, HeaderForm.Text)
                        FileClose(1)
                        Exit Sub
                    Else
                        HeaderForm.SaveFile(FileName)
                        Exit Sub
                    End If

                Catch
                    IntResponse = MsgBox("Error while saving data to file.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End Try
            Else

                FileName = FileNamee

                Try
                    If (InStr(1, UCase(FileName), ".TXT") > 0 Or FilterIndex = 2) Then
                        FileOpen(1, FileName, OpenMode.Output)
                        PrintLine(1, HeaderForm.Text)
                        FileClose(1)
                        Exit Sub
                    Else
                        HeaderForm.SaveFile(FileName)
                        Exit Sub
                    End If

                Catch
                    IntResponse = MsgBox("Error while saving data to file.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End Try
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Lists .tci files as upper-cased names without their extension: "umts.tci" becomes "UMTS".
    ''' Items are appended without clearing the combobox, so each call adds the names again. The
    ''' default text "UMTS" is set even when no such file exists.
    ''' </summary>
    Public Sub LoadTCIList()
        'Purpose:   Places the TCi file names into the combobox.
        'Input:     None, the TCI files are searched for in the application's directory structure
        'Ouput:     Nothing is returned from the sub, only the combobox is loaded
        Dim filename As String
        Dim file_array() As String
        Dim tci_array() As String
        Dim tci_indx As Int16
        Dim temp_array() As String


        Try

            'Find all of the TCI files
            ReDim tci_array(-1)
            tci_indx = 0

            If RunAs = "RADIOCOMM" Then
                file_array = Directory.GetFiles(TCMD_Batch_Application_ToolAppPath & "\")
            Else
                'Second passing does not like these paths, so they are hard coded here for now.
                file_array = Directory.GetFiles(IO.Path.GetDirectoryName(TCMD_Batch_Application_ToolAppPath) & "\phonecomm")
            End If

            'find all tci files and add them to the combobox selection list.
            For Each filename In file_array
                ' InStr is case-sensitive and matches .tci anywhere in the full path. A non-zero
                ' position counts as True.
                If InStr(filename, ".tci") Then
                    'Strip out any file path
                    temp_array = Strings.Split(IO.Path.GetFileName(filename), "\")
                    filename = temp_array(temp_array.GetUpperBound(0))

                    ReDim Preserve tci_array(tci_indx)
                    ' The name is cut at its first dot.
                    tci_array(tci_indx) = Strings.Split(filename, ".")(0).ToUpper
                    tci_indx = tci_indx + 1

                End If
            Next filename

            ' Place all targeting files into the combobox using AddRange, this is much faster than using a loop.
            FormMainPtr.ComboBoxTCIList.Items.AddRange(tci_array)

            'Load default TCI file
            FormMainPtr.ComboBoxTCIList.Text = "UMTS"

        Catch ex As Exception
            'ERROR HANDLE MESSAGE
            PrintStatus("App Directory = " & TCMD_Batch_Application_ToolAppPath)
            ErrorHandler(ex, "")
        End Try


    End Sub

    ''' <summary>
    ''' Reads a tab-separated .tci file into the command and opcode comboboxes and into TCMD_Command
    ''' and TCMD_Opcode. The lists are parallel: entry i of TCMD_Opcode is the opcode of entry i of
    ''' TCMD_Command. RefreshConversionContentsTabPage and UpdateLineEditor rely on this.
    ''' </summary>
    Public Sub LoadTCMDCommands(ByVal TCI_Filename As String)
        'Purpose:   Places test commands in combobox
        'Input:     TCI_Filename = name of the TCI file, its lines are read and the command names and opcodes extracted
        'Ouput:     Nothing is returned from the sub, only the comboboxes are loaded

        Dim File_Contents() As String
        Dim Command_Line() As String
        Dim I As Int32
        Dim UserDescription As String

        Try

            'initilialize strings
            ReDim File_Contents(-1)
            ReDim Command_Line(-1)
            UserDescription = ""

            'Clear TCMD Command and Opcode
            TCMD_Command.Clear()
            TCMD_Opcode.Clear()

            Dim R As StreamReader 'variable to read in contents for TCI file.
            Try
                If RunAs = "RADIOCOMM" Then
                    R = New StreamReader(TCMD_Batch_Application_ToolAppPath & "\" & TCI_Filename & ".tci")

                Else
                    'Second passing does not like these paths, so they are hard coded here for now.
                    R = New StreamReader(IO.Path.GetDirectoryName(TCMD_Batch_Application_ToolAppPath) & "\phonecomm\" & TCI_Filename & ".tci")
                End If

            Catch
                ' At this point both TCMD lists are already cleared, while the comboboxes still
                ' hold their previous items.
                PrintStatus("Error with opening selected file.  Make sure the TCI file you selected is valid and not in use by another application or process.")
                Exit Sub
            End Try

            'Read in TCI file contens to a string array
            I = -1
            While R.Peek <> -1
                I = I + 1
                ReDim Preserve File_Contents(I)
                File_Contents(I) = R.ReadLine
            End While
            R.Close()


            'Clear TCMD commands
            FormMainPtr.ComboBoxTCMDCommand.Items.Clear()

            'Clear Opcodes
            FormMainPtr.ComboBoxTCMDOpcode.Items.Clear()

            'Search file values for TCMD commands
            Dim t As Int16
            ' The first and last lines of the file are never read as commands. Field 1 is the
            ' command name and field 3 the opcode. A line with fewer than four fields raises an
            ' error that stops loading partway.
            For t = 1 To File_Contents.GetUpperBound(0) - 1
                Command_Line = Strings.Split(File_Contents(t), ControlChars.Tab)

                'Removes the extra characters from the description.
                UserDescription = Command_Line(3).Replace("""", "")

                'Make sure that it is the reguired four characters.  If not clear it,  we just need it to be blank
                If UserDescription.Length <> 4 Then UserDescription = ""

                'Add only required values to combobox
                FormMainPtr.ComboBoxTCMDCommand.Items.Add(Command_Line(1))
                ' An opcode that is not exactly 4 characters is stored as empty text. The entry is
                ' still added so the two lists stay aligned.
                TCMD_Command.Add(Command_Line(1))

                FormMainPtr.ComboBoxTCMDOpcode.Items.Add(UserDescription)
                TCMD_Opcode.Add(UserDescription)

            Next

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub


    ''' <summary>
    ''' Reads the whole file, turns it into hex text in ReadData (2 characters per byte) and parses
    ''' it into the grid. Returns 1 once parsed and 0 when an error reaches the Catch. The reader is
    ''' created before the Try, so a missing or locked file raises to the caller and never reaches
    ''' ErrorHandler.
    ''' </summary>
    Public Function OpenBatchFile(ByVal Batch_Filename As String) As Object
        'Purpose:   Reads a batch file and loads its contents into the file contents grid
        'Input:     Batch_Filename = full path of the batch file
        'Output:    1 if the file was read, 0 otherwise

        Dim BatchFileVariablex As New BinaryReader(New FileStream(Batch_Filename, FileMode.Open, FileAccess.Read))
        Dim BinaryReadLength As Integer

        Try

            BinaryReadLength = 0
            ReDim BinaryReadData(0)
            ReadData = ""
            FormMainPtr.ComboBoxAction.SelectedIndex = 0


            Do While True
                Try
                    'The binaraydata approach could be sped up if the read could be done one byte at a time.
                    ReDim Preserve BinaryReadData(BinaryReadLength)
                    ' ReadByte raises EndOfStreamException at the end of the file, and that
                    ' exception is what ends this loop. The array is regrown for every byte, so
                    ' load time grows with the square of the file size.
                    BinaryReadData(BinaryReadLength) = BatchFileVariablex.ReadByte
                    BinaryReadLength = BinaryReadLength + 1
                Catch
                    ' Drops the slot made for the byte that could not be read. An empty file gives
                    ' an empty array, and ReadData stays empty.
                    ReDim Preserve BinaryReadData(BinaryReadLength - 1)
                    Exit Do
                End Try
            Loop
            BatchFileVariablex.Close()


            'conver the binary data to a string to carry for easier handling
            For BinaryReadLength = 0 To BinaryReadData.GetUpperBound(0)
                ReadData = ReadData & Dec2Hex(BinaryReadData(BinaryReadLength), 1)
            Next

            ' Both grids are cleared here because ParseFileContents only adds rows.
            FormMainPtr.DataGridFileContents.Rows.Clear()
            FormMainPtr.DataGridViewConversionContents.Rows.Clear()
            ParseFileContents(ReadData)

            'return 1 that file was read
            Return 1

        Catch ex As Exception
            ErrorHandler(ex, "")
            Return 0

        Finally
            BatchFileVariablex.Close()
        End Try

    End Function


    ''' <summary>
    ''' Writes the header fields and every grid row except the last, empty one as bytes. Returns 1
    ''' on success and 0 when writing fails. The grid cells are joined without checks, so they must
    ''' already hold even-length hex text.
    ''' </summary>
    Public Function SaveBatchFile(ByVal Batch_Filename As String) As Object
        'Purpose:   Writes the file contents grid to a batch file
        'Input:     Batch_Filename = full path of the batch file
        'Output:    1 if the file was saved, 0 otherwise


        Dim BatchFileVariabley As BinaryWriter
        Dim BinaryWriteLength As Integer
        Dim BinaryWriteData() As Byte
        Dim HexOutString As String
        Dim AsyncResult As IAsyncResult
        Dim CallbackFunc As AsyncCallback
        Dim Length As Integer
        Dim TempString As String


        Try
            ' FileMode.Create already truncates an existing file. The Truncate retry runs only
            ' when Create fails, and an error in that retry is not caught inside this function.
            BatchFileVariabley = New BinaryWriter(New FileStream(Batch_Filename, FileMode.Create))
        Catch ex As Exception
            BatchFileVariabley = New BinaryWriter(New FileStream(Batch_Filename, FileMode.Truncate))

        End Try


        TempString = ""
        BinaryWriteData = New Byte() {}

        Try
            'construct a hex string for the file in memory 'CONVERT INDIVIDUAL BYTE DATA TO HEX STRING FROM THE DATA GRID
            BinaryWriteLength = 0
            Length = 0
            HexOutString = ""
            CallbackFunc = Nothing


            'Add the file header information, 4 bytes, for the selected system.
            'This data can not be changed when on the form editting the file, it is only programmed at the system level.
            HexOutString = HexOutString & FormMainPtr.TextBoxFileType.Text
            TempString = FormMainPtr.ComboBoxBatchSpecVersion.Text
            ' A spec version of 0000 leaves out the file version. The header then becomes 4 bytes,
            ' and ParseFileContents and RefreshRawLoadedFileContentsTabPage read it back in the
            ' short layout. The header length added in front counts type, spec and version but not
            ' itself: 2 + 2 + 4 = 8 bytes, or 4 bytes without the version. Dec2Hex(..., 2) has to
            ' produce the 4 characters that the readers take as that length field.
            HexOutString = HexOutString & TempString

            'if not equal to zero then add in file version
            If TempString <> "0000" Then
                'add file version
                HexOutString = HexOutString & FormMainPtr.TextBoxFileVersion.Text
            End If

            'Add complete file length to data
            HexOutString = (Dec2Hex((Len(HexOutString) / 2), 2)) & HexOutString

            'This part adds all the other dataGrid information into the file
            For BinaryWriteLength = 0 To FormMainPtr.DataGridFileContents.RowCount - 2
                ' Each row is written as length, action and data, the order ParseFileContents
                ' reads them in. The loop stops before the last row, which is kept empty for new
                ' entries.
                HexOutString = HexOutString & FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockLength, BinaryWriteLength).Value
                HexOutString = HexOutString & FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockAction, BinaryWriteLength).Value
                HexOutString = HexOutString & FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockData, BinaryWriteLength).Value
            Next


            ' Each output byte comes from one pair of hex characters. Example: "00040001" becomes
            ' the four bytes 00 04 00 01.
            For BinaryWriteLength = 1 To Len(HexOutString) Step 2
                ReDim Preserve BinaryWriteData(Length)
                BinaryWriteData(Length) = CByte(Hex2Dec(Mid(HexOutString, BinaryWriteLength, 2)))
                Length = Length + 1
            Next

            'added parameter CallbackFunc because of compile requirements
            AsyncResult = BatchFileVariabley.BaseStream.BeginWrite(BinaryWriteData, 0, Length, CallbackFunc, 1)
            ' EndWrite waits for the write begun above, so the save finishes before the writer is
            ' closed.
            BatchFileVariabley.BaseStream.EndWrite(AsyncResult)
            BatchFileVariabley.Close()

            'return 1 that file was saved
            Return 1


        Catch ex As Exception
            ErrorHandler(ex, "")
            Return 0

        Finally
            BatchFileVariabley.Close()

        End Try


    End Function

    ''' <summary>
    ''' Sets the defaults for a new file: file type 0001, spec version at index 4, file version
    ''' 00000000, and one empty row numbered 2.
    ''' </summary>
    Public Sub NewBatchFile()
        'Purpose: Initializes creation of new MCT batch file
        'Input: None
        'Output: All form parameters are set to default

        Try

            FormMainPtr.DataGridFileContents.Rows.Clear()
            FormMainPtr.DataGridFileContents.Rows.Add()
            FormMainPtr.DataGridFileContents(0, 0).Value = "2"


            FormMainPtr.DataGridViewConversionContents.Rows.Clear()

            ' Index 4 depends on the item order of ComboBoxBatchSpecVersion.
            FormMainPtr.ComboBoxBatchSpecVersion.SelectedIndex = 4
            FormMainPtr.ComboBoxAction.SelectedIndex = 0
            SelectedGridRow = 0
            FormMainPtr.TextBoxFileType.Text = "0001"
            FormMainPtr.TextBoxFileVersion.Text = "00000000"
            FormMainPtr.TextBoxFilename.Text = ""
            FormMainPtr.TabControlMain.SelectedIndex = 0

            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()
            FormMainPtr.DataGridFileContents.Refresh()
            FormMainPtr.DataGridViewConversionContents.Refresh()

        Catch Err As Exception
            ErrorHandler(Err, "")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the action code and hex data for the action chosen in ComboBoxAction. It writes them,
    ''' with their length, into grid row SelectedGridRow. The Case texts must match the
    ''' ComboBoxAction item texts exactly. Any other text prints a status message and leaves the row
    ''' unchanged.
    ''' </summary>
    Public Sub AcceptDataGridChanges()
        'Purpose: Updates the DataGridFileContents checked listbox with user modified data
        'Input: current command data in controlTabChild tabs
        'Output: current line corresponding with selected item on contol tab is updated


        'Local Variable Declarations
        Dim tempData As String
        Dim tempDataLength As String
        Dim tempActionLabel As String
        Dim tempDataASCII As String
        Dim LogOptions As Integer

        Try

            tempDataASCII = ""
            tempActionLabel = ""
            tempDataLength = ""
            tempData = ""
            LogOptions = 0


            Select Case FormMainPtr.ComboBoxAction.Text

                Case "Raw Data"
                    tempActionLabel = FormMainPtr.TextBoxRawAction.Text
                    tempData = FormMainPtr.TextBoxRawData.Text


                Case "TCMD"
                    tempActionLabel = "0000"
                    ' BuildBinaryASCII copies plain hex as typed and converts ($...) variable
                    ' references into hex.
                    tempDataASCII = BuildBinaryASCII(FormMainPtr.TextBoxTCMDDataASCII.Text)
                    ' TCMD data layout, as RefreshConversionContentsTabPage and UpdateLineEditor
                    ' read it: characters 1-4 are the control flags, 5-8 the timeout, 9-12 the
                    ' opcode, and the command data follows. The timeout therefore has to take
                    ' exactly 4 hex characters.
                    tempData = FormMainPtr.TextBoxTCMDControl.Text


                    'Insert the time needed to program flex on cover site, changes
                    'with threshhold being sent.
                    tempData = tempData & Dec2Hex(FormMainPtr.NumericUpDownTCMDTimeout.Value, 2)

                    'This was really ugly to do, but the opcode line will have the required format already included in
                    'the format correctly and we just need to convert it as is to hex. To do this we look for the tag,
                    'convert the front of it, replace the tag, and improse the ending on it unchanged.
                    If InStr(FormMainPtr.ComboBoxTCMDOpcode.Text, "($PARM)") <> Nothing Then

                        'Convert the beginning of the line to hex.
                        'Remove the extension
                        'Add back in the tag
                        'add back in the last part untouched.
                        tempData = tempData & Ascii2Hex(Strings.Split(FormMainPtr.ComboBoxTCMDOpcode.Text, "($PARM)")(0)) & "($PARM)" & Strings.Split(FormMainPtr.ComboBoxTCMDOpcode.Text, "($PARM)")(1)

                    Else
                        'No tag, add the opcode as it is.
                        tempData = tempData & FormMainPtr.ComboBoxTCMDOpcode.Text
                    End If

                    ' In the test above, InStr(...) <> Nothing is a comparison with 0. When the
                    ' opcode holds ($PARM), the text before the tag is hex-encoded, and the tag
                    ' plus the text after it are copied unchanged. Text after a second tag is not
                    ' copied. The data from TextBoxTCMDDataASCII always goes last.
                    tempData = tempData & tempDataASCII


                Case "Delay"
                    tempActionLabel = "1000"
                    ' RefreshConversionContentsTabPage shows this value in ms.
                    tempData = Dec2Hex(FormMainPtr.NumericUpDownSleep.Value, 4)


                Case "Log Options"
                    ' Bit mask: success = 1, error = 2, commands = 4. Example: success plus
                    ' commands gives 5. All three give 7, the "Log all commands" entry in
                    ' PlayMacroLogging.
                    tempActionLabel = "1001"

                    'Determine the result

                    If FormMainPtr.CheckBoxLogSuccessResponses.Checked = True Then
                        LogOptions = 1
                    End If

                    If FormMainPtr.CheckBoxLogErrorResponses.Checked = True Then
                        LogOptions = LogOptions + 2
                    End If

                    If FormMainPtr.CheckBoxLogCommands.Checked = True Then
                        LogOptions = LogOptions + 4
                    End If

                    tempData = Dec2Hex(LogOptions, 4)


                Case "Call Nested File"
                    tempActionLabel = "1002"

                    tempDataASCII = BuildBinaryASCII(FormMainPtr.TextBoxNestedBatchData.Text)

                    ' Layout: the file name as Unicode hex, a 0000 separator, then the argument
                    ' data. UpdateLineEditor splits on 0000. It takes the name from before the
                    ' first 0000 and the arguments from the text up to the next 0000.
                    tempData = Ascii2UnicodeHex(FormMainPtr.TextBoxNestedBatchFile.Text) & "0000" & tempDataASCII


                Case "Output Data"
                    ' The first 2 bytes give the data type: 0000 binary, 0001 ASCII. The readers
                    ' also accept 0002 as Unicode.
                    tempActionLabel = "1003"

                    If FormMainPtr.RadioButtonBinaryDataType.Checked Then
                        'we have binary data or hex for writing to file
                        tempData = "0000"


                    Else
                        'We have ASCII data for writing to the file
                        tempData = "0001"

                    End If

                    'All data needs to be converted to binary, no matter what form it is entered in.
                    tempData = tempData & BuildBinaryASCII(FormMainPtr.TextBoxGenericFileData.Text)

                Case "Create Variable"
                    tempActionLabel = "1008"
                    tempDataASCII = FormMainPtr.TextBoxBufferASCII.Text

                    'make sure that the buffer and new variable name are not the same.
                    If tempDataASCII = FormMainPtr.TextBoxNewVariableNameASCII.Text Then
                        ' After this message tempData stays empty. The row is still written below,
                        ' with action 1008 and no data.
                        MsgBox("'Buffer' can not equal 'New Variable Name'.")
                    Else

                        'Build the file with the variable name required
                        tempData = "2824" & Ascii2Hex(FormMainPtr.TextBoxBufferASCII.Text)


                        'Check for blank offset and size.  These values do not have to be used
                        If FormMainPtr.TextBoxOffsetHex.Text = "" And FormMainPtr.TextBoxSizeHex.Text = "" Then
                            ' Offset and size are written only as a pair. With both empty, the
                            ' layout is 2824, the buffer name, 29, then the new name.
                            FormMainPtr.TextBoxCreateLocalVarComma.Text = ""
                            FormMainPtr.TextBoxOffsetHex.Text = ""
                            FormMainPtr.TextBoxSizeHex.Text = ""

                            tempData = tempData & "29" & Ascii2Hex(FormMainPtr.TextBoxNewVariableNameASCII.Text)

                        Else

                            'Deal with variable size offset properly
                            FormMainPtr.TextBoxCreateLocalVarComma.Text = ","

                            ' Offset and size pass through Hex2Dec and Dec2Hex(..., 2) so each is
                            ' stored at a fixed width. UpdateLineEditor reads them back as 4
                            ' characters each.
                            tempDataASCII = Hex2Dec(FormMainPtr.TextBoxOffsetHex.Text)
                            FormMainPtr.TextBoxOffsetHex.Text = Dec2Hex(CDbl(tempDataASCII), 2)

                            tempDataASCII = Hex2Dec(FormMainPtr.TextBoxSizeHex.Text)
                            FormMainPtr.TextBoxSizeHex.Text = Dec2Hex(CDbl(tempDataASCII), 2)

                            ' Layout with offset and size: 2824, buffer name, 2C, offset, size,
                            ' 29, new name. RefreshConversionContentsTabPage reads offset and size
                            ' as the 8 characters after the first 2C.
                            tempData = tempData & "2C" & FormMainPtr.TextBoxOffsetHex.Text & FormMainPtr.TextBoxSizeHex.Text & "29" & Ascii2Hex(FormMainPtr.TextBoxNewVariableNameASCII.Text)


                        End If
                    End If

                Case "Set Variable"
                    tempActionLabel = "100A"

                    ' Name and value are separated by 2C2C2C. The readers split on it and show it
                    ' as ",,,".
                    tempData = Ascii2Hex(FormMainPtr.TextBoxSetVariableVariableName.Text) & "2C2C2C" & BuildBinaryASCII(FormMainPtr.TextBoxSetVariableVariableValue.Text)

                Case "Return"
                    tempActionLabel = "100B"
                    tempData = BuildBinaryASCII(FormMainPtr.TextBoxReturnData.Text)


                Case "Add Comment"
                    tempActionLabel = "1100"
                    tempData = Ascii2Hex(FormMainPtr.TextBoxCommentString.Text)


                Case "File Descriptor"
                    tempActionLabel = "1101"

                    Select Case FormMainPtr.ComboBoxDataType.Text
                        Case "Pipe Delimited"
                            ' A pipe-delimited descriptor is type 0000 followed by the
                            ' description, num_resp and num_param tokens and the optional text.
                            ' UpdateLineEditor reads these keys back with GetTokenValue.
                            tempData = "0000" & Ascii2Hex("|description=" & FormMainPtr.TextBoxDescription.Text)
                            tempData = tempData & Ascii2Hex("|num_resp=" & FormMainPtr.NumericUpDownResponses.Value)
                            tempData = tempData & Ascii2Hex("|num_param=" & FormMainPtr.NumericUpDownParameters.Value)
                            tempData = tempData & Ascii2Hex("|" & FormMainPtr.RichTextBoxOptionalData.Text)

                        Case "XML"
                            ' An XML descriptor stores only the type code; no payload is written.
                            tempData = "1000"


                    End Select


                Case "Define Label"
                    tempActionLabel = "1200"
                    tempData = Ascii2Hex(FormMainPtr.TextBoxDefineLabel.Text)

                Case "Jump To Label"
                    tempActionLabel = "1201"
                    tempData = Ascii2Hex(FormMainPtr.TextBoxJumpToLabel.Text)


                Case "String Compare"
                    tempActionLabel = "1300"
                    ' With the binary option the text is stored as typed, so it must already be
                    ' hex.
                    If FormMainPtr.RadioButtonBinaryDataType2.Checked = True Then
                        tempData = FormMainPtr.TextBoxCompString1.Text
                    Else
                        tempData = Ascii2Hex(FormMainPtr.TextBoxCompString1.Text)
                    End If

                    tempData = tempData & "2C2C2C"
                    If FormMainPtr.RadioButtonBinaryDataType3.Checked = True Then
                        tempData = tempData & FormMainPtr.TextBoxCompString2.Text
                    Else
                        tempData = tempData & Ascii2Hex(FormMainPtr.TextBoxCompString2.Text)
                    End If

                    ' The fields are compare string 1, compare string 2 and the jump label,
                    ' separated by 2C2C2C.
                    tempData = tempData & "2C2C2C" & Ascii2Hex(FormMainPtr.TextBoxStringCompareJumpTo.Text)

                Case Else
                    PrintStatus("Unknown Control Tab Entry")
                    Exit Sub
            End Select


            ' The raw tab mirrors what is written to the grid, including actions entered on the
            ' other tabs.
            FormMainPtr.TextBoxRawAction.Text = tempActionLabel
            FormMainPtr.TextBoxRawData.Text = tempData

            'Update the grid with latest information, the length covers the label and the data
            FormMainPtr.DataGridFileContents.Item(MainFileFields.ControlBlockLength, SelectedGridRow).Value = Dec2Hex(Len(tempActionLabel & tempData) / 2, 2)
            ' The length written just above counts the action and data bytes. Example: action 1000
            ' plus 8 data characters is 12 characters, which is 6 bytes, so the length is 0006.
            ' This fits the (length - 2) rule in ParseFileContents.
            FormMainPtr.DataGridFileContents.Item(MainFileFields.ControlBlockAction, SelectedGridRow).Value = tempActionLabel
            FormMainPtr.DataGridFileContents.Item(MainFileFields.ControlBlockData, SelectedGridRow).Value = tempData

        Catch Err As Exception
            ErrorHandler(Err, "")

        End Try

    End Sub

    Private Function FindHexDelimiter(ByVal HexText As String, ByVal Start As Integer) As Integer
        'Returns the first byte-aligned position of 2C or 29, or one past the end when none is found.
        Dim Pos As Integer
        For Pos = Start To Len(HexText) - 1 Step 2
            If Mid(HexText, Pos, 2) = "2C" Or Mid(HexText, Pos, 2) = "29" Then Return Pos
        Next
        Return Len(HexText) + 1
    End Function

    ''' <summary>
    ''' The reverse of AcceptDataGridChanges: decodes row SelectedGridRow and fills the editor for
    ''' its action. The SelectedIndex values set below follow the item order of ComboBoxAction.
    ''' AcceptDataGridChanges matches those items by their text, so the list order and both routines
    ''' must change together.
    ''' </summary>
    Public Sub UpdateLineEditor()
        'Purpose: Pulls data from the current line of the DataGridFileContents checked listbox 
        '         and places it into the form (corresponding to control command type) of the user's 
        '         selected line
        'Input: SelectedGridRow is the line number of the user's selected line of DataGridFileContents
        'Output: Data fields on selected control tab are filled with data from users selected line


        'Local Variable Declarations
        Dim action As String
        Dim ReadOnlyData As String
        Dim temp2 As String
        Dim temp() As String
        Dim temp3() As String
        Dim k As Short
        Dim tempBufferSizeOffset As String
        Dim ControlFlags As String
        Dim Rc As String

        Try

            'Reset the sub for extracting data
            temp2 = extractString("", 1, "", "RESET")

            'set local variables
            tempBufferSizeOffset = 0
            ReDim temp(-1)
            ReDim temp3(-1)

            'Get action from selected line in DataGridFileContents
            action = FormMainPtr.DataGridFileContents.Item(MainFileFields.ControlBlockAction, SelectedGridRow).Value
            ' extractString keeps its position between calls, which is why it is reset above
            ' before this row's data is read.
            ReadOnlyData = FormMainPtr.DataGridFileContents.Item(MainFileFields.ControlBlockData, SelectedGridRow).Value

            'Place data that is not converted into the "raw data" tab for use in troubleshooting data errors
            FormMainPtr.TextBoxRawAction.Text = action
            FormMainPtr.TextBoxRawData.Text = ReadOnlyData


            'reset temp2 variable.
            temp2 = ""


            Select Case action
                Case "0000"
                    'RUN TCMD COMMAND

                    FormMainPtr.ComboBoxAction.SelectedIndex = 1


                    'Put data into correct field
                    FormMainPtr.TextBoxTCMDControl.Text = extractString(ReadOnlyData, 4, "HEX")
                    ' The widths follow the TCMD layout: 4 characters control, 4 timeout, 4
                    ' opcode, then the data. A timeout outside the NumericUpDown range raises an
                    ' error that goes to ErrorHandler, and the fields after it are not filled.
                    FormMainPtr.NumericUpDownTCMDTimeout.Value = CDec(extractString(ReadOnlyData, 4, "INTEGER"))
                    FormMainPtr.ComboBoxTCMDOpcode.Text = extractString(ReadOnlyData, 4, "HEX")
                    ' The command combobox is then matched to the opcode combobox by index.
                    ' LoadTCMDCommands fills both in the same order. An opcode that is not in the
                    ' list gives index -1, which clears the command.
                    FormMainPtr.TextBoxTCMDDataASCII.Text = ExtractBinaryASCII(extractString(ReadOnlyData, -1, "HEX"))

                    'show the other header information
                    FormMainPtr.ComboBoxTCMDCommand.SelectedIndex = FormMainPtr.ComboBoxTCMDOpcode.SelectedIndex

                Case "1000"
                    'DELAY COMMAND
                    FormMainPtr.ComboBoxAction.SelectedIndex = 2

                    'PUT DATA INTO CORRECT FIELD
                    FormMainPtr.NumericUpDownSleep.Value = Hex2Dec(ReadOnlyData)

                Case "1001"
                    'LOG OPTIONS

                    FormMainPtr.ComboBoxAction.SelectedIndex = 3

                    'Convert the file data into binary
                    ControlFlags = Dec2Bin(CLng(Hex2Dec(ReadOnlyData)))

                    ' These positions treat ControlFlags as a 16-character bit string, so position
                    ' 16 is bit 0 (success) and 15 is bit 1 (error). Positions 9-14 are bits 7
                    ' down to 2, and any of them checks the commands box. Example: 0004 is
                    ' "0000000000000100", where only position 14 is 1.
                    FormMainPtr.CheckBoxLogSuccessResponses.Checked = CBool(InStr(Mid(ControlFlags, 16, 1), "1"))
                    FormMainPtr.CheckBoxLogErrorResponses.Checked = CBool(InStr(Mid(ControlFlags, 15, 1), "1"))
                    FormMainPtr.CheckBoxLogCommands.Checked = CBool(InStr(Mid(ControlFlags, 9, 6), "1"))

                Case "1002"
                    'Call Nested File

                    FormMainPtr.ComboBoxAction.SelectedIndex = 4

                    'Pull data from the line selected
                    temp = Strings.Split(ReadOnlyData, "0000")

                    'Put data into correct field
                    FormMainPtr.TextBoxNestedBatchFile.Text = Hex2Ascii(temp(0), False)

                    ' temp(0) is the name before the first 0000, and temp(1) is the data up to the
                    ' next 0000. With no 0000 at all, the data box is cleared.
                    If temp.GetUpperBound(0) > 0 Then
                        FormMainPtr.TextBoxNestedBatchData.Text = ExtractBinaryASCII(temp(1))

                    Else
                        FormMainPtr.TextBoxNestedBatchData.Text = ""
                    End If

                Case "1003"
                    'OUTPUT DATA

                    FormMainPtr.ComboBoxAction.SelectedIndex = 5

                    'Depending on type extract ASCII or hex data.
                    Select Case extractString(ReadOnlyData, 4, "HEX")
                        ' 0001 is ASCII. Every other type code, including 0000, is shown as
                        ' binary.
                        Case "0001"

                            'Place ASCII data into field
                            FormMainPtr.RadioButtonASCIIDataType.Checked = True
                            FormMainPtr.TextBoxGenericFileData.Text = extractString(ReadOnlyData, -1, "ASCII")

                        Case Else

                            'Place binary data into field (0000, Binary)
                            FormMainPtr.RadioButtonBinaryDataType.Checked = True
                            FormMainPtr.TextBoxGenericFileData.Text = ExtractBinaryASCII(extractString(ReadOnlyData, -1, "HEX", "BINARY"))

                    End Select

                Case "1007"
                    MsgBox("Fix Me")

                Case "1008"
                    'Create Local Variable

                    FormMainPtr.ComboBoxAction.SelectedIndex = 6

                    'PULL DATA FROM THE LINE SELECTED
                    Dim DelimPos As Integer = FindHexDelimiter(ReadOnlyData, 5)
                    ' temp(0) holds 2824, the buffer name and, when present, 2C followed by offset
                    ' and size. temp(1) is the new name that came after 29. Mid(..., 5) below
                    ' drops the 2824 prefix.
                    If Mid(ReadOnlyData, DelimPos, 2) = "2C" Then
                        temp = New String() {Mid(ReadOnlyData, 1, DelimPos + 9), Mid(ReadOnlyData, DelimPos + 12)}
                        temp3 = New String() {Mid(ReadOnlyData, 1, DelimPos - 1), Mid(ReadOnlyData, DelimPos + 2, 8)}
                    Else
                        temp = New String() {Mid(ReadOnlyData, 1, DelimPos - 1), Mid(ReadOnlyData, DelimPos + 2)}
                        temp3 = New String() {temp(0)}
                    End If

                    'Make sure that the function does not go looking for bad size and offsets.
                    FormMainPtr.TextBoxBufferASCII.Text = Hex2Ascii(Mid(temp3(0), 5), False)
                    FormMainPtr.TextBoxBufferASCII.Refresh()

                    If temp3.GetUpperBound(0) > 0 Then

                        'put data into correct field
                        FormMainPtr.TextBoxOffsetHex.Text = Mid(temp3(1), 1, 4)
                        ' The offset is the first 4 characters after 2C and the size is the rest,
                        ' as AcceptDataGridChanges writes them.
                        FormMainPtr.TextBoxSizeHex.Text = Mid(temp3(1), 5)

                        FormMainPtr.TextBoxNewVariableNameASCII.Text = Hex2Ascii(temp(1), False)
                    Else

                        'put data into correct field
                        FormMainPtr.TextBoxNewVariableNameASCII.Text = Hex2Ascii(temp(1), False)

                    End If

                    FormMainPtr.ComboBoxBufferOptions.SelectedIndex = 0

                Case "100A"
                    'Set Local Variable

                    FormMainPtr.ComboBoxAction.SelectedIndex = 7
                    ' The data must contain 2C2C2C. Without it InStr returns 0, Mid gets a length
                    ' of -1, and the error goes to ErrorHandler.
                    FormMainPtr.TextBoxSetVariableVariableName.Text = Hex2Ascii(Mid(ReadOnlyData, 1, InStr(1, ReadOnlyData, "2C2C2C") - 1), False)
                    FormMainPtr.TextBoxSetVariableVariableValue.Text = ExtractBinaryASCII(extractString(Mid(ReadOnlyData, InStr(1, ReadOnlyData, "2C2C2C") + 6), -1, "HEX"))


                Case "100B"
                    'Return

                    FormMainPtr.ComboBoxAction.SelectedIndex = 8
                    FormMainPtr.TextBoxReturnData.Text = ExtractBinaryASCII(extractString(ReadOnlyData, -1, "HEX"), "")


                Case "1100"
                    'Add Comment

                    FormMainPtr.ComboBoxAction.SelectedIndex = 9
                    FormMainPtr.TextBoxCommentString.Text = Hex2Ascii(ReadOnlyData, False)

                Case "1101"
                    'File Descriptor

                    FormMainPtr.ComboBoxAction.SelectedIndex = 10

                    'CHECK DATA TYPE AND PLACE DATA INTO CORRECT FIELD
                    Select Case Mid(ReadOnlyData, 1, 4)

                        Case "0000"
                            'Pipe Delimited
                            FormMainPtr.ComboBoxDataType.Text = "Pipe Delimited"
                            ' With type 0000 the whole data is decoded, type included, and the
                            ' key=value tokens are read from that text.
                            Rc = extractString(ReadOnlyData, -1, "ASCII")

                        Case "1000"
                            'XML or Invalid data, return blank and allow user to reload the data.  Not all of the file can be re-created exactly.
                            Rc = extractString(ReadOnlyData, 4, "HEX")
                            FormMainPtr.ComboBoxDataType.Text = "XML"

                        Case Else
                            'this is case of not defined data type coming in or file corruption, which we have seen.  
                            'We can not differentiat file corruption from mis programed file.
                            FormMainPtr.ComboBoxDataType.Text = "Pipe Delimited"
                            Rc = extractString(ReadOnlyData, -1, "ASCII")
                    End Select

                    FormMainPtr.TextBoxDescription.Text = GetTokenValue(Rc, "description", "|", True)
                    temp2 = GetTokenValue(Rc, "num_resp", "|", True)
                    ' A missing count becomes 0 so that CInt does not fail on empty text.
                    If temp2 = "" Then temp2 = "0"
                    FormMainPtr.NumericUpDownResponses.Value = CInt(temp2)
                    temp2 = GetTokenValue(Rc, "num_param", "|", True)
                    If temp2 = "" Then temp2 = "0"
                    FormMainPtr.NumericUpDownParameters.Value = CInt(temp2)
                    FormMainPtr.RichTextBoxOptionalData.Text = Rc


                Case "1200"
                    'Defined Label

                    FormMainPtr.ComboBoxAction.SelectedIndex = 11
                    FormMainPtr.TextBoxDefineLabel.Text = Hex2Ascii(ReadOnlyData, False)

                Case "1201"
                    'Jump To Label

                    FormMainPtr.ComboBoxAction.SelectedIndex = 12
                    FormMainPtr.TextBoxJumpToLabel.Text = Hex2Ascii(ReadOnlyData, False)

                Case "1300"
                    'String Compare

                    FormMainPtr.ComboBoxAction.SelectedIndex = 13

                    temp3 = Strings.Split(ReadOnlyData, "2C2C2C")

                    'Get variable
                    If Mid(Hex2Ascii(temp3(0), False), 1, 2) = "($" Then
                        FormMainPtr.RadioButtonASCIIDataType2.Checked = True
                        FormMainPtr.TextBoxCompString1.Text = ExtractBinaryASCII(temp3(0))
                    Else
                        FormMainPtr.RadioButtonBinaryDataType2.Checked = True
                        FormMainPtr.TextBoxCompString1.Text = temp3(0)
                    End If

                    'Get String/Variable2 is available.
                    If temp3.GetUpperBound(0) > 0 Then
                        temp = Strings.Split(temp3(1), "2C2C2C")
                        If Mid(Hex2Ascii(temp(0), False), 1, 2) = "($" Or FormMainPtr.RadioButtonASCIIDataType3.Checked = True Then
                            FormMainPtr.RadioButtonASCIIDataType3.Checked = True
                            FormMainPtr.TextBoxCompString2.Text = ExtractBinaryASCII(temp(0), "BINARY")
                        Else
                            FormMainPtr.RadioButtonBinaryDataType3.Checked = True
                            FormMainPtr.TextBoxCompString2.Text = temp(0)
                        End If

                        'Get label 1, jump to label
                        For k = 2 To temp3.GetUpperBound(0)
                            ' Fields from index 2 on are labels and are joined with ",,,".
                            If k > 2 Then FormMainPtr.TextBoxStringCompareJumpTo.Text = FormMainPtr.TextBoxStringCompareJumpTo.Text & ",,,"
                            FormMainPtr.TextBoxStringCompareJumpTo.Text = FormMainPtr.TextBoxStringCompareJumpTo.Text & ExtractBinaryASCII(temp3(k), "BINARY")
                        Next
                    End If

                    'If a command value not recognized, we may have a corrupted file or unknown command.  Return blank values to force a review by the user.
                Case Else
                    ' An unknown action code selects the first action. The raw tab above still
                    ' shows the stored action and data.
                    FormMainPtr.ComboBoxAction.SelectedIndex = 0

            End Select


        Catch Err As Exception
            ErrorHandler(Err, "")

        End Try

    End Sub

    ''' <summary>
    ''' Turns editor text into stored hex. Plain hex passes through unchanged, and each ($...)
    ''' reference is hex-encoded. Inside a reference, the text after the first comma is taken as hex
    ''' and copied as is. Example: "0102($VAR)" becomes "0102" followed by Ascii2Hex("($VAR)").
    ''' "($VAR,0004)" becomes Ascii2Hex("($VAR,") &amp; "0004" &amp; Ascii2Hex(")"). Empty input, or
    ''' an error, returns an empty string.
    ''' </summary>
    Public Function BuildBinaryASCII(ByVal Data As String) As String
        'Purpose: Builds binary ASCII strings from BATCH source files
        'Input: Encapsulated hex data (as a "string")
        'Output: UnEncapsulated binary ASCII data (as a "string")


        'Local Variable Declarations
        Dim TempData As String = ""
        Dim EncapsulationLength As Integer
        Dim Comma As Integer
        Dim CloseParenthesis As Integer

        Try

            'Check for null data string
            If Data = "" Then
                Return TempData
            End If

            'Identify any non-encapsulated hex data and any encapsulated data
            'Proceed with hex encapsulation
            Do While (Data <> "")

                'Check for start delimiter within string
                EncapsulationLength = InStr(1, Data, "($")

                'If no start delimiter, concatenate remaining string and then exit function
                If (EncapsulationLength = 0) Then

                    TempData = TempData & Data
                    Exit Do

                Else

                    'Start delimiter is at start of cell text (Hex data is encapsulated)
                    If (EncapsulationLength = 1) Then

                        'Check for start delimiter 
                        Comma = InStr(1, Data, ",")
                        ' Both searches start at the beginning of the remaining text, so only a
                        ' comma placed before the first ) counts as part of this reference.
                        CloseParenthesis = InStr(1, Data, ")")


                        'Check for end delimiter  ",$(...)," or "($(...),"
                        If (Comma < CloseParenthesis And Comma > 0) Then

                            'Identify start delimiter position
                            TempData = TempData & Ascii2Hex(Mid(Data, 1, Comma))
                            ' The characters between the comma and ) are kept as hex, not encoded.
                            TempData = TempData & (Mid(Data, Comma + 1, CloseParenthesis - Comma - 1))

                            'Identify end delimiter position
                            TempData = TempData & (Ascii2Hex(")"))

                            'Increment pointer
                            Data = Mid(Data, CloseParenthesis + 1)

                        Else 'No end delimiter

                            'Parse remaining string and add to temp buffer
                            If CloseParenthesis = 0 Then CloseParenthesis = Len(Data)
                            TempData = TempData & Ascii2Hex(Mid(Data, 1, CloseParenthesis))

                            'Increment pointer
                            Data = Mid(Data, CloseParenthesis + 1)

                        End If

                    Else 'Not at start of delimiter

                        'Copy the data from the string starting from pos 1 to encapsulation length 
                        TempData = TempData & Mid(Data, 1, EncapsulationLength - 1)

                        'Increment pointer
                        Data = Mid(Data, EncapsulationLength)

                    End If

                End If

            Loop

            'Build string for data grid
            BuildBinaryASCII = TempData

        Catch Err As Exception
            BuildBinaryASCII = ""
            ErrorHandler(Err, "")
        End Try

    End Function

    ''' <summary>
    ''' The inverse of BuildBinaryASCII, working on stored hex. Each reference starting with 2824 is
    ''' decoded back to text, and the part after 2C is kept as hex. Plain hex between references
    ''' stays hex. With Type "BINARY", the hex left after the last reference is decoded as text.
    ''' </summary>
    Private Function ExtractBinaryASCII(ByVal Temp As String, Optional ByVal Type As String = "") As String
        'Purpose: Extracts the ascii data
        'Input: Encapsulated hex data (as a "string")
        'Output: UnEncapsulated binary ASCII data (as a "string")


        'Local Variable Declarations
        Dim TempData As String = ""
        Dim EncapsulationLength As Integer
        Dim Comma As Integer 'Used to locate first instance of the encapsulation end delimiter
        Dim CloseParenthesis As Integer 'Used to locate the encapsulation end delimiter ")"

        Try

            'Check for null data string
            If Temp = "" Then
                Return TempData
            End If

            'Identify any non-encapsulated hex data and any encapsulated data
            'Proceed with hex encapsulation
            Do While (Temp <> "")

                'Check for start delimiter within string
                EncapsulationLength = InStr(1, Temp, "2824") 'this is the hex for "($"

                'If no start delimiter, concatenate remaining string and then exit function
                If (EncapsulationLength = 0) Then
                    If Type = "BINARY" Then
                        TempData = TempData & Hex2Ascii(Temp, False)
                    Else
                        TempData = TempData & Temp
                    End If

                    'NO ENCAPSULATION PRESENT, END HERE.
                    Exit Do
                Else 'Here this code only works on the next position where Encapsulation starts.  The comma can happen multiple times and can not be used as the first place to start.
                    'Start delimiter is at start of cell text (Hex data is encapsulated)
                    If (EncapsulationLength = 1) Then

                        'Check for start delimiter
                        Comma = InStr(1, Temp, "2C")
                        ' These positions count hex characters, so the 2C byte ends at Comma + 1
                        ' and the 29 byte at CloseParenthesis + 1.
                        CloseParenthesis = InStr(1, Temp, "29")

                        'Check for end delimiter  ",$(...)," or "($(...),"
                        If (Comma < CloseParenthesis And Comma > 0) Then

                            'Identify start delimiter position
                            TempData = TempData & Hex2Ascii(Mid(Temp, 1, Comma + 1), False)
                            ' Example: 2824, the name bytes, 2C, 0004, 29 becomes the decoded "($"
                            ' and name with its comma, then "0004", then ")".
                            TempData = TempData & (Mid(Temp, Comma + 2, CloseParenthesis - Comma - 2))

                            'Identify end delimiter position
                            TempData = TempData & (")")

                            'Increment pointer
                            Temp = Mid(Temp, CloseParenthesis + 2)

                        Else 'No end delimiter

                            'Parse remaining string
                            TempData = TempData & Hex2Ascii(Mid(Temp, 1, CloseParenthesis + 1), False)

                            'Increment pointer
                            Temp = Mid(Temp, CloseParenthesis + 2)

                        End If

                    Else 'Not at start of delimiter

                        'Copy the data from the string starting from pos 1 to encapsulation length 
                        TempData = TempData & Mid(Temp, 1, EncapsulationLength - 1)

                        'Increment pointer
                        Temp = Mid(Temp, EncapsulationLength)

                    End If

                End If

            Loop

            'Build string for data grid
            ExtractBinaryASCII = TempData

        Catch Err As Exception
            ExtractBinaryASCII = ""
            ErrorHandler(Err, "")
        End Try

    End Function

    ''' <summary>
    ''' Reads the next field of a hex string, starting where the previous call stopped. The read
    ''' position is a Static shared by every caller, so each new string must begin with a RESET
    ''' call, and two parses can never run interleaved. Bytes counts bytes, so a normal read takes 2
    ''' * Bytes hex characters. Example after RESET: reading 2 bytes from "0004000100020000" returns
    ''' "0004" and moves the position from 1 to 5.
    ''' </summary>
    Private Function extractData(ByRef tempString As String, ByRef Bytes As Int16, Optional ByRef dataAs As String = "ASCII", Optional ByRef comd As String = "NO") As String
        'Purpose: Takes a hex string of data and extracts into a readable form
        'Input: tempstring = hex string of data, bytes as an interger bytes = Two * the number of hex characters = 1 Byte
        '       dataAs = type of data being extracted, comd = byte reversal or Reset value
        'Output: data converted into characters/string


        'Local Variable Declarations
        Static startbyte As Int16
        Dim TempData2 As String = ""
        Dim temp As String = ""
        Dim i As Integer
        Dim Half As Integer
        Dim N As Integer
        Dim HexPair As String
        Dim ByteString As String


        Try

            'Reset the extractData for next time use
            If comd = "RESET" Then
                startbyte = 1
                Return ""
            Else
                temp = ""
            End If

            ' Half is the field width in hex characters. It also sets the range used by the
            ' complement conversions: 16 ^ 2 = 256 for one byte.
            Half = 2 * Bytes

            'Bytes = -1 is a global value set to extract everything up to the rest of the line.  It is not allowed to be used for anything else. Used with ascii and reverse.
            If Bytes < 0 Then
                ByteString = Mid(tempString, startbyte)
                startbyte = Len(tempString) 'add the number of hex characters that we ectracted
            Else
                ByteString = Mid(tempString, startbyte, Half)
                startbyte = startbyte + Half 'add the number of hex characters that we ectracted
            End If

            'Turn the data around
            If comd = "REVERSE" Then


                For i = 1 To Bytes
                    TempData2 = TempData2 & Mid(ByteString, (Bytes - i) * 2 + 1, 2)
                Next i

                ByteString = TempData2

            End If


            Select Case dataAs

                ' Each hex pair becomes one character through Chr, so pairs above 7F depend on the
                ' system code page.
                Case "ASCII"
                    'Convert hex to ascii
                    temp = ""
                    For i = 1 To CInt(Len(ByteString) / 2)
                        HexPair = Mid(ByteString, i * 2 - 1, 2)
                        temp = temp & Chr(Val("&H" & HexPair))
                    Next

                ' Stops at the first 00 pair; bytes after that null are dropped.
                Case "ASCII_NULL"
                    'Convert hex to ascii but look for a null in the string.
                    temp = ""
                    For i = 1 To CInt(Len(ByteString) / 2)
                        HexPair = Mid(ByteString, i * 2 - 1, 2)
                        If HexPair = "00" Then 'If you find a null then stop adding characters
                            Exit For
                        Else
                            temp = temp & Chr(Val("&H" & HexPair))
                        End If
                    Next i


                Case "HEX"
                    'convert hex to characters
                    temp = ByteString

                Case "INTEGER"
                    'Convert hex to decimal 
                    temp = CStr(Hex2Dec(ByteString))

                ' For one byte (Half = 2), 200 gives 200 - 256 + 1 = -55. Values up to 127 are
                ' returned unchanged.
                Case "1s COMPLEMENT"
                    N = CInt(Hex2Dec(ByteString))
                    If N > (16 ^ Half) / 2 - 1 Then
                        temp = CStr(N - (16 ^ Half) + 1)
                    Else
                        temp = CStr(N)
                    End If

                ' For one byte, 200 gives 200 - 256 = -56.
                Case "2s COMPLEMENT"
                    N = CInt(Hex2Dec(ByteString))
                    If N > (16 ^ Half) / 2 - 1 Then
                        temp = CStr(N - 16 ^ Half)
                    Else
                        temp = CStr(N)
                    End If

            End Select

            extractData = temp

        Catch Err As Exception
            ' On error the field comes back empty, and the read position keeps the value it had
            ' reached.
            extractData = ""
            ErrorHandler(Err, "")
        End Try
    End Function

    ''' <summary>
    ''' Uses the same shared-position scheme as extractData, with its own Static. Here Length counts
    ''' hex characters, not bytes, and the default output is decoded text. Callers must RESET before
    ''' reading a new string. Example after RESET: reading 4 and then 4 characters of "000A0064"
    ''' gives "000A" and then "0064".
    ''' </summary>
    Private Function extractString(ByRef tempString As String, ByRef Length As Int16, Optional ByRef dataAs As String = "ASCII", Optional ByRef comd As String = "NO") As String
        'Purpose: Takes a string and extracts the information into the correct format
        'Input: tempString = Character string to be modified, Length = number of characters to extract
        '       dataAs = Type of data to make a character string into, comd = reset Reset value
        'Output: charater string is extracted from original string

        'Local Variable Declarations
        Static startbyte As Int16
        Dim temp2 As String
        Dim temp As String

        Try
            temp = ""
            temp2 = ""

            'Reset the extractString for next time use
            If comd = "RESET" Then
                startbyte = 1
                Return ""
            End If

            'Length = -1 extracts up to the end of the data
            If (Length = -1) Then
                temp = Mid(tempString, startbyte)
                startbyte = Len(tempString) 'add the number of hex characters that we ectracted
            Else
                temp = Mid(tempString, startbyte, Length)
                startbyte = startbyte + Length 'add the number of hex characters that we ectracted
            End If

            ' Any dataAs other than ASCII or INTEGER, such as HEX, returns the characters
            ' unchanged.
            Select Case dataAs
                Case "ASCII"
                    temp = Hex2Ascii(temp, False)

                Case "INTEGER"
                    temp = CStr(Hex2Dec(temp))

            End Select

            extractString = temp

        Catch Err As Exception
            extractString = ""
            ErrorHandler(Err, "")

        End Try
    End Function



    ''' <summary>
    ''' Numbers every row except the last, empty one, matching the numbering ParseFileContents
    ''' starts with.
    ''' </summary>
    Public Sub ReNummberTables()
        'Purpose:   Renumbers the line numbers of the file contents grid.
        'Input:     None
        'Output:    Number tables starting at 2

        Dim i As Integer

        Try
            i = FormMainPtr.DataGridFileContents.Rows.Count - 2

            For c As Integer = 0 To i
                FormMainPtr.DataGridFileContents(0, c).Value = CStr(c + 2)
            Next

        Catch Err As Exception
            ErrorHandler(Err, "")
        End Try
    End Sub

    ''' <summary>
    ''' Appends blocks given as comma-separated hex strings. Each is laid out as a 2-byte length, a
    ''' 2-byte action and (length - 2) data bytes. Example: "00061000000003E8" gives length 0006,
    ''' action 1000 and data 000003E8.
    ''' </summary>
    Public Sub AppendFunctions(ByVal Data As String)
        'Purpose: Appends functions to file
        'Input: "Data" is a string with appended commands 
        'Output:DataGridFileContents is expanded with new array elements (listbox items)

        'Local Variable Declarations
        Dim temp As String = ""
        Dim tempData() As String = {} 'an array for reading each index of the 'testcmd()+' string, one fucntion per index
        Dim tempDataLength As Integer = 0
        Dim N As Integer

        Try

            'Break the string up with a comma delimiter getting wach individual data batch
            tempData = Strings.Split(Data, ",")


            'For each command in the batch update the data grid, one command per row.
            For N = 0 To tempData.GetUpperBound(0)

                'Reset the extractData sub for next time use
                temp = extractData("", 1, "", "RESET")

                'Clear selection incase this is still pointing to the old value
                FormMainPtr.DataGridFileContents.ClearSelection()
                FormMainPtr.DataGridViewConversionContents.ClearSelection()

                'Deterime next selection point to add the new data into
                SelectedGridRow = FormMainPtr.DataGridFileContents.RowCount - 2
                If SelectedGridRow > 0 Then SelectedGridRow = FormMainPtr.DataGridFileContents.RowCount - 2


                'Assign the line number in DataGridView corresponding to list item in ListBox
                FormMainPtr.DataGridFileContents(MainFileFields.LineNumber, SelectedGridRow).Value = SelectedGridRow + 2 & ":"

                'get length of command and skip all length data and start to work with the
                'actual data, every time reducing the number of bytes extracted by 2 from the incomming stream
                temp = extractData(tempData(N), 2, "HEX")
                ' Each block is read from position 1, which is why extractData is reset at the top
                ' of every iteration.
                tempDataLength = Hex2Dec(temp) - 2

                'POPULATE DATAGRID WITH DATA
                'LENGTH
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockLength, SelectedGridRow).Value = temp

                'ACTION
                temp = extractData(tempData(N), 2, "HEX")
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockAction, SelectedGridRow).Value = temp

                'DATA
                temp = extractData(tempData(N), tempDataLength, "HEX")
                ' The block fills the trailing empty row, and a new empty row is then added so one
                ' always remains last. ReNummberTables afterwards replaces the "n:" line numbers
                ' written above.
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockData, SelectedGridRow).Value = temp

                'ADD A NEW ROW TO THE DATA GRID
                FormMainPtr.DataGridFileContents.Rows.Add()

            Next N

            'RENUMBER TABLES
            ReNummberTables()

        Catch Err As Exception
            ErrorHandler(Err, "")
        End Try
    End Sub


    ''' <summary>
    ''' Inserts blocks at SelectedGridRow. Block N goes to row SelectedGridRow + N, so the input
    ''' order is kept. The line numbers written here are corrected by ReNummberTables.
    ''' </summary>
    Public Sub InsertFunctions(ByVal Data As String)
        'Purpose: Inserts functions into file
        'Input: "Data" is a string with commands inserted at the selected row
        'Output:DataGridFileContents is expanded with new array elements (listbox items)

        Dim temp As String = ""
        Dim tempData() As String = {} 'an array for reading each index of the 'testcmd()+' string, one fucntion per index
        Dim tempDataLength As Integer = 0
        Dim N As Integer

        Try

            'Break the string up with a comma delimiter getting wach individual data batch
            tempData = Strings.Split(Data, ",")

            'For each command in the batch update the data grid, one command per row.
            For N = 0 To tempData.GetUpperBound(0)

                FormMainPtr.DataGridFileContents.Rows.Insert(SelectedGridRow + N, "")

                'Reset the extractData sub for next time use
                temp = extractData("", 1, "", "RESET")

                'LINE NUMBER
                FormMainPtr.DataGridFileContents(MainFileFields.LineNumber, SelectedGridRow + N).Value = CStr(SelectedGridRow + 2)

                'get length of command and skip all length data and start to work with the
                'actual data, every time reducing the number of bytes extracted by 2 from the incomming stream
                temp = extractData(tempData(N), 2, "HEX")
                tempDataLength = Hex2Dec(temp) - 2

                'LENGTH
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockLength, SelectedGridRow + N).Value = temp

                'ACTION
                temp = extractData(tempData(N), 2, "HEX")
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockAction, SelectedGridRow + N).Value = temp

                'DATA
                temp = extractData(tempData(N), tempDataLength, "HEX")
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockData, SelectedGridRow + N).Value = temp

            Next N

            'RENUMBER TABLES
            ReNummberTables()

        Catch Err As Exception
            ErrorHandler(Err, "")
        End Try
    End Sub

    ''' <summary>
    ''' Splits the hex text of a batch file into one grid row per block. Layout: a 2-byte header
    ''' length, a 2-byte file type and a 2-byte spec version. A 4-byte file version follows unless
    ''' the header length is 0004. Then come blocks made of a 2-byte length, a 2-byte action and
    ''' (length - 2) data bytes. The length field counts the action and the data but not itself.
    ''' </summary>
    Public Sub ParseFileContents(ByVal Data As String)
        'Purpose: Parses file contents and places into datagrid
        'Input: Data = contents of file
        'Output: DataGridFileContents = parsed file contents


        'Local Variable Declarations
        Dim j As Integer '** Now used in Function for line #
        Dim tempDataLength As Integer
        Dim tempData2 As String
        Dim ControlBlockCount As Integer
        Dim temp As String


        Try

            'Varaibles initialized here
            j = 0 'Line number of DataGridFileContents
            tempDataLength = 0 'Length of TESTCMD or function pointer
            ' ControlBlockCount is a 1-based position in hex characters, the same counting that
            ' Mid and the extractData position use.
            ControlBlockCount = 1 'Keep track of the number of bytes read in from the file.

            'Reset the extractData sub for next time use
            temp = extractData("", 1, "", "RESET")

            'Reset String variables
            tempData2 = ""

            'Find Version Header Length (in Bytes)
            temp = extractData(Data, 2, "HEX")

            ' Only header length 0004 selects the short layout. Every other value, including a
            ' malformed one, is read as the 8-byte header with a file version.
            Select Case temp

                Case "0004"
                    'lignacy batch file format
                    'Place File Type into textbox
                    FormMainPtr.TextBoxFileType.Text = extractData(Data, 2, "HEX")

                    'Place Spec Version into textbox
                    FormMainPtr.ComboBoxBatchSpecVersion.Text = extractData(Data, 2, "HEX")

                    'No File Version, these are reserved bytes for the old file format which we will never see again..
                    FormMainPtr.TextBoxFileVersion.Text = ""
                    FormMainPtr.ComboBoxBatchSpecVersion.Enabled = True
                    FormMainPtr.TextBoxFileVersion.Enabled = True


                    'Increment file pointer
                    ControlBlockCount = ControlBlockCount + 12

                Case Else
                    'New file format

                    'Place File Type into textbox
                    FormMainPtr.TextBoxFileType.Text = extractData(Data, 2, "HEX")

                    'Place Spec Version into textbox
                    FormMainPtr.ComboBoxBatchSpecVersion.Text = extractData(Data, 2, "HEX")

                    'Place File Version into textbox
                    FormMainPtr.TextBoxFileVersion.Text = extractData(Data, 4, "HEX")
                    FormMainPtr.ComboBoxBatchSpecVersion.Enabled = True
                    FormMainPtr.TextBoxFileVersion.Enabled = True

                    'Increment file pointer
                    ControlBlockCount = ControlBlockCount + 20 'Start of code

            End Select


            'Load file contents into DataGridFileContents
            'While not at end of file (raw string in this case)

            Do

                'Make sure that there is another row to add to the datagrid before exiting
                FormMainPtr.DataGridFileContents.Rows.Add()

                'Get length of command and skip all length data and start to work with the
                'actual data, every time reducing the number of bytes extracted by 2 from the incomming stream
                'LINE NUMBER
                FormMainPtr.DataGridFileContents(MainFileFields.LineNumber, j).Value = CStr(j + 2)     '2:, we always start at 2.

                'LENGTH
                temp = extractData(Data, 2, "HEX")
                ' The block length includes the 2-byte action, so 2 is subtracted to get the data
                ' byte count. Example: length "0006" with action "1000" leaves 4 data bytes, which
                ' is 8 hex characters.
                tempDataLength = Hex2Dec(temp) - 2
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockLength, j).Value = temp

                'ACTION
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockAction, j).Value = extractData(Data, 2, "HEX")

                'DATA
                FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockData, j).Value = extractData(Data, tempDataLength, "HEX")

                'GET NEXT LINE NUMBER
                j = j + 1
                ' Each block takes 4 length characters, 4 action characters and 2 characters per
                ' data byte, which is (length - 2) * 2 + 8. For length 0006 that is 16 characters.
                ' The loop body always runs once, so a file holding only a header still produces
                ' one block row.
                ControlBlockCount = ControlBlockCount + (tempDataLength * 2) + 8

                'EXIT CONDITIONS
            Loop Until (ControlBlockCount >= Len(Data) Or ControlBlockCount < 0)

            'Create a final row so that data can be filled in easier later on with the extra space.
            FormMainPtr.DataGridFileContents.Rows.Add()
            ' Every routine that walks the grid stops at RowCount - 2 and so skips this empty row.
            ' It must therefore stay the last row.
            FormMainPtr.DataGridFileContents(MainFileFields.LineNumber, j).Value = CStr(j + 2)


        Catch ex As Exception
            ErrorHandler(ex, "")

        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds the file hex the same way SaveBatchFile does and lists it field by field, one line
    ''' per block, so this tab shows what a save would write.
    ''' </summary>
    Public Sub RefreshRawLoadedFileContentsTabPage()
        'Purpose: Updates the "Raw Loaded File Contents" tabpage for user viewing
        'Input: DataGridFileContents array listbox
        'Output: "Raw Loaded File Contents" tab is updated


        'Local Variable Declarations
        Dim tempDataLength As Integer
        Dim ActionByte As String
        Dim tempData As String
        Dim ControlBlockCount As Integer
        Dim numberofcontrolblocks As Integer
        Dim temp As String
        Dim temp2 As String
        Dim k As Integer
        Dim LengthByte As String
        Dim datalength As Integer

        Try

            'Varaibles initialized here
            numberofcontrolblocks = FormMainPtr.DataGridFileContents.Rows.Count - 2
            tempDataLength = 0


            'Reset String variables
            tempData = ""
            temp = ""
            temp2 = ""
            ActionByte = ""
            LengthByte = ""
            k = 0
            datalength = 0

            ControlBlockCount = 1 'Data count in text file

            'Raw String format being read in. Need to set this variable aside as this data should not be able to be editted
            tempData = FormMainPtr.TextBoxFileType.Text
            temp = FormMainPtr.ComboBoxBatchSpecVersion.Text
            tempData = tempData & temp
            If temp = "0000" Then
                'Skip Code and do not add speces version
            Else
                tempData = tempData & FormMainPtr.TextBoxFileVersion.Text
            End If

            'Find Version Header Length (in Bytes)
            tempData = Dec2Hex((Len(tempData) / 2), 2) & tempData  'returns the header length

            For k = 0 To FormMainPtr.DataGridFileContents.RowCount - 2
                tempData = tempData & (FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockLength, k).Value)
                tempData = tempData & (FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockAction, k).Value)
                tempData = tempData & (FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockData, k).Value)
            Next


            'Reset the extractData sub for next time use
            temp2 = extractData("", 1, "", "RESET")
            FormMainPtr.RichTextBoxRawFileContents.Clear()

            'Populate the Version Header Length (in Bytes)
            temp = extractData(tempData, 2, "HEX")
            FormMainPtr.RichTextBoxRawFileContents.Text = String.Format("Version Header Length(Bytes): {0}{1}", temp, vbCrLf)

            'Populate the File Type
            FormMainPtr.RichTextBoxRawFileContents.Text &= String.Format("File Type: {0}{1}", extractData(tempData, 2, "HEX"), vbCrLf)


            'Populate the Batch Spec
            FormMainPtr.RichTextBoxRawFileContents.Text &= String.Format("Batch Spec: {0}{1}", extractData(tempData, 2, "HEX"), vbCrLf)


            ' temp still holds the header length here, because the type and spec reads above were
            ' not stored in it. A header length of 0004 means there is no file version.
            Select Case temp

                Case "0004"
                    'lignacy batch file format
                    FormMainPtr.RichTextBoxRawFileContents.Text &= String.Format("File Version: {0}{1}", "", vbCrLf & vbCrLf)

                    'Increment file pointer
                    ControlBlockCount = ControlBlockCount + 12

                Case Else
                    'Show the File Version as hex, directly from the file
                    FormMainPtr.RichTextBoxRawFileContents.Text &= String.Format("File Version: {0}{1}", extractData(tempData, 4, "HEX"), vbCrLf & vbCrLf)

                    'Increment file pointer
                    ControlBlockCount = ControlBlockCount + 20 'Start of code

            End Select


            'While not at end of file (raw string in this case)
            k = 0
            Do

                'LINE NUMBER AND LENGTH
                'Read in increment of 2 bytes
                temp = extractData(tempData, 2, "HEX")
                tempDataLength = Hex2Dec(temp) - 2 'Is 2 less than the needed data count
                temp2 = k + 2 & ": " & temp      '2:, we always start at 2.

                'ACTION
                temp = extractData(tempData, 2, "HEX")
                temp2 = temp2 & temp

                'DATA
                temp = extractData(tempData, tempDataLength, "HEX")
                temp2 = temp2 & temp

                'ADD CARRIAGE RETURN TO PRINTED LINE
                FormMainPtr.RichTextBoxRawFileContents.Text &= temp2 & vbCrLf

                'GET NEXT LINE NUMBER
                k = k + 1
                ' Same step as in ParseFileContents: (length - 2) * 2 + 8 characters per block.
                ControlBlockCount = ControlBlockCount + (tempDataLength * 2) + 8

                'EXIT CONDITIONS
            Loop Until (ControlBlockCount >= Len(tempData) Or ControlBlockCount < 0)


        Catch ex As Exception
            ErrorHandler(ex, "")

        End Try

    End Sub

    ''' <summary>
    ''' Builds one readable row per block from the action and data cells of every grid row except
    ''' the last. A malformed row that raises an error stops the whole refresh, and later rows are
    ''' left out.
    ''' </summary>
    Public Sub RefreshConversionContentsTabPage()
        'Purpose: Updates the "File Conversion Contents" tabpage for user viewing
        'Input: DataGridFileContents array listbox
        'Output: "File Conversion Contents" tab is updated


        'Local Variable Declarations
        Dim numberofcontrolblocks As Integer
        Dim lineNumber As String
        Dim Action As String
        Dim ReadOnlyData As String
        Dim tempTextBox As String
        Dim tempDataLength As String
        Dim tempConverted As String
        Dim temp() As String
        Dim i As Integer
        Dim k As Integer


        Try

            'Get number of lines in DataGridFileContents
            numberofcontrolblocks = FormMainPtr.DataGridFileContents.Rows.Count - 2

            'Set local variables
            lineNumber = ""
            Action = ""
            ReadOnlyData = ""
            Dim ControlFlags As String = ""
            temp = {}
            tempTextBox = ""
            i = 0


            'Reset DataGridViewConversionContents and Set Default Text Color to Black
            FormMainPtr.DataGridViewConversionContents.Rows.Clear()
            FormMainPtr.DataGridViewConversionContents.ForeColor = Color.Black


            'Convert DataGridFileContents into "readable" DataGridViewConversionContents
            For k = 0 To numberofcontrolblocks

                'Strip out data needed to conduct polling operation
                lineNumber = FormMainPtr.DataGridFileContents(MainFileFields.LineNumber, k).Value
                Action = FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockAction, k).Value
                ReadOnlyData = FormMainPtr.DataGridFileContents(MainFileFields.ControlBlockData, k).Value
                tempTextBox = ""

                'Enter line number data in DataGridViewConversionContents
                FormMainPtr.DataGridViewConversionContents.Rows.Add()
                FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.LineNumber, k).Value = lineNumber

                'Translate DataGridFileContents data into DataGridViewConversionContents human readable form
                FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Style.BackColor = Color.White
                FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Style.BackColor = Color.White
                Select Case Action
                    Case "0000"
                        'RUN TCMD COMMAND
                        i = TCMD_Opcode.IndexOf(Mid(ReadOnlyData, 9, 4))

                        ' The opcode (characters 9-12) is looked up in TCMD_Opcode, and the same
                        ' index is used in TCMD_Command. An opcode not loaded from the current
                        ' .tci file shows as Unknown Command.
                        If (i >= 0) Then
                            tempTextBox = TCMD_Command(i) & ": "
                        Else
                            tempTextBox = "Unknown Command: "
                        End If


                        'Not sure if 0-255 is exclusive or inclusive so range may be from 1-256
                        tempTextBox = tempTextBox & (ExtractBinaryASCII(Mid(ReadOnlyData, 13))) & ", "        'ASCII VALUE ADDED TO BEGINNING OF COMMAND DATA

                        'Add the timeout in hex data value to the end of the command data
                        tempTextBox = tempTextBox & String.Format("{0} ms, ", Hex2Dec(Mid(ReadOnlyData, 5, 4)))


                        'interpret the command control flags
                        If Mid(ReadOnlyData, 1, 4) = "0000" Then
                            tempTextBox = tempTextBox & ""
                        Else
                            ' Position 16 of the bit string is bit 0. A 1 anywhere in positions
                            ' 9-15 is shown as Reserved.
                            ControlFlags = Dec2Bin(CLng(Hex2Dec(Mid(ReadOnlyData, 1, 4))))

                            If Mid(ControlFlags, 16, 1) = "1" Then tempTextBox = tempTextBox & "Control flag bit 0 set, "


                            If InStr(Mid(ControlFlags, 9, 7), "1") Then
                                tempTextBox = tempTextBox & "Reserved"
                            End If
                        End If

                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "TCMD"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox


                    Case "1000"
                        'DELAY COMMAND
                        tempTextBox = String.Format("{0} ms", Hex2Dec(ReadOnlyData))
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Delay"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case "1001"
                        'LOG OPTIONS
                        ControlFlags = Dec2Bin(CLng(Hex2Dec(Mid(ReadOnlyData, 1, 4))))

                        ' Same bit layout as the Log Options editor: bit 0 success, bit 1 error,
                        ' bits 2-7 commands.
                        If Mid(ControlFlags, 16, 1) = "1" Then tempTextBox = "Log Success Resp, "
                        If Mid(ControlFlags, 15, 1) = "1" Then tempTextBox = tempTextBox & "Log Error Resp, "
                        If InStr(Mid(ControlFlags, 9, 6), "1") Then tempTextBox = tempTextBox & "Log Cmds "
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Log Options"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case "1002"
                        'Call Nested File
                        temp = Strings.Split(ReadOnlyData, "0000")
                        ' The data needs at least one 0000. Without it temp(1) does not exist, and
                        ' the refresh stops in ErrorHandler.
                        tempTextBox = Hex2Ascii(temp(0), False) & ", 0000" & ExtractBinaryASCII(temp(1))
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Call Nested File"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case "1003"
                        'OUTPUT DATA
                        'Depending on type extract ASCII, unicode or hex data. For front panel user output of the converted data, people should not be saving unicode data from a button push or macro.
                        Select Case Mid(ReadOnlyData, 1, 4)
                            Case "0001"
                                tempTextBox = "ASCII data, " & Hex2Ascii(Mid(ReadOnlyData, 5), False)
                            Case "0002"
                                tempTextBox = "Unicode data, " & ExtractBinaryASCII(Mid(ReadOnlyData, 5))
                            Case Else
                                tempTextBox = "Binary data, " & ExtractBinaryASCII(Mid(ReadOnlyData, 5))
                        End Select
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Output data"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case "1007"
                        'COMMENTS
                        'Type for comment is non existance.  It is assumed that all ascii data stays ascii and does not need to come across a hex line as a one or two.
                        'It is assumed that the one and two code are the same.

                        'Depending on type extract ASCII, unicode or hex data. For front panel user output of the converted data, people should not be saving unicode data from a button push or macro.
                        Select Case Mid(ReadOnlyData, 1, 4)
                            Case "0001"
                                tempTextBox = "ASCII data, " & Hex2Ascii(Mid(ReadOnlyData, 5), False)
                            Case "0002"
                                tempTextBox = "Unicode data, " & Mid(ReadOnlyData, 5)
                            Case Else
                                tempTextBox = "Binary data, " & Mid(ReadOnlyData, 5)
                        End Select
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Insert Comments"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case "1008"
                        'Create Local Variable
                        'The type descriptor is converted on its own, the rest holds the variable data.
                        tempTextBox = Hex2Ascii(Mid(ReadOnlyData, 1, 4), False)
                        ' The first 4 characters are the 2824 prefix. After the 2C that ends the
                        ' buffer name, 8 characters hold offset and size and are shown as hex. The
                        ' rest, from 29 on, is decoded.
                        Dim DelimPos As Integer = FindHexDelimiter(ReadOnlyData, 5)
                        If Mid(ReadOnlyData, DelimPos, 2) = "2C" Then
                            temp = New String() {Mid(ReadOnlyData, 5, DelimPos - 5), Mid(ReadOnlyData, DelimPos + 2)}
                        Else
                            temp = New String() {Mid(ReadOnlyData, 5)}
                        End If


                        If temp.GetUpperBound(0) > 0 Then
                            'Deal with variable size offset properly
                            tempTextBox = tempTextBox & Hex2Ascii(temp(0) & "2C", False) & Mid(temp(1), 1, 8)
                            tempTextBox = tempTextBox & Hex2Ascii(Mid(temp(1), 9), False)

                        Else
                            'Print the variable name, wihtout the size and offset data.
                            tempTextBox = tempTextBox & Hex2Ascii(temp(0), False)
                        End If

                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Create Variable"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox



                    Case "100A"
                        'Set Local Variable Command
                        temp = Strings.Split(ReadOnlyData, "2C2C2C")
                        ' temp(1) must exist, so the data needs a 2C2C2C separator.
                        tempTextBox = ExtractBinaryASCII(temp(0), "BINARY") & ",,," & ExtractBinaryASCII(temp(1))
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Set Variable"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case "100B"
                        'Return from file
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Return"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = "Binary data, " & ExtractBinaryASCII(ReadOnlyData)

                    Case "1100"
                        'COMMENT 'return the full value ascii data
                        tempTextBox = Hex2Ascii(ReadOnlyData, False)

                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Add Comment"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = "****  " & tempTextBox & "  ****"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Style.ForeColor = Color.Blue
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Style.ForeColor = Color.Blue

                    Case "1101"
                        'File Descriptor
                        tempDataLength = Mid(ReadOnlyData, 1, 4)

                        ' Types 0000 and 1000 are stripped before decoding. Any other data is
                        ' decoded whole, type included.
                        If tempDataLength = "0000" Or tempDataLength = "1000" Then
                            tempTextBox = Hex2Ascii(Mid(ReadOnlyData, 5), False) 'Displaying XML format as ascii
                        Else
                            tempTextBox = Hex2Ascii(ReadOnlyData, False) 'Displaying invalid data format as ascii

                        End If

                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "File Descriptor"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox


                    Case "1200"
                        'Defined Label
                        tempTextBox = Hex2Ascii(ReadOnlyData, False)
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Define Label"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = "    " & tempTextBox

                        ' Labels get a yellow background and comments get blue text. All other
                        ' rows were set back to white above.
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Style.BackColor = Color.LightYellow
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Style.BackColor = Color.LightYellow

                    Case "1201"
                        'Jump To Label
                        tempTextBox = Hex2Ascii(ReadOnlyData, False)
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Jump To Label"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case "1300"
                        'String Compare
                        temp = Strings.Split(ReadOnlyData, "2C2C2C")

                        'Add Variable
                        tempConverted = ExtractBinaryASCII(temp(0))
                        ' The decoded text is shown only when its last character falls in this
                        ' class. Otherwise the stored hex is shown.
                        If System.Text.RegularExpressions.Regex.IsMatch(tempConverted, "([a-zA-Z0-9!@#$%^&amp;*()\""-_=+;:'&;|~`&lt;&gt;?/{}])$") = True Then
                            tempTextBox = tempConverted & ",,,"
                        Else
                            tempTextBox = temp(0) & ",,,"
                        End If


                        'Add String or Variable
                        If temp.GetUpperBound(0) > 0 Then
                            tempConverted = ExtractBinaryASCII(temp(1), "BINARY")
                            If System.Text.RegularExpressions.Regex.IsMatch(tempConverted, "([a-zA-Z0-9!@#$%^&amp;*()\""-_=+;:'&;|~`&lt;&gt;?/{}])$") = True Then
                                tempTextBox = tempTextBox & tempConverted & ",,,"
                            Else
                                tempTextBox = tempTextBox & temp(1) & ",,,"
                            End If

                            'Addd Label
                            If temp.GetUpperBound(0) > 1 Then
                                ' Only the first label field is shown.
                                tempTextBox = tempTextBox & ExtractBinaryASCII(temp(2), "BINARY")
                            End If
                        End If

                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "String Compare"
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = tempTextBox

                    Case Else
                        'Unkown Command
                        FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Action, k).Value = "Unknown"

                        ' A row with an empty action shows Unknown with no description.
                        If Action <> "" Then FormMainPtr.DataGridViewConversionContents(ConversionContentsFields.Description, k).Value = Action & ", " & ReadOnlyData


                End Select

            Next k


            'Clear Selection and Refresh
            FormMainPtr.DataGridViewConversionContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.Refresh()

        Catch Err As Exception
            ErrorHandler(Err, "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the file search through FSACPtr, stores one PhoneSearchArray entry per result and
    ''' builds the phone tree. Each result line holds |-separated KEY=VALUE pairs, of which
    ''' FILENAME, ATTRIBUTES, OWNER and SIZE are kept.
    ''' </summary>
    Public Sub LoadTreeViewP2k()
        'Purpose:   Loads the directory and file data into a CITree for ease of use in 
        '           sorting and manipulating files.

        Dim i As Int32
        Dim j As Int32
        Dim temp() As String = New String() {""}
        Dim PathArray() As String = {}
        Dim X As Int32, Xmax As Int32
        Dim Top As Int32
        Dim z As String

        Try

            'Initialize Debug Pointer
            i = 0 'Debugging Only

            'Clear tree first
            TreeViewClearNodes(FormPhoneTreePtr.TreeViewPhone)
            TreeViewFilesCnt = 0
            TreeViewFilesElement = 0

            'Update debug pointer
            i = 1

            'Initialize Vairables
            PhoneDelimiter = ""

            'Test command FSAC gets the list of other filenames
            IntResponse = FSACPtr.FileSearch(PathArray, "")

            ReDim PhoneSearchArray(0)
            PhoneFilesArray.Clear()

            If PathArray Is Nothing Then

                PrintStatus("Invalid Search data or 'Extrabytes Entry' is incorrect.")

                Exit Sub
            End If


            'Place Values into the Arrays
            For X = 1 To PathArray.GetUpperBound(0)

                'Resizing Structure and retaining the previous header data (X-1)
                'No data is lost when reDiming A structure array
                ReDim Preserve PhoneSearchArray(X - 1)

                temp = Strings.Split(PathArray(X), "|")


                For j = 0 To temp.GetUpperBound(0)

                    Select Case Strings.Split(temp(j), "=")(0)
                        'Take Only the filename in the path
                        Case "FILENAME"
                            ' Only the text between the first and second = is kept, so a value
                            ' containing = is cut short.
                            PhoneSearchArray(X - 1).FileName = Strings.Split(temp(j), "=")(1)            'Filename or path
                            PhoneFilesArray.Add(PhoneSearchArray(X - 1).FileName)

                        Case "ATTRIBUTES"
                            PhoneSearchArray(X - 1).FileAttribute = Strings.Split(temp(j), "=")(1)      'File's attributes 
                        Case "OWNER"
                            PhoneSearchArray(X - 1).FileOwnerID = Strings.Split(temp(j), "=")(1)        'Owner ID of the file
                        Case "SIZE"
                            PhoneSearchArray(X - 1).FileSize = Strings.Split(temp(j), "=")(1)           'File size

                    End Select

                Next

            Next

            'Test if there are any values returned from the loop above
            Xmax = PhoneSearchArray.GetUpperBound(0)
            ' Xmax is 0 both when no result line was read and when exactly one was, so the
            ' result count is taken from PathArray before the tree is built.
            If PathArray.GetUpperBound(0) < 1 Then Exit Sub

            'Update Debug Pointer
            i = 2

            For X = 0 To Xmax

                'Determine the delimiter the phone uses
                If PhoneDelimiter = "" Then
                    ' The first name that contains \ or / sets PhoneDelimiter for all later
                    ' entries. InStr(...) <> Nothing is a comparison with 0.
                    If InStr(PhoneSearchArray(X).FileName, "\") <> Nothing Then
                        PhoneDelimiter = "\"
                    ElseIf InStr(PhoneSearchArray(X).FileName, "/") <> Nothing Then
                        PhoneDelimiter = "/"
                    End If
                End If

                temp = Strings.Split(PhoneSearchArray(X).FileName, PhoneDelimiter)

                ' Names are rebuilt without empty segments, which drops a leading delimiter:
                ' "/a/b.txt" becomes "a/b.txt".
                PhoneSearchArray(X).FileName = ""

                Top = temp.GetUpperBound(0)

                For j = 0 To Top

                    'Update Debug Pointer
                    i = 3

                    'Create Directory/Filename with path for tree view, last value is the filename for use in the listview display
                    If temp(j) <> "" Then

                        If j = Top Then
                            PhoneSearchArray(X).FileName = PhoneSearchArray(X).FileName & temp(j)
                        Else
                            PhoneSearchArray(X).FileName = PhoneSearchArray(X).FileName & temp(j) & PhoneDelimiter

                        End If

                        'Update Debug Pointer
                        i = 4

                    End If

                Next j

            Next X


            'Update Debug Pointer
            i = 5

            'Create tree view with information
            LoadTreeViewPhone()

            'Update Debug Pointer
            i = 6

        Catch ex As Exception
            z = ""
            ' The counter i records how far the work got and is reported together with the loop
            ' values.
            z = String.Format("Join(Temp)= {1}{0}I= {2}{0}PhoneSearchArray.GetUpperBound= {3}{0}J= {4}{0}Top= {5}{0}Debug= {6}", ChrW(219), Strings.Join(temp, " "), X, Xmax, j, Top, i)
            ErrorHandler(ex, z)
        End Try
    End Sub

    ''' <summary>
    ''' Adds to the tree every PhoneSearchArray name that contains at least one delimiter, then
    ''' selects and expands the first root node. When there is no such name, Nodes(0) raises an
    ''' error that goes to ErrorHandler.
    ''' </summary>
    Public Sub LoadTreeViewPhone()
        'Purpose:   Loads the directory and file data into a CITree for ease of use in 
        '           sorting and manipulating files.
        Dim tempTD() As String
        Dim X As Int32
        Dim Q As Int32
        Dim temp() As String
        Dim Tree As TreeView

        Try

            Tree = FormPhoneTreePtr.TreeViewPhone

            With Tree

                'Set Hourglass Cursor
                Cursor.Current = Cursors.WaitCursor

                'Init
                .Scrollable = False
                X = 0 'Debug Pointer

                'For every file in the return pathway add it to the treeview.  Here we add the path to the
                'tree view properly.  Its position in reference to all other files is determined here.
                For Q = 0 To PhoneSearchArray.GetUpperBound(0)

                    'Create filename with directories
                    temp = Strings.Split(PhoneSearchArray(Q).FileName, PhoneDelimiter)

                    'Update Debug Pointer
                    X = 1

                    'Dimension Temp to the proper size
                    ReDim Preserve temp(temp.GetUpperBound(0))

                    'Update Debug Pointer
                    X = 2

                    'Only process names with a directory structure
                    If (temp.GetUpperBound(0) > 0) Then

                        tempTD = temp

                        'Update Debug Pointer
                        X = 3

                        'Start adding node paths here
                        MakeTreeViewPath(.Nodes, tempTD, 0, Tree)

                        'update Debug Pointer
                        X = 4

                    End If

                Next Q

                .CollapseAll()
                .Scrollable = True

                'Select the first node
                .SelectedNode = .Nodes(0)
                .SelectedNode.Expand()

                'Release the hounds
                Cursor.Current = Cursors.Default

            End With

        Catch ex As Exception
            Dim Z As String = ""
            Z = String.Format("Xx= {1}{0}Debug Pointer= {2}{0}PhoneSearchArray(Xx).FileName= {3}", ChrW(219), Q, X, PhoneSearchArray(Q).FileName)
            ErrorHandler(ex, Z)

        End Try

    End Sub


    ''' <summary>
    ''' Handles one path level per call: fields(field_num) is found or created under parent_nodes,
    ''' then the call repeats for the next level. The recursion depth equals the number of path
    ''' segments.
    ''' </summary>
    Private Sub MakeTreeViewPath(ByVal parent_nodes As TreeNodeCollection, ByVal fields() As String, ByVal field_num As Integer, ByVal Tree As TreeView, Optional ByVal Image As Short = 0)
        'Purpose:   Recursive function adds the path into the tree at startup if needed.

        Dim found As Boolean
        Dim child_node As TreeNode, new_child As TreeNode

        Try

            If field_num > fields.GetUpperBound(0) Then Exit Sub

            'Look for the folder in the collection.
            'A good way to search subfolders.
            For Each child_node In parent_nodes

                With child_node
                    ' A single-segment path is always added as a new node, even when a node with
                    ' that text already exists.
                    If fields.Length = 1 Then
                        found = False
                        Exit For
                    End If

                    If .Text = fields(field_num) Then

                        'You found it
                        MakeTreeViewPath(.Nodes, fields, field_num + 1, Tree, Image)
                        found = True
                    End If
                End With

            Next child_node

            'If we did not find the folder, make it
            If Not found Then

                'Name it like the next field, append the parent node's name
                new_child = parent_nodes.Add(fields(field_num))

                ' TreePathNodes is a 1-based Collection, so index Count is the node just added.
                ' Its Tag becomes the node's FullPath.
                TreePathNodes.Add(new_child)
                TreePathNodes(TreePathNodes.Count).Tag = TreePathNodes(TreePathNodes.Count).FullPath

                Try
                    ' The key is the full joined path of the entry, not of this level. After the
                    ' first new level, the duplicate-key error is ignored, so each full path is
                    ' stored once. LoadListViewP2k looks entries up by this key.
                    TreePathNames.Add(Join(fields, PhoneDelimiter), Join(fields, PhoneDelimiter))

                Catch x As Exception
                    'Item alreadly exists in the collection.

                End Try


                'Update the image
                With new_child
                    .ImageIndex = 0
                    .SelectedImageIndex = 0
                End With

                'Find the next level down.
                MakeTreeViewPath(new_child.Nodes, fields, field_num + 1, Tree, Image)
            End If

        Catch ex As Exception
            Dim z As String = ""
            ErrorHandler(ex, z)
        End Try

    End Sub

    Public Sub TreeViewClearNodes(ByVal tree As TreeView)
        'Purpose:   Clears all node and sub nodes (directories) from a tree view. In other words clears the 
        '           tree of all the the system files on the radio.

        Try
            ' EndUpdate and the cursor reset sit in Finally, so redraw resumes even when clearing
            ' fails.
            tree.BeginUpdate()
            Cursor.Current = Cursors.WaitCursor
            Try
                tree.SelectedNode = Nothing
                tree.Nodes.Clear()
            Finally
                tree.EndUpdate()
                Cursor.Current = Cursors.Default
            End Try
        Catch ex As Exception
            Dim Z As String = ""
            ErrorHandler(ex, Z)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the direct children of Path, taking from every name under it the segment right after
    ''' Path. Example with Path "a/b" on a model other than LinuxJava: "a/b/c/d.txt" gives entry "c"
    ''' with image 0, and "a/b/e.txt" gives "e.txt" with image 7. Names already listed are skipped,
    ''' so a folder appears only once.
    ''' </summary>
    Public Sub LoadListViewP2k(ByVal Path As String)
        'Purpose:   Loads the list view with data from the TreeView. Also loads files into the macro file name combobox
        '           if the ".Bat" extension is found.


        Dim i As Int32 = 0
        Dim Y As Int16 = 0

        Dim DelimiterStrings() As String
        Dim DelimiterStringsLength As Integer


        Dim Attributes As CollectionString
        Dim Owner As CollectionString
        Dim CurentPath As CollectionString
        Dim Filename As CollectionString
        Dim FileSize As CollectionString
        Dim imageIndex As CollectionInt16

        Dim Temp() As String
        Dim filename_temp As String
        Dim temp3() As String

        Try


            DelimiterStrings = Strings.Split(Path, PhoneDelimiter)
            DelimiterStringsLength = DelimiterStrings.GetUpperBound(0)

            imageIndex = New CollectionInt16
            Filename = New CollectionString
            FileSize = New CollectionString
            Attributes = New CollectionString
            Owner = New CollectionString
            CurentPath = New CollectionString

            Cursor.Current = Cursors.WaitCursor
            ListViewPhoneFileListFileName.Clear()
            FormMainPtr.ListViewPhoneFileList.Items.Clear()
            FormMainPtr.ComboBoxMacroFileName.Items.Clear()
            FormMainPtr.ComboBoxMacroFileName.Items.Add("File List")
            FormMainPtr.ButtonPlayMacro.Enabled = False

            For i = 0 To PhoneSearchArray.GetUpperBound(0)
                ' For TI Neptune, names without a delimiter are prefixed with Path inside
                ' PhoneSearchArray itself, so the change remains for later calls.
                If InStr(PhoneSearchArray(i).FileName, PhoneDelimiter) = Nothing And Model = "TI Neptune" Then PhoneSearchArray(i).FileName = Path & PhoneDelimiter & PhoneSearchArray(i).FileName

                ' Names are cut at the first null character.
                Temp = Strings.Split(PhoneSearchArray(i).FileName, vbNullChar)
                filename_temp = Temp(0)

                'ONLY doing something to selected directory
                If Mid(filename_temp, 1, Path.Length) = Path Then

                    'Strip of the Directory from the file list, leave filename behind
                    temp3 = Strings.Split(filename_temp, PhoneDelimiter)

                    'Continue only if full filename is vaild
                    Try

                        ' Names, sizes, attributes, owners, paths and images are parallel
                        ' collections filled together, so index i refers to the same entry in
                        ' each.
                        If temp3.GetUpperBound(0) >= DelimiterStringsLength + 1 Then
                            'MAke sure that the file is not already in the list.
                            If Not (Filename.Contains(temp3(DelimiterStringsLength + 1))) Then

                                Filename.Add((temp3(DelimiterStringsLength + 1)).ToString)

                                FileSize.Add(PhoneSearchArray(i).FileSize)
                                Attributes.Add(PhoneSearchArray(i).FileAttribute)
                                Owner.Add(PhoneSearchArray(i).FileOwnerID)
                                CurentPath.Add(filename_temp)

                                'Display images differently based on the file structure the radio is using.
                                If Model = "LinuxJava" And TreePathNames.Contains(PhoneSearchArray(i).FileName) Then
                                    'For the linux java phones we can tell if the file is a directory or not by the size of the path.
                                    imageIndex.Add(0)
                                ElseIf Model <> "LinuxJava" And temp3.GetUpperBound(0) > (DelimiterStringsLength + 1) Then
                                    'for all other phos the ending path tell us if it is a folder or not.
                                    imageIndex.Add(0)
                                ElseIf Regex.Match(filename_temp, "(\.bmp|\.jpg|\.gif|\.emp)").Success Then
                                    ' These extension tests are case-sensitive and match anywhere
                                    ' in the path, including folder names.
                                    imageIndex.Add(3)
                                ElseIf Regex.Match(filename_temp, "(\.mid|\.wav|\.mp3|\.mp_|\.m4a)").Success Then
                                    imageIndex.Add(4)
                                ElseIf Regex.Match(filename_temp, "(\.bar)").Success Then
                                    imageIndex.Add(5)
                                ElseIf Regex.Match(filename_temp, "(\.txt)").Success Then
                                    imageIndex.Add(7)
                                ElseIf Regex.Match(filename_temp, "(\.phb)").Success Then
                                    imageIndex.Add(6)
                                Else
                                    imageIndex.Add(2)
                                End If
                            End If
                        End If

                    Catch
                        'Do nothing, error handeling here just to prevent the program from abandoning processing when a Phone file count entry is corrupted.
                    End Try

                End If
            Next i


            'Update ListView in alphabetical order if possible.
            Y = 1
            For i = 0 To Filename.Count - 1


                With FormMainPtr.ListViewPhoneFileList
                    'Show the directory name in the listview
                    .Items.Add(Filename(i))
                    .Items(i).ImageIndex = imageIndex(i)

                    'Add file data into the list view.
                    If imageIndex(i) = 0 Then
                        ' A folder's tag is the phone file name box text plus \ and the name. A
                        ' file's tag is its full path.
                        .Items(i).Tag = FormMainPtr.TextBoxPhoneFileName.Text & "\" & Filename(i)
                    Else
                        .Items(i).Tag = CurentPath(i)
                    End If
                    .Items(i).SubItems.Add(FileSize(i))
                    .Items(i).SubItems.Add(Attributes(i))
                    .Items(i).SubItems.Add(Owner(i))
                End With

                ' Always joined with /, whatever PhoneDelimiter is, because GetSourceInfo splits
                ' these names on /. The order matches the list view items, so
                ' LVMouseSelection.Index indexes this list.
                ListViewPhoneFileListFileName.Add(Path & "/" & Filename(i))


                'playmacro only allowed to play macro files.  Not that this is a filter.

                If Right(LCase(Filename(i)), 4) = (".bat") Then FormMainPtr.ComboBoxMacroFileName.Items.Add(Path & "/" & Filename(i))
            Next i
            FormMainPtr.ListViewPhoneFileList.Refresh()
            Cursor.Current = Cursors.Default


        Catch ex As Exception
            Dim z As String = ""
            z = String.Format("Xx= {1}{0}Y= {2}", ChrW(219), i, Y)
            ErrorHandler(ex, z)
        End Try
    End Sub

    ''' <summary>
    ''' Clear removes the columns as well as the items, so the columns are added again on every
    ''' call.
    ''' </summary>
    Public Sub ListViewPhoneHeader(ByVal LV As System.Windows.Forms.ListView)
        'Purpose:   Clears contents of ListView Columns and fills column header for P2k Files

        Try
            With LV
                .Clear()
                .Columns.Add("Name", 240, HorizontalAlignment.Left)
                .Columns.Add("Size (Bytes)", 70, HorizontalAlignment.Right)

                .Items.Clear()
                .Refresh()
            End With
        Catch ex As Exception
            Dim z As String = ""
            ErrorHandler(ex, z)
        End Try
    End Sub

    Public Sub PopulateFileListView()
        'Purpose:   Populates the list view control

        Dim temp() As String = New String() {}
        Dim Size As Int32 = 0
        Dim i As Int32

        Try
            With FormMainPtr.ListViewPCFileList
                .Items.Clear()

                For i = 0 To PCFilesArray.Count - 1

                    'Show the directory name in the listview
                    temp = Strings.Split(PCFilesArray(i), "\")
                    .Items.Add(temp(temp.GetUpperBound(0)))

                    ' Divided by 1024 and rounded by CInt, which rounds halves to even: 2560 gives
                    ' 2.5 and shows 2, and 1536 gives 1.5 and shows 2. A result below 1 is shown
                    ' as 1, so an empty file shows 1.
                    Size = CInt(PCFilesSize(i) / 1024)

                    If Size < 1 Then
                        Size = 1
                    End If

                    .Items(i).SubItems.Add(CStr(Size))

                Next


            End With
        Catch ex As Exception
            Dim z As String = ""
            ErrorHandler(ex, z)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the phone tree and list. The collections are replaced before the search because
    ''' MakeTreeViewPath only ever adds to them. Returns 1, or 0 after an error.
    ''' </summary>
    Public Function RefreshFSAC() As Integer
        'Purpose:   Re-populates the tree view and list view on the file searchh and manipulation tab form.

        Try

            'Purge the phones Directory structure
            TreeViewClearNodes(FormPhoneTreePtr.TreeViewPhone)
            SelectedNodes = New TreeNode(0) {}
            TreePathNodes = New Collection
            TreePathNames = New Collection

            'Clear out Listview columns and list
            ListViewPhoneHeader(FormMainPtr.ListViewPhoneFileList)

            'Run the test command to populate the results
            LoadTreeViewP2k()


            'Return 1 when the refresh has completed
            Return (1)
        Catch ex As Exception
            Dim z As String = ""
            ErrorHandler(ex, z)
        End Try
    End Function

    ''' <summary>
    ''' Records the source process, path and file for the control that was clicked. When ReadData
    ''' holds data and no target is set, an existing source is kept only for a Copy or Cut with a
    ''' file. In every other case an existing SourceFile is kept.
    ''' </summary>
    Public Sub GetSourceInfo(ByVal ActiveControl As Object)
        'Purpose:   Determines if the source is:
        '               ListViewPhoneFileList
        '               ListViewPCFileList
        '               TreeViewPhone
        '               Assigns the current setting variables so that these files can be activated on.
        'Input:     ActiveControl = the control that was selected
        'Output:    Source process, path and file globals are set

        'Local Variables
        Dim Name As String
        Dim Path As String = "\"

        Try

            Name = ActiveControl.Name

            'If we copy directly then go back and shift highlight the source must not be reset.
            'If source and target process are both empty but well moving to a shift select, working on list elements here
            If (ReadData <> "") And TargetProcess = "" Then
                'correct what havoc is happening here.
                If Regex.Match(SourceProcess, "Copy|Cut").Success And SourceFile <> "" Then
                    Exit Sub
                End If
            Else
                If SourceFile <> "" Then Exit Sub
            End If

            'Assign the downloadprocess variable and get predownloaded information
            SourceProcess = ""
            SourcePath = ""
            SourceFile = ""
            TargetProcess = ""
            TargetPath = ""

            If Name = "ListViewPhoneFileList" Then
                SourceProcess = "FSAC"
            ElseIf Name = "ListViewPCFileList" Then
                SourceProcess = "PC"
            End If

            'Return path to TreeView control.
            If Name = "ListViewPhoneFileList" Then
                Dim Z() As String
                Dim tempFileName As String
                tempFileName = Mid(ListViewPhoneFileListFileName.Item(LVMouseSelection.Index), 1)

                'Check if Selection is a file
                If LVMouseSelection.ImageIndex <> 0 Then
                    ' For a file, the text after the last / is the file name and the rest plus /
                    ' is the path: "a/b/c.txt" gives path "a/b/" and file "c.txt". A folder's
                    ' whole name plus / becomes the path.
                    Z = Strings.Split(tempFileName, "/")
                    'Set the file name
                    SourceFile = Z(Z.GetUpperBound(0))
                    ReDim Preserve Z(Z.GetUpperBound(0) - 1)
                    SourcePath = Strings.Join(Z, "/") & "/"
                Else
                    SourcePath = tempFileName & "/"
                End If
            ElseIf Name = "ListViewPCFileList" Then
                SourcePath = FormMainPtr.TextBoxPCFileName.Text
            ElseIf Name = "TreeViewPhone" Then
                ' Path is \ here and is appended to the node's FullPath.
                SourcePath = TVMouseSelection.FullPath & Path
                SourceFile = ""

                'Set TreeView button filename controls to blank/default
                FormMainPtr.TextBoxPhoneFileName.Text = ""
                FormMainPtr.ComboBoxMacroFileName.Text = "File List"
            End If


        Catch ex As Exception
            Dim Z As String = ""

            ErrorHandler(ex, Z)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a batch file on the phone with polling switched on, then shows the polled unsolicited
    ''' data as hex and as decoded text. Returns 1 once the command has been issued, whatever result
    ''' lands in Ans, and 0 after an error.
    ''' </summary>
    Public Function Playmacro()
        'PURPOSE:   Preforms same actions as the SendLine button, however it first creates the command.


        Dim LogLevel As String
        Dim File As String
        Dim ParmData As String
        Dim WriteData As Boolean
        ' Inside Playmacro, this local hides any ReadData declared outside the function.
        Dim ReadData As Boolean

        Try

            ' PlayMacroLogging is a 1-based Collection read by position, so item SelectedIndex + 1
            ' matches combobox item SelectedIndex.
            LogLevel = PlayMacroLogging(FormMainPtr.ComboBoxMacroPlayLogging.SelectedIndex + 1)
            File = FormMainPtr.ComboBoxMacroFileName.Text
            ParmData = FormMainPtr.TextBoxAdditionalParmData.Text
            WriteData = False
            ReadData = False

            'Get File Name
            If InStr(File, ":") <> Nothing Then
                ' A name containing : is sent as given. Otherwise PhoneDelimiter is put in front
                ' of it.
                File = Ascii2UnicodeHex(FormMainPtr.ComboBoxMacroFileName.Text)
            Else
                File = Ascii2UnicodeHex(PhoneDelimiter & FormMainPtr.ComboBoxMacroFileName.Text)
            End If

            Playmacro = 1

            'Reset the unsolicited data message reponses.
            FormMainPtr.RichTextBoxUnsolicitedResponses.Text = ""
            FormMainPtr.RichTextBoxUnsolicitedResponsesASCII.Text = ""
            PollingHexData = ""

            'Run just the script.
            HexIn = String.Format("0000{0}0001{1}0000{2}", LogLevel, File, ParmData)

            'begin listening to the unsolicited data
            Poll_After_Command = True
            ' Request layout: 0000, log level, 0001, the Unicode file name, 0000, then the extra
            ' parameter data. Poll_After_Command must be True during this call, or CommP2K does
            ' not poll.
            CommP2K("BATCH", Ans, HexIn, HexOut)

            'extract the unsolicited responses and display for user review
            FormMainPtr.RichTextBoxUnsolicitedResponses.Text = PollingHexData
            FormMainPtr.RichTextBoxUnsolicitedResponsesASCII.Text = ParseUnsolicitedResponses(PollingHexData)
            Poll_After_Command = False

            Return (1)

        Catch ex As Exception
            Playmacro = 0
            Dim Z As String = ""
            ErrorHandler(ex, Z)
        End Try
    End Function

    Public Sub CopyFrom_Phone2PC()
        'Purpose:   Copy selected file(s) from the phone to the PC in the location given
        '           by the Directory.Text control.

        Dim temp() As String

        Try

            temp = New String(-1) {}

            'Read the file from the phone
            ReadData = FSACPtr.FileCopy(FormMainPtr.TextBoxPhoneFileName.Text)

            'Convert the hex data to binary data
            If IntResponse <> 0 Then IntResponse = ConvertHexToBinary(ReadData)

            'Write Data to file stream, responce should also just be the value
            If IntResponse <> 0 Then

                'extract filename to save as.
                temp = Strings.Split(FormMainPtr.TextBoxPhoneFileName.Text, PhoneDelimiter)

                'Save Filename to global variable
                SourceFile = temp(temp.GetUpperBound(0))

                ' The PC file keeps the last segment of the phone name, split on PhoneDelimiter.
                IntResponse = PC_Write(FormMainPtr.TextBoxPCDirectory.Text & "\" & SourceFile)

            End If

            If IntResponse <> 0 Then
                'UPDATE PCFilesId LIST
                FormMainPtr.TextBoxPCFileName.Text = ""
                ' After a successful write, the PC list is reloaded from
                ' FolderBrowserDialogPtr.SelectedPath, and TextBoxPCDirectory is set to that path.
                RecursiveFileProcessor.ProcessDirectory(FolderBrowserDialogPtr.SelectedPath)
                FormMainPtr.TextBoxPCDirectory.Text = FolderBrowserDialogPtr.SelectedPath

                'UPDATE LIST VIEW CONTROL WITH NEW INFORAMTION
                PopulateFileListView()
            End If

        Catch ex As Exception
            Dim Z As String = ""
            ErrorHandler(ex, Z)
        End Try

    End Sub

    Public Sub CopyFrom_PC2Phone()
        'Purpose: we need to transfer selected file(s) from the PC to the phone

        Dim tempData As String
        Dim temp() As String

        Try

            'Assign local variables
            temp = New String(-1) {}
            tempData = ""

            'Reads data in from PC
            IntResponse = PC_Read(FormMainPtr.TextBoxPCFileName.Text)

            ' Each step runs only while IntResponse is non-zero, so a failed read skips both the
            ' conversion and the paste.
            If IntResponse <> 0 Then tempData = ConvertBinaryToHex(BinaryReadData)


            If IntResponse <> 0 Then

                'extract filename
                temp = Strings.Split(FormMainPtr.TextBoxPCFileName.Text, "\")

                'Save Filename to global variable
                SourceFile = temp(temp.GetUpperBound(0))

                'Write the file to the phone
                IntResponse = FSACPtr.FilePaste(FormMainPtr.TextBoxPhoneDirectory.Text & PhoneDelimiter & SourceFile, tempData)
            End If

            'Refresh the phone file list
            PrintStatus("NEW")
            ' These status lines are printed even when the copy failed. The refresh runs only on
            ' success.
            PrintStatus("Retriving Phone File List, Please Stand-by!", Success.Warning)
            If IntResponse <> 0 Then IntResponse = P2kRefresh()

        Catch ex As Exception
            Dim Z As String = ""
            ErrorHandler(ex, Z)
        End Try

    End Sub

    ''' <summary>
    ''' Decodes the first unsolicited message in Data into labelled lines: an 18-byte header, a
    ''' 2-byte response code, then fields that depend on the code. Only one message is read, and
    ''' empty input returns "".
    ''' </summary>
    Private Function ParseUnsolicitedResponses(ByVal Data As String) As String
        'PURPOSE: Parses data contained in batch file result parameter string

        'Local Variable Declarations
        Dim temp2 As String
        Dim tempData As String

        Try

            ' The reset is needed because extractData's read position is shared with the other
            ' parsers.
            tempData = extractData("", 1, "", "RESET")
            temp2 = ""


            'Extract Response code
            tempData = extractData(Data, 18, "HEX")

            'Skip any data if we did not revive a response
            If tempData = "" Then Return ""

            'Print Header
            temp2 = String.Format("Header     : {0}{1}", tempData, vbCrLf)

            'Extract Response
            tempData = extractData(Data, 2, "HEX")

            'Print Response
            temp2 = temp2 & String.Format("Response  : {0}: {1}{2}", tempData, UnsolicitedResponseStatus.Item(tempData), vbCrLf)

            'Translate the response header code
            Select Case tempData
                ' The Item lookup above goes by key, so a response code not added in
                ' PopulateCollections raises an error, and the whole result becomes empty.
                Case "8000"
                    'Extract Response Status
                    Select Case extractData(Data, 2, "HEX")
                        ' A status code with no Case leaves tempData at the response code, which
                        ' is then printed as the status.
                        Case "0000"
                            tempData = "0000: Batch started/completed successfully"
                        Case "0001"
                            tempData = "0001: Generic Failure"
                        Case "0002"
                            tempData = "0002: Memory Allocation Error"

                        Case "0100"
                            tempData = "0100: Batch file does not exist"
                        Case "0101"
                            tempData = "0101: Batch log file write error"
                        Case "0102"
                            tempData = "0102: Batch file close error"
                        Case "0103"
                            tempData = "0103: Batch log file close error"
                        Case "0104"
                            tempData = "0104: Batch file open error"
                        Case "0105"
                            tempData = "0105: Batch log file open error"
                        Case "0106"
                            tempData = "0106: Batch file read error"

                        Case "0200"
                            tempData = "0200: Invalid Batch command found"
                        Case "0201"
                            tempData = "0201: Batch command too short"
                        Case "0202"
                            tempData = "0202: Batch file header type incorrect"
                        Case "0203"
                            tempData = "0203: Batch file header version incorrect"
                        Case "0204"
                            tempData = "0204: Batch file recursion max reached"
                        Case "0205"
                            tempData = "0205: Invalid header length"
                        Case "0206"
                            tempData = "0206: Invalid number of arguments"
                        Case "0207"
                            tempData = "0207: Argument invalid"


                        Case "0300"
                            tempData = "0300: TCMD response indicates failure"
                        Case "0301"
                            tempData = "0301: TCMD response timeout"
                        Case "0302"
                            tempData = "0302: Sending TCMD failed"
                        Case "0303"
                            tempData = "0303: Failed Parsing TCMD response"

                        Case "0400"
                            tempData = "0400: Client request too short"
                        Case "0401"
                            tempData = "0401: Invalid Batch state"

                        Case "0500"
                            tempData = "0500: Illegal variable name accessed"
                        Case "0501"
                            tempData = "0501: Variable undefined"
                        Case "0502"
                            tempData = "0502: Variable reference out of bounds"
                        Case "0503"
                            tempData = "0503: Variable already declared"
                        Case "0504"
                            tempData = "0504: Invalid variable size"

                        Case "0600"
                            tempData = "0600: File Descriptor not found"
                        Case "0601"
                            tempData = "0601: File Descriptor header version invalid"

                        Case "0700"
                            tempData = "0700: Illegal Label Name"
                        Case "0701"
                            tempData = "0701: Undeclared label Name"
                        Case "0702"
                            tempData = "0702: Label Name already declared"
                    End Select

                    temp2 = temp2 & String.Format("Status        : {0}{1}", tempData, vbCrLf)

                    'Extract Return Data
                    tempData = extractData(Data, -1, "HEX")
                    ' The rest of the data is decoded as text, whatever type was reported.
                    tempData = Hex2Ascii(tempData, False)
                    temp2 = temp2 & String.Format("Data          : {0}{1}", tempData, vbCrLf)
                    Return temp2


                Case "8001"
                    '2. Generic Data Response

                    'Extract Response Status
                    Select Case extractData(Data, 2, "HEX")
                        Case ("0000")
                            tempData = "0000: Binary Data"
                        Case ("0001")
                            tempData = "0001: ASCII Data"
                        Case ("0002")
                            tempData = "0002: UNICODE Data"
                    End Select
                    temp2 = temp2 & String.Format("Status        : {0}{1}", tempData, vbCrLf)

                    'Extract Return Data
                    tempData = extractData(Data, -1, "HEX")
                    tempData = Hex2Ascii(tempData, False)
                    temp2 = temp2 & String.Format("Data Payload  : {0}{1}", tempData, vbCrLf)

                    Return temp2


                Case "8002"
                    '3. Internal TCMD response
                    'Extract Return Data
                    tempData = extractData(Data, -1, "HEX")
                    tempData = Hex2Ascii(tempData, False)

                    temp2 = temp2 & String.Format("TCMD Response : {0}{1}", tempData, vbCrLf)
                    Return temp2


                Case "8003"
                    '4. Host command response

                    'Extract Response Status
                    tempData = extractData(Data, 2, "HEX")
                    If tempData = ("0000") Then tempData = "0000: Toolbox command"
                    temp2 = temp2 & String.Format("Command Type  : {0}{1}", tempData, vbCrLf)


                    'Extract Return Data Type
                    Select Case extractData(Data, 2, "HEX")
                        Case ("0000")
                            tempData = "0000: Binary Data"
                        Case ("0001")
                            tempData = "0001: ASCII Data"
                        Case ("0002")
                            tempData = "0002: UNICODE"
                    End Select

                    temp2 = temp2 & String.Format("Data Type     : {0}{1}", tempData, vbCrLf)

                    'Extract Return Data
                    tempData = extractData(Data, -1, "HEX")
                    tempData = Hex2Ascii(tempData, False)
                    temp2 = temp2 & String.Format("Data Payload  : {0}{1}", tempData, vbCrLf)

                    Return temp2

                Case Else
                    ' Unknown response codes show their payload as hex.
                    tempData = extractData(Data, -1, "HEX")
                    temp2 = temp2 & String.Format("Data Payload  : {0}{1}", tempData, vbCrLf)
                    Return temp2
            End Select

        Catch ex As Exception
            Dim Z As String = ""
            ErrorHandler(ex, Z)
            ParseUnsolicitedResponses = ""
        End Try
    End Function


    ''' <summary>
    ''' RefreshFSAC replaces the same collections again. Returns its result, or 0 after an error.
    ''' </summary>
    Public Function P2kRefresh() As Integer
        'Purpose:   Clears the phone's tree view and list view and reloads them

        Try
            'Purge the phones Directory structure
            TreeViewClearNodes(FormPhoneTreePtr.TreeViewPhone)
            FormMainPtr.ListViewPhoneFileList.Items.Clear()
            TreePathNodes = New Collection
            TreePathNames = New Collection

            Return RefreshFSAC()

        Catch ex As Exception
            Dim Z As String = ""
            ErrorHandler(ex, Z)
        End Try
    End Function

End Module
