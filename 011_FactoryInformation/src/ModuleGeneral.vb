Module ModuleGeneral

    ''' <summary>
    ''' Forwards an exception to the external ERRORHANDLER object and returns its result. It returns
    ''' 0 when that object cannot be reached or when this function itself throws.
    ''' </summary>
    Function ErrorHandler(ByVal ex As Exception, _
    ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, _
    Optional ByVal Datain_3 As Object = Nothing) As Integer
        Try
            'Check to make sure the pointer have been assigned
            If ERR_HANDLER Is Nothing Then
                InitializeObjects()
                ' InitializeObjects may not resolve the object, so it is checked again. With no
                ' handler the error is only shown in a message box and is not logged.
                If ERR_HANDLER Is Nothing Then
                    'Assume that an error has occured and can't find the error handler
                    'Should probably close program in this spot due to fact that we cannot keep track
                    '      of errors
                    Dim MsgBoxResp As DialogResult = CType(MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in ModuleGeneral.ErrorHandler function" & _
                        vbNewLine & vbNewLine & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), MsgBoxStyle.Critical, _
                        "ClassUtilities.ErrorHandler Function Error"), Windows.Forms.DialogResult)
                    ErrorHandler = 0
                    Exit Function
                End If
            End If
            Dim strVer As String = StripVersion()
            Dim Cans As Integer
            'Set the application name for the Error Handler.
            Cans = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":FactoryInformation|" & _
            "AppVersion=" & strVer, "")
            'Turn on the email notification so if the E-mail flag is set, it will E-mail the logs.
            Cans = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")
            Cans = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            ErrorHandler = Cans
        Catch e As Exception
            Dim MsgBoxResp As DialogResult = CType(MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & _
                If(e.InnerException IsNot Nothing, e.InnerException.Message, e.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error"), Windows.Forms.DialogResult)
        End Try
    End Function

    Sub InitializeObjects()
        Try
            ' Both references are fetched together. ErrorHandler calls this whenever ERR_HANDLER
            ' is Nothing.
            ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")
            EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")
        Catch ex As Exception
            Dim DataIn As String = ""
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(ex, DataIn)
        End Try
    End Sub

    Function StripVersion() As String
        Try
            Dim MyDel As String = "."
            Dim VerMajor As Integer
            Dim VerMinor As Integer
            Dim VerBuild As Integer
            Dim vi As FileVersionInfo = FileVersionInfo.GetVersionInfo(FIAppPath & "\Applications\FactoryInformation.dll")
            Dim VersionString As String = vi.FileVersion
            VerMajor = InStr(1, VersionString, MyDel)
            VerMinor = InStr(VerMajor + 1, VersionString, MyDel)
            VerBuild = InStr(VerMinor + 1, VersionString, MyDel)
            StripVersion = Mid(VersionString, 1, Len(VersionString) - Len(Mid(VersionString, VerBuild)))
        Catch ex As Exception
            ' No ErrorHandler here: ErrorHandler calls this function.
            StripVersion = ""
        End Try
    End Function

    Function EnsureStringLength(ByVal InputString As String, ByVal NumberofBytesRequired As Integer, _
    Optional ByVal Length As Integer = -1) As String
        Try
            Select Case Length
                Case -1
                    ' With Length left at -1 the target is two characters per byte. Longer input
                    ' keeps its rightmost characters and shorter input is left-padded with "0".
                    ' For example ("7", 1) gives "07" and ("1234", 1) gives "34".
                    If Len(InputString) = NumberofBytesRequired * 2 Then
                        EnsureStringLength = InputString
                    ElseIf Len(InputString) > NumberofBytesRequired * 2 Then
                        EnsureStringLength = Microsoft.VisualBasic.Right(InputString, NumberofBytesRequired * 2)
                    Else
                        EnsureStringLength = New String("0"c, NumberofBytesRequired * 2 - Len(InputString)) & InputString
                    End If
                Case Else
                    ' An explicit Length counts characters directly, so ("5", 0, 3) gives "005".
                    If Len(InputString) = Length Then
                        EnsureStringLength = InputString
                    ElseIf Len(InputString) > Length Then
                        EnsureStringLength = Microsoft.VisualBasic.Right(InputString, Length)
                    Else
                        EnsureStringLength = New String("0"c, Length - Len(InputString)) & InputString
                    End If
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "")
            EnsureStringLength = ""
        End Try
    End Function

    ''' <summary>
    ''' Sends one P2K test command, reports progress through PrintStatus and returns the raw status
    ''' in Cans. It may then poll for an unsolicited reply into PollingHexData.
    ''' </summary>
    Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        Try
            Dim temp As String = ""
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""
            If WritePort Then PrintStatus("NEW")
            Cursor.Current = Cursors.WaitCursor
            Dim TestReturn As Short = 0
            Dim CmdStatus As TCStatusP2K
            Dim SendFailed As Boolean = False

            'P2K requires that all Hexadecimal values are uppercase
            HexIn = UCase(HexIn)

            'Print the sending and recieving command to the screen
            If RunAs = "RADIOCOMM" Then
                If WritePort Then PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")
            Else
                If WritePort Then PrintStatus("Sending '" & Cmd & "' command to the radio...")
            End If

            ' The timeout must be set before TESTCMD runs. Only FSAC with exactly this data gets
            ' 1200; any other FSAC first resets to CmdTimeout.
            If Cmd = "FSAC" And HexIn = "0000000600" Then
                IntResponse = CommP2KPtr.SetCmdTimeout(1200)
            ElseIf Cmd = "FSAC" And HexIn <> "0000000600" Then
                'Reset the command timeout value.
                IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
            End If
            Try
                CmdStatus = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
            Catch ex As Exception
                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                Else
                    PrintStatus("Error occured while sending '" & Cmd & "'.", 2)
                End If
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                ' CmdStatus was never assigned when TESTCMD throws, so Cans receives the zero
                ' value of TCStatusP2K.
                Cans = CmdStatus
                SendFailed = True
            End Try

            If Not SendFailed Then
                'Print to the screen as to if the command passed or failed'
                'If we get a command failure, return to conduct a phone dump to find out what happened.
                If WritePort Then
                    If RunAs = "RADIOCOMM" Then
                        PrintStatus("Sent to radio: " & FullSendData)
                        PrintStatus("Returned from radio: " & FullReturnData)
                    End If

                    If CmdStatus <> TCStatusP2K.TCSuccess_DataP2K And CmdStatus <> TCStatusP2K.TCSuccess_NoDataP2K Then
                        PrintStatus(Cmd & " ==>FAILED", 2)
                        PrintStatus("LINEFEED", 2)
                        Cans = CmdStatus
                    Else
                        PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                        PrintStatus("LINEFEED", 1)
                        Cans = CmdStatus
                    End If
                Else
                    ' With WritePort False the reply is not judged. HexOut is overwritten with the
                    ' full frame that was sent, and Cans keeps whatever value the caller passed
                    ' in. The poll check below then reads that value.
                    HexOut = FullSendData
                End If
            End If

            ' The normal timeout is restored after the long FSAC whether or not the send threw,
            ' because this check sits outside the inner Try.
            If Cmd = "FSAC" And HexIn = "0000000600" Then
                IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
            End If

            'If we reached here, then we've communicated blindly and we need to determine the response data.
            'Let's try to catch any responses (like the OEM command code)
            'Some radio will not send the command and then the OEM data, so polling must be implemented

            'Check to see if we want to change the poll after command state
            'Default this to true and allow the function call to set to false.  If
            'commands need to be polled after the call, make sure the command has a 
            'CMDSUCCESS result.  If that is true, then the code needs to poll the port
            'and get the data or timeout.
            If (Cans = TCStatusP2K.TCSuccess_NoDataP2K Or Cans = TCStatusP2K.TCSuccess_DataP2K) And Poll_After_Command = True Then
                ' PST drivers leave here with PollingHexData cleared and Serial_Polling_State
                ' False, so callers see no poll data. The cursor is reset first because this exit
                ' skips the reset at the end.
                If CommMode = CommModeType.PSTTCPIPUSB Or CommMode = CommModeType.PSTUSB Then
                    IntResponse = MsgBox("This driver does not currently support polling for unsolicited responses.  Please change to using the GNPO driver.  PST support will be updated as soon as possible.", MsgBoxStyle.Critical, "Error")
                    PollingHexData = ""
                    Serial_Polling_State = False
                    Cursor.Current = Cursors.Default
                    Exit Sub
                End If

                'Print a screen message to the user
                PrintStatus("Polling started...")

                'Set the polling state to true so the polling thread can function
                Serial_Polling_State = True

                'These types of connections send an OEM response without polling the port for that response.  
                'Therefore, you need to polling the phone unsolicited or with a ASTX command to find the
                'response from the previous command.

                'Check to see if an OEM proprietary message has come back from the phone
                'We need to look at the mode and append properly
                CmdStatus = CommP2KPtr.Port_Polling(temp)

                PrintStatus("Polling Data: " & temp & vbNewLine, 1)
                PrintStatus("Polling completed..." & vbNewLine, 1)

                'Save the polling results to a public variable
                PollingHexData = temp
                'Set the public state variable to false so the test routines can find out
                'what the state of the polling variable is.
                Serial_Polling_State = False
            End If
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            Dim temp2 As String = ""
            ErrorHandler(ex, temp2)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one QC opcode. Pass is set False first, so every early return, including a thrown
    ''' send, reports failure; only TCSuccess_DataQC counts as a pass.
    ''' </summary>
    Sub CommQC(ByRef Cmd As String, ByRef Pass As Boolean, ByRef HexIn As String, _
    ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        Try
            Dim temp As String = ""
            Pass = False
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""
            If WritePort Then PrintStatus("NEW")
            Cursor.Current = Cursors.WaitCursor
            Dim TestReturn As Short = 0
            Dim CmdStatus As TCStatusQC
            Dim SendFailed As Boolean = False

            'Print the sending and recieving command to the screen
            If WritePort Then PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")

            ' This runs after the status line is printed, so the screen shows the caller's casing
            ' while the caller's ByRef variable ends up uppercase.
            HexIn = UCase(HexIn)

            'Send the command to the phone
            Try
                CmdStatus = CommQCPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
            Catch ex As Exception
                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Error occured while sending opcode '" & Cmd & "' with data '" & HexIn & "'.", 2)
                Else
                    PrintStatus("Error occured while sending opcode '" & Cmd & "'.", 2)
                End If
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                Pass = False
                SendFailed = True
            End Try

            If Not SendFailed Then
                If WritePort Then
                    If RunAs = "RADIOCOMM" Then
                        PrintStatus("Sent to radio: " & FullSendData)
                        PrintStatus("Returned from radio: " & FullReturnData)
                    End If
                    'Print to the screen as to if the command passed or failed'
                    'If we get a command failure, return to conduct a phone dump to find out what happened.
                    If CmdStatus <> TCStatusQC.TCSuccess_DataQC Then
                        PrintStatus(Cmd & " ==>FAILED", 2)
                        PrintStatus("LINEFEED", 2)
                        Pass = False
                    Else
                        PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                        PrintStatus("LINEFEED", 1)
                        Pass = True
                    End If
                Else
                    ' With WritePort False, Pass stays False even when the command succeeds, and
                    ' HexOut receives the frame that was sent rather than the reply.
                    HexOut = FullSendData
                End If
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Status goes to the engine's display when running as RADIOCOMM and to the local status box
    ''' otherwise. PassFail 1 marks success and 2 failure.
    ''' </summary>
    Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)
        Try
            If RunAs <> "RADIOCOMM" Then
                PrintStatusLocal(DatatoSend, PassFail)
            Else
                Engine.DisplayData(DatatoSend, PassFail)
            End If
        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try
    End Sub

    Sub PrintStatusLocal(ByRef InputString As String, Optional ByRef Success As Short = 0)
        Dim MyString As String
        Try
            ' "CLEAR", "NEW", "LINEFEED" and "COLOR" are control words rather than text, so a
            ' message equal to one of them is never printed as written.
            Select Case InputString
                Case "CLEAR"
                    FormMainPtr.txtStatus.Text = ""
                Case "COLOR" 'Reserved for color data
                Case "NEW" 'Assume to be an initialization of the data
                    FormMainPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & Chr(13) & Chr(10)
                Case Else
                    MyString = FormMainPtr.txtStatus.Text
                    If MyString = "" Then
                        FormMainPtr.txtStatus.Text = InputString
                    Else
                        FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & Chr(13) & Chr(10) & InputString
                    End If
            End Select

            ' 0 paints white, 1 green and 2 red; other values leave the colour as it was. Because
            ' Success defaults to 0, a plain message turns a red or green box back to white.
            Select Case Success
                Case 0
                    FormMainPtr.txtStatus.BackColor = Color.White
                Case 1
                    FormMainPtr.txtStatus.BackColor = Color.LawnGreen
                Case 2
                    FormMainPtr.txtStatus.BackColor = Color.Red
            End Select

            ' Lets the box repaint during long commands. Queued UI events such as clicks also run
            ' here before this returns.
            Application.DoEvents()
        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try
    End Sub

    Sub SetupUSBMode(ByVal Mode As String)
        Try
            ' The USB link is shut down before any mode change. "SHUTDOWN" stops there without
            ' calling SetCommMode or changing CommMode.
            AnsGeneral = CommP2KPtr.USB_Shutdown()

            Select Case Mode
                Case "SHUTDOWN"
                    Exit Sub
                Case "TCPIPUSB"
                    AnsGeneral = CommP2KPtr.SetSocketsInfo("169.1.2.2", 11000)
                    CommMode = CommModeType.TCPIPUSB
                Case "PSTTCPIPUSB"
                    CommMode = CommModeType.PSTTCPIPUSB
                Case "MLINKTCPIPUSB"
                    CommMode = CommModeType.MLINKTCPIPUSB
                Case "PSTUSB", "PSTUSBMODEM"
                    CommMode = CommModeType.PSTUSB
                Case "USB", "USBMODEM"
                    CommMode = CommModeType.GNPOUSB
                Case "MLINKUSB", "MLINKUSBMODEM"
                    CommMode = CommModeType.MLINKUSB
            End Select
            ' An unrecognised Mode still reaches SetCommMode while CommMode keeps its previous
            ' value.
            AnsGeneral = CommP2KPtr.SetCommMode(Mode)
        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try
    End Sub

    ''' <summary>
    ''' Busy-waits while keeping the UI responsive. Seconds may be fractional, and zero or a
    ''' negative value still runs one pass of DoEvents.
    ''' </summary>
    Sub Wait_Monitor(ByRef Seconds As Double)
        Try
            Dim dTimer As Double
            Dim DoneFlag As Double
            dTimer = DateAndTime.Timer
            Do
                Application.DoEvents()
                DoneFlag = DateAndTime.Timer
                If DoneFlag < dTimer Then DoneFlag += 86400
            Loop While DoneFlag - dTimer < Seconds
        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try
    End Sub

    Function Hex2Dec(ByVal HexNumber As String) As Double
        ' The trailing "&" makes Val read the literal as Long, so "FFFF" gives 65535 rather than
        ' -1. The result comes back as a Double.
        Hex2Dec = Val("&H" & HexNumber & "&")
    End Function

    Function Ascii2Hex(ByRef AsciiIn As String) As String
        Dim k As Integer
        Dim CharCode As Integer
        Dim TempHex, HexOut As String
        Dim HexLen As Double
        Try
            HexLen = Len(AsciiIn)
            HexOut = ""
            For k = 1 To HexLen
                CharCode = Asc(Mid(AsciiIn, k, 1))
                ' Each character code becomes exactly two hex digits, so "AB" becomes "4142". A
                ' code needing more digits keeps only its rightmost two.
                TempHex = Dec2Hex(CharCode, 1)
                HexOut = HexOut + TempHex
            Next
        Catch
            ' On failure this message is returned in place of hex digits, with nothing else to
            ' mark the error.
            HexOut = "Error during Ascii2Hex conversion"
        End Try
        Ascii2Hex = HexOut
    End Function

    Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Integer) As String
        ' Hex rounds a Double to a whole number first. Dec2Hex(10, 2) gives "000A"; Dec2Hex(300,
        ' 1) keeps the rightmost two digits of "12C" and gives "2C"; -1 returns Hex unchanged.
        Dec2Hex = Hex(DecimalNumber)
        If Len(Dec2Hex) = NumberofBytesRequired * 2 Or NumberofBytesRequired = -1 Then

        ElseIf Len(Dec2Hex) > NumberofBytesRequired * 2 Then
            Dec2Hex = Microsoft.VisualBasic.Right(Dec2Hex, NumberofBytesRequired * 2)
        Else
            Dec2Hex = New String("0"c, NumberofBytesRequired * 2 - Len(Dec2Hex)) & Dec2Hex
        End If
    End Function

    Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String

        Dim Asc As Short
        Dim k As Integer
        Dim AscLen As Double
        Dim remainder As Short
        Try
            remainder = Len(HexIn) Mod 2
            If remainder = 1 Then
                ' HexIn is ByRef, so the caller's variable also receives the leading "0". For
                ' example "441" becomes "0441" and decodes to two characters.
                HexIn = "0" & HexIn
            End If

            Hex2Ascii = ""
            AscLen = Len(HexIn) / 2
            For k = 1 To AscLen
                Asc = Hex2Dec(Mid(HexIn, k * 2 - 1, 2))
                ' A 00 byte becomes a space, or is dropped when ZeroasNull is True. For example
                ' "4100" yields "A " or "A".
                If Asc = 0 Then
                    If Not ZeroasNull Then
                        Hex2Ascii = Hex2Ascii & " "
                    Else
                        Hex2Ascii = Hex2Ascii & ""
                    End If
                Else
                    Hex2Ascii = Hex2Ascii & Chr(Asc)
                End If
            Next
        Catch
            ' On failure the message text is returned in place of the decoded string, so a caller
            ' that prints the result shows the message as if it were data.
            Hex2Ascii = "Error during Hex2Ascii conversion"
        End Try
    End Function

    ''' <summary>
    ''' Reads "KEY=VALUE" pairs split by Delimiter, with one leading delimiter ignored. Keys match
    ''' case-insensitively, the first match wins and its value is trimmed. For example ("|A=1|b= 2
    ''' ", "B") gives "2"; a missing key gives "".
    ''' </summary>
    Function GetTokenValue(ByVal cString As String, ByVal field As String, _
    Optional ByVal Delimiter As String = "|") As String

        Try
            Dim i As Integer
            Const EQUAL As String = "="

            'strip off leading delimeters
            If Microsoft.VisualBasic.Left(cString, 1) = Delimiter Then
                cString = Microsoft.VisualBasic.Mid(cString, 2)
            End If

            Dim SplitString() As String

            'Get all of the fields that are in the information.  They will be separted by the delimiter
            'Each element in the array SplitString will be a "KEYWORD=VALUE" set of data
            SplitString = Split(cString, Delimiter)

            'Loop throough the SplitString array to find the correct keyword.  If the keyword is found,
            'it will return the value for the specific keyword.
            For i = 0 To UBound(SplitString)
                Dim SubSplit() As String
                ' Only the text between the first and second "=" is kept, so "K=a=b" yields "a". A
                ' matching entry with no "=" throws and ends in the Catch, returning "".
                SubSplit = Split(SplitString(i), EQUAL)
                If UCase(SubSplit(0)) = UCase(field) Then
                    GetTokenValue = Trim(SubSplit(1))
                    Exit Function
                End If
            Next i
            GetTokenValue = ""

            'Modified so if errors occur, we migh possibly be able to track them.
        Catch e As Exception
            ' All three inputs are logged, separated by "Û", so the failing call can be
            ' reconstructed.
            ErrorHandler(e, String.Format("cString={0}{1}field={2}{1}Delimiter={3}", _
                                          cString, "Û"c, field, Delimiter))
            GetTokenValue = ""
        End Try
    End Function

    ''' <summary>
    ''' Decodes an 8-character definition-file code held as 16 hex digits. The code is read from the
    ''' phone when WriteToWindow is set and the phone option is checked; otherwise DataIn is decoded
    ''' as passed.
    ''' </summary>
    Function GetDefFileInfo(ByVal DataIn As String, ByVal WriteToWindow As Boolean) As String
        Dim DefFileVersion As String = ""
        Dim ChipSet As String
        Dim Carrier As String
        Dim Description As String
        Dim ReservedData As String
        Dim FileVersion As String
        Dim temp As String
        Dim elementsize As Integer

        ' RDELEM must return exactly this status before its data is used. The P2K05 command format
        ' expects 6 instead of 8.
        elementsize = 8
        If CmdFormat = "P2K05" Then
            elementsize = 6
        End If


        If WriteToWindow = True Then
            FormMainPtr.txtDefFileData.Text = ""
            If FormMainPtr.optFromPhoneDefFile.Checked = True Then
                FormMainPtr.txtDefFileInfo.Text = ""

                'Get the info from the phone.
                CommP2K("SUSPEND", AnsP2K, "00", HexOut)

                'Make sure the suspend command passed
                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    ' The phone must accept SUSPEND with status 6 before the element is read.
                    GetDefFileInfo = "Error During Suspend Command"
                    Exit Function
                End If

                'Get information from afactory ID element
                CommP2K("RDELEM", AnsP2K, "023A000100000008", HexOut)

                'Check to make sure the command passed
                If AnsP2K <> elementsize Then
                    GetDefFileInfo = "Error During Read Element Command"
                    Exit Function
                End If

                'Extract the answer from the phone
                temp = Mid(HexOut, 3)

                'This element should be 16 characters long.
                If Len(temp) <> 16 Then
                    ' Mid from position 3 drops the first byte of the reply. The rest must be
                    ' exactly 8 bytes, which is 16 hex digits.
                    GetDefFileInfo = "incorrect Data Returned from Element: " & Hex2Ascii(temp)
                    Exit Function
                End If

                DataIn = temp

                'Print the data to the screen in HEX format
                FormMainPtr.txtDefFileInfo.Text = DataIn
            ElseIf FormMainPtr.optFromUserDefFile.Checked = True Then

            End If
        End If
        ' From here DataIn is text, not hex. Characters 1-2 give the chipset, 3 the carrier, 4 the
        ' file type, 5 the reserved flag and 6-8 the file version. For example "CAAAX012" reports
        ' chipset CA, all carriers, full file, reserved X and version "012".
        DataIn = Hex2Ascii(DataIn)

        Select Case Mid(DataIn, 1, 2)
            Case "AA"
                ChipSet = "MSM6100 chipset - V710"
            Case "AB"
                ChipSet = "MSM6100 chipset - V26x"
            Case "AC"
                ChipSet = "MSM6100 chipset - V32x"
            Case "AD"
                ChipSet = "MSM6100 chipset - A41xx"
            Case "AE"
                ChipSet = "MSM6100 chipset - C290"
            Case "BA"
                ChipSet = "MSM6300 chipset - A840/A860"
            Case "CA"
                ChipSet = "MSM6500 chipset - E815"
            Case "CB"
                ChipSet = "MSM6500 chipset - E725"
            Case "CC"
                ChipSet = "MSM6500 chipset - V3c"
            Case "CD"
                ChipSet = "MSM6500 chipset - V3m"
            Case "CE"
                ChipSet = "MSM6500 chipset - K1m"
            Case "CC"
                ChipSet = "MSM6500 chipset - L7c"
            Case "DA"
                ChipSet = "MSM6500 chipset TorlalioPro - Q2"
            Case "EA"
                ChipSet = "MSM6550 chipset - Aspen"
            Case "EA"
                ChipSet = "MSM6550 chipset - Aspen"
            Case "EB"
                ChipSet = "MSM6550 chipset - Ve/V6c"
            Case "EC"
                ChipSet = "MSM6550 chipset - Z3m"
            Case "EA"
                ChipSet = "MSM6550 chipset - Z3tv"
            Case "FA"
                ChipSet = "MSM6150 chipset - E950"
            Case "GA"
                ChipSet = "QSC6010 chipset - F3e"
            Case Else
                ChipSet = "Unknown chipset - Unknown product"
        End Select
        DefFileVersion = Mid(DataIn, 1, 2) & " = " & ChipSet


        Select Case Mid(DataIn, 3, 1)
            Case "A"
                Carrier = "All Carriers"
            Case "B"
                Carrier = "Verizon specific"
            Case "C"
                Carrier = "Alltel specific"
            Case "D"
                Carrier = "US Cellular specific"
            Case "E"
                Carrier = "Vivo specific"
            Case "F"
                Carrier = "Cellstar specific"
            Case "G"
                Carrier = "Telus specific"
            Case "H"
                Carrier = "China Unicom specific"
            Case "I"
                Carrier = "Sprint specific"
            Case "J"
                Carrier = "ROW - Rest Of World"
            Case Else
                Carrier = "Unknown Carrier"
        End Select
        DefFileVersion = DefFileVersion & vbNewLine & Mid(DataIn, 3, 1) & " = " & Carrier


        Select Case Mid(DataIn, 4, 1)
            Case "A"
                Description = "Full File"
            Case "B"
                Description = "TTR File"
            Case Else
                Description = "Unknown Description"
        End Select
        DefFileVersion = DefFileVersion & vbNewLine & Mid(DataIn, 4, 1) & " = " & Description

        Select Case Mid(DataIn, 5, 1)
            Case "X"
                ReservedData = "Reserved"
            Case Else
                ReservedData = "Unknown Reserved Setting"
        End Select
        DefFileVersion = DefFileVersion & vbNewLine & Mid(DataIn, 5, 1) & " = " & ReservedData

        FileVersion = Mid(DataIn, 6, 3)
        DefFileVersion = DefFileVersion & vbNewLine & FileVersion & " = " & "File Version"

        GetDefFileInfo = DefFileVersion
    End Function

    ''' <summary>
    ''' Decodes a 128-byte factory record held as 256 hex digits. It comes from the phone (a Torlalio
    ''' element or a QC NV item) or from DataIn.
    ''' </summary>
    Function GetFactoryInfo(ByVal DataIn As String, ByVal WriteToWindow As Boolean) As String
        Dim PhaseVersion As String = ""
        Dim data As String = ""
        Dim Version As String
        Dim elementsize As Integer

        elementsize = 8
        If CmdFormat = "P2K05" Then
            elementsize = 6
        End If

        If WriteToWindow = True Then
            FormMainPtr.txtFactoryData.Text = ""
            If FormMainPtr.optFromPhone.Checked Then
                FormMainPtr.txtFactoryInfo.Text = ""
                'Get the info from the phone.

                If FormMainPtr.RadioButtonCommandTypeTorlalio.Checked Then
                    CommP2K("SUSPEND", AnsP2K, "00", HexOut)

                    'Make sure the suspend command passed in MPP and QXPC
                    If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K AndAlso AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                        GetFactoryInfo = "Error During Suspend Command"
                        Exit Function
                    End If

                    'Get information from the factory ID element
                    'VB6 code was referencing old ID element for a1100i radio
                    Select Case MA
                        ' The element ID read from the phone is chosen by MA and SubMA.
                        Case ModuleGlobalVariables.MAType.CDMA1X
                            If SubMA = ModuleGlobalVariables.SubMAType.i510x Or SubMA = ModuleGlobalVariables.SubMAType.i510x_iden Then
                                CommP2K("RDELEM", AnsP2K, "03FE000100000080", HexOut)
                            Else
                                CommP2K("RDELEM", AnsP2K, "2726000100000080", HexOut)
                            End If
                        Case Else
                            CommP2K("RDELEM", AnsP2K, "0016000100000080", HexOut)
                    End Select

                    'Check to make sure the command passed
                    If AnsP2K <> elementsize Then
                        GetFactoryInfo = "Error During Read Element Command"
                        Exit Function
                    End If

                    'Extract the answer from the phone
                    data = Mid(HexOut, 3)

                    'Print the data to the screen in HEX format
                    FormMainPtr.txtFactoryInfo.Text = data

                ElseIf FormMainPtr.RadioButtonCommandTypeQC.Checked Then
                    CommQC("NVRead", AnsQC, "262700000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", HexOut)
                    'Make sure the read NV command passed
                    If AnsQC = False Then
                        GetFactoryInfo = "Error During Read NV Command"
                        Exit Function
                    End If

                    ' The QC reply's first four hex digits are skipped and the next 256 taken. A
                    ' shorter reply yields fewer digits and fails the length check below.
                    data = Mid(HexOut, 5, 256)

                    FormMainPtr.txtFactoryInfo.Text = data
                End If

            ElseIf FormMainPtr.optFromUser.Checked = True Then
                'If we have user input, then send the user data directly to the factory 
                'information processing module.  There are no comparisons to do.
                data = DataIn
            End If
        Else
            data = DataIn
        End If

        ' Every source, typed input included, must be exactly 256 hex digits. When the phone
        ' option is checked but neither command type is, data stays "" and ends here.
        If Len(data) <> 256 Then
            GetFactoryInfo = "Incorrect Data in Factory Information: " & Hex2Ascii(data)
            Exit Function
        End If

        'Print the data to the screen in HEX format
        If WriteToWindow = True Then FormMainPtr.txtFactoryInfo.Text = data

        ' Only GSM records are tested for layout. The byte at hex positions 249-250 selects it,
        ' and the new layout shows that same byte as the start of the byte-version field. Every
        ' other MA is read as new.
        If MA = ModuleGlobalVariables.MAType.GSM Then
            If Mid(data, 249, 2) = "46" Then
                Version = "New"
            Else
                Version = "Old"
            End If
        Else
            Version = "New"
        End If

        'If we have new data, then lets display the correct information
        If Version = "New" Then
            ' Positions are 1-based hex digits, two per byte, so Mid(data, 1, 20) covers the first
            ' 10 bytes.
            PhaseVersion = "Radio Assembly Part #:  " & Hex2Ascii(Mid(data, 1, 20))
            PhaseVersion = PhaseVersion & vbNewLine & "T-option:  " & Hex2Ascii(Mid(data, 21, 22))
            PhaseVersion = PhaseVersion & vbNewLine & "Track ID Serial Number:  " & Hex2Ascii(Mid(data, 43, 20))
            PhaseVersion = PhaseVersion & vbNewLine & "Assembly Version:  " & Hex2Ascii(Mid(data, 63, 8))
            PhaseVersion = PhaseVersion & vbNewLine & "Board Version:  " & Hex2Ascii(Mid(data, 71, 8))
            PhaseVersion = PhaseVersion & vbNewLine & "PCB Version:  " & Hex2Ascii(Mid(data, 79, 8))
            PhaseVersion = PhaseVersion & vbNewLine & "Board Assembly Part #:  " & Hex2Ascii(Mid(data, 87, 20))
            PhaseVersion = PhaseVersion & vbNewLine & "Radio Description:  " & Hex2Ascii(Mid(data, 107, 20))

            PhaseVersion = PhaseVersion & vbNewLine & "Last Test Station Date/Time Raw Hex:  " & Mid(data, 127, 10)
            ' The five bytes at 127-136 are each converted to decimal and padded to two digits, so
            ' "07" gives "07" and "1E" gives "30". "20" is prefixed to the first.
            PhaseVersion = PhaseVersion & vbNewLine & "Last Test Station Date/Time Converted:  20" & _
                EnsureStringLength(CStr(Hex2Dec(Mid(data, 127, 2))), 1)
            PhaseVersion = PhaseVersion & "/" & EnsureStringLength(CStr(Hex2Dec(Mid(data, 129, 2))), 1)
            PhaseVersion = PhaseVersion & "/" & EnsureStringLength(CStr(Hex2Dec(Mid(data, 131, 2))), 1)
            PhaseVersion = PhaseVersion & "-" & EnsureStringLength(CStr(Hex2Dec(Mid(data, 133, 2))), 1)
            PhaseVersion = PhaseVersion & ":" & EnsureStringLength(CStr(Hex2Dec(Mid(data, 135, 2))), 1)

            ' The label joins 5 bytes read as text with the next byte left as hex.
            PhaseVersion = PhaseVersion & vbNewLine & "ClearCase Label:  " & Hex2Ascii(Mid(data, 137, 10)) & Mid(data, 147, 2)
            PhaseVersion = PhaseVersion & vbNewLine & "Failure Measure Code:  " & Hex2Ascii(Mid(data, 149, 16))
            PhaseVersion = PhaseVersion & vbNewLine & "Failure Measurement:  " & Hex2Ascii(Mid(data, 165, 16))
            ' Tracking, optional info #4 and the checksum are shown as raw hex, not text.
            PhaseVersion = PhaseVersion & vbNewLine & "Factory Tracking:  " & Mid(data, 181, 20)
            PhaseVersion = PhaseVersion & vbNewLine & "Optional Info #1:  " & Hex2Ascii(Mid(data, 201, 16))
            PhaseVersion = PhaseVersion & vbNewLine & "Optional Info #2:  " & Hex2Ascii(Mid(data, 217, 16))
            PhaseVersion = PhaseVersion & vbNewLine & "Optional Info #3:  " & Hex2Ascii(Mid(data, 233, 12))
            PhaseVersion = PhaseVersion & vbNewLine & "Optional Info #4:  " & Mid(data, 245, 4)
            PhaseVersion = PhaseVersion & vbNewLine & "Factory Info Byte Version:  " & Hex2Ascii(Mid(data, 249, 4))
            PhaseVersion = PhaseVersion & vbNewLine & "Checksum:  " & Mid(data, 253, 4)
        Else
            ' PhaseVersion starts empty, so this layout's output begins with a blank line.
            PhaseVersion = PhaseVersion & vbNewLine & "Assembly Version:  " & Hex2Ascii(Mid(data, 1, 8))
            PhaseVersion = PhaseVersion & vbNewLine & "Assembly Part #:  " & Hex2Ascii(Mid(data, 9, 24))
            PhaseVersion = PhaseVersion & vbNewLine & "Factory ID:  " & Hex2Ascii(Mid(data, 33, 6))
            PhaseVersion = PhaseVersion & vbNewLine & "Line Number:  " & Hex2Ascii(Mid(data, 39, 20))
            PhaseVersion = PhaseVersion & vbNewLine & "Spec Part #:  " & Hex2Ascii(Mid(data, 59, 24))
            PhaseVersion = PhaseVersion & vbNewLine & "Board Test Counter 2:  " & Hex2Ascii(Mid(data, 83, 4))
            PhaseVersion = PhaseVersion & vbNewLine & "Pre-Test Counter:  " & Hex2Ascii(Mid(data, 87, 4))
            PhaseVersion = PhaseVersion & vbNewLine & "Final Test Counter 2:  " & Hex2Ascii(Mid(data, 91, 4))
            PhaseVersion = PhaseVersion & vbNewLine & "Antenna Test Counter:  " & Hex2Ascii(Mid(data, 95, 4))
            PhaseVersion = PhaseVersion & vbNewLine & "Vision Test Counter 2:  " & Hex2Ascii(Mid(data, 99, 4))
            PhaseVersion = PhaseVersion & vbNewLine & "Tray Identifier:  " & Hex2Ascii(Mid(data, 103, 10))
            PhaseVersion = PhaseVersion & vbNewLine & "Final Test Rack:  " & Hex2Ascii(Mid(data, 113, 6))
            PhaseVersion = PhaseVersion & vbNewLine & "Final Test Date/Time:  " & Hex2Ascii(Mid(data, 119, 20))
            PhaseVersion = PhaseVersion & vbNewLine & "Antenna Test Failed1:  " & Hex2Ascii(Mid(data, 139, 2))
            PhaseVersion = PhaseVersion & vbNewLine & "CIT Flag:  " & Hex2Ascii(Mid(data, 141, 2))
            PhaseVersion = PhaseVersion & vbNewLine & "Test Information:  " & Hex2Ascii(Mid(data, 147, 48))
            PhaseVersion = PhaseVersion & vbNewLine & "Phased Value Checksum:  " & Hex2Ascii(Mid(data, 195, 4))
            PhaseVersion = PhaseVersion & vbNewLine & "Factory Flags:  " & Hex2Ascii(Mid(data, 199, 16))
            PhaseVersion = PhaseVersion & vbNewLine & "Serial Number:  " & Hex2Ascii(Mid(data, 215, 16))
            PhaseVersion = PhaseVersion & vbNewLine & "Reserved for Map:  " & Hex2Ascii(Mid(data, 231, 18))
            PhaseVersion = PhaseVersion & vbNewLine & "Checksum:  " & Mid(data, 249, 8)
        End If
        GetFactoryInfo = PhaseVersion
    End Function

End Module
