Option Explicit On
Partial Friend Class FormCDMA1X_Diag1
    Inherits System.Windows.Forms.Form

#Region "Status Tab Commands"

    Private Sub cmdClearStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearStatus.Click
        Try
            ' Only the displayed fields are cleared; nothing is sent to the radio.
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
            ' The poke payload is a fixed string; AnsQC is not checked, so a failed poke shows
            ' nothing here.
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
            Call CommQC("GetDipSwitch", AnsQC, "0000", HexOut, True)
            If AnsQC Then
                ' The reply bytes are swapped before display.
                txtSetDipSwitchData.Text = Conversions.ByteSwap(HexOut)
            Else
                ' On failure the box is cleared so an earlier reading is not left showing.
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
            IntResponse = MsgBox("This will tell the radio to switch to Data Service mode.  If this command is successful then the radio will only accept modem commands.  You can send the desired commands using the entry box at the right to send raw data.  Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Warning")
            If IntResponse = MsgBoxResult.Yes Then
                Call CommQC("DataServiceSwitch", AnsQC, "", HexOut, True)
                ' Success needs both the CommQC result and a reply of exactly "01"; any other
                ' reply disables the modem controls.
                If AnsQC And HexOut = "01" Then
                    txtDataServiceToRadio.Enabled = True
                    txtDataServiceToRadio.Text = ""
                    txtDataServiceFromRadio.Enabled = True
                    txtDataServiceFromRadio.Text = ""
                    lblDataServiceToRadio.Enabled = True
                    lblDataServiceFromRadio.Enabled = True
                    cmdDataServiceSendAT.Enabled = True
                    ' The port is set back to the default baud rate once the radio is in Data
                    ' Service mode.
                    Call General.SetupCommPort(CommPort, BaudRateDefault)
                Else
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
            ' The typed text is sent unchanged as raw data, with no hex conversion in this form.
            HexIn = txtDataServiceToRadio.Text
            Call CommQC("RawData", AnsQC, HexIn, HexOut, True)
            txtDataServiceFromRadio.Text = HexOut
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Call Origination Tab"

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
            ' Hex of the digit count is left-padded to two characters, e.g. 11 digits gives "0B";
            ' a count above 255 yields three characters and the negative pad length throws.
            TempNumDigits = New String("0", 2 - Len(TempNumDigits)) & TempNumDigits
            ' Get digits to be dialed
            TempDigits = ""
            For i = 1 To Len(txtCallOrigDigits.Text)
                ' Digits are checked one character at a time by string comparison, so only 0 to 9
                ' pass.
                If (Mid(txtCallOrigDigits.Text, i, 1) > "9") Or (Mid(txtCallOrigDigits.Text, i, 1) < "0") Then
                    IntResponse = MsgBox("Invalid number in the Digits field.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' Each digit is sent as its ASCII code, e.g. "7" becomes "37", so "555" builds
                ' "353535".
                TempDigits = TempDigits & "3" & Mid(txtCallOrigDigits.Text, i, 1)
            Next i
            ' The digit field is fixed at 64 hex characters (32 bytes); more than 32 digits makes
            ' the pad length negative and throws.
            TempDigits = TempDigits & New String("0", 64 - Len(TempDigits))
            ' Get chosen service option
            TempServiceOption = Mid(comboCallOrigServiceOption.Text, 1, 2)
            ' Only the first two characters of the selected item are used as the service option,
            ' followed by a 00 byte.
            TempServiceOption = New String("0", 2 - Len(TempServiceOption)) & TempServiceOption
            TempServiceOption = TempServiceOption & "00"
            ' Buid Hex input
            HexIn = TempNumDigits & TempDigits & TempServiceOption
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
        ' This call sits outside the Try, so an exception from CommQC is not passed to
        ' ErrorHandler here.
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
                    TempParameter = txtDirectedTestParameters.Text
                    ' The six-byte case takes the text as is; only its length is checked, not
                    ' whether it is hex.
                    If Len(txtDirectedTestParameters.Text) <> 12 Then
                        IntResponse = MsgBox("Not enough data for CDATA test.  Must enter 6 bytes hex data for this test.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                Case Else
                    TempParameter = Hex(Val(txtDirectedTestParameters.Text))
                    ' Val reads the text as decimal and Hex converts it, then it is left-padded to
                    ' the byte count, e.g. 300 with two bytes gives "012C"; a value too large for
                    ' the byte count throws.
                    TempParameter = New String("0", NumberOfParameterBytesNeeded * 2 - Len(TempParameter)) & TempParameter
                    If NumberOfParameterBytesNeeded = 2 Then
                        ' Two-byte values are sent low byte first, so "012C" becomes "2C01".
                        TempParameter = Mid(TempParameter, 3, 2) & Mid(TempParameter, 1, 2)
                    End If
                    ' Every parameter layout ends up as 12 hex characters (6 bytes).
                    TempParameter = TempParameter & New String("0", 12 - Len(TempParameter))
            End Select
            ' Compile Hex input
            HexIn = TempTestCode & TempParameter
            ' Send Command
            Call CommQC("DirectedTest", AnsQC, HexIn, HexOut, True)
            If AnsQC Then
                ' Only reply characters 5 to 8 (the third and fourth bytes) carry the result.
                HexOut = Mid(HexOut, 5, 4)
                ' Display Result
                Select Case Mid(comboDirectedTestCode.Text, 1, 2)
                    Case "0F"
                        txtDirectedTestResults.Text = Mid(HexOut, 1, 4)
                    Case "10", "19"
                        ' The two result bytes arrive low byte first and are swapped before
                        ' conversion, e.g. "2C01" shows 300.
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
            ' This handler only sets the flag; it does not stop the test itself.
            GPSSensAbort = True
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' The button stays disabled after one press, so repeated aborts cannot be queued.
            cmdAbort.Enabled = False
        Catch ex As System.Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
