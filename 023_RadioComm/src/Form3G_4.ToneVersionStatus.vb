Option Strict Off
Option Explicit On
Partial Friend Class Form3G_4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one AUD_TN_GEN message from the checked tone-count option and the text boxes. Any
    ''' invalid field shows an error and leaves without sending anything.
    ''' </summary>
    Private Sub cmdGenerateTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGenerateTone.Click
        'This procedure accepts user input from the form and sends the appropriate message to
        'the radio to generate a tone of one, two or three frequencies.
        'All variables are required to generate the Update Value to configure the audio path
        Dim Mod4 As String 'Mod4 selected
        Dim Source As String
        Dim UpdateValue As String 'command sent to phone
        Dim Command As String 'Bin Representation of Mode and Source
        Dim CommandDec As Short 'Dec representation of Mode and Source
        'This is all of the data that will be sent in the Hex String along with the
        'AUD_TN_GEN command and Command hex in the UpdateValue.
        Dim Freq1 As String
        Dim Freq2 As String
        Dim Freq3 As String
        Dim Level1 As String
        Dim Level2 As String
        Dim Level3 As String
        'These are just temporary place holders for the purpose of making conversions.
        Dim FirstFreqInt As Short
        Dim SecondFreqInt As Short
        Dim ThirdFreqInt As Short
        Dim Freq1float As Single
        Dim Freq1Hex As String
        Dim Freq2float As Single
        Dim Freq2Hex As String
        Dim Freq3float As Single
        Dim Freq3Hex As String
        Try
            'Initialize all of the variables
            Mod4 = ""
            Source = ""
            Command = ""
            UpdateValue = ""
            Freq1 = ""
            Level1 = ""
            Freq2 = ""
            Level2 = ""
            Freq3 = ""
            Level3 = ""
            Freq1Hex = ""
            Freq2Hex = ""
            Freq3Hex = ""
            'Create the Command String
            'Mode
            Mod4 = "1" 'Mod4 is the only option
            'Source
            If opt1Freq.Checked = True Then
                Source = "0000001"
                ' Command is the mode bit followed by seven source bits, so one tone gives
                ' 10000001, which is 129 read as binary. Two and three tones give 130 and 131.
                Command = Mod4 & Source
                CommandDec = CShort(Bin2Dec(Command))
                UpdateValue = Dec2Hex(CommandDec, 1)
                'Freq
                If Len(txtFirstFreq.Text) > 4 Or Len(txtFirstFreq.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Frequency for Freq 1", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    ' Val reads leading digits, so text with no leading number becomes 0 rather
                    ' than raising an error.
                    FirstFreqInt = CShort(Val(txtFirstFreq.Text))
                    ' The value sent is 32768 times the cosine of 6.283 × f / 8000, with 6.283
                    ' close to 2π. For example, 1000 Hz gives about 23171 and 2000 Hz about 1.5.
                    ' Dec2Hex turns it into the frequency word placed ahead of that tone's level.
                    Freq1float = CSng(32768 * System.Math.Cos(6.283 * (FirstFreqInt / 8000))) ' We need the cos of the frequency, multiply it by 32768, convert it to a two byte hex string, then &H it and it will work as two separate 16 bit levels to generate the tone
                    Freq1Hex = Dec2Hex(Freq1float, 2)
                    Freq1 = Freq1Hex
                End If
                'Level
                If Len(txtFirstLevel.Text) > 4 Or Len(txtFirstLevel.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Level for Freq. 1", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    Level1 = txtFirstLevel.Text
                    ' The level text is not converted; it is sent as typed, left-padded with zeros
                    ' to four characters, so "7F" becomes "007F". The length check above keeps the
                    ' pad count from going negative.
                    Level1 = New String("0", 4 - Len(Level1)) & Level1
                End If
                ' The second and third tone slots are zero so the message keeps the same layout
                ' for every tone count.
                Freq2 = "0000"
                Level2 = "0000"
                Freq3 = "0000"
                Level3 = "0000"
            End If
            'Source
            If opt2Freqs.Checked = True Then
                Source = "0000010"
                Command = Mod4 & Source
                CommandDec = CShort(Bin2Dec(Command))
                UpdateValue = Dec2Hex(CommandDec, 1)
                'Freq1
                If Len(txtFirstFreq.Text) > 4 Or Len(txtFirstFreq.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Frequency for Freq. 1", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    FirstFreqInt = CShort(Val(txtFirstFreq.Text))
                    Freq1float = CSng(32768 * System.Math.Cos(6.283 * (FirstFreqInt / 8000))) ' We need the cos of the frequency, multiply it by 32768, convert it to a two byte hex string, then &H it and it will work as two separate 16 bit levels to generate the tone
                    Freq1Hex = Dec2Hex(Freq1float, 2)
                    Freq1 = Freq1Hex
                End If
                'Level1
                If Len(txtFirstLevel.Text) > 4 Or Len(txtFirstLevel.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Level for Freq. 1", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    Level1 = txtFirstLevel.Text
                    Level1 = New String("0", 4 - Len(Level1)) & Level1
                End If
                'Freq 2
                If Len(txtSecondFreq.Text) > 4 Or Len(txtSecondFreq.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Frequency for Freq. 2", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    SecondFreqInt = CShort(Val(txtSecondFreq.Text))
                    Freq2float = CSng(32768 * System.Math.Cos(6.283 * (SecondFreqInt / 8000))) ' We need the cos of the frequency, multiply it by 32768, convert it to a two byte hex string, then &H it and it will work as two separate 16 bit levels to generate the tone
                    Freq2Hex = Dec2Hex(Freq2float, 2)
                    Freq2 = Freq2Hex
                End If
                'Level2
                If Len(txtSecondLevel.Text) > 4 Or Len(txtSecondLevel.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Level for Freq. 2", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    Level2 = txtSecondLevel.Text
                    Level2 = New String("0", 4 - Len(Level2)) & Level2
                End If
                Freq3 = "0000"
                Level3 = "0000"
            End If
            'Source
            If opt3Freqs.Checked = True Then
                Source = "0000011"
                Command = Mod4 & Source
                CommandDec = CShort(Bin2Dec(Command))
                UpdateValue = Dec2Hex(CommandDec, 1)
                'Freq1
                If Len(txtFirstFreq.Text) > 4 Or Len(txtFirstFreq.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Frequency for Freq. 1", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    FirstFreqInt = CShort(Val(txtFirstFreq.Text))
                    Freq1float = CSng(32768 * System.Math.Cos(6.283 * (FirstFreqInt / 8000))) ' We need the cos of the frequency, multiply it by 32768, convert it to a two byte hex string, then &H it and it will work as two separate 16 bit levels to generate the tone
                    Freq1Hex = Dec2Hex(Freq1float, 2)
                    Freq1 = Freq1Hex
                End If
                'Level1
                If Len(txtFirstLevel.Text) > 4 Or Len(txtFirstLevel.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Level for Freq. 1", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    Level1 = txtFirstLevel.Text
                    Level1 = New String("0", 4 - Len(Level1)) & Level1
                End If
                'Freq 2
                If Len(txtSecondFreq.Text) > 4 Or Len(txtSecondFreq.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Frequency for Freq. 2", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    SecondFreqInt = CShort(Val(txtSecondFreq.Text))
                    Freq2float = CSng(32768 * System.Math.Cos(6.283 * (SecondFreqInt / 8000))) ' We need the cos of the frequency, multiply it by 32768, convert it to a two byte hex string, then &H it and it will work as two separate 16 bit levels to generate the tone
                    Freq2Hex = Dec2Hex(Freq2float, 2)
                    Freq2 = Freq2Hex
                End If
                'Level2
                If Len(txtSecondLevel.Text) > 4 Or Len(txtSecondLevel.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Level for Freq. 2", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    Level2 = txtSecondLevel.Text
                    Level2 = New String("0", 4 - Len(Level2)) & Level2
                End If
                'Freq3
                If Len(txtThirdFreq.Text) > 4 Or Len(txtThirdFreq.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Frequency for Freq. 3", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    ThirdFreqInt = CShort(Val(txtThirdFreq.Text))
                    Freq3float = CSng(32768 * System.Math.Cos(6.283 * (ThirdFreqInt / 8000))) ' We need the cos of the frequency, multiply it by 32768, convert it to a two byte hex string, then &H it and it will work as two separate 16 bit levels to generate the tone
                    Freq3Hex = Dec2Hex(Freq3float, 2)
                    Freq3 = Freq3Hex
                End If
                'Level3
                If Len(txtThirdLevel.Text) > 4 Or Len(txtThirdLevel.Text) < 1 Then
                    intResponse = MsgBox("Not a valid Level for Freq. 3", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    Level3 = txtThirdLevel.Text
                    Level3 = New String("0", 4 - Len(Level3)) & Level3
                End If
            End If
            'Create the Hex String that will be sent to the phone.
            HexIn = UpdateValue & "00" & Freq1 & Level1 & Freq2 & Level2 & Freq3 & Level3
            Call CommP2K("AUD_TN_GEN", AnsP2K, HexIn, "", True)
            ' These colours are reached only after CommP2K returns. If it raises an exception, the
            ' handler runs and the buttons keep their old colours.
            cmdGenerateTone.BackColor = ButtonColorGreen
            cmdStopGeneratingTone.BackColor = ButtonColorOrig
            cmdClear.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetAudLvl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetAudLvl.Click
        'This procedure sends the A/D message to the radio to get the current Audio Level

        Try
            CommP2K("AUD_LVL", AnsP2K, "80", HexOut, True)
            ' Setting Value outside the control's Minimum to Maximum range throws, which lands in
            ' ErrorHandler and leaves the shown level unchanged.
            UpDownAudLvl.Value = CDec(Hex2Dec(HexOut, False))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetDisplayConfig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetDisplayConfig.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "00", HexOut, True)
            ' A 54-character reply is shown as three groups of 18. An 18-character reply is shown
            ' whole. Any other length leaves the box unchanged.
            If Len(HexOut) = 54 Then
                txtGetDisplayConfig.Text = Mid(HexOut, 1, 18) & " " & Mid(HexOut, 19, 18) & " " & Mid(HexOut, 37, 18)
            ElseIf Len(HexOut) = 18 Then
                txtGetDisplayConfig.Text = HexOut
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetVersion.Click
        'This procedure sends the Version Parameter message to the radio and interprets the response as ASCII to display what the software version is.

        Try
            If ComboGetVersion.SelectedIndex = -1 Then 'Make sure something is selected
                intResponse = MsgBox("Not a Valid Selection for VERSION Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Items whose text starts with "9999" open manual entry. Any other item sends its
            ' first four characters as the parameter.
            Select Case Mid(ComboGetVersion.Text, 1, 4)
                Case "9999"
                    Do While True 'Manual Entry for Version Parameter
                        InputAnswer = InputBox("Enter Version Parameter (2 Bytes Hex)", "Version Parameter Manual Entry", "")
                        ' InputBox returns an empty string for both Cancel and an empty entry, so
                        ' either one ends the procedure without sending.
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        Select Case Len(InputAnswer)
                            Case 0, 1, 2, 3, 4
                                ' One to four characters are padded to four, so "1A" becomes
                                ' "001A". Longer entries are refused and the box asks again. The
                                ' characters are not checked to be hex digits.
                                HexIn = New String("0", 4 - Len(InputAnswer)) & InputAnswer 'Make sure that the result is four hex characters
                                Exit Do
                            Case Else
                                intResponse = MsgBox("Invalid Version Parameter Value", MsgBoxStyle.Critical, "Error")
                        End Select
                    Loop
                Case Else
                    HexIn = Mid(ComboGetVersion.Text, 1, 4) 'Preselected Version Parameter Value
            End Select
            ' The box is cleared before sending, so an empty reply leaves it blank instead of
            ' showing the last version.
            txtGetVersion.Text = ""
            Call CommP2K("VERSION", AnsP2K, HexIn, HexOut, True)
            If HexOut <> "" Then
                txtGetVersion.Text = Hex2Ascii(HexOut, False)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdIRDADisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIRDADisable.Click
        Try
            ' Parameter 01 disables the port; the enable handler sends 00. The reply is shown
            ' unconverted.
            Call CommP2K("IRDA", AnsP2K, "01", HexOut, True)
            cmdIRDAEnable.BackColor = ButtonColorOrig
            cmdIRDADisable.BackColor = ButtonColorGreen
            txtIRDA.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdIRDAEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIRDAEnable.Click
        Try
            Call CommP2K("IRDA", AnsP2K, "00", HexOut, True)
            cmdIRDAEnable.BackColor = ButtonColorGreen
            cmdIRDADisable.BackColor = ButtonColorOrig
            txtIRDA.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends LONG_STAT with a one-byte parameter and shows the reply. For parameters 00 to 03 it
    ''' also decodes selected bits into labels.
    ''' </summary>
    Private Sub cmdLongStat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLongStat.Click
        Dim LongStatHex1 As String 'Temp Hex string variable.
        Dim Temp2 As String 'Another Temp String variable
        Try
            If ComboLongStat.SelectedIndex = -1 Then 'Make sure something is selected
                intResponse = MsgBox("Not a Valid Selection for LONG_STAT Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Items whose text starts with "99" ask for the parameter by hand.
            Select Case Mid(ComboLongStat.Text, 1, 2)
                Case "99"
                    Do While True 'Manual Entry for LONG_STAT Parameter
                        InputAnswer = InputBox("Enter LONG_STAT Parameter (1 Byte Hex)", "LONG_STAT Parameter Manual Entry", "")
                        ' Cancel or an empty entry leaves the procedure without sending.
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        Select Case Len(InputAnswer)
                            Case 0, 1, 2
                                ' Entries of one or two characters are padded to two, so "5"
                                ' becomes "05". Longer ones show an error and ask again.
                                LongStatHex1 = New String("0", 2 - Len(InputAnswer)) & InputAnswer 'Make sure that the result is two hex characters
                                Exit Do
                            Case Else
                                intResponse = MsgBox("Invalid AD Parameter Value", MsgBoxStyle.Critical, "Error")
                        End Select
                    Loop
                Case Else
                    LongStatHex1 = Mid(ComboLongStat.Text, 1, 2) 'Preselected LONG_STAT Parameter Value
                    ' A preselected item whose text is shorter than two characters is padded the
                    ' same way.
                    LongStatHex1 = New String("0", 2 - Len(LongStatHex1)) & LongStatHex1
            End Select
            'End of LONG_STAT Parameter Choices/Entry
            Call CommP2K("LONG_STAT", AnsP2K, LongStatHex1, HexOut, True)
            txtLongStatData.Text = HexOut
            ' Only a 9-byte reply (18 hex characters) is decoded. Any other length shows just the
            ' raw data, and the hex boxes, bit boxes and labels keep what the last decoded reply
            ' put there.
            If (Len(HexOut) / 2) = 9 Then
                txtLongStatHex0.Text = Mid(HexOut, 1, 2) 'Fill in the Longstat Hex Boxes.
                ' Characters 9 to 16 of the Dec2Bin result are kept as the eight-character bit
                ' string, and in the label checks below position 8 is the rightmost character.
                ' Byte 1 of the reply goes to txtLongStatHex0 unconverted, and bytes 2 to 9 go to
                ' Bin0 through Bin7.
                txtLongStatBin0.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 3, 2), False))), 9, 8)
                txtLongStatBin1.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 5, 2), False))), 9, 8)
                txtLongStatBin2.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 7, 2), False))), 9, 8)
                txtLongStatBin3.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 9, 2), False))), 9, 8)
                txtLongStatBin4.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 11, 2), False))), 9, 8)
                txtLongStatBin5.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 13, 2), False))), 9, 8)
                txtLongStatBin6.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 15, 2), False))), 9, 8)
                txtLongStatBin7.Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 17, 2), False))), 9, 8)
                ' LongStatHex1 is matched as text, so a manual entry of "2" has already been
                ' padded to "02" and is still decoded. Any value other than 00 to 03 fills only
                ' the hex and bit boxes. Labels set for other parameters are not cleared.
                Select Case LongStatHex1
                    Case "00"
                        lblSABit.Text = "SA Bit: " & Mid(txtLongStatBin0.Text, 5, 1)
                        lblTraffChanBit.Text = "Traffic Channel Bit: " & Mid(txtLongStatBin0.Text, 6, 1)
                        lblBCBit.Text = "BC Bit: " & Mid(txtLongStatBin0.Text, 7, 1)
                        lblSDBit.Text = "SD Bit: " & Mid(txtLongStatBin0.Text, 8, 1)
                    Case "01"
                        Temp2 = txtLongStatBin0.Text & txtLongStatBin1.Text
                        ' The first two data bytes form one 16-bit number, so 00000011 and
                        ' 11101000 give 1000. Str puts a leading space before a positive number.
                        lblChannel.Text = "Channel: " & Str(Bin2Dec(Temp2))
                        lblFrequencyHopping.Text = "Frequency Hopping: " & Mid(txtLongStatBin2.Text, 8, 1)
                    Case "02"
                        ' Each of these labels is written only when its character is exactly "1"
                        ' or "0".
                        If Mid(txtLongStatBin0.Text, 8, 1) = "1" Then
                            lblInitComplete.Text = "Init Complete: Yes"
                        End If
                        If Mid(txtLongStatBin0.Text, 8, 1) = "0" Then
                            lblInitComplete.Text = "Init Complete: No"
                        End If
                        If Mid(txtLongStatBin0.Text, 7, 1) = "1" Then
                            lblScanMode.Text = "MS in Scan Mode: Yes"
                        End If
                        If Mid(txtLongStatBin0.Text, 7, 1) = "0" Then
                            lblScanMode.Text = "MS in Scan Mode: No"
                        End If
                        If Mid(txtLongStatBin0.Text, 6, 1) = "1" Then
                            lblIdleMode.Text = "MS in Idle Mode: Yes"
                        End If
                        If Mid(txtLongStatBin0.Text, 6, 1) = "0" Then
                            lblIdleMode.Text = "MS in Idle Mode: No"
                        End If
                        ' Only 00, 01 and 11 are recognised here. A value of 10 leaves the camp
                        ' status label as it was.
                        If Mid(txtLongStatBin1.Text, 6, 2) = "00" Then
                            lblCampStatus.Text = "Camp Status: Not Camped"
                        End If
                        If Mid(txtLongStatBin1.Text, 6, 2) = "01" Then
                            lblCampStatus.Text = "Camp Status: Normal Camped"
                        End If
                        If Mid(txtLongStatBin1.Text, 6, 2) = "11" Then
                            lblCampStatus.Text = "Camp Status: Simple Camped"
                        End If
                        If Mid(txtLongStatBin1.Text, 8, 1) = "1" Then
                            lblTestMode.Text = "Test Mode: Yes"
                        End If
                        If Mid(txtLongStatBin1.Text, 8, 1) = "0" Then
                            lblTestMode.Text = "Test Mode: No"
                        End If
                        If Mid(txtLongStatBin3.Text, 8, 1) = "1" Then
                            lblIR0.Text = "IR0: On"
                        End If
                        If Mid(txtLongStatBin3.Text, 8, 1) = "0" Then
                            lblIR0.Text = "IR0: Off"
                        End If
                        If Mid(txtLongStatBin3.Text, 7, 1) = "1" Then
                            lblIR1.Text = "IR1: Receiving"
                        End If
                        If Mid(txtLongStatBin3.Text, 7, 1) = "0" Then
                            lblIR1.Text = "IR1: Transmitting"
                        End If
                        If Mid(txtLongStatBin3.Text, 6, 1) = "1" Then
                            lblIR2.Text = "IR2: Buffer Overflow"
                        End If
                        If Mid(txtLongStatBin3.Text, 6, 1) = "0" Then
                            lblIR2.Text = "IR2:"
                        End If
                        ' These checks run in order and a later match overwrites an earlier one.
                        ' GPRS wins over data, data over full rate, and full rate over half rate.
                        ' A non-zero byte with none of these positions set leaves the label as it
                        ' was.
                        If txtLongStatBin5.Text = "00000000" Then
                            lblCallStatus.Text = "Call Status: Not in a Call"
                        End If
                        If Mid(txtLongStatBin5.Text, 8, 1) = "1" Then
                            lblCallStatus.Text = "Call Status: Half Rate Speech"
                        End If
                        If Mid(txtLongStatBin5.Text, 7, 1) = "1" Then
                            lblCallStatus.Text = "Call Status: Full Rate Speech"
                        End If
                        If Mid(txtLongStatBin5.Text, 4, 1) = "1" Then
                            lblCallStatus.Text = "Call Status: Data Call"
                        End If
                        If Mid(txtLongStatBin5.Text, 3, 1) = "1" Then
                            lblCallStatus.Text = "Call Status: GPRS Call"
                        End If
                        If Mid(txtLongStatBin4.Text, 4, 1) = "1" Then
                            lblHeadset.Text = "Headset: Connected"
                        End If
                        If Mid(txtLongStatBin4.Text, 4, 1) = "0" Then
                            lblHeadset.Text = "Headset: Not Connected"
                        End If
                    Case "03"
                        lblTBFStatus.Text = "TBF Status: " & Mid(txtLongStatBin0.Text, 8, 1)
                End Select
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
