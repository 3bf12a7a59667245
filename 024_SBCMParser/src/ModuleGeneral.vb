''' <summary>
''' Decodes a hex-text diagnostic log into a readable report, and also provides the status display,
''' radio command and conversion helpers the program shares. ParseData reads the log line by line
''' and strips a fixed header. It then walks a buffer of two-character hex bytes one record at a
''' time, writing each decoded field through AddDatatoOutput to file number 1, which ParseData
''' itself opens and closes. Hex2Ascii, Dec2Bin and Bin2Dec turn field text into characters, bit
''' strings and numbers. CommP2K and SetupUSBMode drive the radio link and report through
''' PrintStatus, and most routines pass exceptions to ErrorHandler, which fetches its handler
''' objects from Engine on first use.
''' </summary>
Module ModuleGeneral

#Region "Globals"

    ''' <summary>
    ''' Timestamp in milliseconds from the latest transmit-start record. A later transmit-stop
    ''' record subtracts it to get the elapsed time. ParseData never resets it, so it carries over
    ''' between runs until a new start record arrives.
    ''' </summary>
    Public StartTxTime As Int32
    ''' <summary>
    ''' Sum in milliseconds of the elapsed times of all stop records so far. ParseData sets it to
    ''' zero at the start of each run.
    ''' </summary>
    Public RunningTotalTxTime As Int32
    ''' <summary>
    ''' Bytes consumed so far. It is the numerator of the progress bar and the offset written for an
    ''' unknown record code, and ParseData resets it to 0.
    ''' </summary>
    Public NumberofBytesProcessed As Int32
    ''' <summary>
    ''' Progress denominator. ParseData counts the file only when this is 0, so a caller starting a
    ''' new file must zero it first or the previous file's total is reused.
    ''' </summary>
    Public NumberofTotalBytestoProcess As Int32

#End Region

    ''' <summary>
    ''' Central error route. It makes sure the shared handler object exists, tags it with the run
    ''' mode and trimmed version, turns e-mail notification on, and hands over the exception with up
    ''' to three data values. It returns the handler's result, 0 when no handler can be obtained,
    ''' and the Integer default 0 when anything here throws.
    ''' </summary>
    Function ErrorHandler(ByVal ex As Exception, _
                                 ByVal DataIn As Object, _
                                 Optional ByVal DataIn_2 As Object = Nothing, _
                                 Optional ByVal Datain_3 As Object = Nothing) As Integer
        Try
            ' The handler object is fetched lazily. InitializeObjects calls back into this
            ' function only when a handler already exists, so this retry cannot recurse.
            If ERR_HANDLER Is Nothing Then
                Call InitializeObjects()
                ' The lookup still failed, so a message box is the only report left; it shows the
                ' inner exception's message when there is one.
                If ERR_HANDLER Is Nothing Then
                    MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
                    Return 0 'can't do anything else

                End If
            End If
            Dim Ret As Integer = 0
            ' StripVersion catches its own errors and returns an empty string, so a missing DLL
            ' gives an empty AppVersion rather than a second error.
            Dim AppVersion As String = StripVersion()
            'set app specific info
            Ret = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":SBCMParser|AppVersion=" & AppVersion, "")
            'set email notification state
            Ret = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")
            'let error handler decide what to do with this error
            Ret = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            ' Only the result of the final call is returned; the results of the two setup calls
            ' are overwritten.
            Return Ret
        Catch exx As Exception
            ' A failure inside the handler path is shown directly and never reported again, which
            ' keeps control from looping back into this function.
            MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & If(exx.InnerException IsNot Nothing, exx.InnerException.Message, exx.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
        End Try
    End Function

    ''' <summary>
    ''' Looks up the error handler and the e-mail notifier by name from Engine and stores them in
    ''' the shared fields that ErrorHandler reads.
    ''' </summary>
    Sub InitializeObjects()
        Try
            ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")
            EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")
        Catch ex As Exception
            Dim str As String = ""
            ' Reporting is attempted only when the handler was already obtained. While it is still
            ' Nothing, calling ErrorHandler would re-enter this routine.
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(ex, str)
        End Try
    End Sub

    Function StripVersion() As String
        Try
            ' The path is built from SBCMAppPath plus a fixed relative folder. GetVersionInfo
            ' throws when the file is absent, and the Catch turns that into an empty string.
            Dim FACVersionInfo As System.Diagnostics.FileVersionInfo = FileVersionInfo.GetVersionInfo(SBCMAppPath & "\Applications\SBCMParser.dll")
            Dim Version As String = FACVersionInfo.FileVersion
            Dim dotloc1 As Integer
            Dim dotloc2 As Integer
            Dim dotloc3 As Integer
            ' Each search starts one character past the previous dot, so the three positions are
            ' the first, second and third dots in order.
            dotloc1 = InStr(1, Version, ".")
            dotloc2 = InStr(dotloc1 + 1, Version, ".")
            dotloc3 = InStr(dotloc2 + 1, Version, ".")
            ' Keeps everything before the third dot by subtracting the length of the tail that
            ' starts at it.
            StripVersion = Mid(Version, 1, Len(Version) - Len(Mid(Version, dotloc3)))
        Catch ex As Exception
            ' No ErrorHandler here: ErrorHandler calls this function.
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Converts each character to its two-digit uppercase hex code and concatenates the codes: "AB"
    ''' gives 65 and 66, so "4142", and a character with code 10 becomes "0A" through the padding.
    ''' An empty input gives an empty result. A conversion fault gives a fixed error text instead of
    ''' an exception.
    ''' </summary>
    Function Ascii2Hex(ByRef AsciiIn As String) As String
        Try
            Dim Temp1 As Integer
            Dim Temp2 As String
            Dim FinalAnswer As String
            Dim charlen As Double
            Dim i As Integer

            ' The inner handler catches conversion faults and returns a readable error string in
            ' place of the hex, so callers never see an exception from the loop.
            Try
                charlen = Len(AsciiIn)
                FinalAnswer = ""
                ' The loop bound is the character count, so an input with zero characters skips
                ' the loop and returns "".
                For i = 1 To charlen
                    Temp1 = Asc(Mid(AsciiIn, i, 1))
                    Temp2 = Hex(Temp1)
                    ' Pads single-digit codes so each byte fills exactly two hex digits. If a code
                    ' needs more than two digits, the pad count is negative, New String throws,
                    ' and the inner Catch supplies the error text.
                    Temp2 = New String("0"c, 2 - Temp2.Length) & Temp2
                    FinalAnswer = FinalAnswer & Temp2
                Next i
            Catch
                FinalAnswer = "Error during Ascii2Hex conversion"
            End Try
            Ascii2Hex = FinalAnswer
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Switches the radio link mode. USB is always shut down first; then, for every mode except
    ''' SHUTDOWN, the mode is recorded in CommMode and the raw mode text is passed to SetCommMode.
    ''' </summary>
    Sub SetupUSBMode(ByVal Mode As String)
        Try
            ' Shutdown runs for every mode, so a mode change always starts from a closed link.
            AnsGeneral = CommP2KPtr.USB_Shutdown 'shut down USB

            Select Case Mode

                Case "SHUTDOWN"
                    ' Returns before SetCommMode and leaves CommMode unchanged, so the link stays
                    ' down.
                    Exit Sub 'just shutdown

                Case "TCPIPUSB"
                    ' TCP/IP over USB needs its socket target set before the mode switch below;
                    ' the port is fixed at 11000 here.
                    AnsGeneral = CommP2KPtr.SetSocketsInfo("169.1.2.2", 11000)
                    CommMode = CommModeType.TCPIPUSB

                Case "PSTTCPIPUSB"
                    CommMode = CommModeType.PSTTCPIPUSB

                Case "MLINKTCPIPUSB"
                    CommMode = CommModeType.MLINKTCPIPUSB

                ' The modem and plain variants share one CommMode value; only the Mode text sent
                ' to SetCommMode tells them apart.
                Case "PSTUSB", "PSTUSBMODEM"
                    CommMode = CommModeType.PSTUSB

                Case "USB", "USBMODEM"
                    CommMode = CommModeType.GNPOUSB

                Case "MLINKUSB", "MLINKUSBMODEM"
                    CommMode = CommModeType.MLINKUSB

            End Select

            ' Mode text that matches no case still reaches SetCommMode here, and CommMode keeps
            ' its previous value. AnsGeneral holds only this last result.
            AnsGeneral = CommP2KPtr.SetCommMode(Mode)

        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one test command through CommP2KPtr.TESTCMD and reports the outcome. With WritePort
    ''' True it clears and fills the status display and sets Cans to the returned status. With
    ''' WritePort False it prints nothing, leaves Cans as passed in, and returns the full send frame
    ''' in HexOut in place of the reply data.
    ''' </summary>
    Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        Try
            ' Clears the outputs and the shared frame buffers first, so data from a previous
            ' command is never reported again.
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""

            ' "NEW" is a control word that starts a fresh display; on the local path
            ' PrintStatusLocal empties the status box before this command's messages.
            If WritePort Then : PrintStatus("NEW") : End If
            Cursor.Current = Cursors.WaitCursor
            Dim Ans As TCStatusP2K = 0
            ' HexIn is ByRef, so the caller's own string is uppercased.
            HexIn = UCase(HexIn)

            ' Only RADIOCOMM runs show the payload in the status line; other modes show just the
            ' command name.
            If Not RunAs = "RADIOCOMM" Then
                If WritePort Then : PrintStatus("Sending '" & Cmd & "' command to the radio...") : End If
            Else
                If WritePort Then : PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...") : End If
            End If

            Try
                ' TESTCMD fills the ByRef frame buffers. Ans keeps its initial 0 if the call
                ' throws.
                Ans = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
            Catch
                ' The bare Catch leaves the details in the Err object, and the next lines print
                ' them in red (PassFail 2).
                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                Else
                    PrintStatus("Error occured while sending '" & Cmd & "'.", 2)
                End If
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                ' The call never returned, so Ans is still 0 and Cans receives 0 after an
                ' exception.
                Cans = Ans
                ' Skips the result handling but still restores the cursor at ExitSub.
                GoTo ExitSub
            End Try

            If WritePort Then
                ' Raw frames are echoed only in RADIOCOMM mode.
                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Sent to radio: " & FullSendData)
                    PrintStatus("Returned from radio: " & FullReturnData)
                End If
                ' Either success code counts as a pass and is shown in green; any other status is
                ' reported as a failure in red.
                If Ans <> TCStatusP2K.TCSuccess_DataP2K And Ans <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    PrintStatus(Cmd & " ==>FAILED", 2)
                    PrintStatus("LINEFEED", 2)
                    Cans = Ans
                Else
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                    PrintStatus("LINEFEED", 1)
                    Cans = Ans
                End If
            Else
                ' Silent mode hands back the complete send frame built by TESTCMD, not the
                ' returned payload.
                HexOut = FullSendData
            End If

ExitSub:
            ' Both the normal path and the error GoTo reach this cursor reset; only an exception
            ' outside the inner Try skips it.
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
        End Try
    End Sub

    ''' <summary>
    ''' Single entry point for status output. It does nothing when DisableResultsDisplay is set.
    ''' Otherwise it sends the text and colour code to the local form or, in RADIOCOMM mode, to
    ''' Engine.DisplayData. Control words such as NEW and LINEFEED are passed on unchanged either
    ''' way.
    ''' </summary>
    Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)
        Try
            If DisableResultsDisplay Then Exit Sub

            If Not RunAs = "RADIOCOMM" Then
                ' PassFail is passed on as the Short colour code PrintStatusLocal expects; only
                ' the values 0, 1 and 2 have a colour there.
                PrintStatusLocal(DatatoSend, PassFail)
            Else
                Engine.DisplayData(DatatoSend, PassFail)
            End If
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a line to the form's status box or acts on a control word, then sets the background
    ''' from Success: 0 white, 1 green, 2 red. Any other value leaves the colour as it was. DoEvents
    ''' at the end lets the form repaint during long loops.
    ''' </summary>
    Sub PrintStatusLocal(ByRef InputString As String, Optional ByRef Success As Short = 0)
        Try
            ' Control words must match exactly. Any other text, including lowercase forms of these
            ' words, is appended as a message.
            Select Case InputString
                Case "CLEAR"
                    FormMainPtr.txtStatus.Text = ""
                    GoTo ExitSub
                ' COLOR adds no text and only applies the Success colour below.
                Case "COLOR"
                    'colors are passed in Success as 0=white background 1=green background 2=red background
                    GoTo ExitSub 'no new data, just change colors
                ' NEW empties the box without writing the word itself, so the next message starts
                ' at the top.
                Case "NEW"
                    FormMainPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    ' LINEFEED appends a bare line break, which leaves a blank line between
                    ' messages.
                    FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbNewLine
                Case Else
                    ' A newline separator is added only when the box already holds text, so the
                    ' first message has no blank line before it.
                    Select Case FormMainPtr.txtStatus.Text
                        Case ""
                            FormMainPtr.txtStatus.Text = InputString
                        Case Else
                            FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbNewLine & InputString
                    End Select
            End Select
