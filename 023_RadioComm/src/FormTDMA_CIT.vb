Partial Class FormTDMA_CIT
    Inherits System.Windows.Forms.Form

    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
		
		Try
			
			' Clears only the three frequency/level pairs. txtTone, ComboVocoder and the
			' long-status fields keep their values.
			txtFirstFreq.Text = ""
			txtFirstLevel.Text = ""
			
			txtSecondFreq.Text = ""
			txtSecondLevel.Text = ""
			
			txtThirdFreq.Text = ""
			txtThirdLevel.Text = ""
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdGetFlipState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetFlipState.Click
        Try

            cmdSetFlipOpen.BackColor = ButtonColorOrig
            cmdSetFlipClosed.BackColor = ButtonColorOrig

            ' The query sends "80", unlike "40" to open and "00" to close.
            CommP2K("FLIP", AnsP2K, "80", HexOut, True)
            ' Only "00" (closed) and "01" (open) mark a button; any other reply leaves both at the
            ' original colour, never red.
            Select Case HexOut
                Case "00"
                    cmdSetFlipClosed.BackColor = ButtonColorGreen
                Case "01"
                    cmdSetFlipOpen.BackColor = ButtonColorGreen
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdAlertDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAlertDisable.Click
		
		Try
			
			' Both alert payloads are 14 bytes, and disable sends all zeros. The colours change
			' only if CommP2K returns without throwing, so a failed send leaves the last green
			' button as it was.
			Call CommP2K("AUD_TN_GEN", AnsP2K, "0000000000000000000000000000", "", True)
			
			cmdAlertEnable.BackColor = ButtonColorOrig
			cmdAlertDisable.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdAlertEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAlertEnable.Click
		
		Try
			
			Call CommP2K("AUD_TN_GEN", AnsP2K, "81005A837FFF0000000000000000", "", True)
			
			cmdAlertEnable.BackColor = ButtonColorGreen
			cmdAlertDisable.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdDisableTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDisableTone.Click
		
		Dim str As String
		
		Try
			
			' The limit is checked on the upper-cased text before conversion, and the same check
			' guards enable.
			If Hex2Dec(UCase(txtTone.Text), False) > &H7FFF Or Hex2Dec(UCase(txtTone.Text), False) < 0 Then
				IntResponse = MsgBox("Max Val for Tone is 011F Hex", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If
			
			' The tone number goes hex to decimal to binary text. The leading binary character is
			' then overwritten with 0 and the rest is kept.
			str = Dec2Bin(Hex2Dec(UCase(txtTone.Text), False))
			str = "0" & Mid(str, 2)
			' Dec2Hex is asked for 2, where the vocoder path uses 1.
			HexIn = Dec2Hex(Bin2Dec(str), 2)
			Call CommP2K("AUD_TN_LST", AnsP2K, HexIn, "", True)
			
			cmdEnableTone.BackColor = ButtonColorOrig
			cmdDisableTone.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdEnableTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEnableTone.Click
		
		Dim str As String
		
		Try
			
			If Hex2Dec(UCase(txtTone.Text), False) > &H7FFF Or Hex2Dec(UCase(txtTone.Text), False) < 0 Then
				IntResponse = MsgBox("Max Val for Tone is 011F Hex", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If
			
			str = Dec2Bin(Hex2Dec(UCase(txtTone.Text), False))
			' Same conversion as disable, but the leading binary character is forced to 1.
			str = "1" & Mid(str, 2)
			' 65536 is 2^16, added to the binary value before it is formatted to hex.
			HexIn = Dec2Hex(65536 + Bin2Dec(str), 2)
			Call CommP2K("AUD_TN_LST", AnsP2K, HexIn, "", True)
			
			' The tone buttons show only the last command sent. They are not tied to the value in
			' txtTone, so editing the box leaves the green marking unchanged.
			cmdEnableTone.BackColor = ButtonColorGreen
			cmdDisableTone.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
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
    Private Sub cmdTracActiveOfftoOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracActiveOfftoOn.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoST.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveSTtoOn.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoOn.BackColor = ButtonColorOrig

			Call CommP2K("TRAC_ACTIVE", AnsP2K, "03", HexOut, True)

			' Same rule as the Off-to-ST button: only "07" is shown red.
			If HexOut = "07" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoOn.BackColor = ButtonColorRed
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoOn.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdTracActiveOfftoST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracActiveOfftoST.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoST.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveSTtoOn.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoOn.BackColor = ButtonColorOrig

			Call CommP2K("TRAC_ACTIVE", AnsP2K, "01", HexOut, True)

			' Only the reply "07" turns the button red; any other reply, including an empty one,
			' turns it green.
			If HexOut = "07" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoST.BackColor = ButtonColorRed
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoST.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdTracActiveSTtoOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracActiveSTtoOn.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoST.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveSTtoOn.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoOn.BackColor = ButtonColorOrig

			Call CommP2K("TRAC_ACTIVE", AnsP2K, "02", HexOut, True)

			' Same rule as the Off-to-ST button: only "07" is shown red.
			If HexOut = "07" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveSTtoOn.BackColor = ButtonColorRed
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveSTtoOn.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdVibOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOff.Click
        ' After each click exactly one of the two buttons is green, marking the last state
        ' requested.
        CommP2K("AUD_CTRL", AnsP2K, "00", "", True)
        cmdVibOn.BackColor = ButtonColorOrig
        cmdVibOff.BackColor = ButtonColorGreen
    End Sub
    Private Sub cmdVibOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOn.Click
        CommP2K("AUD_CTRL", AnsP2K, "01", "", True)
        cmdVibOn.BackColor = ButtonColorGreen
        cmdVibOff.BackColor = ButtonColorOrig
    End Sub
    Private Sub opt1Freq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt1Freq.CheckedChanged
		' Nothing is changed while Me is Nothing.
		' CheckedChanged fires for the option being unchecked as well, so only the newly checked
		' one sets visibility. Reading Checked late-bound needs Option Strict Off.
		If CBool(eventSender.Checked) Then
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			' Each time this option is chosen, the level is reset to 7FFF, overwriting any value
			' typed in. The frequency text is kept.
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = False
			txtSecondLevel.Visible = False
			txtThirdFreq.Visible = False
			txtThirdLevel.Visible = False
			Line2.Visible = FALSE
			Line3.Visible = FALSE
			lblFrequency2.Visible = FALSE
			lblLevel2.Visible = FALSE
			lblFrequency3.Visible = FALSE
			lblLevel3.Visible = FALSE
		End If
    End Sub
    Private Sub opt2Freqs_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2Freqs.CheckedChanged
		If CBool(eventSender.Checked) Then
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = True
			txtSecondLevel.Visible = True
			txtSecondLevel.Text = "7FFF"
			txtThirdFreq.Visible = False
			txtThirdLevel.Visible = False
			Line2.Visible = TRUE
			Line3.Visible = FALSE
			lblFrequency2.Visible = TRUE
			lblLevel2.Visible = TRUE
			lblFrequency3.Visible = FALSE
			lblLevel3.Visible = FALSE
		End If
    End Sub
    Private Sub opt3Freqs_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt3Freqs.CheckedChanged
		If CBool(eventSender.Checked) Then
			' Every frequency row is shown here, so all three levels are reset.
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = True
			txtSecondLevel.Visible = True
			txtSecondLevel.Text = "7FFF"
			txtThirdFreq.Visible = True
			txtThirdLevel.Visible = True
			txtThirdLevel.Text = "7FFF"
			Line2.Visible = TRUE
			Line3.Visible = TRUE
			lblFrequency2.Visible = TRUE
			lblLevel2.Visible = TRUE
			lblFrequency3.Visible = TRUE
			lblLevel3.Visible = TRUE
		End If
    End Sub
    Private Sub cmdFactoryByteGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteGet.Click
        Try
            CommP2K("FACTORY_BYTE", AnsP2K, "00", HexOut, True)
            cmdFactoryByteSetIn.BackColor = IIf(HexOut = "01", ButtonColorGreen, ButtonColorOrig)
            cmdFactoryByteSetOut.BackColor = IIf(HexOut = "00", ButtonColorGreen, ButtonColorOrig)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFactoryByteSetIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteSetIn.Click
        Try
            CommP2K("FACTORY_BYTE", AnsP2K, "0101", HexOut, True)
            cmdFactoryByteSetIn.BackColor = ButtonColorGreen
            cmdFactoryByteSetOut.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFactoryByteSetOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteSetOut.Click
        Try
            CommP2K("FACTORY_BYTE", AnsP2K, "0100", HexOut, True)
            cmdFactoryByteSetIn.BackColor = ButtonColorOrig
            cmdFactoryByteSetOut.BackColor = ButtonColorGreen
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdLongStat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLongStat.Click
        Try
            Dim i As Integer
            Call CommP2K("LONG_STAT", AnsP2K, "00", HexOut, True)
            txtLongStatData.Text = HexOut
            txtLongStatHex0.Text = Mid(HexOut, 1, 2)
            Dim Bits As String = Microsoft.VisualBasic.Right("00000000" & Convert.ToString(CInt(Hex2Dec(Mid(HexOut & "00", 1, 2), False)), 2), 8)
            Dim BinBoxes() As System.Windows.Forms.TextBox = {txtLongStatBin7, txtLongStatBin6, txtLongStatBin5, txtLongStatBin4, txtLongStatBin3, txtLongStatBin2, txtLongStatBin1, txtLongStatBin0}
            For i = 0 To 7
                BinBoxes(i).Text = Mid(Bits, i + 1, 1)
            Next i
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdClearLongStat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearLongStat.Click
        Try
            txtLongStatData.Text = ""
            txtLongStatHex0.Text = ""
            For Each Box As System.Windows.Forms.TextBox In New System.Windows.Forms.TextBox() {txtLongStatBin0, txtLongStatBin1, txtLongStatBin2, txtLongStatBin3, txtLongStatBin4, txtLongStatBin5, txtLongStatBin6, txtLongStatBin7}
                Box.Text = ""
            Next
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

    Private Sub cmdSetTstDispMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispMain.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0100", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTstDispCLI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispCLI.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0101", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTstDispExternal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispExternal.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0102", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetFlipOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetFlipOpen.Click
        Try
            Call CommP2K("FLIP", AnsP2K, "40", "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then cmdSetFlipOpen.BackColor = ButtonColorGreen Else cmdSetFlipOpen.BackColor = ButtonColorRed
            cmdSetFlipClosed.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetFlipClosed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetFlipClosed.Click
        Try
            Call CommP2K("FLIP", AnsP2K, "00", "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then cmdSetFlipClosed.BackColor = ButtonColorGreen Else cmdSetFlipClosed.BackColor = ButtonColorRed
            cmdSetFlipOpen.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTstDispAllPixelsOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstDispAllPixelsOn.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0501", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTstDispAllPixelsOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstDispAllPixelsOff.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0500", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTstDispCheckerboardA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstDispCheckerboardA.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0502", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTstDispCheckerboardB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstDispCheckerboardB.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0503", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
