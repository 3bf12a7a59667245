' Event handlers for a radio diagnostic form: each builds a hex request from text boxes or combos,
' sends it through CommQC, and unpacks the hex reply into text boxes. The handlers share the
' fields AnsQC (success of the last CommQC call), HexIn and HexOut (request and reply hex),
' IntResponse and the polling flags. Reply fields are stored low byte first, so they are
' byte-swapped before display, mostly through StatusField. Each polling handler calls its
' single-read handler in a loop with Wait_Monitor(1) between reads, until its flag is cleared by
' the matching off handler or by a failed read.
Option Explicit On
Partial Friend Class FormCDMA1X_Diag1
    Inherits System.Windows.Forms.Form

#Region "Status Tab Commands"

    ''' <summary>
    ''' Blanks every box that cmdStatus_Click fills. cmdStatus_Click also calls this after a failed
    ''' read, so the boxes never keep values from an earlier reply. A box added to cmdStatus_Click
    ''' needs a matching line here.
    ''' </summary>
    Private Sub cmdClearStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearStatus.Click
        Try
            txtStatusData.Text = ""
            txtStatusReserved.Text = ""
            txtStatusESN.Text = ""
            txtStatusRFMode.Text = ""
            txtStatusMin1Anlg.Text = ""
            txtStatusMin1CDMA.Text = ""
            txtStatusMin2Anlg.Text = ""
            txtStatusMin2CDMA.Text = ""
            txtStatusReserved2.Text = ""
            txtStatusCDMARxState.Text = ""
            txtStatusCDMAGoodFrames.Text = ""
            txtStatusAnlgCorrFrames.Text = ""
            txtStatusAnlgBadFrames.Text = ""
            txtStatusAnlgWordSyncs.Text = ""
            txtStatusEntryReason.Text = ""
            txtStatusCurrentChan.Text = ""
            txtStatusCDMACodeChan.Text = ""
            txtStatusPilotBase.Text = ""
            txtStatusSid.Text = ""
            txtStatusNid.Text = ""
            txtStatusLOCAID.Text = ""
            txtStatusRSSI.Text = ""
            txtStatusPower.Text = ""
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Clear Tx Accumulators"

    Private Sub cmdClearTxAccum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearTxAccum.Click
        Dim ex As System.Exception
        Try
            ' The fixed payload has the layout cmdPoke_Click builds: four address bytes low first,
            ' one length byte, then four data bytes low first, all of them zero here.
            Call CommQC("Poke", AnsQC, "E40100030100000000", "", True)
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Set DIP Switch"

    Private Sub cmdGetDipSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetDipSwitch.Click
        Dim ex As System.Exception
        Try
            ' The request is "0000". The reply is byte-swapped for display, and
            ' cmdSetDipSwitch_Click swaps the box text back before sending, so a value read here
            ' can be edited and written back unchanged in byte order.
            Call CommQC("GetDipSwitch", AnsQC, "0000", HexOut, True)
            If AnsQC Then
                txtSetDipSwitchData.Text = Conversions.ByteSwap(HexOut)
            Else
                ' A failed read blanks the box, so an old value cannot be written back by mistake.
                txtSetDipSwitchData.Text = ""
            End If
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Data Service"

    Private Sub cmdDataServiceSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDataServiceSwitch.Click
        Dim ex As System.Exception
        Try
            ' Nothing is sent unless the user answers Yes. Answering No leaves the raw-data
            ' controls as they were.
            IntResponse = MsgBox("This will tell the radio to switch to Data Service mode.  If this command is successful then the radio will only accept modem commands.  You can send the desired commands using the entry box at the right to send raw data.  Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Warning")
            If IntResponse = MsgBoxResult.Yes Then
                Call CommQC("DataServiceSwitch", AnsQC, "", HexOut, True)
                ' The switch counts as successful only when CommQC succeeds and the reply is
                ' exactly "01". Any other reply takes the Else branch.
                If AnsQC And HexOut = "01" Then
                    txtDataServiceToRadio.Enabled = True
                    txtDataServiceToRadio.Text = ""
                    txtDataServiceFromRadio.Enabled = True
                    txtDataServiceFromRadio.Text = ""
                    lblDataServiceToRadio.Enabled = True
                    lblDataServiceFromRadio.Enabled = True
                    cmdDataServiceSendAT.Enabled = True
                    ' General.SetupCommPort is called with CommPort and BaudRateDefault only after
                    ' a successful switch, before any raw data is sent.
                    Call General.SetupCommPort(CommPort, BaudRateDefault)
                Else
                    ' On failure the raw-data boxes are disabled and blanked, and so is the send
                    ' button, so cmdDataServiceSendAT_Click cannot be used.
                    txtDataServiceToRadio.Enabled = False
                    txtDataServiceToRadio.Text = ""
                    txtDataServiceFromRadio.Enabled = False
                    txtDataServiceFromRadio.Text = ""
                    lblDataServiceToRadio.Enabled = False
                    lblDataServiceFromRadio.Enabled = False
                    cmdDataServiceSendAT.Enabled = False
                End If
            End If
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdDataServiceSendAT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDataServiceSendAT.Click
        Dim ex As System.Exception
        Try
            ' The typed text is sent as-is with the RawData command, with no padding or hex check.
            ' The reply is shown whether or not AnsQC was set.
            HexIn = txtDataServiceToRadio.Text
            Call CommQC("RawData", AnsQC, HexIn, HexOut, True)
            txtDataServiceFromRadio.Text = HexOut
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Call Origination Tab"

    ''' <summary>
    ''' Builds the CallOrig payload as a digit count (2 hex chars), the digits as ASCII hex padded
    ''' to 64 chars, and the service option plus "00". For example, "911" with option "03" gives
    ''' "03" &amp; "393131" followed by 58 zeros, then "0300". An empty entry sends count "00" and
    ''' 64 zeros. More than 32 digits makes a padding count negative, so New String throws, the
    ''' Catch reports the error and nothing is sent.
    ''' </summary>
    Private Sub cmdDialCall_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDialCall.Click
        Dim TempNumDigits, TempDigits, TempServiceOption As String
        Dim i As Short
        Dim ex As System.Exception
        Try
            If comboCallOrigServiceOption.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Service Option", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Get number of digits
            TempNumDigits = Hex(Len(txtCallOrigDigits.Text))
            TempNumDigits = New String("0", 2 - Len(TempNumDigits)) & TempNumDigits
            ' Get digits to be dialed
            TempDigits = ""
            For i = 1 To Len(txtCallOrigDigits.Text)
                ' Compares one character at a time as text, so only "0" through "9" pass. Spaces,
                ' "*", "#" and letters stop the dial.
                If (Mid(txtCallOrigDigits.Text, i, 1) > "9") Or (Mid(txtCallOrigDigits.Text, i, 1) < "0") Then
                    IntResponse = MsgBox("Invalid number in the Digits field.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' Prefixing "3" gives the ASCII hex code of each digit, for example "7" becomes
                ' "37".
                TempDigits = TempDigits & "3" & Mid(txtCallOrigDigits.Text, i, 1)
            Next i
            TempDigits = TempDigits & New String("0", 64 - Len(TempDigits))
            ' Get chosen service option
            TempServiceOption = Mid(comboCallOrigServiceOption.Text, 1, 2)
            TempServiceOption = New String("0", 2 - Len(TempServiceOption)) & TempServiceOption
            TempServiceOption = TempServiceOption & "00"
            ' Buid Hex input
            HexIn = TempNumDigits & TempDigits & TempServiceOption
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
            ' Leaving here keeps a half-built HexIn from being sent. The send after End Try runs
            ' only when the whole payload was built.
            Exit Sub
        End Try
        ' An empty output argument is passed, so no reply is read back for a call origination.
        Call CommQC("CallOrig", AnsQC, HexIn, "", True)
    End Sub

    Private Sub cmdEndCall_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEndCall.Click
        Dim ex As System.Exception
        Try
            Call CommQC("CallEnd", AnsQC, "", "", True)
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Directed Test"

    ''' <summary>
    ''' The DirectedTest payload is the test code (2 chars) plus "00", followed by exactly 12 hex
    ''' chars (6 bytes) of parameter. How many of those bytes carry data comes from
    ''' NumberOfParameterBytesNeeded, which comboDirectedTestCode_SelectedIndexChanged sets.
    ''' </summary>
    Private Sub cmdDirectedTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDirectedTest.Click
        Dim TempTestCode, TempParameter As String
        Dim ex As System.Exception
        Try
            If comboDirectedTestCode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Test Code.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Get and prepare Test Code Data
            TempTestCode = Mid(comboDirectedTestCode.Text, 1, 2)
            TempTestCode = New String("0", 2 - Len(TempTestCode)) & TempTestCode
            TempTestCode = TempTestCode & "00"
            ' Get and prepare Parameter Data
            Select Case NumberOfParameterBytesNeeded
                Case 0
                    TempParameter = "000000000000"
                Case 6
                    ' The CDATA text is sent as typed. Only its length is checked (12 chars), not
                    ' whether it is valid hex.
                    TempParameter = txtDirectedTestParameters.Text
                    If Len(txtDirectedTestParameters.Text) <> 12 Then
                        IntResponse = MsgBox("Not enough data for CDATA test.  Must enter 6 bytes hex data for this test.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                Case Else
                    ' Val reads the text as decimal, and Hex converts it. For 2 bytes, "1000"
                    ' becomes "3E8", then "03E8", is swapped to "E803" and padded to
                    ' "E80300000000". For 1 byte, "5" gives "050000000000". A value too wide for
                    ' its byte count makes the padding count negative, so New String throws into
                    ' the Catch.
                    TempParameter = Hex(Val(txtDirectedTestParameters.Text))
                    TempParameter = New String("0", NumberOfParameterBytesNeeded * 2 - Len(TempParameter)) & TempParameter
                    If NumberOfParameterBytesNeeded = 2 Then
                        TempParameter = Mid(TempParameter, 3, 2) & Mid(TempParameter, 1, 2)
                    End If
                    TempParameter = TempParameter & New String("0", 12 - Len(TempParameter))
            End Select
            ' Compile Hex input
            HexIn = TempTestCode & TempParameter
            ' Send Command
            Call CommQC("DirectedTest", AnsQC, HexIn, HexOut, True)
            If AnsQC Then
                ' Skips the first two reply bytes and keeps the next two (hex chars 5 to 8) as the
                ' result.
                HexOut = Mid(HexOut, 5, 4)
                ' Display Result
                Select Case Mid(comboDirectedTestCode.Text, 1, 2)
                    ' The result depends on the selected code: "0F" shows the two bytes as raw
                    ' hex, while "10" and "19" swap them and convert to decimal, so a slice "E803"
                    ' is converted as "03E8".
                    Case "0F"
                        txtDirectedTestResults.Text = Mid(HexOut, 1, 4)
                    Case "10", "19"
                        txtDirectedTestResults.Text = CType(Conversions.Hex2Dec(Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2), False), String)
                    Case Else
                        txtDirectedTestResults.Text = "N/A"
                End Select
            Else
                txtDirectedTestResults.Text = ""
            End If
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Poke Tab"

    Private Sub cmdAbort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAbort.Click
        Try
            ' Only sets GPSSensAbort, shows the wait cursor and disables the button so it cannot
            ' be pressed twice.
            GPSSensAbort = True
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            cmdAbort.Enabled = False
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region


#Region "Status, State, Temporal Analyzer, Trak Lo Adj, Poke, DIP Switch"

    ''' <summary>
    ''' Fills the Status boxes from the status reply, field by field in the order of the boxes
    ''' (multi-byte values low byte first).
    ''' </summary>
    Private Sub cmdStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStatus.Click
        ' Start offsets are 1-based character positions with two hex chars per byte. For example,
        ' Start 15 with 2 bytes covers chars 15 to 18. The fields are contiguous through char 96.
        ' Reserved, ESN and the MIN fields are shown as hex, byte-swapped but not converted, while
        ' the others go through StatusField as decimal.
        Try
            Call CommQC("Status", AnsQC, "", HexOut, True)
            If AnsQC Then
                txtStatusData.Text = HexOut
                txtStatusReserved.Text = Mid(HexOut, 1, 6)
                txtStatusESN.Text = Conversions.ByteSwap(Mid(HexOut, 7, 8))
                txtStatusRFMode.Text = StatusField(HexOut, 15, 2)
                txtStatusMin1Anlg.Text = Conversions.ByteSwap(Mid(HexOut, 19, 8))
                txtStatusMin1CDMA.Text = Conversions.ByteSwap(Mid(HexOut, 27, 8))
                txtStatusMin2Anlg.Text = Conversions.ByteSwap(Mid(HexOut, 35, 4))
                txtStatusMin2CDMA.Text = Conversions.ByteSwap(Mid(HexOut, 39, 4))
                txtStatusReserved2.Text = Mid(HexOut, 43, 4)
                txtStatusCDMARxState.Text = StatusField(HexOut, 47, 2)
                txtStatusCDMAGoodFrames.Text = StatusField(HexOut, 51, 1)
                txtStatusAnlgCorrFrames.Text = StatusField(HexOut, 53, 2)
                txtStatusAnlgBadFrames.Text = StatusField(HexOut, 57, 2)
                txtStatusAnlgWordSyncs.Text = StatusField(HexOut, 61, 2)
                txtStatusEntryReason.Text = StatusField(HexOut, 65, 2)
                txtStatusCurrentChan.Text = StatusField(HexOut, 69, 2)
                txtStatusCDMACodeChan.Text = StatusField(HexOut, 73, 1)
                txtStatusPilotBase.Text = StatusField(HexOut, 75, 2)
                txtStatusSid.Text = StatusField(HexOut, 79, 2)
                txtStatusNid.Text = StatusField(HexOut, 83, 2)
                txtStatusLOCAID.Text = StatusField(HexOut, 87, 2)
                txtStatusRSSI.Text = StatusField(HexOut, 91, 2)
                txtStatusPower.Text = StatusField(HexOut, 95, 1)
            Else
                ' A failed read clears every Status box by reusing the clear handler.
                cmdClearStatus_Click(cmdClearStatus, New System.EventArgs())
            End If
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Takes Bytes*2 hex characters from Start, reverses their byte order and returns the decimal
    ''' value as text. For example, "3412" at Start 79 with 2 bytes becomes "1234", which converts
    ''' to 4660. If the reply ends before the last character of the field (Start + Bytes*2 - 1, so
    ''' 96 for Start 95 and 1 byte), it returns "" instead of reading a partial field.
    ''' </summary>
    Private Function StatusField(ByVal Data As String, ByVal Start As Integer, ByVal Bytes As Integer) As String
        If Len(Data) < Start + Bytes * 2 - 1 Then Return ""
        Return CStr(Conversions.Hex2Dec(Conversions.ByteSwap(Mid(Data, Start, Bytes * 2)), False))
    End Function

    Private Sub cmdPollStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollStatus.Click
        Try
            ' The green back color marks polling as active. It is set back to ButtonColorOrig when
            ' the loop ends.
            PollingStatus = True
            txtStatusPolling.BackColor = ButtonColorGreen
            Do While PollingStatus
                cmdStatus_Click(cmdStatus, New System.EventArgs())
                ' cmdStatus_Click leaves AnsQC set from its CommQC call, so the first failed read
                ' also stops the polling.
                If AnsQC = False Then PollingStatus = False
                Wait_Monitor(1)
            Loop
            txtStatusPolling.BackColor = ButtonColorOrig
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollOff.Click
        ' Only clears the flag. A read already in progress finishes, and the loop in
        ' cmdPollStatus_Click exits at its next check.
        PollingStatus = False
    End Sub

    Private Sub cmdPhoneState_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPhoneState.Click
        Try
            Call CommQC("PhoneState", AnsQC, "", HexOut, True)
            If AnsQC Then
                ' The phone state is one byte at chars 1 to 2. The event count is two bytes, low
                ' first, at chars 3 to 6.
                txtPhoneState.Text = StatusField(HexOut, 1, 1)
                txtPhoneStateEventCount.Text = StatusField(HexOut, 3, 2)
            Else
                txtPhoneState.Text = ""
                txtPhoneStateEventCount.Text = ""
            End If
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same loop as cmdPollStatus_Click, driven by PollingState and cmdPhoneState_Click.
    ''' </summary>
    Private Sub cmdPhoneStatePollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPhoneStatePollOn.Click
        Try
            PollingState = True
            txtPhoneStatePolling.BackColor = ButtonColorGreen
            Do While PollingState
                cmdPhoneState_Click(cmdPhoneState, New System.EventArgs())
                If AnsQC = False Then PollingState = False
                Wait_Monitor(1)
            Loop
            txtPhoneStatePolling.BackColor = ButtonColorOrig
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPhoneStatePollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPhoneStatePollOff.Click
        ' Ends the phone-state polling loop at its next check.
        PollingState = False
    End Sub

    Private Sub cmdTemporalAnalyzer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTemporalAnalyzer.Click
        Try
            Call CommQC("TemporalAnalyzer", AnsQC, "", HexOut, True)
            If AnsQC Then
                ' RXAGC and TXADJ are one byte each. The TX and RX vocoder fields are 4 bytes
                ' each, shown as swapped hex. The FER bad and total frame counts are 4 bytes each,
                ' at chars 21 and 29, shown in decimal.
                txtTemporalAnalyzerRXAGC.Text = StatusField(HexOut, 1, 1)
                txtTemporalAnalyzerTXADJ.Text = StatusField(HexOut, 3, 1)
                txtTemporalAnalyzerTXVoc.Text = Conversions.ByteSwap(Mid(HexOut, 5, 8))
                txtTemporalAnalyzerRXVoc.Text = Conversions.ByteSwap(Mid(HexOut, 13, 8))
                txtTemporalAnalyzerFERBadFrames.Text = StatusField(HexOut, 21, 4)
                txtTemporalAnalyzerFERTotalFrames.Text = StatusField(HexOut, 29, 4)
            Else
                txtTemporalAnalyzerRXAGC.Text = ""
                txtTemporalAnalyzerTXADJ.Text = ""
                txtTemporalAnalyzerTXVoc.Text = ""
                txtTemporalAnalyzerRXVoc.Text = ""
                txtTemporalAnalyzerFERBadFrames.Text = ""
                txtTemporalAnalyzerFERTotalFrames.Text = ""
            End If
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same loop as cmdPollStatus_Click, driven by PollingTemporalAnalyzer and
    ''' cmdTemporalAnalyzer_Click.
    ''' </summary>
    Private Sub cmdTemporalAnalyzerPollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTemporalAnalyzerPollOn.Click
        Try
            PollingTemporalAnalyzer = True
            txtTemporalAnalyzerPolling.BackColor = ButtonColorGreen
            Do While PollingTemporalAnalyzer
                cmdTemporalAnalyzer_Click(cmdTemporalAnalyzer, New System.EventArgs())
                If AnsQC = False Then PollingTemporalAnalyzer = False
                Wait_Monitor(1)
            Loop
            txtTemporalAnalyzerPolling.BackColor = ButtonColorOrig
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTemporalAnalyzerPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTemporalAnalyzerPollOff.Click
        ' Ends the temporal-analyzer polling loop at its next check.
        PollingTemporalAnalyzer = False
    End Sub

    Private Sub cmdGetTrakLoAdj_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetTrakLoAdj.Click
        Try
            ' Sends "0000" as the request and reads back one 2-byte value, low byte first, shown
            ' in decimal.
            Call CommQC("GetTrakLoAdj", AnsQC, "0000", HexOut, True)
            If AnsQC Then
                txtTrakLoAdjValue.Text = StatusField(HexOut, 1, 2)
            Else
                txtTrakLoAdjValue.Text = ""
            End If
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetDipSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDipSwitch.Click
        Try
            ' The box text is swapped back to low-byte-first order before sending, the reverse of
            ' cmdGetDipSwitch_Click. The text is not checked for length or hex, and the reply is
            ' not shown.
            Call CommQC("SetDipSwitch", AnsQC, Conversions.ByteSwap(txtSetDipSwitchData.Text), HexOut, True)
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Address and data are each left-padded to 8 hex chars and sent low byte first, with a length
    ''' byte between them. For example, address "1A2B", length "4" and data "FF" give "2B1A0000"
    ''' &amp; "04" &amp; "FF000000". Entries longer than 8 chars, or a length above 255, make a
    ''' padding count negative, so the Catch reports the error and nothing is sent.
    ''' </summary>
    Private Sub cmdPoke_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPoke.Click
        Dim PeekAddress, PeekLen, PeekData As String
        Try
            PeekAddress = Trim(UCase(txtPeekAddress.Text))
            PeekAddress = New String("0"c, 8 - Len(PeekAddress)) & PeekAddress

            ' The length box is read as a decimal number through CInt. Text that is not numeric
            ' throws into the Catch.
            PeekLen = Hex(CInt(txtPeekLen.Text))
            PeekLen = New String("0"c, 2 - Len(PeekLen)) & PeekLen

            PeekData = Trim(UCase(txtPeekData.Text))
            PeekData = New String("0"c, 8 - Len(PeekData)) & PeekData

            HexIn = Mid(PeekAddress, 7, 2) & Mid(PeekAddress, 5, 2) & Mid(PeekAddress, 3, 2) & Mid(PeekAddress, 1, 2) & PeekLen & Mid(PeekData, 7, 2) & Mid(PeekData, 5, 2) & Mid(PeekData, 3, 2) & Mid(PeekData, 1, 2)
            Call CommQC("Poke", AnsQC, HexIn, "", True)
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets how many parameter bytes the chosen directed test takes (read by Test): Load Synth
    ''' a channel (2), Set ATTN a level (1), DTMF On a digit (1), CDATA 6 bytes of hex; the
    ''' others none.
    ''' </summary>
    Private Sub comboDirectedTestCode_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles comboDirectedTestCode.SelectedIndexChanged
        Try
            ' Matches the first two characters of the combo text as a string, so each list item
            ' must begin with its two-character code.
            Select Case Mid(comboDirectedTestCode.Text, 1, 2)
                Case "02" : NumberOfParameterBytesNeeded = 2
                Case "03", "15" : NumberOfParameterBytesNeeded = 1
                Case "14" : NumberOfParameterBytesNeeded = 6
                Case Else : NumberOfParameterBytesNeeded = 0
            End Select
            ' The parameter box is enabled only for tests that take parameters. The earlier result
            ' is cleared so it is not shown against a different test.
            txtDirectedTestParameters.Enabled = (NumberOfParameterBytesNeeded <> 0)
            lblDirectedTestParameters.Enabled = (NumberOfParameterBytesNeeded <> 0)
            txtDirectedTestResults.Text = ""
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
