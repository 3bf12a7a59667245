' Handles the form's buttons for power-down, frame count, power level, ELP mode, chip register
' access, calibration and gain, each by sending one hex command string to the WLAN target through
' CommP2K. Every handler builds its command from a four-character prefix plus an optional
' argument, taken either from a fixed selector byte or from a text box. It then reads the reply
' from the HexOut and AnsP2K values that every handler here reuses after the call. Most handlers
' first reset a group of related buttons to ButtonColorOrig and then paint one button green or
' red, so the group shows only the latest result. Any exception is passed to ErrorHandler instead
' of escaping the click event.
Partial Public Class FormMain
	Inherits System.Windows.Forms.Form
#Region "Power Down Button"
	Private Sub ButtonPowerDownBT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerDownBT.Click
		Try

			' All three power-down buttons are reset before sending, so a color left by an earlier
			' click of another button in the group does not stay next to the new result.
			ButtonPowerDownWLAN.BackColor = ButtonColorOrig
			ButtonPowerDownBT.BackColor = ButtonColorOrig
			ButtonPowerDownBoth.BackColor = ButtonColorOrig

			' The command is the prefix 000B followed by the selector byte 01; the Both handler
			' below sends the same prefix with 02.
			Call CommP2K("WLAN", AnsP2K, "000B01", HexOut, True)
			' Success is judged only by the first two hex characters of the reply: 00 means
			' accepted, and anything else turns the button red, including an empty reply, for
			' which Mid returns an empty string.
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonPowerDownBT.BackColor = ButtonColorGreen
			Else
				ButtonPowerDownBT.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonPowerDownBoth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerDownBoth.Click
		Try

			ButtonPowerDownWLAN.BackColor = ButtonColorOrig
			ButtonPowerDownBT.BackColor = ButtonColorOrig
			ButtonPowerDownBoth.BackColor = ButtonColorOrig

			Call CommP2K("WLAN", AnsP2K, "000B02", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonPowerDownBoth.BackColor = ButtonColorGreen
			Else
				ButtonPowerDownBoth.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonSetNumberFrames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetNumberFrames.Click
		Try

			ButtonSetNumberFrames.BackColor = ButtonColorOrig

			' Val reads the leading number in the text box and yields 0 for empty or non-numeric
			' text, so a blank box still sends a command; Dec2Hex converts that number into the
			' hex argument appended after 000E.
			Call CommP2K("WLAN", AnsP2K, "000E" & Dec2Hex(Val(TextBoxNumberFrames.Text), 2), HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonSetNumberFrames.BackColor = ButtonColorGreen
			Else
				ButtonSetNumberFrames.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonPowerLevelGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerLevelGet.Click
		Try

			ButtonPowerLevelELP.BackColor = ButtonColorOrig
			ButtonPowerLevelPD.BackColor = ButtonColorOrig
			ButtonPowerLevelAwake.BackColor = ButtonColorOrig

			' 0010 takes no argument, and the first byte of its reply reports the current level
			' using the codes 00, 01 and 02, the same selectors the set handlers below append to
			' 0011.
			Call CommP2K("WLAN", AnsP2K, "0010", HexOut, True)
			' There is no Case Else, so an unrecognised or failed reply leaves all three buttons
			' at their original color rather than showing red.
			Select Case Mid(HexOut, 1, 2)
				Case "00"
					ButtonPowerLevelELP.BackColor = ButtonColorGreen
				Case "01"
					ButtonPowerLevelPD.BackColor = ButtonColorGreen
				Case "02"
					ButtonPowerLevelAwake.BackColor = ButtonColorGreen
			End Select

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonPowerLevelELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerLevelELP.Click
		Try

			ButtonPowerLevelELP.BackColor = ButtonColorOrig
			ButtonPowerLevelPD.BackColor = ButtonColorOrig
			ButtonPowerLevelAwake.BackColor = ButtonColorOrig

			' Selecting a level sends 0011 plus the selector; green here means the target accepted
			' the change, not that the level was read back.
			Call CommP2K("WLAN", AnsP2K, "001100", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonPowerLevelELP.BackColor = ButtonColorGreen
			Else
				ButtonPowerLevelELP.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonPowerLevelPD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerLevelPD.Click
		Try

			ButtonPowerLevelELP.BackColor = ButtonColorOrig
			ButtonPowerLevelPD.BackColor = ButtonColorOrig
			ButtonPowerLevelAwake.BackColor = ButtonColorOrig

			Call CommP2K("WLAN", AnsP2K, "001101", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonPowerLevelPD.BackColor = ButtonColorGreen
			Else
				ButtonPowerLevelPD.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonPowerLevelAwake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerLevelAwake.Click
		Try

			ButtonPowerLevelELP.BackColor = ButtonColorOrig
			ButtonPowerLevelPD.BackColor = ButtonColorOrig
			ButtonPowerLevelAwake.BackColor = ButtonColorOrig

			Call CommP2K("WLAN", AnsP2K, "001102", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonPowerLevelAwake.BackColor = ButtonColorGreen
			Else
				ButtonPowerLevelAwake.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonELPModeGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonELPModeGet.Click
		Try

			ButtonELPModeAuto.BackColor = ButtonColorOrig
			ButtonELPModeActive.BackColor = ButtonColorOrig
			ButtonELPModeShort.BackColor = ButtonColorOrig
			ButtonELPModeLong.BackColor = ButtonColorOrig

			' Same pattern as the power-level query: 0012 reads the mode, and the codes 00 to 03
			' map to Auto, Active, Short and Long, matching the selectors the set handlers append
			' to 0013. Any other reply leaves all four buttons uncolored.
			Call CommP2K("WLAN", AnsP2K, "0012", HexOut, True)
			Select Case Mid(HexOut, 1, 2)
				Case "00"
					ButtonELPModeAuto.BackColor = ButtonColorGreen
				Case "01"
					ButtonELPModeActive.BackColor = ButtonColorGreen
				Case "02"
					ButtonELPModeShort.BackColor = ButtonColorGreen
				Case "03"
					ButtonELPModeLong.BackColor = ButtonColorGreen
			End Select

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonELPModeAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonELPModeAuto.Click
		Try

			ButtonELPModeAuto.BackColor = ButtonColorOrig
			ButtonELPModeActive.BackColor = ButtonColorOrig
			ButtonELPModeShort.BackColor = ButtonColorOrig
			ButtonELPModeLong.BackColor = ButtonColorOrig

			' 00 selects Auto; the Active, Short and Long handlers differ only in their selectors
			' 01, 02 and 03 and in the button they paint.
			Call CommP2K("WLAN", AnsP2K, "001300", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonELPModeAuto.BackColor = ButtonColorGreen
			Else
				ButtonELPModeAuto.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonELPModeActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonELPModeActive.Click
		Try

			ButtonELPModeAuto.BackColor = ButtonColorOrig
			ButtonELPModeActive.BackColor = ButtonColorOrig
			ButtonELPModeShort.BackColor = ButtonColorOrig
			ButtonELPModeLong.BackColor = ButtonColorOrig

			Call CommP2K("WLAN", AnsP2K, "001301", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonELPModeActive.BackColor = ButtonColorGreen
			Else
				ButtonELPModeActive.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonELPModeShort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonELPModeShort.Click
		Try

			ButtonELPModeAuto.BackColor = ButtonColorOrig
			ButtonELPModeActive.BackColor = ButtonColorOrig
			ButtonELPModeShort.BackColor = ButtonColorOrig
			ButtonELPModeLong.BackColor = ButtonColorOrig

			Call CommP2K("WLAN", AnsP2K, "001302", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonELPModeShort.BackColor = ButtonColorGreen
			Else
				ButtonELPModeShort.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonELPModeLong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonELPModeLong.Click
		Try

			ButtonELPModeAuto.BackColor = ButtonColorOrig
			ButtonELPModeActive.BackColor = ButtonColorOrig
			ButtonELPModeShort.BackColor = ButtonColorOrig
			ButtonELPModeLong.BackColor = ButtonColorOrig

			Call CommP2K("WLAN", AnsP2K, "001303", HexOut, True)
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonELPModeLong.BackColor = ButtonColorGreen
			Else
				ButtonELPModeLong.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonChipRegisterQuery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChipRegisterQuery.Click
		Try

			ButtonChipRegisterQuery.BackColor = ButtonColorOrig
			ButtonChipRegisterWrite.BackColor = ButtonColorOrig

			' Only the length is checked: it must be exactly 8 characters, meaning 4 bytes written
			' as hex, so 0000001A passes, while 1A is refused with a message before anything is
			' sent. The text itself is sent as typed.
			If Len(TextBoxChipRegisterAddress.Text) <> 8 Then
				IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 4 byte hex address.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			Call CommP2K("WLAN", AnsP2K, "0015" & TextBoxChipRegisterAddress.Text, HexOut, True)
			' Unlike the other handlers, success here is decided by the status in AnsP2K. The
			' whole of HexOut is then shown as the register value, rather than only its first byte
			' being tested.
			If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
				ButtonChipRegisterQuery.BackColor = ButtonColorGreen
				TextBoxChipRegisterValue.Text = HexOut
			Else
				ButtonChipRegisterQuery.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonChipRegisterWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChipRegisterWrite.Click
		Try

			ButtonChipRegisterQuery.BackColor = ButtonColorOrig
			ButtonChipRegisterWrite.BackColor = ButtonColorOrig

			If Len(TextBoxChipRegisterAddress.Text) <> 8 Then
				IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 4 byte hex address.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			' Both the address and the value must be 8 characters. The command is then 0014, the
			' address and the value concatenated, which comes to 20 characters in all.
			If Len(TextBoxChipRegisterValue.Text) <> 8 Then
				IntResponse = MsgBox("Not a Valid Selection for Value.  Must specify a 4 byte hex value.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			Call CommP2K("WLAN", AnsP2K, "0014" & TextBoxChipRegisterAddress.Text & TextBoxChipRegisterValue.Text, HexOut, True)
			' The write reuses the first-byte test of HexOut, not the AnsP2K status that the query
			' checks.
			If Mid(HexOut, 1, 2) = "00" Then
				ButtonChipRegisterWrite.BackColor = ButtonColorGreen
			Else
				ButtonChipRegisterWrite.BackColor = ButtonColorRed
			End If

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonSaveCalNVS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCalNVS.Click
		Try

			' The command 0022 takes no argument; no button is colored and the reply is not
			' examined.
			Call CommP2K("WLAN", AnsP2K, "0022", HexOut, True)

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonStartRadioTune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartRadioTune.Click
		Try

			' The channel must be given as 8 hex characters, and it is appended unchanged after
			' 0018.
			If Len(TextBoxStartRadioTuneChannel.Text) <> 8 Then
				IntResponse = MsgBox("Not a Valid Selection for Channel.  Must specify a 4 byte hex value.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			Call CommP2K("WLAN", AnsP2K, "0018" & TextBoxStartRadioTuneChannel.Text, HexOut, True)

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonTXCalibrationStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTXCalibrationStart.Click
		Try

			' Start and stop share the prefix 0017 and differ only in the selector, 00 here and 01
			' in the stop handler; neither one inspects the reply.
			Call CommP2K("WLAN", AnsP2K, "001700", HexOut, True)

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonTXCalibrationStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTXCalibrationStop.Click
		Try

			Call CommP2K("WLAN", AnsP2K, "001701", HexOut, True)

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonGainGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGainGet.Click
		Try

			Call CommP2K("WLAN", AnsP2K, "0020", HexOut, True)
			' The raw reply goes into the same box that ButtonGainSet_Click reads, so a value
			' fetched here can be sent back unchanged if it is 8 characters long.
			TextBoxGainData.Text = HexOut

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonGainSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGainSet.Click
		Try

			' As with the other 4-byte inputs, only the length of 8 is checked before the text is
			' appended to 0021.
			If Len(TextBoxGainData.Text) <> 8 Then
				IntResponse = MsgBox("Not a Valid Selection for Data.  Must specify a 4 byte hex value.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			Call CommP2K("WLAN", AnsP2K, "0021" & TextBoxGainData.Text, HexOut, True)

		Catch myException As Exception
			Call ErrorHandler(myException, "", Nothing, Nothing)
		End Try
	End Sub

#End Region

End Class