ExitSub:
            ' The colour is applied on every call, so a plain message sent with the default 0 also
            ' resets the box to white.
            Select Case Success
                Case 0
                    FormMainPtr.txtStatus.BackColor = Color.White
                Case 1
                    FormMainPtr.txtStatus.BackColor = Color.LawnGreen
                Case 2
                    FormMainPtr.txtStatus.BackColor = Color.Red
            End Select
            ' Processes pending window messages so updates appear while the caller keeps the UI
            ' thread busy.
            Application.DoEvents()
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
        End Try
    End Sub

    ''' <summary>
    ''' Turns a hex string into characters, two digits per character. Bytes 00 and FF become a
    ''' space, or are dropped when ZeroasNull is True: "414200" gives "AB " or "AB". A conversion
    ''' fault produces a fixed error text instead of an exception.
    ''' </summary>
    Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String
        Try
            Dim Temp As Short
            Dim i As Int32
            Dim FinalAnswer As String
            Dim IsOdd As Short
            Try
                ' HexIn is ByRef, so padding an odd-length input with a leading 0 also changes the
                ' caller's string: "141" becomes "0141" and decodes to Chr(1) followed by "A".
                IsOdd = Len(HexIn) Mod 2
                If IsOdd = 1 Then 'must have even number of characters
                    HexIn = "0" & HexIn
                End If
                FinalAnswer = ""
                For i = 1 To Len(HexIn) / 2
                    ' Each pair of digits, taken at characters i*2-1 and i*2, is read through Val
                    ' with the &H prefix as one byte value.
                    Temp = Val("&H" & Mid(HexIn, i * 2 - 1, 2) & "&")
                    ' Both 00 and FF are treated as padding, not as text.
                    If Temp = 0 Or Temp = 255 Then 'null character
                        If Not ZeroasNull Then
                            FinalAnswer = FinalAnswer & " "
                        Else
                            FinalAnswer = FinalAnswer & ""
                        End If
                    Else
                        ' Chr maps the byte through the current code page, so values above 127
                        ' depend on system settings.
                        FinalAnswer = FinalAnswer & Chr(Temp)
                    End If
                Next i
            Catch
                'was some error during conversion
                FinalAnswer = "Error during Hex2Ascii conversion"
            End Try
            Hex2Ascii = FinalAnswer
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Decodes one hex-text log file into a text report next to it. Answer ends as 1 on completion,
    ''' 0 when the user stops, and -5 on an unknown record code. The header is taken from the first
    ''' line. The rest is a loop that decodes records from a buffer and reads another input line
    ''' whenever the buffer holds too few bytes for the current record.
    ''' </summary>
    Sub ParseData(ByVal Filename As String, ByRef Answer As Integer)
        Try
            Dim thecount As Integer
            Dim ReadDone As Boolean
            Dim m_SR As IO.StreamReader
            Dim Inputfile As String
            Dim logversion As Integer
            Dim DeviceinUseAtTime As Integer
            Dim MinNumBytesInPacket As Integer
            Dim PhoneFlexNumber As String
            Dim chipset As Integer
            Dim powerIC As Integer
            Dim phonesoftware As String
            Dim iPatternDataStart As Integer
            Dim inputstring As String
            Dim tempstr As String
            Dim thefilecontents As String
            Dim phonetype As String
            Dim currentstring As String
            Dim powerupstring As String
            Dim chargerResetString As String
            Dim chargerstate As String
            Dim batt_indicationstring As String
            Dim phonestate As String
            Dim SEEM_String As String
            Dim timer_string As String
            Dim l1_string As String
            Dim batt_avg_string As String
            Dim battheader As String
            Dim chargerstring As String
            Dim usbstring As String
            Dim funlightstring As String
            Dim DataLength As Integer
            Dim i2 As Integer
            Dim data2parse As String
            Dim theTimeSpan As System.TimeSpan
            '#################################################################################
            'NOTE:	 Begin Data Parsing
            '#################################################################################
            'Load the data and parse it here. When done, load text information
            'into grid here.
            '#################################################################################
            thecount = 0
            ' inputstring carries an incomplete record across a line read. It must start empty so
            ' nothing is put in front of the first continuation.
            inputstring = ""
            ReadDone = False
            FormMainPtr.ProgressBar1.Value = 0
            FormMainPtr.ProgressBar1.Visible = True
            ' The progress counter and the running transmit total start at zero for every file;
            ' StartTxTime is not reset here.
            NumberofBytesProcessed = 0
            ' Answer stays 1 unless the user stops (0) or an unknown record appears (-5). An
            ' exception inside the record loop also leaves it at 1.
            Answer = 1 'good default return
            RunningTotalTxTime = 0
            FormMainPtr.cmdStop.Enabled = True
            FormMainPtr.cmdStop.Focus() 'set focus so scroll wheel works
            ' The total is found by reading the whole file only when it is zero. It is the length
            ' divided by 2 because each byte is two hex characters, and line breaks are included
            ' in the count. Example: 1000 characters of text give a total of 500 bytes.
            If NumberofTotalBytestoProcess = 0 Then 'need to count bytes in file
                m_SR = New IO.StreamReader(Filename)
                thefilecontents = m_SR.ReadToEnd
                m_SR.Close()
                NumberofTotalBytestoProcess = Len(thefilecontents) / 2
                thefilecontents = ""
            End If
            ' The output path replaces the three characters after the last dot with txt. InStrRev
            ' gives a 1-based position, which String.Remove treats as a 0-based index. So
            ' "log.hex" gives position 4, Remove(4, 3) leaves "log.", and the result is "log.txt".
            ' A shorter extension makes Remove throw into the outer Catch.
            Inputfile = Filename.Remove(InStrRev(Filename, ".", -1, CompareMethod.Binary), 3) & "txt"
            ' File number 1 receives every AddDatatoOutput call until FileClose(1). Output mode
            ' overwrites an existing file of that name.
            FileOpen(1, Inputfile, OpenMode.Output) 'open the output file for writing
            ' The header parsing below expects the whole header to be on this first line.
            m_SR = New IO.StreamReader(Filename)
            'Read the first line from the file
            thefilecontents = m_SR.ReadLine
            Call AddDatatoOutput("Started parsing data at: " & Now())

            'determine comment string
            iPatternDataStart = InStr(1, thefilecontents, "00")
            ' The leading comment runs up to the first "00" pair. If there is none, InStr returns
            ' 0, Mid gets a length of -1, and the call throws into the outer Catch.
            data2parse = Mid(thefilecontents, 1, iPatternDataStart - 1)
            tempstr = Hex2Ascii(data2parse, True) 'reject zeros as they would be used for delimiters (if the answer was nothing, don't report zeroasnull failure)
            thefilecontents = Mid(thefilecontents, iPatternDataStart + 2) 'remove the comment string
            ' Example: "4142" followed by "00" puts the match at 5. Four characters are decoded,
            ' six are removed, and (5 + 1) / 2 = 3 bytes are counted.
            NumberofBytesProcessed = NumberofBytesProcessed + (iPatternDataStart + 1) / 2 'add number of bytes removed
            Call AddDatatoOutput(tempstr)
            Call AddDatatoOutput("-------------") 'add divider at end of header info
            Call AddDatatoOutput("") 'add divider at end of header info

            'get version number
            logversion = Val("&H" & Mid(thefilecontents, 1, 4) & "&")
            ' Two 16-bit fields follow the comment and are printed as first.second; for example,
            ' 0001 and 0002 print "1.2". Each field is sliced off after it is read.
            thefilecontents = Mid(thefilecontents, 5)
            NumberofBytesProcessed = NumberofBytesProcessed + 2 'at 2 more bytes
            MinNumBytesInPacket = Val("&H" & Mid(thefilecontents, 1, 4) & "&")
            thefilecontents = Mid(thefilecontents, 5)
            Call AddDatatoOutput("Logger Version:" & vbTab & logversion & "." & MinNumBytesInPacket)
            NumberofBytesProcessed = NumberofBytesProcessed + 2 'at 2 more bytes

            'determine phone multiple access
            DeviceinUseAtTime = Val("&H" & Mid(thefilecontents, 1, 2) & "&")
            ' One byte selects the access-type label; values outside 0 to 3 print no line at all.
            thefilecontents = Mid(thefilecontents, 3)
            NumberofBytesProcessed = NumberofBytesProcessed + 1
            Select Case DeviceinUseAtTime
                Case 0
                    Call AddDatatoOutput("Phone MA:" & vbTab & "GSM")
                Case 1
                    Call AddDatatoOutput("Phone MA:" & vbTab & "UMTS")
                Case 2
                    Call AddDatatoOutput("Phone MA:" & vbTab & "TDMA")
                Case 3
                    Call AddDatatoOutput("Phone MA:" & vbTab & "CDMA")
            End Select

            'get phone type
            iPatternDataStart = InStr(1, thefilecontents, "0000") 'hex value
            ' The type and software strings each end at the first "0000", which is removed with
            ' them. With ZeroasNull set, Hex2Ascii drops any 00 or FF bytes left inside the
            ' string.
            data2parse = Mid(thefilecontents, 1, iPatternDataStart - 1)
            phonetype = Hex2Ascii(data2parse, True)
            thefilecontents = Mid(thefilecontents, iPatternDataStart + 4) 'remove the phone type string
            NumberofBytesProcessed = NumberofBytesProcessed + (iPatternDataStart + 1) / 2 'add number of bytes removed

            Call AddDatatoOutput("Phone Type:" & vbTab & phonetype)

            'get phone software
            iPatternDataStart = InStr(1, thefilecontents, "0000") 'hex value
            data2parse = Mid(thefilecontents, 1, iPatternDataStart - 1)
            phonesoftware = Hex2Ascii(data2parse, True)
            thefilecontents = Mid(thefilecontents, iPatternDataStart + 4) 'remove the phone software string
            NumberofBytesProcessed = NumberofBytesProcessed + (iPatternDataStart + 1) / 2 'add number of bytes removed
            Call AddDatatoOutput("Phone Software:" & vbTab & phonesoftware)

            'get phone mobile number
            iPatternDataStart = InStr(1, thefilecontents, "00FFFFFF") 'hex value
            ' The number string ends at "00FFFFFF". The eight delimiter characters are removed
            ' with it, and the loop below skips any further FF bytes.
            data2parse = Mid(thefilecontents, 1, iPatternDataStart - 1)
            PhoneFlexNumber = Hex2Ascii(data2parse, True)
            thefilecontents = Mid(thefilecontents, iPatternDataStart + 8) 'remove the phone mobile number string
            NumberofBytesProcessed = NumberofBytesProcessed + (iPatternDataStart + 1) / 2 'add number of bytes removed
            Call AddDatatoOutput("Phone Flex:" & vbTab & PhoneFlexNumber)

            'skip all 0xFF's in datastream
            Do While Mid(thefilecontents, 1, 2) = "FF"
                ' Drops FF fill one byte at a time up to the first byte that is not FF, counting
                ' each one.
                thefilecontents = Mid(thefilecontents, 3)
                NumberofBytesProcessed = NumberofBytesProcessed + 1 'add number of bytes removed
            Loop

            'get chipset info
            chipset = Val("&H" & Mid(thefilecontents, 1, 2) & "&")
            NumberofBytesProcessed = NumberofBytesProcessed + 1 'add number of bytes removed
            thefilecontents = Mid(thefilecontents, 3)
            ' The chipset byte picks one of four labels; any other value prints nothing.
            Select Case chipset
                Case 0
                    Call AddDatatoOutput("Phone Chipset:" & vbTab & "Neptune LT")
                Case 1
                    Call AddDatatoOutput("Phone Chipset:" & vbTab & "Neptune LTS")
                Case 2
                    Call AddDatatoOutput("Phone Chipset:" & vbTab & "Neptune LTE")
                Case 3
                    Call AddDatatoOutput("Phone Chipset:" & vbTab & "Neptune ULS")
            End Select

            'get power IC info
            powerIC = Val("&H" & Mid(thefilecontents, 1, 2) & "&")
            NumberofBytesProcessed = NumberofBytesProcessed + 1 'add number of bytes removed
            ' Mid from 5 removes the power IC byte and the byte after it; that second byte is not
            ' decoded.
            thefilecontents = Mid(thefilecontents, 5)
            ' Only codes 0, 1, 32 and 33 have labels; any other value prints no line.
            Select Case powerIC
                Case 0
                    Call AddDatatoOutput("Phone Power IC:" & vbTab & "Seaweed")
                Case 1
                    Call AddDatatoOutput("Phone Power IC:" & vbTab & "Seaweed 2")
                Case 32
                    Call AddDatatoOutput("Phone Power IC:" & vbTab & "PCAP")
                Case 33
                    Call AddDatatoOutput("Phone Power IC:" & vbTab & "PCAP 2")
            End Select

            Call AddDatatoOutput("")
            ' A blank line and a rule separate the header from the records that follow.
            Call AddDatatoOutput("======================================================================")

            'process each data packet
            Try
                ' Each pass decodes at most one record from the front of thefilecontents. When the
                ' buffer is too short for the record it has started, the remainder is stored in
                ' inputstring, ReadDone is set, and control jumps to ReadNewLine. The next pass
                ' then adds the next file line to that remainder.
                Do

                    ' StopParsing is checked once per pass, so a stop request takes effect before
                    ' the next record. It jumps straight to the cleanup and skips the Done line.
                    If StopParsing Then
                        Answer = 0
                        Call AddDatatoOutput("Aborted parsing data at: " & Now())
                        GoTo ExitParse
                    End If

                    ' A new line is read only after a short buffer; otherwise decoding continues
                    ' on what remains of the current line.
                    If ReadDone Then
                        ' At end of file, any bytes still held in inputstring are not decoded.
                        If m_SR.Peek = -1 Then 'at end of file
                            m_SR.Close()
                            Exit Do
                        End If
                        thefilecontents = m_SR.ReadLine
                        ' Putting the carried bytes first rebuilds a record split across two
                        ' lines. For example, "0000AB" carried over plus the next line restores a
                        ' complete power-up record.
                        If Not inputstring = "" Then thefilecontents = inputstring & thefilecontents
                        ReadDone = False
                    End If

                    ' The progress text and bar refresh once per pass; the bar gets the rounded
                    ' percentage of bytes counted so far.
                    FormMainPtr.lblStatus.Text = "Processed " & NumberofBytesProcessed & " bytes out of " & NumberofTotalBytestoProcess & "."
                    FormMainPtr.ProgressBar1.Value = Math.Round((NumberofBytesProcessed / NumberofTotalBytestoProcess) * 100, 2)
                    ' DoEvents lets the form process clicks, such as on Stop, while this loop
                    ' runs.
                    Application.DoEvents()

                    ' A blank line is written at the start of every pass, including passes that
                    ' only fetch more input.
                    Call AddDatatoOutput("")

                    ' The first two bytes are the record code; with fewer than two, even the code
                    ' cannot be read yet.
                    If Len(thefilecontents) / 2 < 2 Then
                        'not enough bytes in TLV, continue looping, need to read lines
                        If thefilecontents <> "" Then
                            inputstring = thefilecontents
                        Else
                            inputstring = ""
                        End If
                        ReadDone = True
                        GoTo ReadNewLine
                    End If

                    'get recordnum from TLV
                    currentstring = Mid(thefilecontents, 1, 4)

                    ' The first two bytes, as four hex characters, select the record layout. Each
                    ' case checks its minimum byte count, slices its fixed fields, removes the
                    ' record from the buffer and adds its size to the progress counter.
                    Select Case currentstring

                        Case "0000"
                            'SBCM_DIAG_RECORD_PHONE_POWERUP
                            If Len(thefilecontents) / 2 < 12 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' Power-up record, 12 bytes in all. The 10 bytes after the code are
                            ' kept (20 characters), and 24 characters are removed, which matches
                            ' the 12 bytes counted below.
                            powerupstring = Mid(thefilecontents, 5, 20)
                            thefilecontents = Mid(thefilecontents, 25) 'chop the string up so that we don't parse this string again

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_PHONE_POWERUP")
                            Call AddDatatoOutput("")
                            ' The first kept byte is the charger code. The second byte is not
                            ' printed. The two 4-byte fields after it are printed as raw hex,
                            ' without conversion.
                            Select Case Mid(powerupstring, 1, 2)
                                Case "00"
                                    Call AddDatatoOutput("Charger Attached:" & vbTab & "No Charger")
                                Case "01"
                                    Call AddDatatoOutput("Charger Attached:" & vbTab & "Fast Rate Charger")
                                Case "02"
                                    Call AddDatatoOutput("Charger Attached:" & vbTab & "Mid Rate Charger")
                                Case "03"
                                    Call AddDatatoOutput("Charger Attached:" & vbTab & "USB Charger")
                            End Select
                            Call AddDatatoOutput("Time and Date field:" & vbTab & Mid(powerupstring, 5, 8))
                            Call AddDatatoOutput("timestamp field:" & vbTab & Mid(powerupstring, 13, 8))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 12

                        Case "0001"
                            'SBCM_DIAG_RECORD_CHARGER_RESET
                            If Len(thefilecontents) / 2 < 9 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' Charger reset record: the 7 bytes after the code are kept, and 9
                            ' bytes in all are removed and counted.
                            chargerResetString = Mid(thefilecontents, 5, 14)
                            thefilecontents = Mid(thefilecontents, 19) 'chop the string up so that we don't parse this string again
                            'handle various responses
                            If Mid(thefilecontents, 1, 6) = "000000" Then 'read the extra reserved field
                                thefilecontents = Mid(thefilecontents, 7)
                            End If

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_CHARGER_RESET")
                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("Charger type:" & vbTab & "0x" & Mid(chargerResetString, 1, 2))
                            Call AddDatatoOutput("Task ID:" & vbTab & "0x" & Mid(chargerResetString, 3, 2))
                            ' The 4-byte field is in milliseconds. Example: "0000EA60" is 60000
                            ' and prints as "0h 1m 0.0s". Only the hour, minute, second and
                            ' millisecond components are printed, so whole days are not shown.
                            theTimeSpan = System.TimeSpan.FromMilliseconds(Val("&H" & Mid(chargerResetString, 5, 8) & "&"))
                            Call AddDatatoOutput("Timestamp:" & vbTab & theTimeSpan.Hours & "h " & theTimeSpan.Minutes & "m " & theTimeSpan.Seconds & "." & theTimeSpan.Milliseconds & "s")
                            Call AddDatatoOutput("Reset type:" & vbTab & "0x" & Mid(chargerResetString, 13, 2))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 9

                        Case "0002"
                            'SBCM_DIAG_RECORD_ATOD_MSG
                            If Len(thefilecontents) / 2 < 18 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' A-to-D record, 18 bytes. The 16 bytes after the code are kept. In
                            ' chargerstate, characters 5-12 are the timestamp, 13-22 are five
                            ' single-byte levels, 23-24 and 27-28 are bit-field bytes, 25-26 are
                            ' the light value, and 29-32 are the power and mode bytes.
                            chargerstate = Mid(thefilecontents, 5, 32)
                            thefilecontents = Mid(thefilecontents, 37) 'chop the string up so that we don't parse this string again

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_ATOD_MSG")
                            Call AddDatatoOutput("")

                            theTimeSpan = System.TimeSpan.FromMilliseconds(Val("&H" & Mid(chargerstate, 5, 8) & "&"))
                            Call AddDatatoOutput("Timestamp:" & vbTab & theTimeSpan.Hours & "h " & theTimeSpan.Minutes & "m " & theTimeSpan.Seconds & "." & theTimeSpan.Milliseconds & "s")
                            Call AddDatatoOutput("supply lvl:" & vbTab & "0x" & Mid(chargerstate, 13, 2))
                            Call AddDatatoOutput("batt lvl:" & vbTab & "0x" & Mid(chargerstate, 15, 2))
                            Call AddDatatoOutput("temperature:" & vbTab & "0x" & Mid(chargerstate, 17, 2))
                            Call AddDatatoOutput("charger ID:" & vbTab & "0x" & Mid(chargerstate, 19, 2))
                            Call AddDatatoOutput("raw bplus lvl:" & vbTab & "0x" & Mid(chargerstate, 21, 2))
                            Dim bin_statusword As String
                            Dim passhandsetparams As String
                            Dim status_word15 As String
                            Dim xvoltageDetected As String
                            Dim status_word13 As String
                            Dim dhstatesnse As String
                            Dim dhdisable As String
                            Dim midratetypeflag As String
                            ' Dec2Bin pads a byte value to 16 characters, so character 16 is bit 0
                            ' and character 9 is bit 7. Example: "81" is 129, giving
                            ' "0000000010000001". Character 16 is 1, so Alert tone prints On.
                            ' Character 9 is 1, so the light byte prints as a current. Character
                            ' 10 (bit 6) is not used.
                            bin_statusword = Dec2Bin(Val("&H" & Mid(chargerstate, 23, 2) & "&")) 'get the next 16 bits
                            passhandsetparams = Mid(bin_statusword, 16, 1)
                            status_word15 = Mid(bin_statusword, 15, 1)
                            xvoltageDetected = Mid(bin_statusword, 14, 1)
                            status_word13 = Mid(bin_statusword, 13, 1)
                            dhstatesnse = Mid(bin_statusword, 12, 1)
                            dhdisable = Mid(bin_statusword, 11, 1)
                            midratetypeflag = Mid(bin_statusword, 9, 1)
                            If passhandsetparams = "0" Then
                                Call AddDatatoOutput("Alert tone:" & vbTab & "Off")
                            Else
                                Call AddDatatoOutput("Alert tone:" & vbTab & "On")
                            End If
                            If status_word15 = "0" Then
                                Call AddDatatoOutput("Vibrator:" & vbTab & "Off")
                            Else
                                Call AddDatatoOutput("Vibrator:" & vbTab & "On")
                            End If
                            If xvoltageDetected = "0" Then
                                Call AddDatatoOutput("Key tone:" & vbTab & "Off")
                            Else
                                Call AddDatatoOutput("Key tone:" & vbTab & "On")
                            End If
                            If dhstatesnse = "0" Then
                                Call AddDatatoOutput("Bluetooth:" & vbTab & "Off")
                            Else
                                Call AddDatatoOutput("Bluetooth:" & vbTab & "On")
                            End If
                            If dhdisable = "0" Then
                                Call AddDatatoOutput("Camera:" & vbTab & vbTab & "Off")
                            Else
                                Call AddDatatoOutput("Camera:" & vbTab & vbTab & "On")
                            End If
                            funlightstring = Mid(chargerstate, 25, 2)
                            ' Bit 7 decides how the light byte is read. When the bit is clear,
                            ' only zero versus non-zero matters (Backlights Off or On). When it is
                            ' set, the byte is shown as a current; for example, "0A" prints
                            ' "(10mA)".
                            If midratetypeflag = "0" Then
                                If funlightstring = "00" Then
                                    Call AddDatatoOutput("Backlights:" & vbTab & "Off")
                                Else
                                    Call AddDatatoOutput("Backlights:" & vbTab & "On")
                                End If
                            Else
                                Call AddDatatoOutput("Funlights cur.:" & vbTab & "0x" & funlightstring & " (" & Val("&H" & funlightstring & "&") & "mA)")
                            End If
                            ' Bit 3 (character 13) drives the Transmitter line, which is printed
                            ' after the light line.
                            If status_word13 = "0" Then
                                Call AddDatatoOutput("Transmitter:" & vbTab & "Off")
                            Else
                                Call AddDatatoOutput("Transmitter:" & vbTab & "On")
                            End If
                            Dim bin_statusword2 As String
                            Dim signaltechval As String
                            Dim signalbandval As String
                            ' The second status byte splits into nibbles: characters 13-16 are the
                            ' low nibble (technology) and 9-12 the high nibble (band). Example:
                            ' "12" gives ...00010010, so band 0001 prints 800 and technology 0010
                            ' prints TDMA. Nibble values not listed print nothing.
                            bin_statusword2 = Dec2Bin(Val("&H" & Mid(chargerstate, 27, 2) & "&"))
                            signaltechval = Mid(bin_statusword2, 13, 4)
                            signalbandval = Mid(bin_statusword2, 9, 4)
                            Select Case signaltechval
                                Case "0000"
                                    Call AddDatatoOutput("Signal tech:" & vbTab & "None")
                                Case "0001"
                                    Call AddDatatoOutput("Signal tech:" & vbTab & "GSM")
                                Case "0010"
                                    Call AddDatatoOutput("Signal tech:" & vbTab & "TDMA")
                                Case "0011"
                                    Call AddDatatoOutput("Signal tech:" & vbTab & "CDMA")
                                Case "0100"
                                    Call AddDatatoOutput("Signal tech:" & vbTab & "AMPS")
                                Case "0101"
                                    Call AddDatatoOutput("Signal tech:" & vbTab & "IDEN")
                            End Select
                            Select Case signalbandval
                                Case "0000"
                                    Call AddDatatoOutput("Signal band:" & vbTab & "None")
                                Case "0001"
                                    Call AddDatatoOutput("Signal band:" & vbTab & "800")
                                Case "0010"
                                    Call AddDatatoOutput("Signal band:" & vbTab & "900")
                                Case "0011"
                                    Call AddDatatoOutput("Signal band:" & vbTab & "1800")
                                Case "0100"
                                    Call AddDatatoOutput("Signal band:" & vbTab & "1900")
                                Case "0101"
                                    Call AddDatatoOutput("Signal band:" & vbTab & "850")
                            End Select
                            Call AddDatatoOutput("tx power:" & vbTab & "0x" & Mid(chargerstate, 29, 2))
                            ' Mode byte: 00 and 01 print labels, and any other value prints no
                            ' gprs line.
                            If Mid(chargerstate, 31, 2) = "00" Then
                                Call AddDatatoOutput("gprs mode:" & vbTab & "circuit switched")
                            ElseIf Mid(chargerstate, 31, 2) = "01" Then
                                Call AddDatatoOutput("gprs mode:" & vbTab & "packet data")
                            End If

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 18

                        Case "0003"
                            'SBCM_DIAG_RECORD_CALC_THRESHOLDS
                            If Len(thefilecontents) / 2 < 6 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' Threshold record, 6 bytes. The 4 bytes after the code are printed
                            ' last to first, so gauge 3 is the final byte and gauge 0 the first.
                            chargerstring = Mid(thefilecontents, 5, 8)
                            thefilecontents = Mid(thefilecontents, 13) 'chop the string up so that we don't parse this string again

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_CALC_THRESHOLDS")
                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("Gas Gauge 3:" & vbTab & "0x" & Mid(chargerstring, 7, 2))
                            Call AddDatatoOutput("Gas Gauge 2:" & vbTab & "0x" & Mid(chargerstring, 5, 2))
                            Call AddDatatoOutput("Gas Gauge 1:" & vbTab & "0x" & Mid(chargerstring, 3, 2))
                            Call AddDatatoOutput("Gas Gauge 0:" & vbTab & "0x" & Mid(chargerstring, 1, 2))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 6

                        Case "0004"
                            'SBCM_DIAG_RECORD_CHARGER_STATE
                            If Len(thefilecontents) / 2 < 7 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' Charger state record: 5 bytes after the code are kept, but 16
                            ' characters (8 bytes) are removed and counted, so the byte after the
                            ' kept five is not decoded.
                            chargerstring = Mid(thefilecontents, 5, 10)
                            thefilecontents = Mid(thefilecontents, 17) 'chop the string up so that we don't parse this string again

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_CHARGER_STATE")
                            Call AddDatatoOutput("")
                            ' The first two kept bytes form one 16-bit flag word. For values below
                            ' 32768, Dec2Bin returns 16 characters, so characters 16 down to 7 are
                            ' bits 0 to 9, each printed as Yes for 1 and No for 0. Example: "0003"
                            ' prints Yes for L1 and USB blocking current and No for the rest.
                            usbstring = Dec2Bin(Val("&H" & Mid(chargerstring, 1, 4) & "&"))
                            Dim l1_blocking_currentflag As String
                            Dim usb_blocking_currentflag As String
                            Dim ovvoltagedetectedflag As String
                            Dim validtriptomaint As String
                            Dim desktophascontrol As String
                            Dim dh2stateflag As String
                            Dim dh2disableflag As String
                            Dim midrateflag2 As String
                            Dim midrate2flag2 As String
                            Dim papcutbackflag As String
                            l1_blocking_currentflag = Mid(usbstring, 16, 1)
                            usb_blocking_currentflag = Mid(usbstring, 15, 1)
                            ovvoltagedetectedflag = Mid(usbstring, 14, 1)
                            validtriptomaint = Mid(usbstring, 13, 1)
                            desktophascontrol = Mid(usbstring, 12, 1)
                            dh2stateflag = Mid(usbstring, 11, 1)
                            dh2disableflag = Mid(usbstring, 10, 1)
                            midrateflag2 = Mid(usbstring, 9, 1)
                            midrate2flag2 = Mid(usbstring, 8, 1)
                            papcutbackflag = Mid(usbstring, 7, 1)
                            If l1_blocking_currentflag = "0" Then
                                Call AddDatatoOutput("L1 blocking current:" & vbTab & "No")
                            Else
                                Call AddDatatoOutput("L1 blocking current:" & vbTab & "Yes")
                            End If
                            If usb_blocking_currentflag = "0" Then
                                Call AddDatatoOutput("USB blocking current:" & vbTab & "No")
                            Else
                                Call AddDatatoOutput("USB blocking current:" & vbTab & "Yes")
                            End If
                            If ovvoltagedetectedflag = "0" Then
                                Call AddDatatoOutput("Overvoltage detected:" & vbTab & "No")
                            Else
                                Call AddDatatoOutput("Overvoltage detected:" & vbTab & "Yes")
                            End If
                            If validtriptomaint = "0" Then
                                Call AddDatatoOutput("Valid trip to maint:" & vbTab & "No")
                            Else
                                Call AddDatatoOutput("Valid trip to maint:" & vbTab & "Yes")
                            End If
                            If desktophascontrol = "0" Then
                                Call AddDatatoOutput("Desktop has control:" & vbTab & "No")
                            Else
                                Call AddDatatoOutput("Desktop has control:" & vbTab & "Yes")
                            End If
                            If dh2stateflag = "0" Then
                                Call AddDatatoOutput("DH2 StateSNS:" & vbTab & vbTab & "No")
                            Else
                                Call AddDatatoOutput("DH2 StateSNS:" & vbTab & vbTab & "Yes")
                            End If
                            If dh2disableflag = "0" Then
                                Call AddDatatoOutput("DH2 Disable:" & vbTab & vbTab & "No")
                            Else
                                Call AddDatatoOutput("DH2 Disable:" & vbTab & vbTab & "Yes")
                            End If
                            If midrateflag2 = "0" Then
                                Call AddDatatoOutput("Midrate:" & vbTab & vbTab & "No")
                            Else
                                Call AddDatatoOutput("Midrate:" & vbTab & vbTab & "Yes")
                            End If
                            If midrate2flag2 = "0" Then
                                Call AddDatatoOutput("Midrate 2:" & vbTab & vbTab & "No")
                            Else
                                Call AddDatatoOutput("Midrate 2:" & vbTab & vbTab & "Yes")
                            End If
                            If papcutbackflag = "0" Then
                                Call AddDatatoOutput("PA Cutback:" & vbTab & vbTab & "No")
                            Else
                                Call AddDatatoOutput("PA Cutback:" & vbTab & vbTab & "Yes")
                            End If
                            Call AddDatatoOutput("Charger state:" & vbTab & vbTab & "0x" & Mid(chargerstring, 5, 2))
                            Call AddDatatoOutput("Current:" & vbTab & vbTab & "0x" & Mid(chargerstring, 7, 2))
                            ' The last kept byte gives the USB current allowance; codes other than
                            ' 00, 01, 02 and FF print nothing.
                            Select Case Mid(chargerstring, 9, 2)
                                Case "00"
                                    Call AddDatatoOutput("Allowed USB Current Unknown")
                                Case "01"
                                    Call AddDatatoOutput("Low Current allowed")
                                Case "02"
                                    Call AddDatatoOutput("High Current allowed")
                                Case "FF"
                                    Call AddDatatoOutput("USB not attached")
                            End Select

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 8

                        Case "0005"
                            'SBCM_DIAG_RECORD_BATTERY_INDICATION
                            If Len(thefilecontents) / 2 < 11 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            batt_indicationstring = Mid(thefilecontents, 5, 18)
                            thefilecontents = Mid(thefilecontents, 23) 'chop the string up so that we don't parse this string again

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_BATTERY_INDICATION")
                            Call AddDatatoOutput("")
                            Select Case Mid(batt_indicationstring, 1, 2)
                                Case "00"
                                    Call AddDatatoOutput("batt lvl:" & vbTab & vbTab & "Cutoff")
                                Case "01"
                                    Call AddDatatoOutput("batt lvl:" & vbTab & vbTab & "Min Batt - Low Batt Active")
                                Case "02"
                                    Call AddDatatoOutput("batt lvl:" & vbTab & vbTab & "Min Batt - Low Batt Not Active")
                                Case "03"
                                    Call AddDatatoOutput("batt lvl:" & vbTab & vbTab & "Low Batt")
                                Case "04"
                                    Call AddDatatoOutput("batt lvl:" & vbTab & vbTab & "Med Batt")
                                Case "05"
                                    Call AddDatatoOutput("batt lvl:" & vbTab & vbTab & "High Batt")
                            End Select
                            Call AddDatatoOutput("charger type:" & vbTab & vbTab & "0x" & Mid(batt_indicationstring, 3, 2))
                            Call AddDatatoOutput("active batt state:" & vbTab & "0x" & Mid(batt_indicationstring, 5, 2))
                            Call AddDatatoOutput("main batt type:" & vbTab & vbTab & "0x" & Mid(batt_indicationstring, 7, 2))
                            Call AddDatatoOutput("main batt lvl:" & vbTab & vbTab & "0x" & Mid(batt_indicationstring, 9, 2))
                            Call AddDatatoOutput("aux batt type:" & vbTab & vbTab & "0x" & Mid(batt_indicationstring, 11, 2))
                            Call AddDatatoOutput("aux batt lvl:" & vbTab & vbTab & "0x" & Mid(batt_indicationstring, 13, 2))
                            Call AddDatatoOutput("low batt ind:" & vbTab & vbTab & "0x" & Mid(batt_indicationstring, 15, 2))
                            Call AddDatatoOutput("ext pwr present:" & vbTab & "0x" & Mid(batt_indicationstring, 17, 2))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 11

                        Case "0006"
                            'SBCM_DIAG_RECORD_BRT_DATA
                            If Len(thefilecontents) / 2 < 10 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            'get num_bytes in this TLV
                            DataLength = Val("&H" & Mid(thefilecontents, 19, 2) & "&")

                            ' Battery data record: the code, a header byte, a 6-byte serial
                            ' number, then a length byte at characters 19-20 followed by that many
                            ' data bytes, 10 + DataLength bytes in all. The first check only made
                            ' sure the length byte is present; this one waits for the data as
                            ' well.
                            If Len(thefilecontents) / 2 < 11 + DataLength Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_BRT_DATA")
                            Call AddDatatoOutput("")
                            battheader = Mid(thefilecontents, 5, 2)
                            ' Validity is read from the second hex digit of the header byte: "01"
                            ' or "11" print Yes, while "03" prints No.
                            If battheader.EndsWith("1") Then
                                Call AddDatatoOutput("Battery Valid:" & vbTab & vbTab & "Yes")
                            Else
                                Call AddDatatoOutput("Battery Valid:" & vbTab & vbTab & "No")
                            End If
                            ' The battery type is bits 2 and 1 of the header. After padding to 16
                            ' characters, those bits are characters 14-15. Example: "05" gives
                            ' ...0101, characters 14-15 are "10", Bin2Dec gives 2, and "0x02" is
                            ' printed.
                            battheader = Dec2Bin(Val("&H" & battheader & "&")) 'convert to binary
                            'get type of batt stored
                            data2parse = Mid(battheader, 14, 2)
                            battheader = Hex(Bin2Dec(data2parse))
                            battheader = New String("0"c, 2 - Len(battheader)) & battheader
                            Call AddDatatoOutput("Battery Type:" & vbTab & vbTab & "0x" & battheader)
                            'get batt serial number
                            data2parse = Mid(thefilecontents, 7, 12)
                            Call AddDatatoOutput("Battery Serial Number:" & vbTab & "0x" & data2parse)

                            Call AddDatatoOutput("")

                            ' The data bytes are sliced by the length. Removing DataLength * 2 +
                            ' 20 characters drops the whole record, which matches the DataLength +
                            ' 10 bytes counted.
                            data2parse = Mid(thefilecontents, 21, DataLength * 2) 'get the number of bytes from this record (each byte translates to 2 characters)
                            thefilecontents = Mid(thefilecontents, DataLength * 2 + 21) 'chop the string up so that we don't parse this string again
                            thecount = 0
                            ' Hex dump in rows of 16 bytes. Each row label is thecount followed by
                            ' a literal 0, so 20 bytes print a "$00:" row of 16 and a "$10:" row
                            ' of 4. Exactly 16 bytes give one full row and then stop on the empty
                            ' remainder; zero bytes give a lone "$00:".
                            Do

                                If Len(data2parse) / 2 >= 16 Then
                                    'more than 16 bytes to process, need to add spacing between every 16 values, convert the first 16
                                    tempstr = vbTab & "$" & thecount & "0:"
                                    For i2 = 0 To 15
                                        tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 1, 2)
                                    Next i2

                                    'write line to output file
                                    Call AddDatatoOutput(tempstr)
                                    data2parse = Mid(data2parse, 33) 'remove the extra 32 values that were converted
                                    ' This exit covers a data length that is an exact multiple of
                                    ' 16; otherwise the Else branch prints the short remainder on
                                    ' the next pass.
                                    If data2parse = "" Then Exit Do 'already did all the data
                                    thecount = thecount + 1
                                Else
                                    'can process last line or only line depending on the loop count (any line with 15 values 0x00)
                                    tempstr = vbTab & "$" & thecount & "0:"
                                    'process the data still needing converted
                                    For i2 = 0 To (Len(data2parse) / 2) - 1
                                        tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 1, 2)
                                    Next i2

                                    'write line to output file
                                    Call AddDatatoOutput(tempstr)
                                    Exit Do
                                End If
                            Loop

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + DataLength + 10


                        Case "0007"
                            'SBCM_DIAG_RECORD_PHONE_POWERDOWN
                            If Len(thefilecontents) / 2 < 8 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' Power-down record, 8 bytes. Characters 5-12 of the 6 kept bytes are
                            ' a millisecond timestamp; the first 2 kept bytes are not printed.
                            phonestate = Mid(thefilecontents, 5, 12)
                            thefilecontents = Mid(thefilecontents, 17) 'chop the string up so that we don't parse this string again

                            theTimeSpan = System.TimeSpan.FromMilliseconds(Val("&H" & Mid(phonestate, 5, 8) & "&"))

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_PHONE_POWERDOWN")
                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("Timestamp:" & vbTab & theTimeSpan.Hours & "h " & theTimeSpan.Minutes & "m " & theTimeSpan.Seconds & "." & theTimeSpan.Milliseconds & "s")

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 8

                        Case "0008"
                            'SBCM_DIAG_RECORD_SEEM
                            If Len(thefilecontents) / 2 < 26 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' SEEM record: the 24 bytes after the code are printed as groups of
                            ' 10, 12 and 2 bytes, and 26 bytes in all are removed and counted.
                            SEEM_String = Mid(thefilecontents, 5, 48)
                            thefilecontents = Mid(thefilecontents, 53) 'chop the string up so that we don't parse this string again

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_SEEM")
                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("SEEM_SBCM_BATT_THRSHLD_OFFSET_DFLTS:" & vbTab & _
                                       "0x" & Mid(SEEM_String, 1, 2) & _
                                       " 0x" & Mid(SEEM_String, 3, 2) & _
                                       " 0x" & Mid(SEEM_String, 5, 2) & _
                                       " 0x" & Mid(SEEM_String, 7, 2) & _
                                       " 0x" & Mid(SEEM_String, 9, 2) & _
                                       " 0x" & Mid(SEEM_String, 11, 2) & _
                                       " 0x" & Mid(SEEM_String, 13, 2) & _
                                       " 0x" & Mid(SEEM_String, 15, 2) & _
                                       " 0x" & Mid(SEEM_String, 17, 2) & _
                                       " 0x" & Mid(SEEM_String, 19, 2))
                            Call AddDatatoOutput("SEEM_HAPI_ATOD_PHASING_VALUES:" & vbTab & vbTab & _
                                       "0x" & Mid(SEEM_String, 21, 2) & _
                                       " 0x" & Mid(SEEM_String, 23, 2) & _
                                       " 0x" & Mid(SEEM_String, 25, 2) & _
                                       " 0x" & Mid(SEEM_String, 27, 2) & _
                                       " 0x" & Mid(SEEM_String, 29, 2) & _
                                       " 0x" & Mid(SEEM_String, 31, 2) & _
                                       " 0x" & Mid(SEEM_String, 33, 2) & _
                                       " 0x" & Mid(SEEM_String, 35, 2) & _
                                       " 0x" & Mid(SEEM_String, 37, 2) & _
                                       " 0x" & Mid(SEEM_String, 39, 2) & _
                                       " 0x" & Mid(SEEM_String, 41, 2) & _
                                       " 0x" & Mid(SEEM_String, 43, 2))
                            Call AddDatatoOutput("SEEM_HAPI_DTOA_PHASING_VALUES:" & vbTab & vbTab & "0x" & Mid(SEEM_String, 45, 2) & " 0x" & Mid(SEEM_String, 47, 2))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 26

                        Case "0009"
                            'SBCM_DIAG_RECORD_SUPPLY_ATODS
                            If Len(thefilecontents) / 2 < 3 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            'get num_bytes in this TLV
                            DataLength = Val("&H" & Mid(thefilecontents, 5, 2) & "&")

                            ' Supply A-to-D record: the code, a length byte, a rejected-sample
                            ' count, then DataLength data bytes, so DataLength + 4 bytes are
                            ' consumed. The check asks for 11 + DataLength bytes, so decoding
                            ' waits until at least seven more bytes are buffered.
                            If Len(thefilecontents) / 2 < 11 + DataLength Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_SUPPLY_ATODS")
                            Call AddDatatoOutput("")
                            ' l1_string starts at the length byte: characters 1-2 are the length,
                            ' 3-4 the rejected-sample count, and the data starts at 5.
                            l1_string = Mid(thefilecontents, 5, DataLength * 2 + 4)
                            thefilecontents = Mid(thefilecontents, DataLength * 2 + 9) 'chop the string up so that we don't parse this string again

                            data2parse = Mid(l1_string, 5) 'chop off the reserved chars and total num bytes
                            thecount = 0
' The same dump of 16 bytes per row as in the battery data record, written as a GoTo loop.
Rerun2:
                            If Len(data2parse) / 2 >= 16 Then
                                'more than 16 bytes to process, need to add spacing between every 16 values, convert the first 16
                                tempstr = vbTab & "$" & thecount & "0:"
                                For i2 = 0 To 15
                                    tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 1, 2)
                                Next i2

                                'write line to output file
                                Call AddDatatoOutput(tempstr)
                                data2parse = Mid(data2parse, 33) 'remove the extra 32 values that were converted
                                If data2parse = "" Then GoTo ExitRerun2 'already did all the data
                                thecount = thecount + 1
                                GoTo Rerun2
                            Else
                                'can process last line or only line depending on the loop count (any line with 15 values 0x00)
                                tempstr = vbTab & "$" & thecount & "0:"
                                'process the data still needing converted
                                For i2 = 0 To (Len(data2parse) / 2) - 1
                                    tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 1, 2)
                                Next i2

                                'write line to output file
                                Call AddDatatoOutput(tempstr)
                            End If

ExitRerun2:
                            Call AddDatatoOutput("")
                            ' The rejected-sample count is printed in decimal after the dump.
                            Call AddDatatoOutput("samples rejected:" & vbTab & Val("&H" & Mid(l1_string, 3, 2) & "&"))
                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + DataLength + 4

                        Case "000A"
                            'SBCM_DIAG_RECORD_TIMERS
                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_TIMERS")
                            Call AddDatatoOutput("")

                            If Len(thefilecontents) / 2 < 8 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' Timer record, 8 bytes with the code: three 16-bit minute counts,
                            ' each printed in decimal and as raw hex. For example, "003C" prints
                            ' 60 minutes.
                            timer_string = Mid(thefilecontents, 5, 12)
                            thefilecontents = Mid(thefilecontents, 17) 'chop the string up so that we don't parse this string again
                            Call AddDatatoOutput("Rapid charge timer:" & vbTab & Val("&H" & Mid(timer_string, 1, 4) & "&") & " minutes.   (0x" & Mid(timer_string, 1, 4) & ")")
                            Call AddDatatoOutput("Topoff timer:" & vbTab & Val("&H" & Mid(timer_string, 5, 4) & "&") & " minutes.   (0x" & Mid(timer_string, 5, 4) & ")")
                            Call AddDatatoOutput("Tx timer:" & vbTab & Val("&H" & Mid(timer_string, 9, 4) & "&") & " minutes.   (0x" & Mid(timer_string, 9, 4) & ")")

                            NumberofBytesProcessed = NumberofBytesProcessed + 8
                            Call AddDatatoOutput("-------------") 'add divider at end

                        Case "000B"
                            'SBCM_DIAG_RECORD_L1_TRANSMIT_START
                            If Len(thefilecontents) / 2 < 8 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            l1_string = Mid(thefilecontents, 5, 12)
                            thefilecontents = Mid(thefilecontents, 17) 'chop the string up so that we don't parse this string again
                            theTimeSpan = System.TimeSpan.FromMilliseconds(Val("&H" & Mid(l1_string, 5, 8) & "&"))
                            ' The start timestamp is kept in the shared StartTxTime for the next
                            ' stop record; the same value is also printed as a time.
                            StartTxTime = Val("&H" & Mid(l1_string, 5, 8) & "&")

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_L1_TRANSMIT_START")
                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("Timestamp:" & vbTab & theTimeSpan.Hours & "h " & theTimeSpan.Minutes & "m " & theTimeSpan.Seconds & "." & theTimeSpan.Milliseconds & "s")

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 8

                        Case "000C"
                            'SBCM_DIAG_RECORD_L1_TRANSMIT_STOP
                            If Len(thefilecontents) / 2 < 8 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            l1_string = Mid(thefilecontents, 5, 12)
                            thefilecontents = Mid(thefilecontents, 17) 'chop the string up so that we don't parse this string again
                            Dim elapsedtime As Integer
                            Dim ElapsedTimeSpan As System.TimeSpan
                            Dim RunningTotalTimeSpan As System.TimeSpan
                            theTimeSpan = System.TimeSpan.FromMilliseconds(Val("&H" & Mid(l1_string, 5, 8) & "&"))
                            ' Elapsed time is this stop timestamp minus the latest start. Example:
                            ' start 00002710 (10000) and stop 00003A98 (15000) give 5000 ms,
                            ' printed as 0h 0m 5.0s, and the running total grows by 5000. A stop
                            ' with no earlier start in this run subtracts whatever StartTxTime
                            ' already held.
                            elapsedtime = (Val("&H" & Mid(l1_string, 5, 8) & "&") - StartTxTime)
                            ElapsedTimeSpan = System.TimeSpan.FromMilliseconds(elapsedtime)
                            RunningTotalTxTime = RunningTotalTxTime + elapsedtime
                            RunningTotalTimeSpan = System.TimeSpan.FromMilliseconds(RunningTotalTxTime)
                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_L1_TRANSMIT_STOP")
                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("Timestamp:" & vbTab & vbTab & theTimeSpan.Hours & "h " & theTimeSpan.Minutes & "m " & theTimeSpan.Seconds & "." & theTimeSpan.Milliseconds & "s")
                            Call AddDatatoOutput("Elapsed Tx Time:" & vbTab & ElapsedTimeSpan.Hours & "h " & ElapsedTimeSpan.Minutes & "m " & ElapsedTimeSpan.Seconds & "." & ElapsedTimeSpan.Milliseconds & "s")
                            Call AddDatatoOutput("Running Total Tx Time:" & vbTab & RunningTotalTimeSpan.Hours & "h " & RunningTotalTimeSpan.Minutes & "m " & RunningTotalTimeSpan.Seconds & "." & RunningTotalTimeSpan.Milliseconds & "s")

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 8

                        Case "000D"
                            'SBCM_DIAG_RECORD_BATT_AVG_AND_OFFSET
                            If Len(thefilecontents) / 2 < 10 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            ' Average record: the 8 kept bytes are three 16-bit values (net
                            ' current, offset, running average) followed by two single bytes, all
                            ' printed in decimal. Ten bytes are consumed.
                            batt_avg_string = Mid(thefilecontents, 5, 16)
                            thefilecontents = Mid(thefilecontents, 21) 'chop the string up so that we don't parse this string again

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_BATT_AVG_AND_OFFSET")
                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("Net Current:" & vbTab & vbTab & Val("&H" & Mid(batt_avg_string, 1, 4) & "&") & " mA")
                            Call AddDatatoOutput("Offset:" & vbTab & vbTab & Val("&H" & Mid(batt_avg_string, 5, 4) & "&"))
                            Call AddDatatoOutput("Run Avg:" & vbTab & vbTab & Val("&H" & Mid(batt_avg_string, 9, 4) & "&"))
                            Call AddDatatoOutput("Offset Volt:" & vbTab & vbTab & Val("&H" & Mid(batt_avg_string, 13, 2) & "&") & " Counts")
                            Call AddDatatoOutput("Avg Supply:" & vbTab & vbTab & Val("&H" & Mid(batt_avg_string, 15, 2) & "&"))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 10

                        Case "000E"
                            'SBCM_DIAG_RECORD_GENERIC_DATA
                            If Len(thefilecontents) / 2 < 3 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            'get num_bytes in this TLV
                            DataLength = Val("&H" & Mid(thefilecontents, 5, 2) & "&")

                            If Len(thefilecontents) / 2 < 11 + DataLength Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_GENERIC_DATA")
                            Call AddDatatoOutput("")
                            ' Generic record: l1_string holds the length byte, the byte after it
                            ' and the data. It is printed as raw hex, and DataLength + 4 bytes are
                            ' consumed.
                            l1_string = Mid(thefilecontents, 5, DataLength * 2 + 4)
                            thefilecontents = Mid(thefilecontents, DataLength * 2 + 9) 'chop the string up so that we don't parse this string again
                            Call AddDatatoOutput("Data:" & l1_string)
                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + DataLength + 4

                        Case "000F"
                            'SBCM_DIAG_RECORD_COMMENT
                            If Len(thefilecontents) / 2 < 3 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            'get num_bytes in this TLV
                            DataLength = Val("&H" & Mid(thefilecontents, 5, 2) & "&")

                            If Len(thefilecontents) / 2 < 11 + DataLength Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_COMMENT")
                            Call AddDatatoOutput("")
                            l1_string = Mid(thefilecontents, 5, DataLength * 2 + 4)
                            thefilecontents = Mid(thefilecontents, DataLength * 2 + 9) 'chop the string up so that we don't parse this string again
                            ' The comment text is converted from the whole of l1_string, so the
                            ' length byte and the byte after it become characters too. Bytes 00
                            ' and FF become spaces because ZeroasNull is left False.
                            Call AddDatatoOutput("Comment:" & Hex2Ascii(l1_string))
                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + DataLength + 4

                        Case "0010"
                            'SBCM_DIAG_RECORD_CHANNEL_ATODS_UINT8
                            If Len(thefilecontents) / 2 < 4 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            'get num_bytes in this TLV
                            DataLength = Val("&H" & Mid(thefilecontents, 7, 2) & "&")

                            ' 8-bit channel record: the length is the fourth byte, at characters
                            ' 7-8. After the two-byte code, l1_string holds a signal byte, the
                            ' length byte, a rejected count, and then the samples.
                            If Len(thefilecontents) / 2 < 11 + DataLength Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_CHANNEL_ATODS_UINT8")
                            Call AddDatatoOutput("")
                            l1_string = Mid(thefilecontents, 5, DataLength * 2 + 4)
                            thefilecontents = Mid(thefilecontents, DataLength * 2 + 9) 'chop the string up so that we don't parse this string again

                            data2parse = Mid(l1_string, 7) 'chop of the numsamples and temp id
                            thecount = 0
' The same dump of 16 bytes per row as above.
Rerun6:
                            If Len(data2parse) / 2 >= 16 Then
                                'more than 16 bytes to process, need to add spacing between every 16 values, convert the first 16
                                tempstr = vbTab & "$" & thecount & "0:"
                                For i2 = 0 To 15
                                    tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 1, 2)
                                Next i2

                                'write line to output file
                                Call AddDatatoOutput(tempstr)
                                data2parse = Mid(data2parse, 33) 'remove the extra 32 values that were converted
                                If data2parse = "" Then GoTo ExitRerun6 'already did all the data
                                thecount = thecount + 1
                                GoTo Rerun6
                            Else
                                'can process last line or only line depending on the loop count (any line with 15 values 0x00)
                                tempstr = vbTab & "$" & thecount & "0:"
                                'process the data still needing converted
                                For i2 = 0 To (Len(data2parse) / 2) - 1
                                    tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 1, 2)
                                Next i2

                                'write line to output file
                                Call AddDatatoOutput(tempstr)
                            End If
ExitRerun6:

                            Call AddDatatoOutput("")
                            ' The signal byte and the rejected-count byte are printed in decimal
                            ' after the dump.
                            Call AddDatatoOutput("signal:" & vbTab & vbTab & Val("&H" & Mid(l1_string, 1, 2) & "&"))
                            Call AddDatatoOutput("samples rejected:" & vbTab & Val("&H" & Mid(l1_string, 5, 2) & "&"))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + DataLength + 5

                        Case "0011"
                            'SBCM_DIAG_RECORD_CHANNEL_ATODS_UINT16
                            If Len(thefilecontents) / 2 < 4 Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            'get num_bytes in this TLV
                            DataLength = Val("&H" & Mid(thefilecontents, 7, 2) & "&") * 2

                            ' 16-bit channel record: the count byte is doubled to give a byte
                            ' length because each sample takes two bytes; for example, a count of
                            ' 05 means 10 data bytes.
                            If Len(thefilecontents) / 2 < 11 + DataLength Then
                                'not enough bytes in TLV, exit loop & continue looping, need to read lines
                                If thefilecontents <> "" Then
                                    inputstring = thefilecontents
                                Else
                                    inputstring = ""
                                End If
                                ReadDone = True
                                GoTo ReadNewLine
                            End If

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_CHANNEL_ATODS_UINT16")
                            Call AddDatatoOutput("")
                            l1_string = Mid(thefilecontents, 5, DataLength * 2 + 4)
                            thefilecontents = Mid(thefilecontents, DataLength * 2 + 9) 'chop the string up so that we don't parse this string again

                            data2parse = Mid(l1_string, 9) 'chop off the numsamples and tempid
                            thecount = 0
Rerun7:
                            If Len(data2parse) / 2 >= 16 Then
                                'more than 16 bytes to process, need to add spacing between every 16 values, convert the first 16
                                tempstr = vbTab & "$" & thecount & "0:"
                                ' Each full row prints eight four-character groups that start at
                                ' characters 3, 5, 7 and so on up to 17 of the row, then drops 32
                                ' characters.
                                For i2 = 0 To 7
                                    tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 3, 4) 'since 8 values per line, need to skip a byte after 2 bytes each time
                                Next i2

                                'write line to output file
                                Call AddDatatoOutput(tempstr)
                                data2parse = Mid(data2parse, 33) 'remove the extra 32 values that were converted
                                If data2parse = "" Then GoTo ExitRerun7 'already did all the data
                                thecount = thecount + 1
                                GoTo Rerun7
                            Else
                                'can process last line or only line depending on the loop count (any line with 15 values 0x00)
                                tempstr = vbTab & "$" & thecount & "0:"
                                'process the data still needing converted
                                For i2 = 0 To (Len(data2parse) / 2) - 1 Step 2
                                    ' The remainder loop steps by 2 over its byte count, so one
                                    ' group is printed for every two bytes.
                                    tempstr = tempstr & " 0x" & Mid(data2parse, i2 * 2 + 3, 4) 'skip a byte after reading 2 bytes
                                Next i2

                                'write line to output file
                                Call AddDatatoOutput(tempstr)
                            End If
ExitRerun7:

                            Call AddDatatoOutput("")
                            Call AddDatatoOutput("signal:" & vbTab & vbTab & Val("&H" & Mid(l1_string, 1, 2) & "&"))
                            Call AddDatatoOutput("samples rejected:" & vbTab & Val("&H" & Mid(l1_string, 5, 2) & "&"))

                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + DataLength + 6

                        Case "FFFF"
                            'SBCM_DIAG_RECORD_LOG_BUFFER_OVERFLOW

                            Call AddDatatoOutput("-------------") 'add divider before start of new record
                            ' The overflow marker is only the 2-byte code, so it is removed and
                            ' counted with no payload.
                            thefilecontents = Mid(thefilecontents, 5) 'chop the string up so that we don't parse this string again
                            Call AddDatatoOutput("SBCM_DIAG_RECORD_LOG_BUFFER_OVERFLOW")
                            Call AddDatatoOutput("-------------") 'add divider at end
                            NumberofBytesProcessed = NumberofBytesProcessed + 2

                        Case Else
                            'unknown log code
                            FileOpen(2, "c:\SBCMError.txt", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
                            ' Unknown code: a diagnostic file receives the byte offset, the code
                            ' and the rest of the buffer. It is written fresh each time, because
                            ' parsing stops here.
                            PrintLine(2, "unknown log code at " & NumberofBytesProcessed)
                            PrintLine(2, "record number is " & currentstring)
                            PrintLine(2, "filecontents remaining are " & thefilecontents)
                            FileClose(2)
                            MsgBox("An unknown log code ocurred.  Program will exit and you can view the error log file at c:\SBCMError.txt", MsgBoxStyle.Information, "Unknown log code")
                            ' This path exits directly instead of going through ExitParse, so it
                            ' does its own cleanup: it closes the report, disables Stop, clears
                            ' StopParsing, sets Answer to -5 and hides the bar.
                            FileClose(1)
                            FormMainPtr.cmdStop.Enabled = False
                            StopParsing = False
                            Answer = -5 'error data is corrupt
                            FormMainPtr.ProgressBar1.Visible = False
                            Exit Sub

                    End Select

' Jump target for passes with a short buffer. Falling through to Loop starts the next pass, which
' reads a line because ReadDone is set.
ReadNewLine:


                Loop
            Catch
                ' A loop error is shown with the Err details and ends the parsing. Answer keeps
                ' its value, and the Done line is still written.
                IntResponse = MsgBox("Error number:" & Err.Number & " Error description:" & Err.Description, MsgBoxStyle.Critical, "Error")
            End Try

            Call AddDatatoOutput("Done parsing data at: " & Now())

ExitParse:
            ' Cleanup shared by normal completion and a user stop; clearing StopParsing lets the
            ' next run start.
            FormMainPtr.ProgressBar1.Visible = False
            FileClose(1)
            FormMainPtr.cmdStop.Enabled = False
            StopParsing = False
        Catch ex As Exception
            ' File 1 is closed first so the report file is not left open after an error elsewhere
            ' in the routine.
            FileClose(1)
            Dim str As String = ""
            ErrorHandler(ex, str)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the bit pattern of DecNum as a string of 0s and 1s, padded to 16, 32 or 64
    ''' characters. Example: 6 halves to 3 (bit 0), then 1.5 (bit 1), then 0.5 (bit 1), giving
    ''' "011". Reversed, this is "110", padded to "0000000000000110". Zero gives sixteen 0s.
    ''' </summary>
    Function Dec2Bin(ByRef DecNum As Long) As String
        Try
            Dim Ans As String
            Dim TempData1 As Integer
            Dim i As Integer
            Dim TempValue As String
            Dim templongnum As Decimal

            ' A Decimal can hold the full unsigned 64-bit range, which a Long cannot; the largest
            ' negative mapping below needs it.
            templongnum = DecNum
            ' Negative inputs are turned into their unsigned 16-, 32- or 64-bit form before the bits
            ' are extracted. Example: -1 becomes 65535, which gives sixteen 1s.
            Select Case DecNum
                Case Is < 0
                    Select Case DecNum
                        Case Is >= -32768
                            templongnum = 65536 + DecNum
                        Case Is >= -2147483648
                            templongnum = 4294967296 + DecNum
                        Case Is >= Long.MinValue
                            templongnum = 18446744073709551616D + DecNum
                    End Select
            End Select
            Ans = ""

            ' Each pass finds the low bit by checking whether Str of the value divided by 2 shows
            ' a half, then keeps the integer part. At least one digit is always produced, even for
            ' 0.
            Do
                TempValue = Str(templongnum / 2)
                TempData1 = 0
                If InStr(TempValue, ".5") <> 0 Then TempData1 = 1
                Ans = Ans & Trim(Str(TempData1))
                templongnum = Int(templongnum / 2)
            Loop Until templongnum <= 0

            ' The bits were collected lowest first, so reversing puts them in normal order.
            Ans = StrReverse(Ans)
            i = Len(Ans)

            ' The width depends on the original DecNum range: 255 pads to 16 characters but 40000
            ' pads to 32. Callers that read fixed positions of a 16-character string must keep
            ' values within -32768 to 32767.
            Select Case DecNum
                Case -32768 To 32767
                    Dec2Bin = New String("0"c, 16 - i) & Ans 'for int
                Case -2147483648 To 2147483647
                    Dec2Bin = New String("0"c, 32 - i) & Ans 'for long int
                Case Else
                    Dec2Bin = New String("0"c, 64 - i) & Ans
            End Select
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Reads a binary string as a two's-complement number of 16, 32 or 64 bits, after padding it on
    ''' the left. Example: "10" becomes 2, and sixteen 1s give 65535 - 65536 = -1. BinNum is ByRef,
    ''' so the caller's string is padded in place. After an exception the result is the Long default
    ''' 0.
    ''' </summary>
    Function Bin2Dec(ByRef BinNum As String) As Long
        Try
            Dim TempData1 As Short
            Dim Ans As Long
            Dim i As Integer
            Dim Sign As Short
            Dim HexValue As Long
            TempData1 = Len(BinNum)
            Sign = 0

            Select Case TempData1
                Case Is <= 16
                    BinNum = New String("0"c, 16 - TempData1) & BinNum
                    HexValue = 65536
                Case Is <= 32
                    BinNum = New String("0"c, 32 - TempData1) & BinNum
                    HexValue = 4294967296
                Case Else
                    ' Over 32 characters HexValue stays 0: at 64 the top bit's shift gives the sign
                    ' itself.
                    BinNum = New String("0"c, 64 - TempData1) & BinNum
            End Select

            TempData1 = Len(BinNum)

            ' A leading 1 after padding means the value is negative. Inputs shorter than 16
            ' characters are padded with zeros and so always come out positive.
            If Mid(BinNum, 1, 1) = 1 Then 'if starts with 1, then it is negative and need a 1's complement
                Sign = 1
            End If

            Ans = 0
            For i = 1 To TempData1
                ' Each character is shifted into place by its distance from the right end.
                Ans = Ans + (CLng(Mid(BinNum, i, 1)) << (TempData1 - i))
            Next i

            If Sign = 1 Then
                ' Subtracting 2^16 or 2^32 turns the unsigned sum into its signed value.
                Ans = Ans - HexValue
            End If

            Bin2Dec = Ans
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
        End Try
    End Function

    ''' <summary>
    ''' Writes one line to file number 1, which ParseData opens. The function always returns the
    ''' Integer default 0. A call made while the file is closed goes to ErrorHandler.
    ''' </summary>
    Function AddDatatoOutput(ByVal Data As String) As Integer
        Try
            PrintLine(1, Data)
        Catch ex As Exception
            Dim str As String = ""
            ErrorHandler(ex, str)
        End Try
    End Function

End Module
