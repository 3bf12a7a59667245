Imports VB = Microsoft.VisualBasic
Partial Class FormGSM_CIT
    Inherits System.Windows.Forms.Form

    Private Sub cmdRTCCExecute_Click(sender As Object, e As EventArgs) Handles cmdRTCCExecute.Click
        Try


            ' RTCC Write (Set Time)
            '             FORMAT
            ' Send: 00 dddd tttttttt <CR><LF>
            ' Receive:<CR><LF>
            ' <CR><LF>
            ' Command: 00 Write to RTCC
            ' dddd 2 byte day counter from 1980
            ' tttttttt 4 byte time of day counter
            ' RTCC Read (Get Time)
            ' Send: 01 <CR><LF>
            ' Command: 01 Read from RTCC
            ' Receive: OK<CR><LF>
            ' <CR><LF>
            ' <CR><LF>
            ' dddd 2 byte day counter from 1980
            ' tttttttt 4 byte time of day counter
            If OptRTCCGet.Checked Then HexIn = "01"
            If OptRTCCSet.Checked Then HexIn = "00"


            Select Case HexIn
                Case "00"
                    ' The day counter is 2 bytes, so it must be 4 hex digits. The time counter is
                    ' 4 bytes, so 8 hex digits.
                    If Len(txtRTCCDay.Text) <> 4 Then
                        IntResponse = VB.MsgBox("Incorrect Day Counter.  Must be 2 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    If Len(txtRTCCTime.Text) <> 8 Then
                        IntResponse = VB.MsgBox("Incorrect Time.  Must be 4 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    ' For example, "00" & "1234" & "00ABCDEF" sends 14 digits.
                    HexIn = HexIn & txtRTCCDay.Text & txtRTCCTime.Text
                    ' A write expects no data back, so no output buffer is passed.
                    CommP2K("RTCC", AnsP2K, HexIn, "", True)
                Case "01"
                    CommP2K("RTCC", AnsP2K, HexIn, HexOut, True)
                    ' A valid reply is exactly 12 digits: 4 for the day, then 8 for the time. Any
                    ' other length shows "Unknown" in both boxes.
                    If Len(HexOut) = 12 Then
                        txtRTCCDay.Text = VB.Mid(HexOut, 1, 4)
                        txtRTCCTime.Text = VB.Mid(HexOut, 5, 8)
                        Exit Select
                    End If
                    txtRTCCDay.Text = "Unknown"
                    txtRTCCTime.Text = "Unknown"
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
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
    Private Sub cmdINVM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdINVM.Click
        Try

            If ComboINVM.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for INVM", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' A literal empty string is passed where the reply would go, so anything written back
            ' to that argument is not kept.
            Call CommP2K("INVM", AnsP2K, Mid(ComboINVM.Text, 1, 2), "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub chkCLIDisplay_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCLIDisplay.CheckStateChanged
		
		Try
			
			If chkCLIDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0200", "", True)
			End If
			If chkCLIDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
				' Setting chkMainDisplay to Unchecked fires its CheckStateChanged handler, so
				' "0100" goes out twice. It does not loop back, because that handler only touches
				' this box on Checked.
				If chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
					Call CommP2K("LEDS", AnsP2K, "0100", "", True)
					chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked
				End If
				' The first byte of each LEDS payload in this file names the target: 00 keypad, 01
				' main display, 02 CLI display, 03 red LED, 04 green LED. Indeterminate matches
				' neither branch, so nothing is sent.
				Call CommP2K("LEDS", AnsP2K, "0201", "", True)
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub chkGreenLed_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGreenLed.CheckStateChanged
		
		Try
			
			If chkGreenLed.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0400", "", True)
			End If
			If chkGreenLed.CheckState = System.Windows.Forms.CheckState.Checked Then
				' The on payload for the LEDs is longer than the display and keypad ones. The red
				' LED uses the same tail after its 03 byte.
				Call CommP2K("LEDS", AnsP2K, "0406030C00", "", True)
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub chkKeypad_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkKeypad.CheckStateChanged
		
		Try
			
			If chkKeypad.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0000", "", True)
			End If
			If chkKeypad.CheckState = System.Windows.Forms.CheckState.Checked Then
				Call CommP2K("LEDS", AnsP2K, "0001", "", True)
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub chkMainDisplay_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMainDisplay.CheckStateChanged
		
		Try
			
			'This event turns on or off the main display on the phone GUI.
			
			If chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0100", "", True)
			End If
			If chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
				If chkCLIDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
					Call CommP2K("LEDS", AnsP2K, "0200", "", True)
					chkCLIDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked
				End If
				Call CommP2K("LEDS", AnsP2K, "0101", "", True)
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub chkRedLed_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRedLed.CheckStateChanged
		
		
		Try
			
			If chkRedLed.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0300", "", True)
			End If
			If chkRedLed.CheckState = System.Windows.Forms.CheckState.Checked Then
				Call CommP2K("LEDS", AnsP2K, "0306030C00", "", True)
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdAUD_EMU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAUD_EMU.Click
		Try
			DialogResult = MessageBox.Show("You have chosen to start FTM_AUD_EMU Mode.  Sending this command will cause the radio to de-enumerate to perform its functionality.  Please refer to the test command document for complete details." & "Are you sure you want to start FTM_AUD_EMU Mode?", "FTM_AUD_EMU Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
			If (DialogResult = DialogResult.No) Then
				Exit Sub
			End If

			' The response argument is a literal empty string, so no response data is kept. Only
			' AnsQC is updated.
			Call CommQC("FTM_AUD_EMU", AnsQC, "", "", True)

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdAUD_SAMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAUD_SAMP.Click
		
		Dim RateIN, TimeIN As String
		Dim i As Integer
        Dim SplitArray() As String
		
		Try
			
			
			RateIN = ""
			TimeIN = ""
			SplitArray = Nothing
			
 			If optAUD_SAMPRate8.Checked = True Then RateIN = "08" 'OFFSET:00 = 0x08, Rate = 8K Samples/sec
			If optAUD_SAMPRate16.Checked = True Then RateIN = "10" 'OFFSET:00 = 0x10, Rate = 16K Samples/sec
			
			If optAUD_SAMPTime20.Checked = True Then TimeIN = "14" 'OFFSET:01 = 0x14, Time = 20mS
			If optAUD_SAMPTime40.Checked = True Then TimeIN = "28" 'OFFSET:01 = 0x28, Time = 40mS
			If optAUD_SAMPTime60.Checked = True Then TimeIN = "3C" 'OFFSET:01 = 0x3C, Time = 60ms
			If optAUD_SAMPTime80.Checked = True Then TimeIN = "50" 'OFFSET:01 = 0x50, Time = 80ms
			If optAUD_SAMPTime100.Checked = True Then TimeIN = "64" 'OFFSET:01 = 0x64, Time = 100ms
			
			' Two bytes: rate code, then capture time in milliseconds as one hex byte, e.g. 60 ms
			' is 0x3C.
			HexIn = RateIN & TimeIN
			
			' The flag is raised only around this call, so later commands do not poll.
			Poll_After_Command = True
            CommP2K("AUD_SAMP", AnsP2K, HexIn, HexOut, True)
			Poll_After_Command = False
			
			If HexOut <> "" Then
				
				' The first two bytes of the reply are the sample count; the rest is sample data.
				txtAUD_SAMPSamples.Text = CStr(Hex2Dec(VB.Mid(HexOut, 1, 4), False))
				txtAUD_SAMP.Text = VB.Mid(HexOut, 5)
				
				If PollingHexData <> "" Then
                    ' Polled replies are joined by this marker. Element 0 is kept whole, and later
                    ' elements lose the frame header before the marker.
                    SplitArray = Split(PollingHexData, "010000000000")
					For i = 1 To UBound(SplitArray)
						If CmdFormat = "P2K" Then
							' P2K frames drop 16 hex characters (8 bytes), P2K05 frames drop 24
							' (12 bytes). Other formats are appended unchanged.
							SplitArray(i) = Mid(SplitArray(i), 17)
						ElseIf CmdFormat = "P2K05" Then 
							SplitArray(i) = Mid(SplitArray(i), 25)
						End If
					Next 
					txtAUD_SAMP.Text = txtAUD_SAMP.Text & Join(SplitArray, "")
				End If
			Else
				txtAUD_SAMPSamples.Text = "0"
				txtAUD_SAMP.Text = ""
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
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
    Private Sub cmdAutoCycleEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAutoCycleEnable.Click
		
		Try
			
			' This sets the form's DialogResult property, not a local variable.
			DialogResult = MessageBox.Show("You have chosen to start AUTOCYCLE Mode.  The only way to exit AUTOCYCLE Mode is to Power Cylce the Radio.  Are you sure you want to start AUTOCYCLE Mode?", "AUTOCYCLE Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
			
			' Only an explicit No stops here. Per the prompt, once "01" is sent the radio leaves
			' this mode only by a power cycle.
			If DialogResult = System.Windows.Forms.DialogResult.No Then Exit Sub
			
			' AnsP2K is not read after any CommP2K call in this file.
			Call CommP2K("AUTOCYCLE", AnsP2K, "01", "", True)
			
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
    Private Sub cmdEchoCancelOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEchoCancelOff.Click
		
		Try
			
			Call CommP2K("AUD_CTRL", AnsP2K, "08", "", True)
			
			cmdEchoCancelOn.BackColor = ButtonColorOrig
			cmdEchoCancelOff.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdEchoCancelOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEchoCancelOn.Click
		
		Try
			
			Call CommP2K("AUD_CTRL", AnsP2K, "09", "", True)
			
			cmdEchoCancelOn.BackColor = ButtonColorGreen
			cmdEchoCancelOff.BackColor = ButtonColorOrig
			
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
    Private Sub cmdPDSVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDSVersion.Click

        Try

            Select Case SubMA

                Case SubMAType.i6246

                    CommP2K("RDELEM", AnsP2K, "043A000100000017", HexOut, True)
                    ' Replies of two characters or fewer are left unchanged.
                    If Len(HexOut) > 2 Then
                        ' With no "00" after the first two characters, everything after them is
                        ' kept.
                        If InStr(3, HexOut, "00") = 0 Then
                            HexOut = Mid(HexOut, 3)
                        Else
                            ' Keeps the text after the first two characters, up to the first "00"
                            ' found from position 3; e.g. "0141420043" gives InStr 7, so Mid(…, 3,
                            ' 4) = "4142".
                            HexOut = Mid(HexOut, 3, InStr(3, HexOut, "00") - 3)
                        End If
                    End If
                    ' Cleared first so an empty reply leaves no earlier version shown.
                    Me.txtPDSVersion.Text = ""
                    If HexOut <> "" Then Me.txtPDSVersion.Text = Hex2Ascii(HexOut, False)

                Case Else
                    IntResponse = MsgBox("This command is not available for this MA selection.", MsgBoxStyle.Critical, "Error")
                    Exit Sub

            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSetAudLvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetAudLvl.Click
        Try
            HexIn = Hex(UpDownAudLvl.Value)
            ' AUD_LVL takes the level as one byte (the Get sends 80), zero-padded to two digits. A
            ' value above 255 makes the padding count negative and throws, so the up-down range must
            ' stay within 0 to 255.
            HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            CommP2K("AUD_LVL", AnsP2K, HexIn, HexOut, True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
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
		' Nothing is changed while FormGSM_CITPtr is Nothing.
		If FormGSM_CITPtr Is Nothing Then
            Exit Sub
        End If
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
		If FormGSM_CITPtr Is Nothing Then
            Exit Sub
        End If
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
		If FormGSM_CITPtr Is Nothing Then
            Exit Sub
        End If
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

    Private Sub cmdNoiseSupOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNoiseSupOn.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0B", "", True)
            cmdNoiseSupOn.BackColor = ButtonColorGreen
            cmdNoiseSupOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdNoiseSupOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNoiseSupOff.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0A", "", True)
            cmdNoiseSupOff.BackColor = ButtonColorGreen
            cmdNoiseSupOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPWROFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPWROFF.Click
        Try
            CommP2K("PWR_OFF", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTstDispPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstDispPreset.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "02" & Mid(ComboTstDisp.Text, 1, 2), HexOut, True)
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

    Private Sub ButtonTST_DISPShift_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPShift.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "06" & Mid(ComboBoxTST_DISPShift.Text, 1, 2) & Dec2Hex(Val(TextBoxTST_DISPShiftPeriod.Text), 2) & Dec2Hex(Val(TextBoxTST_DISPShiftNumPixels.Text), 2), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkCameraFlash_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCameraFlash.CheckStateChanged
        Try
            If chkCameraFlash.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "0701", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0700", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAUD_PLAY_MEDIA_FILEEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAUD_PLAY_MEDIA_FILEEnable.Click
        Try
            CommP2K("AUD_PLAY_MEDIA_FILE", AnsP2K, "01" & Ascii2Hex(TextBoxAUD_PLAY_MEDIA_FILE.Text) & "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAUD_PLAY_MEDIA_FILEDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAUD_PLAY_MEDIA_FILEDisable.Click
        Try
            CommP2K("AUD_PLAY_MEDIA_FILE", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorOff.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorQuarter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorQuarter.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "19", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorHalf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorHalf.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "32", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorThreeQuarter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorThreeQuarter.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "4B", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorFull_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorFull.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "64", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSSOCBCI_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSSOCBCI.CheckedChanged
        Try
            If CheckBoxLEDSSOCBCI.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1901", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1900", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSSOL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSSOL.CheckedChanged
        Try
            If CheckBoxLEDSSOL.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1801", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1800", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsBlack_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsBlack.CheckedChanged
        Try
            If chkFunLightsBlack.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1001", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1000", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsRed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsRed.CheckedChanged
        Try
            If chkFunLightsRed.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1101", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1100", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsGreen_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsGreen.CheckedChanged
        Try
            If chkFunLightsGreen.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1201", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1200", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsYellow_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsYellow.CheckedChanged
        Try
            If chkFunLightsYellow.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1301", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1300", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsBlue_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsBlue.CheckedChanged
        Try
            If chkFunLightsBlue.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1401", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1400", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsMagenta_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsMagenta.CheckedChanged
        Try
            If chkFunLightsMagenta.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1501", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1500", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsCyan_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsCyan.CheckedChanged
        Try
            If chkFunLightsCyan.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1601", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1600", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkFunLightsWhite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFunLightsWhite.CheckedChanged
        Try
            If chkFunLightsWhite.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1701", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1700", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkCameraTorch_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCameraTorch.CheckStateChanged
        Try
            If chkCameraTorch.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "060701", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "060700", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkExtKeypad_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkExtKeypad.CheckStateChanged
        Try
            If chkExtKeypad.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "0501", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0500", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkGreen_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGreen.CheckStateChanged
        Try
            If chkGreen.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "0801", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0800", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkOrange_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOrange.CheckStateChanged
        Try
            If chkOrange.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "0802", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0800", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkRed_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRed.CheckStateChanged
        Try
            If chkRed.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "0803", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0800", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAUD_LPBK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAUD_LPBK.Click
        Try
            CommP2K("AUD_LPB", AnsP2K, IIf(RadioButtonAUD_LPBKEnable.Checked, "01", "00") & Mid(ComboBoxAUD_LPBK.Text, 1, 2), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetLightSensor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGetLightSensor.Click
        Try
            CommP2K("LIGHT_SENSOR", AnsP2K, "00", HexOut, True)
            TextBoxLightSensor.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetLightSensorP2K05_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGetLightSensorP2K05.Click
        Try
            CommP2K("LIGHT_SENSOR", AnsP2K, "0000", HexOut, True)
            TextBoxLightSensor.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMIDIEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonMIDIEnable.Click
        Try
            Call CommP2K("MIDI", AnsP2K, "01", "", True)
            ButtonMIDIEnable.BackColor = ButtonColorGreen
            ButtonMIDIDisable.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMIDIDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonMIDIDisable.Click
        Try
            Call CommP2K("MIDI", AnsP2K, "00", "", True)
            ButtonMIDIDisable.BackColor = ButtonColorGreen
            ButtonMIDIEnable.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdMFTLeftOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMFTLeftOn.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0D", "", True)
            cmdMFTLeftOn.BackColor = ButtonColorGreen
            cmdMFTLeftOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdMFTLeftOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMFTLeftOff.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0C", "", True)
            cmdMFTLeftOff.BackColor = ButtonColorGreen
            cmdMFTLeftOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdMFTRightOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMFTRightOn.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0F", "", True)
            cmdMFTRightOn.BackColor = ButtonColorGreen
            cmdMFTRightOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdMFTRightOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMFTRightOff.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0E", "", True)
            cmdMFTRightOff.BackColor = ButtonColorGreen
            cmdMFTRightOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSidetoneOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSidetoneOn.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "07", "", True)
            cmdSidetoneOn.BackColor = ButtonColorGreen
            cmdSidetoneOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSidetoneOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSidetoneOff.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "06", "", True)
            cmdSidetoneOff.BackColor = ButtonColorGreen
            cmdSidetoneOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRGBFill_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRGBFill.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "05" & txtSupportingData.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdVSTVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVSTVersion.Click
        Try
            CommP2K("VERSION", AnsP2K, "0B", HexOut, True)
            txtVSTVersion.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
