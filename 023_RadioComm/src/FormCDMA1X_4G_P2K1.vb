Partial Class FormCDMA1X_4G_P2K1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Element ID, record number, offset and length, each 2 bytes hex: hex entries are padded to
    ''' four digits, decimal entries converted.
    ''' </summary>
    Private Function ElemHeader() As String
        Dim Result As String = ""
        Dim Box As System.Windows.Forms.TextBox
        For Each Box In New System.Windows.Forms.TextBox() {txtElemElementID, txtElemRecordNumber, txtElemRecordOffset, txtElemLength}
            If optELEMDec.Checked Then
                Result &= Dec2Hex(Val(Box.Text), 2)
            Else
                ' More than four characters makes the pad count negative, which ErrorHandler reports.
                Result &= New String("0", 4 - Len(Box.Text)) & Box.Text
            End If
        Next
        Return Result
    End Function

    Private Sub cmdRdelemExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRdelemExecute.Click
        Try
            txtELEMStatus.Text = ""
            txtElemData.Text = ""
            txtDataLength.Text = ""
            Call CommP2K("RDELEM", AnsP2K, ElemHeader(), HexOut, True)
            ' The first reply byte is the status, "00" the only success; the data follows it.
            txtELEMStatus.Text = Mid(HexOut, 1, 2)
            cmdRdelemExecute.BackColor = IIf(txtELEMStatus.Text = "00", ButtonColorGreen, ButtonColorRed)
            txtElemData.Text = Mid(HexOut, 3)
            If optELEMDec.Checked Then
                txtDataLength.Text = CStr(Len(txtElemData.Text) / 2)
            Else
                txtDataLength.Text = Dec2Hex(Len(txtElemData.Text) / 2, 2)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdStelemExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStelemExecute.Click
        Try
            txtELEMStatus.Text = ""
            txtDataLength.Text = ""
            HexIn = ElemHeader()
            ' The Length field must equal the data's byte count.
            If Hex2Dec(Mid(HexIn, 13, 4), False) <> Len(txtElemData.Text) / 2 Then
                IntResponse = MsgBox("Length of data provided does not match the Length field, cannot continue.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Call CommP2K("STELEM", AnsP2K, HexIn & txtElemData.Text, HexOut, True)
            txtELEMStatus.Text = HexOut
            cmdStelemExecute.BackColor = IIf(HexOut = "00", ButtonColorGreen, ButtonColorRed)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optELEMHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optELEMHex.CheckedChanged, optELEMDec.CheckedChanged
        'Converts the entries between decimal and hex when the format changes
        Dim Box As System.Windows.Forms.TextBox
        Try
            If FormCDMA1X_4G_P2K1Ptr Is Nothing Then Exit Sub
            If Not eventSender.Checked Then Exit Sub
            For Each Box In New System.Windows.Forms.TextBox() {txtElemElementID, txtElemRecordNumber, txtElemRecordOffset, txtElemLength}
                ' Four hex digits reach FFFF = 65535, which needs five decimal digits.
                Box.MaxLength = IIf(optELEMDec.Checked, 5, 4)
                If optELEMHex.Checked Then
                    Box.Text = Dec2Hex(Val(Box.Text), 2)
                Else
                    Box.Text = CStr(Hex2Dec(Box.Text, False))
                End If
            Next
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRESTART_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestart.Click
        CommP2K("RESTART", AnsP2K, "", "", True)
        'wait for the phone to restart
        Wait_Monitor(6)
    End Sub

    Private Sub cmdPWROFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPWROFF.Click
        Try
            CommP2K("PWR_OFF", AnsP2K, "", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Factory Byte, and Flex Switch laid out as it: 00 reads; 01 then 01 (In, Factory) or 00
    ''' (Out, Customer) sets. No page gives the Flex Switch command, so the group's caption names
    ''' it (FLEX_SWITCH). The button of the state read or set turns green.
    ''' </summary>
    Private Sub cmdFactoryByteGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteGet.Click, cmdFlexSwitchGet.Click
        Dim Flex As Boolean = eventSender Is cmdFlexSwitchGet
        Dim SetIn As System.Windows.Forms.Button = IIf(Flex, cmdFlexSwitchFactory, cmdFactoryByteSetIn)
        Dim SetOut As System.Windows.Forms.Button = IIf(Flex, cmdFlexSwitchCustomer, cmdFactoryByteSetOut)
        Try
            CommP2K(IIf(Flex, "FLEX_SWITCH", "FACTORY_BYTE"), AnsP2K, "00", HexOut, True)
            SetIn.BackColor = IIf(HexOut = "01", ButtonColorGreen, ButtonColorOrig)
            SetOut.BackColor = IIf(HexOut = "00", ButtonColorGreen, ButtonColorOrig)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFactoryByteSetIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteSetIn.Click, cmdFactoryByteSetOut.Click, cmdFlexSwitchFactory.Click, cmdFlexSwitchCustomer.Click
        Dim Flex As Boolean = eventSender Is cmdFlexSwitchFactory Or eventSender Is cmdFlexSwitchCustomer
        Dim SetIn As System.Windows.Forms.Button = IIf(Flex, cmdFlexSwitchFactory, cmdFactoryByteSetIn)
        Dim SetOut As System.Windows.Forms.Button = IIf(Flex, cmdFlexSwitchCustomer, cmdFactoryByteSetOut)
        Try
            CommP2K(IIf(Flex, "FLEX_SWITCH", "FACTORY_BYTE"), AnsP2K, IIf(eventSender Is SetIn, "0101", "0100"), HexOut, True)
            SetIn.BackColor = IIf(eventSender Is SetIn, ButtonColorGreen, ButtonColorOrig)
            SetOut.BackColor = IIf(eventSender Is SetOut, ButtonColorGreen, ButtonColorOrig)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxBatchAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBatchAction.SelectedIndexChanged
        Try
            If ComboBoxBatchAction.SelectedIndex = -1 Then Exit Sub
            ' Logging and repeat count go with Start Batch File only; the path also with the auto
            ' run actions.
            Select Case Mid(ComboBoxBatchAction.Text, 1, 4)
                Case "0000"
                    ComboBoxBatchLogging.Enabled = True
                    LabelBatchData.Enabled = True
                Case "0003", "0005"
                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchData.Enabled = True
                Case Else
                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchData.Enabled = False
            End Select
            LabelBatchRepeatCount.Enabled = ComboBoxBatchLogging.Enabled
            TextBoxBatchRepeatCount.Enabled = ComboBoxBatchLogging.Enabled
            TextBoxBatchData.Enabled = LabelBatchData.Enabled
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBatch.Click
        Try
            Dim strBatchActionParameter As String = ""
            Dim strBatchLoggingParameter As String = ""
            Dim strBatchRepeatCountParameter As String = ""
            Dim strPLGParameter As String = ""
            Dim strInputDataParameter As String = ""

            TextBoxBatchReturnData.Text = ""
            If ComboBoxBatchAction.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Batch Action Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxBatchLogging.Enabled = True And ComboBoxBatchLogging.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Batch Logging Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            strBatchActionParameter = Mid(ComboBoxBatchAction.Text, 1, 4)
            Select Case strBatchActionParameter
                Case "0000" ' Start Batch File
                    strBatchLoggingParameter = Mid(ComboBoxBatchLogging.Text, 1, 4)
                    strBatchRepeatCountParameter = Dec2Hex(Val(TextBoxBatchRepeatCount.Text), 2)
                    strPLGParameter = Ascii2UnicodeHex(TextBoxBatchData.Text) & "0000"
                    strInputDataParameter = TextBoxBatchInputData.Text
                Case "0003", "0005" '  Set for Auto Run, Execute Auto Run
                    strBatchLoggingParameter = Ascii2UnicodeHex(TextBoxBatchData.Text) & "0000"
            End Select

            Poll_After_Command = True
            Call CommP2K("BATCH", AnsP2K, strBatchActionParameter & strBatchLoggingParameter & strBatchRepeatCountParameter & strPLGParameter & strInputDataParameter, HexOut, True)
            TextBoxBatchReturnData.Text = HexOut
            Poll_After_Command = False
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' AUD_CTRL switches, each pair differing in the low bit: vibrator 01/00, echo cancel 09/08,
    ''' noise suppression 0B/0A, BP control of audio 11/10 and of the PCAP 13/12. The button of
    ''' the state last asked for turns green.
    ''' </summary>
    Private Sub cmdVibOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOn.Click, cmdVibOff.Click, cmdEchoCancelOn.Click, cmdEchoCancelOff.Click, cmdNoiseSupOn.Click, cmdNoiseSupOff.Click, cmdBPControlsAudioOn.Click, cmdBPControlsAudioOff.Click, cmdBPControlsPCAPOn.Click, cmdBPControlsPCAPOff.Click
        Dim Pairs()() As Object = {New Object() {cmdVibOn, cmdVibOff, "01", "00"}, New Object() {cmdEchoCancelOn, cmdEchoCancelOff, "09", "08"}, New Object() {cmdNoiseSupOn, cmdNoiseSupOff, "0B", "0A"}, New Object() {cmdBPControlsAudioOn, cmdBPControlsAudioOff, "11", "10"}, New Object() {cmdBPControlsPCAPOn, cmdBPControlsPCAPOff, "13", "12"}}
        Dim Pair() As Object
        Try
            For Each Pair In Pairs
                If eventSender Is Pair(0) Or eventSender Is Pair(1) Then
                    Call CommP2K("AUD_CTRL", AnsP2K, IIf(eventSender Is Pair(0), Pair(2), Pair(3)), "", True)
                    Pair(0).BackColor = IIf(eventSender Is Pair(0), ButtonColorGreen, ButtonColorOrig)
                    Pair(1).BackColor = IIf(eventSender Is Pair(1), ButtonColorGreen, ButtonColorOrig)
                End If
            Next
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetAudLvl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetAudLvl.Click
        'This procedure sends the A/D message to the radio to get the current Audio Level
        Try
            CommP2K("AUD_LVL", AnsP2K, "80", HexOut, True)
            UpDownAudLvl.Value = CDec(Hex2Dec(HexOut, False))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetAudLvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetAudLvl.Click
        Try
            HexIn = Hex(UpDownAudLvl.Value)
            HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            ' The same AUD_LVL test command that Get reads with 80, with the chosen level.
            CommP2K("AUD_LVL", AnsP2K, HexIn, "", True)
        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' AUD_LPB pairs, enable and disable differing in the low bit: 0D/0C codec, 01/00 PCAP, 0F/0E
    ''' vocoder (followed by the vocoder number).
    ''' </summary>
    Private Sub cmdAudLpbkCodec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkCodec.Click, cmdAudLpbkCodecDisable.Click, cmdAudLpbkPCAP.Click, cmdAudLpbkPCAPDisable.Click, cmdAudLpbkVocoder.Click, cmdAudLpbkVocoderDisable.Click
        Dim Pairs()() As Object = {New Object() {cmdAudLpbkCodec, cmdAudLpbkCodecDisable, "0D", "0C"}, New Object() {cmdAudLpbkPCAP, cmdAudLpbkPCAPDisable, "01", "00"}, New Object() {cmdAudLpbkVocoder, cmdAudLpbkVocoderDisable, "0F", "0E"}}
        Dim Pair() As Object
        Try
            For Each Pair In Pairs
                If eventSender Is Pair(0) Or eventSender Is Pair(1) Then
                    HexIn = IIf(eventSender Is Pair(0), Pair(2), Pair(3))
                    If Pair(0) Is cmdAudLpbkVocoder Then
                        If ComboVocoder.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Not a Valid Selection for Vocoder Parameter", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
                            Exit Sub
                        End If
                        HexIn = HexIn & Dec2Hex(Val(Mid(ComboVocoder.Text, 1, 2)), 1)
                    End If
                    Call CommP2K("AUD_LPB", AnsP2K, HexIn, "", True)
                    Pair(0).BackColor = IIf(eventSender Is Pair(0), ButtonColorGreen, ButtonColorOrig)
                    Pair(1).BackColor = IIf(eventSender Is Pair(1), ButtonColorGreen, ButtonColorOrig)
                End If
            Next
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdINVM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdINVM.Click
        Try
            If ComboINVM.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for INVM", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Call CommP2K("INVM", AnsP2K, Mid(ComboINVM.Text, 1, 2), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub opt1Freq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt1Freq.CheckedChanged, opt2Freqs.CheckedChanged, opt3Freqs.CheckedChanged
        Dim Tones As Integer
        If FormCDMA1X_4G_P2K1Ptr Is Nothing Then Exit Sub
        If Not CBool(eventSender.Checked) Then Exit Sub
        ' Only the tones to be generated are shown, and their levels go back to 7FFF.
        Tones = IIf(opt3Freqs.Checked, 3, IIf(opt2Freqs.Checked, 2, 1))
        txtFirstLevel.Text = "7FFF"
        txtSecondFreq.Visible = Tones >= 2
        txtSecondLevel.Visible = Tones >= 2
        Line2.Visible = Tones >= 2
        lblFrequency2.Visible = Tones >= 2
        lblLevel2.Visible = Tones >= 2
        If Tones >= 2 Then txtSecondLevel.Text = "7FFF"
        txtThirdFreq.Visible = Tones = 3
        txtThirdLevel.Visible = Tones = 3
        Line3.Visible = Tones = 3
        lblFrequency3.Visible = Tones = 3
        lblLevel3.Visible = Tones = 3
        If Tones = 3 Then txtThirdLevel.Text = "7FFF"
    End Sub

    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
        txtFirstFreq.Text = ""
        txtFirstLevel.Text = ""
        txtSecondFreq.Text = ""
        txtSecondLevel.Text = ""
        txtThirdFreq.Text = ""
        txtThirdLevel.Text = ""
    End Sub

    ''' <summary>
    ''' Same message as the sibling pages: the command byte (Mod4 bit and the tone count), a 00
    ''' byte, then a frequency word and a level for each of three tones; tones not chosen are zero.
    ''' </summary>
    Private Sub cmdGenerateTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGenerateTone.Click
        Dim Freqs() As System.Windows.Forms.TextBox = {txtFirstFreq, txtSecondFreq, txtThirdFreq}
        Dim Levels() As System.Windows.Forms.TextBox = {txtFirstLevel, txtSecondLevel, txtThirdLevel}
        Dim Tones As Integer
        Dim i As Integer
        Try
            Tones = IIf(opt3Freqs.Checked, 3, IIf(opt2Freqs.Checked, 2, 1))
            HexIn = Dec2Hex(128 + Tones, 1) & "00"
            For i = 0 To 2
                If i >= Tones Then
                    HexIn &= "00000000"
                ElseIf Len(Freqs(i).Text) > 4 Or Len(Freqs(i).Text) < 1 Then
                    IntResponse = MsgBox("Not a valid Frequency for Freq. " & (i + 1), MsgBoxStyle.Critical, "Error")
                    Exit Sub
                ElseIf Len(Levels(i).Text) > 4 Or Len(Levels(i).Text) < 1 Then
                    IntResponse = MsgBox("Not a valid Level for Freq. " & (i + 1), MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    ' 32768 times the cosine of 2 pi f / 8000, then the level as typed, padded.
                    HexIn &= Dec2Hex(CSng(32768 * System.Math.Cos(6.283 * (CShort(Val(Freqs(i).Text)) / 8000))), 2) & New String("0", 4 - Len(Levels(i).Text)) & Levels(i).Text
                End If
            Next
            Call CommP2K("AUD_TN_GEN", AnsP2K, HexIn, "", True)
            cmdGenerateTone.BackColor = ButtonColorGreen
            cmdStopGeneratingTone.BackColor = ButtonColorOrig
            cmdClear.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdStopGeneratingTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStopGeneratingTone.Click
        Try
            CommP2K("AUD_TN_GEN", AnsP2K, "0000000000000000000000000000", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' No page gives the SLIDER command: the group's caption names it, and each position button
    ''' sends its place in the group, top to bottom (CLOSED 00, QWERTY 01, NUMERIC 02, UNKNOWN 03),
    ''' turning green on the phone's ACK and red otherwise.
    ''' </summary>
    Private Sub ButtonSLIDERCLOSED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSLIDERCLOSED.Click, ButtonSLIDERQWERTY.Click, ButtonSLIDERNUMERIC.Click, ButtonSLIDERUNKNOWN.Click
        Dim Positions() As System.Windows.Forms.Button = {ButtonSLIDERCLOSED, ButtonSLIDERQWERTY, ButtonSLIDERNUMERIC, ButtonSLIDERUNKNOWN}
        Dim Position As System.Windows.Forms.Button
        Try
            For Each Position In Positions
                Position.BackColor = ButtonColorOrig
            Next
            Call CommP2K("SLIDER", AnsP2K, Dec2Hex(System.Array.IndexOf(Positions, sender), 1), "", True)
            sender.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFLIPGet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFLIPGet.Click
        Dim Positions() As System.Windows.Forms.Button = {ButtonSLIDERCLOSED, ButtonSLIDERQWERTY, ButtonSLIDERNUMERIC, ButtonSLIDERUNKNOWN}
        Dim i As Integer
        Try
            ' "80" reads the state; this page has no state label, so the position read (00 closed,
            ' 01 and 02 the two open ones, anything else unknown) turns its button green.
            Call CommP2K("FLIP", AnsP2K, "80", HexOut, True)
            Select Case HexOut
                Case "00", "01", "02"
                    i = CInt(HexOut)
                Case Else
                    i = 3
            End Select
            For Each Position As System.Windows.Forms.Button In Positions
                Position.BackColor = IIf(Position Is Positions(i), ButtonColorGreen, ButtonColorOrig)
            Next
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' LEDS: the first byte names the light (00 keypad, 03 red LED, 04 green LED, 07 camera flash,
    ''' 09 video LED), then 00 for off or its on data.
    ''' </summary>
    Private Sub chkKeypad_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkKeypad.CheckStateChanged, chkRedLed.CheckStateChanged, chkGreenLed.CheckStateChanged, chkCameraFlash.CheckStateChanged, chkVideoLED.CheckStateChanged
        Dim Light As String = ""
        Dim OnData As String = "01"
        Try
            If eventSender Is chkKeypad Then Light = "00"
            If eventSender Is chkRedLed Then Light = "03" : OnData = "06030C00"
            If eventSender Is chkGreenLed Then Light = "04" : OnData = "06030C00"
            If eventSender Is chkCameraFlash Then Light = "07"
            If eventSender Is chkVideoLED Then Light = "09"
            Call CommP2K("LEDS", AnsP2K, Light & IIf(eventSender.Checked, OnData, "00"), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The main (01) and CLI (02) displays are never on together: switching one on first switches
    ''' the other off and unchecks it.
    ''' </summary>
    Private Sub chkMainDisplay_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMainDisplay.CheckStateChanged, chkCLIDisplay.CheckStateChanged
        Dim Other As System.Windows.Forms.CheckBox = IIf(eventSender Is chkMainDisplay, chkCLIDisplay, chkMainDisplay)
        Try
            If eventSender.Checked And Other.Checked Then
                Call CommP2K("LEDS", AnsP2K, IIf(Other Is chkMainDisplay, "01", "02") & "00", "", True)
                Other.Checked = False
            End If
            Call CommP2K("LEDS", AnsP2K, IIf(eventSender Is chkMainDisplay, "01", "02") & IIf(eventSender.Checked, "01", "00"), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQ.Click
        Try
            If ComboRQ.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RQ Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Select Case Mid(ComboRQ.Text, 1, 2)
                Case "99"
                    Do
                        InputAnswer = InputBox("Enter RQ Parameter (1 Byte Hex)", "RQ Parameter Manual Entry", "")
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        Select Case Len(InputAnswer)
                            Case 1 To 2
                                HexIn = New String("0", 2 - Len(InputAnswer)) & InputAnswer
                                Exit Do
                            Case Else
                                IntResponse = MsgBox("Invalid RQ Parameter Value", MsgBoxStyle.Critical, "Error")
                        End Select
                    Loop
                    HexIn = HexIn & txtRQ.Text
                Case "11" 'Hardcoded 9 bytes
                    HexIn = Mid(ComboRQ.Text, 1, 2) & txtRQ.Text
                    If Not Len(HexIn) = 20 Then  'RQ byte plus 9 data bytes, 20 ASCII characters (Hex) to continue.
                        IntResponse = MsgBox("Invalid RQ Data.  Data must be 9 bytes, in Hex format.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                Case Else
                    HexIn = Mid(ComboRQ.Text, 1, 2)
            End Select
            Call CommP2K("RQ", AnsP2K, HexIn, HexOut, True)
            txtRQ.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxTST_MSDParameter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTST_MSDParameter.SelectedIndexChanged
        If FormCDMA1X_4G_P2K1Ptr Is Nothing Then Exit Sub 'No instance yet
        If (ComboBoxTST_MSDParameter.SelectedIndex = -1) Then Exit Sub
        ' The Set parameters take a device; for the others it is cleared and disabled.
        Select Case Mid(ComboBoxTST_MSDParameter.Text, 1, 4)
            Case "0002", "0003", "0005"
                ComboBoxTST_MSDDevice.Enabled = True
            Case Else
                ComboBoxTST_MSDDevice.SelectedIndex = -1
                ComboBoxTST_MSDDevice.Enabled = False
        End Select
    End Sub

    Private Sub ButtonTST_MSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_MSD.Click
        Dim TST_MSDDeviceHex As String = ""
        Dim TST_MSDParameterHex As String
        Try
            If ComboBoxTST_MSDDevice.Enabled And ComboBoxTST_MSDDevice.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for TST_MSD Device", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxTST_MSDParameter.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for TST_MSD Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxTST_MSDDevice.Enabled Then 'Set Parameters
                TST_MSDDeviceHex = Mid(ComboBoxTST_MSDDevice.Text, 1, 4)
                If TST_MSDDeviceHex = "9999" Then 'Manual Entry
                    Do
                        TST_MSDDeviceHex = InputBox("Enter TST_MSD Device (2 Byte Hex)", "TST_MSD Device Manual Entry")
                        If TST_MSDDeviceHex = "" Then Exit Sub
                        If Len(TST_MSDDeviceHex) = 4 Then Exit Do
                        IntResponse = MsgBox("Invalid TST_MSD Device Value", MsgBoxStyle.Critical, "Error")
                    Loop
                End If
            End If

            TST_MSDParameterHex = Mid(ComboBoxTST_MSDParameter.Text, 1, 4)
            Select Case TST_MSDParameterHex
                Case "9999" 'Manual Entry
                    Do
                        TST_MSDParameterHex = InputBox("Enter TST_MSD Parameter (2 Byte Hex)", "TST_MSD Parameter Manual Entry")
                        If TST_MSDParameterHex = "" Then Exit Sub
                        If Len(TST_MSDParameterHex) = 4 Then Exit Do
                        IntResponse = MsgBox("Invalid TST_MSD Parameter Value", MsgBoxStyle.Critical, "Error")
                    Loop
                    HexIn = TST_MSDParameterHex & TextBoxTST_MSDData.Text
                Case "0002", "0005" 'Set Parameter with 6 or 10 bytes of data
                    If Len(TextBoxTST_MSDData.Text) <> IIf(TST_MSDParameterHex = "0002", 12, 20) Then
                        IntResponse = MsgBox("Invalid TST_MSD Data.  Data must be " & IIf(TST_MSDParameterHex = "0002", 6, 10) & " bytes, in Hex format.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = TST_MSDParameterHex & TST_MSDDeviceHex & TextBoxTST_MSDData.Text
                Case "0003" 'Set Parameter, no data
                    HexIn = "0003" & TST_MSDDeviceHex
                Case "0100" 'Write MSD Data, with the data box as a manual one
                    HexIn = TST_MSDParameterHex & TextBoxTST_MSDData.Text
                Case Else 'Get Parameters: the data box holds the last reply
                    HexIn = TST_MSDParameterHex
            End Select

            Call CommP2K("TST_MSD", AnsP2K, HexIn, HexOut, True)
            TextBoxTST_MSDData.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGET_DISPLAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGET_DISPLAY.Click
        Try
            ' X and Y scale (2 bytes hex each), then the capture file path as ASCII with a 00 end.
            CommP2K("GET_DISPLAY", AnsP2K, TextBoxGET_DISPLAYXScale.Text & TextBoxGET_DISPLAYYScale.Text & Ascii2Hex(TextBoxGET_DISPLAYFilePath.Text) & "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetAudPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetAudPath.Click
        Try
            CommP2K("AUD_PATH", AnsP2K, Mid(comboAudPathInput.Text, 1, 2) & Mid(comboAudPathOutput.Text, 1, 2) & IIf(chkLeftChanMute.Checked, "01", "00") & IIf(chkRightChanMute.Checked, "01", "00"), HexOut, True)
            txtAudPath.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' No page gives the AUD_REC command: the group's caption names it, and it is laid out as
    ''' AUD_PLAY_MEDIA_FILE on the sibling pages: Start sends 01, the up-down's value (1 byte) and
    ''' the text box's file as ASCII with a 00 end; Stop sends 00.
    ''' </summary>
    Private Sub ButtonAUD_RECStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAUD_RECStart.Click
        Try
            CommP2K("AUD_REC", AnsP2K, "01" & Dec2Hex(NumericUpDownAUD_REC.Value, 1) & Ascii2Hex(TextBoxAUD_REC.Text) & "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAUD_RECStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAUD_RECStop.Click
        Try
            CommP2K("AUD_REC", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
