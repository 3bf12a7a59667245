Partial Class FormGSM_3
    Inherits System.Windows.Forms.Form

    Private Sub ButtonPowerDownCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerDownCounter.Click

        Dim i As Integer
        Dim strTemp1 As String

        Try
            ' Record numbers start at 1; the first record gets no blank line before it.
            i = 1

            ' Cleared first, so old values never remain if the reply is rejected or an exception
            ' occurs.
            RichTextBoxPowerDownCounter.Clear()

            TextBoxPowerUpCounter.Text = ""
            TextBoxPowerDownCounter.Text = ""
            TextBoxHardPowerDownCounter.Text = ""

            Comm_P2K.CommP2K("RDELEM", AnsP2K, "0419000100000100", HexOut, True)

            ' Nothing is filled in unless AnsP2K is 8.
            If AnsP2K = TCStatusP2K.TCSuccess_DataP2K Then

                ' The first 8 characters select the layout. "00000003" puts the counters at 9 and
                ' 17 and uses 24-character records with two timestamps. Any other value shifts the
                ' counters by two and uses 16-character records.
                Select Case Mid(HexOut, 1, 8)

                    Case "00000003"

                        TextBoxPowerUpCounter.Text = Hex2Dec(Mid(HexOut, 9, 8), False)
                        TextBoxPowerDownCounter.Text = Hex2Dec(Mid(HexOut, 17, 8), False)
                        ' Power-ups minus normal power-downs minus one, e.g. 10 and 7 give 2.
                        TextBoxHardPowerDownCounter.Text = CStr(Val(TextBoxPowerUpCounter.Text) - Val(TextBoxPowerDownCounter.Text) - 1)

                        strTemp1 = Mid(HexOut, 25)

                        ' The length test comes after printing, so one record is always printed,
                        ' even from fewer than 24 characters.
                        Do
                            If i > 1 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf)
                            End If
                            RichTextBoxPowerDownCounter.AppendText("Record: " & CStr(i) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Power Up Timestamp: " & Mid(strTemp1, 1, 8) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Power Down Timestamp: " & Mid(strTemp1, 9, 8) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Reason: " & Mid(strTemp1, 17, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("SBC-Low Batt: " & Mid(strTemp1, 19, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Unused: " & Mid(strTemp1, 21, 4) & vbCrLf)
                            strTemp1 = Mid(strTemp1, 25)
                            i = i + 1
                            ' A tail shorter than a record is shown raw and may be empty. For
                            ' example, 60 characters give two records and 12 left over.
                            If Len(strTemp1) < 24 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf & "Data left over: " & strTemp1 & vbCrLf)
                                Exit Do
                            End If
                        Loop

                    Case Else

                        TextBoxPowerUpCounter.Text = Hex2Dec(Mid(HexOut, 11, 8), False)
                        TextBoxPowerDownCounter.Text = Hex2Dec(Mid(HexOut, 19, 8), False)
                        TextBoxHardPowerDownCounter.Text = CStr(Val(TextBoxPowerUpCounter.Text) - Val(TextBoxPowerDownCounter.Text) - 1)

                        strTemp1 = Mid(HexOut, 27)

                        Do
                            If i > 1 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf)
                            End If
                            RichTextBoxPowerDownCounter.AppendText("Record: " & CStr(i) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Timestamp: " & Mid(strTemp1, 1, 8) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Power Down Type: " & Mid(strTemp1, 9, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("SBC-Low Batt: " & Mid(strTemp1, 11, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Unused: " & Mid(strTemp1, 13, 4) & vbCrLf)
                            strTemp1 = Mid(strTemp1, 17)
                            i = i + 1
                            If Len(strTemp1) < 16 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf & "Data left over: " & strTemp1 & vbCrLf)
                                Exit Do
                            End If
                        Loop

                End Select

            End If

        Catch ex As System.Exception
            ' Text already appended stays in the box.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
    Private Sub ComboSBSDY_LCK_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboSBSDY_LCK.SelectedIndexChanged
		Dim SBFeature As String
		
		' SelectedIndex is -1 when the selection is cleared, so the field states are left as they
		' were.
		If ComboSBSDY_LCK.SelectedIndex = -1 Then Exit Sub
		' The first two characters of the item text give the lock type. Any code other than 00,
		' 01, 02 or 04 leaves both controls unchanged.
		SBFeature = Mid(ComboSBSDY_LCK.Text, 1, 2)
		If SBFeature = "00" Then
			lblSBSDY_LCK.Enabled = FALSE
			txtSBSDYData.Enabled = FALSE
		ElseIf SBFeature = "01" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "02" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "04" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		End If
    End Sub
    Private Sub ComboWLAN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboWLAN.SelectedIndexChanged
        Try
            If ComboWLAN.SelectedIndex = -1 Then Exit Sub
            Select Case ComboWLAN.SelectedIndex
                Case 3, 4
                    ' Only indexes 3 and 4 convert the input from ASCII; all others expect hex
                    ' digits.
                    lblWLANIn.Text = "Data TO Radio(ASCII):"
                Case Else
                    lblWLANIn.Text = "Data TO Radio:"
            End Select
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub cmdTouchScreenPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOff.Click

        Try

            TouchScreenPoll = 0
            cmdTouchScreenPollOn.BackColor = ButtonColorOrig
            cmdTouchScreenPollOff.BackColor = ButtonColorGreen

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenPollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOn.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            TouchScreenPoll = 1
            cmdTouchScreenPollOff.BackColor = ButtonColorOrig
            cmdTouchScreenPollOn.BackColor = ButtonColorRed

            ' This loop runs on the UI thread and ends only when cmdTouchScreenPollOff sets
            ' TouchScreenPoll to 0. That click is seen only through the DoEvents call inside the
            ' loop.
            Do While TouchScreenPoll = 1

                'touchscreen pressure
                HexIn = "01"
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)


                'touchscreen position
                StartOffNNNN = "00"
                If optTouchScreenPositionRaw.Checked Then xside = "00"
                If optTouchScreenPositionPixel.Checked Then xside = "01"
                ' The request is "00" followed by the mode byte: "0000" asks for raw values,
                ' "0001" for pixel values.
                HexIn = StartOffNNNN & xside
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                ' The reply holds X in hex characters 1-4 and Y in 5-8 (Mid is 1-based). For
                ' example, "00A00140" shows X=160 and Y=320.
                txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

                ' Without DoEvents the form would not repaint and the Off click would never be
                ' handled, so polling could not stop.
                System.Windows.Forms.Application.DoEvents()
                ' Val returns 0 for an empty or non-numeric poll time, so the loop then polls with
                ' no pause.
                Call Wait_Monitor(Val(txtPollTime.Text))

            Loop

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenPosition_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPosition.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            StartOffNNNN = "00"
            If optTouchScreenPositionRaw.Checked Then xside = "00"
            If optTouchScreenPositionPixel.Checked Then xside = "01"
            HexIn = StartOffNNNN & xside
            Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
            txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
            txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenPressure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPressure.Click

        Try

            Call CommP2K("TOUCH_SCREEN", AnsP2K, "01", HexOut, True)
            txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenSetPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouchScreenSetPosition.Click
        Try
            Dim PositionXHex As String
            Dim PositionYHex As String

            ' Val returns 0 for empty or non-numeric text, so a blank box sends a position of 0.
            PositionXHex = Dec2Hex(Val(txtTouchScreenPositionX.Text), 2)
            PositionYHex = Dec2Hex(Val(txtTouchScreenPositionY.Text), 2)

            ' The payload is "02", then the X value, then the Y value, each as the two-character
            ' result of Dec2Hex.
            HexIn = "02" & PositionXHex & PositionYHex
            CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub cmdWLANExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWLANExecute.Click
        Try
            ' Cleared first so a rejected or failed command leaves no earlier reply on screen.
            txtWLANOut.Text = ""
            ' -1 means nothing is selected, and no command is sent.
            If ComboWLAN.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WLAN Command", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The list index maps in order to the WLAN subcommand word, and indexes 1 to 4 share
            ' subcommand 0001 and differ in the second word. Where a length is checked it counts
            ' hex digits, two per data byte; indexes 0, 3 and 4 accept data of any length.
            Select Case ComboWLAN.SelectedIndex
                Case 0
                    HexIn = "0000" & txtWLANIn.Text
                Case 1
                    HexIn = "00010000"
                Case 2
                    HexIn = "00010001"
                Case 3
                    ' Indexes 3 and 4 take the text as ASCII and convert it to hex, matching the
                    ' label set in ComboWLAN_SelectedIndexChanged.
                    HexIn = "00010002" & Ascii2Hex(txtWLANIn.Text)
                Case 4
                    HexIn = "00010003" & Ascii2Hex(txtWLANIn.Text)
                Case 5
                    HexIn = "00020000"
                Case 6
                    HexIn = "0003"
                Case 7
                    If Len(txtWLANIn.Text) <> 12 Then
                        IntResponse = MsgBox("Must have 6 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0004" & txtWLANIn.Text
                Case 8
                    If Len(txtWLANIn.Text) <> 40 Then
                        IntResponse = MsgBox("Must have 20 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0005" & txtWLANIn.Text
                Case 9
                    HexIn = "0006"
                Case 10
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0007" & txtWLANIn.Text
                Case 11
                    HexIn = "0008"
                Case 12
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0009" & txtWLANIn.Text
                Case 13
                    HexIn = "000A"
                Case 14
                    HexIn = "000B"
                Case 15
                    If Len(txtWLANIn.Text) <> 72 Then
                        IntResponse = MsgBox("Must have 36 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000C" & txtWLANIn.Text
                Case 16
                    If Len(txtWLANIn.Text) <> 2 Then
                        IntResponse = MsgBox("Must have 1 data byte for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000D" & txtWLANIn.Text
                Case 17
                    If Len(txtWLANIn.Text) <> 4 Then
                        IntResponse = MsgBox("Must have 2 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000E" & txtWLANIn.Text
                Case 18
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000F" & txtWLANIn.Text
                Case 19
                    If Len(txtWLANIn.Text) <> 48 Then
                        IntResponse = MsgBox("Must have 24 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0010" & txtWLANIn.Text
                Case 20
                    HexIn = "0011"
                Case 21
                    HexIn = "0012"
                Case 22
                    If Len(txtWLANIn.Text) <> 2 Then
                        IntResponse = MsgBox("Must have 1 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0013" & txtWLANIn.Text
                Case 23
                    If Len(txtWLANIn.Text) <> 16 Then
                        IntResponse = MsgBox("Must have 8 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0014" & txtWLANIn.Text
                Case 24
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0015" & txtWLANIn.Text
                Case 25
                    If Len(txtWLANIn.Text) <> 28 Then
                        IntResponse = MsgBox("Must have 14 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0016" & txtWLANIn.Text
                Case 26
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0017" & txtWLANIn.Text
            End Select

            'Set polling to true if user selected polling check box.
            If chkWLAN.CheckState = System.Windows.Forms.CheckState.Checked Then
                Poll_After_Command = True
            End If

            Call CommP2K("WLAN", AnsP2K, HexIn, HexOut)
            txtWLANOut.Text = HexOut

            'Send Output of Polling to Status Box
            If chkWLAN.CheckState = System.Windows.Forms.CheckState.Checked Then
                txtWLANPollData.Text = PollingHexData
                Poll_After_Command = False
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Public TouchScreenPoll As Short

    Private Sub cmdTstCamera_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstCamera.Click
        Try
            Select Case comboCameraOptions.SelectedIndex
                Case 0 : HexIn = "000100"
                Case 1 : HexIn = "0000"
                Case 2 : HexIn = "0100" & Ascii2Hex(txtData.Text)
                Case Else : HexIn = txtData.Text
            End Select
            Call CommP2K("TST_CAMERA", AnsP2K, HexIn, HexOut, True)
            txtCamera.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdInternalTestMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInternalTestMode.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "00" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdVerifyKeyPairsNormal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVerifyKeyPairsNormal.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "01" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdVerifyKeyPairsInternal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVerifyKeyPairsInternal.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "02" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPRG_OTP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPRG_OTP.Click
        Try
            CommP2K("PRG_OTP", AnsP2K, Mid(ComboBoxPRG_OTPAction.Text, 1, 2) & Mid(ComboBoxPRG_OTPFieldParameter.Text, 1, 2) & TextBoxPRG_OTPKeyContents.Text, HexOut, True)
            TextBoxPRG_OTPResults.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxPRG_OTPAction_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxPRG_OTPAction.SelectedIndexChanged
        Try
            TextBoxPRG_OTPKeyContents.Enabled = (ComboBoxPRG_OTPAction.SelectedIndex > 0)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSWT_RFOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSWT_RFOn.Click
        Try
            Call CommP2K("SWT_RF", AnsP2K, "01", "", True)
            ButtonSWT_RFOn.BackColor = ButtonColorGreen
            ButtonSWT_RFOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSWT_RFOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSWT_RFOff.Click
        Try
            Call CommP2K("SWT_RF", AnsP2K, "00", "", True)
            ButtonSWT_RFOff.BackColor = ButtonColorGreen
            ButtonSWT_RFOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_HDDOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_HDDOff.Click
        Try
            CommP2K("TST_HDD", AnsP2K, "00", HexOut, True)
            TextBoxTST_HDDResults.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_HDDSpinUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_HDDSpinUp.Click
        Try
            CommP2K("TST_HDD", AnsP2K, "01", HexOut, True)
            TextBoxTST_HDDResults.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_HDDSpinDown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_HDDSpinDown.Click
        Try
            CommP2K("TST_HDD", AnsP2K, "02", HexOut, True)
            TextBoxTST_HDDResults.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_HDDGetFSStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_HDDGetFSStatus.Click
        Try
            CommP2K("TST_HDD", AnsP2K, "03", HexOut, True)
            TextBoxTST_HDDResults.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_HDDGetDiagData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_HDDGetDiagData.Click
        Try
            CommP2K("TST_HDD", AnsP2K, "04", HexOut, True)
            TextBoxTST_HDDResults.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetBPGainTable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetBPGainTable.Click
        Try
            CommP2K("BP_GAIN_TABLE", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetBPParamTable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetBPParamTable.Click
        Try
            CommP2K("BP_PARAM_TABLE", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdLogoFlexVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLogoFlexVersion.Click
        Try
            CommP2K("FSAC", AnsP2K, "02" & Ascii2Hex(TextBoxDeviceNode.Text) & "00", HexOut, True)
            TextBoxLogoFlexVersion.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub comboCameraOptions_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles comboCameraOptions.SelectedIndexChanged
        Try
            txtData.Enabled = (comboCameraOptions.SelectedIndex = comboCameraOptions.Items.Count - 1)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSBSDY_LCK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSBSDY_LCK.Click
        Try
            CommP2K("SBSDY_LCK", AnsP2K, Mid(ComboSBSDY_LCK.Text, 1, 2) & txtSBSDYData.Text, HexOut, True)
            txtSBSDYStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdBTExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTExecute.Click
        Dim TCIin As String
        Try
            If ComboBTTCIParm.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for BT TCI Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The first two characters of the combo entry are the TCI parameter byte; "99" means
            ' enter it by hand.
            If Mid(ComboBTTCIParm.Text, 1, 2) = "99" Then
GetAnotherBTParm:
                InputAnswer = InputBox("Enter BT TCI Parameter (1 Byte Hex)", "BT TCI Parameter Manual Entry")
                If InputAnswer = "" Then Exit Sub
                If Len(InputAnswer) <> 2 Then
                    IntResponse = MsgBox("Invalid BT TCI Parameter Value", MsgBoxStyle.Critical, "Error")
                    GoTo GetAnotherBTParm
                End If
                TCIin = InputAnswer
            Else
                TCIin = Mid(ComboBTTCIParm.Text, 1, 2)
            End If
            HexIn = TCIin & txtBTDataToRadio.Text

            If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True

            CommP2K("BT", AnsP2K, HexIn, HexOut, True)

            txtBTDataFromRadio.Text = HexOut
            If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then
                txtBTPollData.Text = PollingHexData
                Poll_After_Command = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdCALLPlace_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCALLPlace.Click
        Try
            cmdCALLPlace.BackColor = ButtonColorOrig
            CommP2K("CALL", AnsP2K, "00", HexOut, True)
            If HexOut = "00" Then
                cmdCALLPlace.BackColor = ButtonColorGreen
            Else
                cmdCALLPlace.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdCALLEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCALLEnd.Click
        Try
            cmdCALLEnd.BackColor = ButtonColorOrig
            CommP2K("CALL", AnsP2K, "03", HexOut, True)
            If HexOut = "00" Then
                cmdCALLEnd.BackColor = ButtonColorGreen
            Else
                cmdCALLEnd.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdHibernate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHibernate.Click
        Try
            ' No page gives a HIBERNATE handler (README, Notes): the group's caption is the command
            ' and, with no inputs in the group, it goes with no data.
            CommP2K("HIBERNATE", AnsP2K, "", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdKJAVA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKJAVA.Click
        Try
            If comboKJAVA.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for KJAVA Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            txtKJAVAStatus.Text = ""
            txtKJAVAData.Text = ""
            ' The reply is the result status byte, then the versions as ASCII (as Form3G_6 reads
            ' KJAVA 00).
            CommP2K("KJAVA", AnsP2K, Mid(comboKJAVA.Text, 1, 2), HexOut, True)
            txtKJAVAStatus.Text = Mid(HexOut, 1, 2)
            txtKJAVAData.Text = Hex2Ascii(Mid(HexOut, 3), False)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRD_IC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRD_IC.Click
        Dim Filename As String
        Try
            ' The group's caption names the command; sent with a single 00 byte as RD_ID is on
            ' Form3G_5, and the reply saved to a text file.
            CommP2K("RD_ID_GSM", AnsP2K, "00", HexOut, True)
            If Len(HexOut) > 0 Then
                FormGeneralPtr.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
                FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
                FormGeneralPtr.SaveFileDialog1.DefaultExt = ".txt"
                FormGeneralPtr.SaveFileDialog1.FileName = ""
                FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
                FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
                FormGeneralPtr.SaveFileDialog1.ShowDialog()
                Filename = FormGeneralPtr.SaveFileDialog1.FileName
                If Filename = "" Then Exit Sub
                Try
                    FileOpen(1, Filename, OpenMode.Output)
                Catch
                    IntResponse = MsgBox("Error while attempting to open output file.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End Try
                PrintLine(1, "Full Response from test command:  0x" & HexOut)
                PrintLine(1, "0x" & Mid(HexOut, 1, 2) & " 0x" & Mid(HexOut, 3, 2) & " 0x" & Mid(HexOut, 5, 2) & " 0x" & Mid(HexOut, 7, 2) & " 0x" & Mid(HexOut, 9, 2) & " 0x" & Mid(HexOut, 11, 2) & " 0x" & Mid(HexOut, 13, 2) & " 0x" & Mid(HexOut, 15, 2) & " 0x" & Mid(HexOut, 17, 2) & " 0x" & Mid(HexOut, 19, 2) & " 0x" & Mid(HexOut, 21, 2) & " 0x" & Mid(HexOut, 23, 2) & " 0x" & Mid(HexOut, 25, 2) & " 0x" & Mid(HexOut, 27, 2) & " 0x" & Mid(HexOut, 29, 2) & " 0x" & Mid(HexOut, 31, 2))
                FileClose(1)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTST_MMC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTST_MMC.Click
        Try
            If ComboTST_MMC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for TST_MMC Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            HexIn = Mid(ComboTST_MMC.Text, 1, 4)
            If HexIn = "9999" Then
                InputAnswer = InputBox("Enter TST_MMC Parameter (2 Bytes Hex)", "TST_MMC Parameter Manual Entry", "")
                If InputAnswer = "" Or Len(InputAnswer) > 4 Then Exit Sub
                HexIn = New String("0", 4 - Len(InputAnswer)) & InputAnswer
            End If
            ' Parameters from 0100 up write the data box; the others read into it.
            If HexIn >= "0100" Then HexIn &= txtTST_MMCData.Text
            Call CommP2K("TST_MMC", AnsP2K, HexIn, HexOut, True)
            If Mid(HexIn, 1, 4) < "0100" Then txtTST_MMCData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
