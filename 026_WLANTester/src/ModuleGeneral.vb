''' <summary>
''' WLAN Tester helpers (written for this applet from 016_CameraTester's module and 011's
''' Hex2Ascii, with only the routines this applet uses). Shared helpers for sending radio commands, showing status, reporting errors and converting hex.
''' They work through module-level globals such as CommP2KPtr, RunAs and ERR_HANDLER.
''' </summary>
Module ModuleGeneral
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Function: Error Handler ( System.Exception, string, optional string, optional string ) - Integer
    '
    ' Inputs:   System.Exception - exception object
    '           
    ' Outputs:  0  - unable to create ERRORHANDLER object
    '
    ' Calls:    None
    '
    ' Purpose:  Implement error handling for the WLAN Tester 
    '           application (we use the ERRORHANDLER object)
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function ErrorHandler(ByVal ex As System.Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        Dim DiagAns As New DialogResult
        Dim AppVersion As String
        Dim Ans As Integer
        Try
            'Do we have application scope pointers to requisite objects?
            If (ERR_HANDLER Is Nothing) Then
                'No, so get scope pointers.
                InitializeObjects()

                If (ERR_HANDLER Is Nothing) Then
                    'Set return value to an error number (positive values allowed).
                    'You can set it to be "-1" if you want to leave the error handler
                    'code inline.
                    Dim ErrMessage As String = ex.Message
                    If ex.InnerException IsNot Nothing Then ErrMessage = ex.InnerException.Message
                    DiagAns = MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in " & _
                    "ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & _
                        ErrMessage, MsgBoxStyle.Critical, _
                        "ClassUtilities.ErrorHandler Function Error")
                    ' Both failure paths return 0, because the Catch below has no Return and an
                    ' Integer function then yields 0.
                    Return (0)
                End If
            End If

            AppVersion = StripVersion()

            ' App details and e-mail state are set again on every call, so the report always
            ' carries the current RunAs prefix.
            Ans = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":WLANTester" & _
                "|AppVersion=" & AppVersion, "")
            Ans = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")
            Ans = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            Return Ans
        Catch ex2 As Exception
            Dim ErrMessage2 As String = ex2.Message
            If ex2.InnerException IsNot Nothing Then ErrMessage2 = ex2.InnerException.Message
            DiagAns = MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & _
                ErrMessage2, MsgBoxStyle.Critical, _
                        "ClassUtilities.ErrorHandler Function Error")
        End Try
    End Function
    Public Sub InitializeObjects()
        Try
            ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")
            EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")
        Catch ex As Exception
            Dim DataIn As String = ""
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(ex, DataIn)
        End Try
    End Sub

    Function StripVersion() As String
        Try
            Dim FileVers As FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(ModuleGlobalVariables.WLANTAppPath + "\Applications\WLANTester.dll")
            Const DOT As String = "."
            Dim StrVersion As String = FileVers.FileVersion
            Dim Dot1 As Integer = InStr(1, StrVersion, DOT)
            Dim Dot2 As Integer = InStr(Dot1 + 1, StrVersion, DOT)
            Dim Dot3 As Integer = InStr(Dot2 + 1, StrVersion, DOT)
            StripVersion = Mid(StrVersion, 1, Len(StrVersion) - Len(Mid(StrVersion, Dot3)))
        Catch ex As Exception
            ' No ErrorHandler here: ErrorHandler calls this function.
            StripVersion = ""
        End Try
    End Function

    Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        Dim CmdStatus As ModuleGlobalVariables.TCStatusP2K
        Dim DataPolled As String = ""
        Dim Ans As Short
        Try

            HexOut = ""

            FullSendData = ""
            FullReturnData = ""

            If WritePort = True Then

                PrintStatus("NEW")

            End If

            Cursor.Current = Cursors.WaitCursor

            Ans = 0

            ' HexIn is passed ByRef, so the caller's string is upper-cased too. This must run
            ' before the FSAC comparisons below, so lower-case data still matches the zero-test
            ' string.
            HexIn = UCase(HexIn)

            If RunAs = "RADIOCOMM" Then
                If WritePort = True Then
                    PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")
                End If
            Else
                If WritePort = True Then
                    PrintStatus("Sending '" & Cmd & "' command to the radio...")
                End If
            End If

            Try


                CmdStatus = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)

            Catch

                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                Else
                    PrintStatus("Error occured while sending '" & Cmd & "'.", 2)
                End If
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)

                ' TESTCMD threw, so CmdStatus still holds the enum's default (zero) value. GoTo 10
                ' skips result reporting but still runs the timeout restore and the polling check.
                Cans = CmdStatus
                GoTo 10

            End Try

            If WritePort = True Then

                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Sent to radio: " & FullSendData, 0)

                    PrintStatus("Returned from radio: " & FullReturnData, 0)
                End If
                ' Four statuses count as success. The two flag-bit cases are reported with colour
                ' code 3, which PrintStatusLocal ignores, so the local status window keeps its
                ' previous colour.
                If CmdStatus <> TCStatusP2K.TCSuccess_DataP2K And CmdStatus <> TCStatusP2K.TCSuccess_NoDataP2K And CmdStatus <> TCStatusP2K.TCSuccess_DataPresentBitNotSet And CmdStatus <> TCStatusP2K.TCSuccess_FailBitSet Then

                    PrintStatus(Cmd & " ==>FAILED", 2)

                    PrintStatus("LINEFEED", 2)

                    Cans = CmdStatus



                ElseIf CmdStatus = TCStatusP2K.TCSuccess_DataPresentBitNotSet Then

                    PrintStatus(Cmd & " ==>SUCCESSFUL", 3)

                    PrintStatus("DataPresentBit not Set", 3)

                    PrintStatus("LINEFEED", 3)

                    Cans = TCStatusP2K.TCSuccess_NoDataP2K
                ElseIf CmdStatus = TCStatusP2K.TCSuccess_FailBitSet Then

                    PrintStatus(Cmd & " ==>SUCCESSFUL", 3)

                    PrintStatus("FailBit is Set", 3)

                    PrintStatus("LINEFEED", 3)

                    Cans = TCStatusP2K.TCSuccess_NoDataP2K
                Else

                    PrintStatus(Cmd & " ==>SUCCESSFUL", 1)

                    PrintStatus("LINEFEED", 1)

                    Cans = CmdStatus

                End If

            Else
                ' With WritePort False, HexOut is overwritten with the full frame sent rather than
                ' the reply. Cans is not set on this path, so it keeps whatever the caller passed
                ' in.
                HexOut = FullSendData
            End If
10:
            ' Polling runs only when Cans is 6 or 8. The flag-bit statuses above map to 6.
            If (Cans = TCStatusP2K.TCSuccess_NoDataP2K Or Cans = TCStatusP2K.TCSuccess_DataP2K) And Poll_After_Command Then
                If CommMode = CommModeType.PSTTCPIPUSB Or CommMode = CommModeType.PSTUSB Then
                    ' PST modes leave early, but still clear PollingHexData and reset the cursor
                    ' so no stale polled data or wait cursor remains.
                    IntResponse = MsgBox("This driver does not currently support polling for unsolicited responses.  Please change to using the GNPO driver.  PST support will be updated as soon as possible.", MsgBoxStyle.Critical, "Error")
                    PollingHexData = ""
                    Serial_Polling_State = False
                    Cursor.Current = Cursors.Default
                    Exit Sub
                End If
                PrintStatus("Polling started...", 0)
                Serial_Polling_State = True
                ' Serial_Polling_State stays True for the whole blocking Port_Polling call. The
                ' returned status overwrites CmdStatus and is not checked.
                CmdStatus = CommP2KPtr.Port_Polling(DataPolled)

                PrintStatus("Polling Data: " & DataPolled & vbNewLine, 1)

                PrintStatus("Polling completed..." & vbNewLine, 1)
                PollingHexData = DataPolled
                Serial_Polling_State = False
            End If
            Cursor.Current = Cursors.Default


        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try

    End Sub
    Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)
        Try

            ' Output follows RunAs: RADIOCOMM goes to Engine, anything else to the local status
            ' box.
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
        Dim Line As String

        Try

            ' "CLEAR" and "NEW" wipe the window, and "LINEFEED" only adds a newline, so a message
            ' exactly equal to one of these words is never shown as text.
            Select Case InputString

                Case "CLEAR" 'Clears Status Window and erases everything
                    FormMainPtr.txtStatus.Text = ""

                Case "COLOR"

                Case "NEW"
                    FormMainPtr.txtStatus.Text = ""

                Case "LINEFEED"
                    FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbNewLine

                Case Else
                    Line = FormMainPtr.txtStatus.Text

                    Select Case Line

                        Case Is = ""

                            FormMainPtr.txtStatus.Text = InputString

                        Case Else

                            FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbNewLine & InputString

                    End Select

            End Select

            ' Only 0, 1 and 2 change the colour. Any other value leaves the back colour unchanged.
            Select Case Success

                Case 0

                    FormMainPtr.txtStatus.BackColor = Color.White

                Case 1 'Green

                    FormMainPtr.txtStatus.BackColor = Color.LawnGreen

                Case 2  'Red

                    FormMainPtr.txtStatus.BackColor = Color.Red

            End Select

            ' Repaints the window so messages appear while a long command blocks the UI thread.
            System.Windows.Forms.Application.DoEvents()

        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try
    End Sub
    Sub SetupUSBMode(ByVal Mode As String)
        Try

            ' The current link is always shut down first. "SHUTDOWN" stops there, before
            ' SetCommMode.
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

            ' An unlisted mode leaves CommMode unchanged but is still passed to SetCommMode.
            AnsGeneral = CommP2KPtr.SetCommMode(Mode)

        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try
    End Sub
    Function Hex2Dec(ByVal HexNumber As String) As Double
        ' The trailing "&" makes Val read the digits as a Long, so "FFFF" gives 65535 rather than
        ' -1. Val stops at the first non-hex character.
        Return Val("&H" + HexNumber + "&")
    End Function
    Function Ascii2Hex(ByRef AsciiIn As String) As String

        Dim Asc2Hex As Integer
        Dim temp_holder0 As String

        Try

            Dim number_of_chars As Double
            Dim i As Integer
            Dim temp_holder1 As String

            number_of_chars = Len(AsciiIn)

            temp_holder0 = ""

            For i = 1 To number_of_chars

                Asc2Hex = Asc(Mid(AsciiIn, i, 1))
Twodigits:
                ' One byte per character, so "AB" gives "4142". Codes above FF keep only their low
                ' two hex digits.
                temp_holder1 = Dec2Hex(Asc2Hex, 1)

                temp_holder0 = temp_holder0 & temp_holder1
            Next

        Catch

            ' On failure a message string is returned in place of hex, so callers must not parse
            ' the result blindly.
            temp_holder0 = "Error during Ascii2Hex conversion"

        End Try

        Ascii2Hex = temp_holder0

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
    Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Integer) As String
        'Converts a Decimal Number to a Hex Number
        'Example Dec2Hex(65535, 2)
        'Hexadecimal Number = &HFFFF
        'Change the value of the second variable to return specific bytes of the HexNumber
        '              &HXXFFFF                                                        x = a byte, 3 bytesInNumber
        'Change Dec2Hex to 1 will yield &HFF
        'Change Dec2Hex to -1 will yield &HFFFF
        'Dec2Hex(65535, 1) ==> &HFF
        'Dec2Hex(65535, -1) ==> &HFFFF

        Dim temp_holder0 As String
        ' Hex rounds the Double to a whole number. The result has no "&H" prefix: Dec2Hex(65535,
        ' 1) returns "FF", and Dec2Hex(10, 2) returns "000A".
        temp_holder0 = Hex(DecimalNumber)

        ' -1 returns the digits unpadded and untrimmed. Otherwise the result is padded with
        ' leading zeros or cut to the rightmost NumberofBytesRequired*2 digits.
        If Len(temp_holder0) = NumberofBytesRequired * 2 Or NumberofBytesRequired = -1 Then

        ElseIf Len(temp_holder0) > NumberofBytesRequired * 2 Then

            temp_holder0 = Microsoft.VisualBasic.Right(temp_holder0, NumberofBytesRequired * 2)
        Else

            temp_holder0 = New String("0"c, NumberofBytesRequired * 2 - Len(temp_holder0)) & temp_holder0

        End If

        Dec2Hex = temp_holder0

    End Function

    'Mono draws a button's caption only where its text area is a line high, which the 19 px buttons
    'lack; a padding of -2 above and below gives them that room
    Public Sub FitButtonCaptions(ByVal Parent As Control)
        For Each Child As Control In Parent.Controls
            If TypeOf Child Is Button AndAlso Child.Height < 22 Then Child.Padding = New Padding(0, -2, 0, -2)
            FitButtonCaptions(Child)
        Next
    End Sub
End Module
