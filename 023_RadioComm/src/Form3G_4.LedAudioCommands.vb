' Event handlers that turn user actions on the form into hex-payload commands sent through
' CommP2K. They drive the LED, display, audio tone, loopback, echo cancel, tone list and autocycle
' settings, and two handlers clear result fields. Every command call passes a command name,
' AnsP2K, a hex string, an empty string and True. For on/off button pairs, the chosen button turns
' ButtonColorGreen and its partner returns to ButtonColorOrig, so the colours show the last
' command that was sent. HexIn and IntResponse are shared scratch variables declared outside these
' handlers, and every exception is passed to ErrorHandler.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3G_4
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' Keeps the CLI display and the main display from being on together. In the LEDS payloads
	''' here, the first two hex digits differ per control and the next two are 00 when unchecked and
	''' 01 when checked.
	''' </summary>
	Private Sub chkCLIDisplay_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCLIDisplay.CheckStateChanged
		
		Try
			
			If chkCLIDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0200", "", True)
			End If
			If chkCLIDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
				' Before enabling the CLI display, the main display is switched off and its box
				' cleared. Clearing the box raises chkMainDisplay_CheckStateChanged, which sends
				' 0100 again, so the radio receives that command twice.
				If chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
					Call CommP2K("LEDS", AnsP2K, "0100", "", True)
					chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked
				End If
				Call CommP2K("LEDS", AnsP2K, "0201", "", True)
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' The green LED uses the same pattern as the red LED, with 04 as the leading byte instead of
	''' 03.
	''' </summary>
	Private Sub chkGreenLed_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGreenLed.CheckStateChanged
		
		Try
			
			If chkGreenLed.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0400", "", True)
			End If
			If chkGreenLed.CheckState = System.Windows.Forms.CheckState.Checked Then
				' The checked payload carries three more bytes after 0406, unlike the two-byte
				' keypad and display payloads.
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
	
	''' <summary>
	''' This mirrors chkCLIDisplay_CheckStateChanged with the two displays' roles swapped.
	''' </summary>
	Private Sub chkMainDisplay_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMainDisplay.CheckStateChanged
		
		Try
			
			'This event turns on or off the main display on the phone GUI.
			
			If chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				Call CommP2K("LEDS", AnsP2K, "0100", "", True)
			End If
			If chkMainDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
				If chkCLIDisplay.CheckState = System.Windows.Forms.CheckState.Checked Then
					Call CommP2K("LEDS", AnsP2K, "0200", "", True)
					' Unchecking the CLI box raises its own handler, which sends 0200 a second
					' time.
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
				' The red LED checked payload has the same trailing bytes as the green LED
				' payload, with 03 as the leading byte.
				Call CommP2K("LEDS", AnsP2K, "0306030C00", "", True)
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdAlertDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAlertDisable.Click
		
		Try
			
			' The disable payload is 28 zero hex digits, the same length as the enable payload.
			Call CommP2K("AUD_TN_GEN", AnsP2K, "0000000000000000000000000000", "", True)
			
			' The colours are only updated if CommP2K returns without throwing, so on failure the
			' buttons keep showing the previous state.
			cmdAlertEnable.BackColor = ButtonColorOrig
			cmdAlertDisable.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdAlertEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAlertEnable.Click
		
		Try
			
			' The enable payload is a fixed 14-byte value with no user input.
			Call CommP2K("AUD_TN_GEN", AnsP2K, "81005A837FFF0000000000000000", "", True)
			
			cmdAlertEnable.BackColor = ButtonColorGreen
			cmdAlertDisable.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdAudLpbkCodec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkCodec.Click
		
		Try
			
			' For AUD_LPB, each enable code differs from its disable code only in the lowest bit:
			' codec 0D/0C, PCAP 01/00 and vocoder 0F/0E.
			Call CommP2K("AUD_LPB", AnsP2K, "0D", "", True)
			
			cmdAudLpbkCodec.BackColor = ButtonColorGreen
			cmdAudLpbkCodecDisable.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdAudLpbkCodecDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkCodecDisable.Click
		
		Try
			
			Call CommP2K("AUD_LPB", AnsP2K, "0C", "", True)
			
			cmdAudLpbkCodec.BackColor = ButtonColorOrig
			cmdAudLpbkCodecDisable.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdAudLpbkPCAP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkPCAP.Click
		
		Try
			
			Call CommP2K("AUD_LPB", AnsP2K, "01", "", True)
			
			cmdAudLpbkPCAP.BackColor = ButtonColorGreen
			cmdAudLpbkPCAPDisable.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdAudLpbkPCAPDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkPCAPDisable.Click
		
		Try
			
			Call CommP2K("AUD_LPB", AnsP2K, "00", "", True)
			
			cmdAudLpbkPCAP.BackColor = ButtonColorOrig
			cmdAudLpbkPCAPDisable.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' The vocoder loopback needs a parameter from ComboVocoder, which is appended to the 0F
	''' prefix.
	''' </summary>
	Private Sub cmdAudLpbkVocoder_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkVocoder.Click
		
		Try
			
			' SelectedIndex is -1 when nothing in the list is selected. The handler then reports
			' an error and sends nothing.
			If ComboVocoder.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for Vocoder Parameter", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			Else
				' Only the first two characters of the combo text are read. Val turns them into a
				' number, stopping at the first non-numeric character, so an entry starting "05"
				' gives 5 and one starting with letters gives 0. Dec2Hex then converts that number
				' to hex.
				HexIn = Dec2Hex(Val(Mid(ComboVocoder.Text, 1, 2)), 1)
				HexIn = "0F" & HexIn
				Call CommP2K("AUD_LPB", AnsP2K, HexIn, "", True)
				
				cmdAudLpbkVocoder.BackColor = ButtonColorGreen
				cmdAudLpbkVocoderDisable.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Builds the same parameter as cmdAudLpbkVocoder_Click, so enabling and disabling send the
	''' same parameter byte.
	''' </summary>
	Private Sub cmdAudLpbkVocoderDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkVocoderDisable.Click
		
		Try
			
			If ComboVocoder.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for Vocoder Parameter", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			Else
				HexIn = Dec2Hex(Val(Mid(ComboVocoder.Text, 1, 2)), 1)
				' The 0E prefix is the disable form of the 0F prefix.
				HexIn = "0E" & HexIn
				Call CommP2K("AUD_LPB", AnsP2K, HexIn, "", True)
				cmdAudLpbkVocoder.BackColor = ButtonColorOrig
				cmdAudLpbkVocoderDisable.BackColor = ButtonColorGreen
			End If
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Autocycle is only sent after an explicit Yes in the confirmation dialog.
	''' </summary>
	Private Sub cmdAutoCycleEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAutoCycleEnable.Click
		
		Try
			
			' The answer is stored in the form's DialogResult property and compared on the next
			' line.
			DialogResult = MessageBox.Show("You have chosen to start AUTOCYCLE Mode.  The only way to exit AUTOCYCLE Mode is to Power Cylce the Radio.  Are you sure you want to start AUTOCYCLE Mode?", "AUTOCYCLE Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
			
			' Choosing No returns before any command is sent. Per the message text, once AUTOCYCLE
			' is sent it can only be left by power cycling the radio.
			If DialogResult = System.Windows.Forms.DialogResult.No Then Exit Sub
			
			Call CommP2K("AUTOCYCLE", AnsP2K, "01", "", True)
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Clears the three frequency/level text-box pairs, changing only local fields and sending
	''' nothing to the radio.
	''' </summary>
	Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
		
		Try
			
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
	
	''' <summary>
	''' Empties the long-status data, hex and eight binary text boxes without contacting the radio.
	''' </summary>
	Private Sub cmdClearLongStat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearLongStat.Click
		
		Try
			
			txtLongStatData.Text = ""
			txtLongStatHex0.Text = ""
			txtLongStatBin0.Text = ""
			txtLongStatBin1.Text = ""
			txtLongStatBin2.Text = ""
			txtLongStatBin3.Text = ""
			txtLongStatBin4.Text = ""
			txtLongStatBin5.Text = ""
			txtLongStatBin6.Text = ""
			txtLongStatBin7.Text = ""
			' Each label is reset to its caption with nothing after the colon.
			lblSABit.Text = "SA Bit:"
			lblTraffChanBit.Text = "Traffic Channel Bit:"
			lblBCBit.Text = "BC Bit:"
			lblSDBit.Text = "SD Bit:"
			lblChannel.Text = "Channel: "
			lblFrequencyHopping.Text = "Frequency Hopping:"
			lblInitComplete.Text = "Init Complete:"
			lblScanMode.Text = "MS in Scan Mode:"
			lblIdleMode.Text = "MS in Idle Mode:"
			lblCampStatus.Text = "Camp Status:"
			lblTestMode.Text = "Test Mode:"
			lblIR0.Text = "IR0:"
			lblIR1.Text = "IR1:"
			lblIR2.Text = "IR2:"
			lblIR3.Text = "IR3:"
			lblCallStatus.Text = "Call Status:"
			lblHeadset.Text = "Headset:"
			lblTBFStatus.Text = "TBF Status: "
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Sends the tone number from txtTone to AUD_TN_LST with the leading binary digit forced to 0.
	''' cmdEnableTone_Click does the same with that digit forced to 1.
	''' </summary>
	Private Sub cmdDisableTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDisableTone.Click
		
		Dim str As String
		
		Try
			
			' txtTone is read as hex and must lie between 0 and &H7FFF inclusive. The text is
			' upper-cased first, so lower-case hex digits are accepted as well.
			If Hex2Dec(UCase(txtTone.Text), False) > &H7FFF Or Hex2Dec(UCase(txtTone.Text), False) < 0 Then
				IntResponse = MsgBox("Max Val for Tone is 011F Hex", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If
			
			' The value goes from hex to decimal to a binary string, so the first character can be
			' replaced. The result is then rebuilt through Bin2Dec and Dec2Hex with a width
			' argument of 2.
			str = Dec2Bin(Hex2Dec(UCase(txtTone.Text), False))
			' Mid(str, 2) drops the first binary digit, and "0" takes its place.
			str = "0" & Mid(str, 2)
			HexIn = Dec2Hex(Bin2Dec(str), 2)
			Call CommP2K("AUD_TN_LST", AnsP2K, HexIn, "", True)
			
			cmdEnableTone.BackColor = ButtonColorOrig
			cmdDisableTone.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Echo cancellation uses AUD_CTRL with 08 for off and 09 for on.
	''' </summary>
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
	
	''' <summary>
	''' Uses the same range check and hex/binary round trip as cmdDisableTone_Click, with the enable
	''' bit set instead of cleared.
	''' </summary>
	Private Sub cmdEnableTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEnableTone.Click
		
		Dim str As String
		
		Try
			
			If Hex2Dec(UCase(txtTone.Text), False) > &H7FFF Or Hex2Dec(UCase(txtTone.Text), False) < 0 Then
				IntResponse = MsgBox("Max Val for Tone is 011F Hex", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If
			
			str = Dec2Bin(Hex2Dec(UCase(txtTone.Text), False))
			' The leading binary digit is replaced by 1 instead of 0.
			str = "1" & Mid(str, 2)
			' 65536 is added to the rebuilt number before it is converted, so the enable payload
			' is built from a value at least 65536. The disable handler adds nothing.
			HexIn = Dec2Hex(65536 + Bin2Dec(str), 2)
			Call CommP2K("AUD_TN_LST", AnsP2K, HexIn, "", True)
			
			cmdEnableTone.BackColor = ButtonColorGreen
			cmdDisableTone.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
