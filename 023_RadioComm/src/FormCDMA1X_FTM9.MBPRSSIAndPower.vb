' Button handlers that each send one factory test command to the radio through CommQC and show the
' reply on the form. Each handler first resets its button to ButtonColorOrig. It then builds a hex
' parameter string from form controls, calls CommQC with a command name, and reads the AnsQC flag
' and HexOut reply string, neither of which is declared in these methods. A true AnsQC means the
' exchange succeeded. Most replies open with a one-byte status, where "00" paints the button green
' and "01" or "02" paint it red. Multi-byte fields pass through ByteSwap on the way out and on the
' way back in.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports
Imports System.Data.SqlClient

Partial Public Class FormCDMA1X_FTM9
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

#Region "QCOM Functions"

	Private Sub ButtonGetRSSICalPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetRSSICalPoint.Click
		Dim RSSI_Temp As Integer
		Dim GainStateHex As String
		Dim RFLevelHex As String

		Try
			GainStateHex = ""
			RFLevelHex = ""

			ButtonGetRSSICalPoint.BackColor = ButtonColorOrig

			' An index of -1 means nothing is chosen in the combo box, so nothing is sent.
			If ComboBoxGetRSSICalPointGainState.SelectedIndex = -1 Then
				MsgBox("Not a valid selection for gain state.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			' Only indexes 0 to 3 are mapped, putting the gain state in the first byte with a zero
			' byte after it. Any higher index leaves GainStateHex empty, and the command is then
			' sent with the RF level alone.
			Select Case ComboBoxGetRSSICalPointGainState.SelectedIndex
				Case 0
					GainStateHex = "0000"
				Case 1
					GainStateHex = "0100"
				Case 2
					GainStateHex = "0200"
				Case 3
					GainStateHex = "0300"
			End Select

			' Val turns text that is not numeric into 0. The level is formatted as a two-byte
			' field and then byte-swapped so it goes out in the order the other multi-byte fields
			' use.
			RFLevelHex = ByteSwap(Dec2Hex(Val(TextBoxGetRSSICalPointRFLevel.Text), 2))

			' The payload is four bytes: the gain state field followed by the RF level field.
			Call CommQC("FTM_MF_GET_RSSI_CAL_POINT_RBRMBD", AnsQC, GainStateHex & RFLevelHex, HexOut, True)

			If AnsQC = True Then
				' The value is read from character 5 on, skipping the first two reply bytes. A
				' decoded 32767 is treated as the marker for a gain state the radio rejected, so
				' it is caught before the sign conversion.
				If Hex2Dec(ByteSwap(Mid(HexOut, 5)), False) = 32767 Then
					TextBoxGetRSSICalPoint.Text = "Invalid GS"
					ButtonGetRSSICalPoint.BackColor = ButtonColorRed
					Exit Sub
				End If

				' The reply is decoded again here because the check above did not keep it.
				RSSI_Temp = CInt(Hex2Dec(ByteSwap(Mid(HexOut, 5)), False))

				' Turns the unsigned 16-bit reading into a signed one, so 62336 becomes 62336 -
				' 65536 = -3200.
				If RSSI_Temp > 32767 Then
					RSSI_Temp = RSSI_Temp - 65536
				End If

				' The division scales the reading down by 256. CInt then rounds to even, so -3200
				' / 256 = -12.5 shows as -12.
				RSSI_Temp = CInt(RSSI_Temp / 256)

				TextBoxGetRSSICalPoint.Text = CStr(RSSI_Temp)

				ButtonGetRSSICalPoint.BackColor = ButtonColorGreen
			Else
				TextBoxGetRSSICalPoint.Text = "Fail"
				ButtonGetRSSICalPoint.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			' Any exception thrown in the handler goes to ErrorHandler, and the button keeps
			' whatever colour it had at that point.
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonMBPGetRSSICalPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPGetRSSICalPoint.Click
		Dim RxChain As String
		Dim InputPowerHex As String
		Dim SampleCountHex As String

		Try
			RxChain = ""
			InputPowerHex = ""
			SampleCountHex = ""

			ButtonMBPGetRSSICalPoint.BackColor = ButtonColorOrig

			' The receive chain is a single byte, so it needs no byte swap.
			RxChain = Dec2Hex(Val(TextBoxMBPGetRSSICalPointIndex.Text), 1)
			InputPowerHex = ByteSwap(Dec2Hex(Val(TextBoxMBPGetRSSICalPointInputPower.Text), 2))
			SampleCountHex = ByteSwap(Dec2Hex(Val(TextBoxMBPGetRSSICalPointSampleCount.Text), 2))

			' Parameter order is chain, input power, sample count, which is 5 bytes in all.
			Call CommQC("FTM_MF_GET_RSSI_CAL_POINT", AnsQC, RxChain & InputPowerHex & SampleCountHex, HexOut, True)

			If AnsQC = True Then

				' A status byte other than 00, 01 or 02 matches no case, so the text box is left
				' as it was and the button stays ButtonColorOrig.
				Select Case Mid(HexOut, 1, 2)
					Case "00"
						' The result starts after the status byte and is shown unsigned, with no
						' sign conversion or scaling, unlike the other RSSI handlers.
						TextBoxMBPGetRSSICalPoint.Text = CStr(Hex2Dec(ByteSwap(Mid(HexOut, 3)), False))
						ButtonMBPGetRSSICalPoint.BackColor = ButtonColorGreen
					Case "01"
						TextBoxMBPGetRSSICalPoint.Text = "Error: Invalid State"
						ButtonMBPGetRSSICalPoint.BackColor = ButtonColorRed
					Case "02"
						TextBoxMBPGetRSSICalPoint.Text = "Error: Command Failed"
						ButtonMBPGetRSSICalPoint.BackColor = ButtonColorRed
				End Select
			Else
				TextBoxMBPGetRSSICalPoint.Text = "Fail"
				ButtonMBPGetRSSICalPoint.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try

	End Sub

	Private Sub ButtonMBPGetRSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPGetRSSI.Click
		Dim TempDbl As Double

		Try
			ButtonMBPGetRSSI.BackColor = ButtonColorOrig

			' No parameters are sent; the whole answer comes back in HexOut.
			Call CommQC("FTM_MF_GET_RSSI", AnsQC, "", HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						' A second byte of "00" flags the reading as invalid, so the value that
						' follows it is not decoded.
						If Mid(HexOut, 3, 2) = "00" Then
							TextBoxMBPGetRSSI.Text = "Invalid RSSI"
							ButtonMBPGetRSSI.BackColor = ButtonColorRed
						Else
							' The signed 16-bit value starts at character 5, after the status and
							' valid bytes.
							TempDbl = Hex2Dec(ByteSwap(Mid(HexOut, 5)), False)

							If TempDbl > 32767 Then
								TempDbl = TempDbl - 65536
							End If

							' The reading is scaled by 100. For example, a decoded 55536 becomes
							' -10000 after the sign step and shows as -100.
							TempDbl = (TempDbl / 100)

							TextBoxMBPGetRSSI.Text = CStr(TempDbl)
							ButtonMBPGetRSSI.BackColor = ButtonColorGreen
						End If
					Case "01"
						TextBoxMBPGetRSSI.Text = "Error: Invalid State"
						ButtonMBPGetRSSI.BackColor = ButtonColorRed
					Case "02"
						TextBoxMBPGetRSSI.Text = "Error: Command Failed"
						ButtonMBPGetRSSI.BackColor = ButtonColorRed
				End Select
			Else
				TextBoxMBPGetRSSI.Text = "Fail"
				ButtonMBPGetRSSI.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try

	End Sub

	Private Sub ButtonMBPGetAGCState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPGetAGCState.Click
		Try
			ButtonMBPGetAGCState.BackColor = ButtonColorOrig

			Call CommQC("FTM_MF_GET_AGC_STATE", AnsQC, "", HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						' The DVGA field is the two bytes after the status and is byte-swapped.
						' The state is the single byte after that and is converted as is.
						TextBoxMBPGetAGCStateDVGA.Text = CStr(Hex2Dec(ByteSwap(Mid(HexOut, 3, 4)), False))
						TextBoxMBPGetAGCStateState.Text = CStr(Hex2Dec(Mid(HexOut, 7, 2), False))
						ButtonMBPGetAGCState.BackColor = ButtonColorGreen
					Case "01"
						TextBoxMBPGetAGCStateDVGA.Text = "Error: Invalid State"
						' The state box is cleared on every failure path so an old value is not
						' left showing next to an error.
						TextBoxMBPGetAGCStateState.Text = ""
						ButtonMBPGetAGCState.BackColor = ButtonColorRed
					Case "02"
						TextBoxMBPGetAGCStateDVGA.Text = "Error: Command Failed"
						TextBoxMBPGetAGCStateState.Text = ""
						ButtonMBPGetAGCState.BackColor = ButtonColorRed
				End Select
			Else
				TextBoxMBPGetAGCStateDVGA.Text = "Fail"
				TextBoxMBPGetAGCStateState.Text = ""
				ButtonMBPGetAGCState.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try

	End Sub

	Private Sub ButtonMBPWriteCalDataToNV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPWriteCalDataToNV.Click
		Try
			ButtonMBPWriteCalDataToNV.BackColor = ButtonColorOrig

			' Only the length is checked, at 8 characters for 4 bytes; the characters themselves
			' are not checked as hex.
			If Len(TextBoxMBPWriteCalDataToNVItemCode.Text) <> 8 Then
				MsgBox("Invalid length for Item Code.  Must be 4 bytes hex value.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			If Len(TextBoxMBPWriteCalDataToNVItemData.Text) <> 8 Then
				MsgBox("Invalid length for Item Data.  Must be 4 bytes hex value.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			' Both fields are sent exactly as typed, with no ByteSwap, so the text boxes must
			' already hold the byte order the radio expects.
			Call CommQC("FTM_MF_WRITE_CAL_DATA_TO_NV", AnsQC, TextBoxMBPWriteCalDataToNVItemCode.Text & TextBoxMBPWriteCalDataToNVItemData.Text, HexOut, True)

			If AnsQC = True Then

				' Only the button colour reports the result, and status 01 and 02 both show red.
				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPWriteCalDataToNV.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPWriteCalDataToNV.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPWriteCalDataToNV.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPWriteCalDataToNV.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try

	End Sub


	Private Sub ButtonMBPSetRFOnInactive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPSetRFOnInactive.Click
		Try
			ButtonMBPSetRFOnInactive.BackColor = ButtonColorOrig
			' Both RF-on buttons are reset so that only the latest attempt, inactive or active,
			' carries a colour.
			ButtonMBPSetRFOnActive.BackColor = ButtonColorOrig

			' The argument "00" selects the inactive setting; the Active handler sends "01" with
			' the same command.
			Call CommQC("FTM_MF_SET_RF_ON", AnsQC, "00", HexOut, True)

			If AnsQC = True Then
				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPSetRFOnInactive.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPSetRFOnInactive.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPSetRFOnInactive.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPSetRFOnInactive.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonMBPSetRFOnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPSetRFOnActive.Click
		Try
			ButtonMBPSetRFOnInactive.BackColor = ButtonColorOrig
			ButtonMBPSetRFOnActive.BackColor = ButtonColorOrig

			Call CommQC("FTM_MF_SET_RF_ON", AnsQC, "01", HexOut, True)

			If AnsQC = True Then
				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPSetRFOnActive.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPSetRFOnActive.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPSetRFOnActive.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPSetRFOnActive.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonMBPPowerUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPPowerUp.Click
		Try
			ButtonMBPPowerUp.BackColor = ButtonColorOrig
			' The power-down button is reset as well, so an older result for it does not stay
			' showing after this call.
			ButtonMBPPowerDown.BackColor = ButtonColorOrig

			Call CommQC("FTM_MF_POWER_UP_RF", AnsQC, "", HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPPowerUp.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPPowerUp.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPPowerUp.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPPowerUp.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonMBPLNASelectUHF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPLNASelectUHF.Click
		Try
			' All four LNA buttons are cleared so only the band just requested shows a result
			' colour.
			ButtonMBPLNASelectUHF.BackColor = ButtonColorOrig
			ButtonMBPLNASelectHigh.BackColor = ButtonColorOrig
			ButtonMBPLNASelectLow.BackColor = ButtonColorOrig
			ButtonMBPLNASelectL.BackColor = ButtonColorOrig

			' Across the four LNA handlers the argument is 00 for UHF, 01 for High, 02 for Low and
			' 03 for L, all sent with the same command.
			Call CommQC("FTM_MF_LNA_SELECT", AnsQC, "00", HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPLNASelectUHF.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPLNASelectUHF.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPLNASelectUHF.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPLNASelectUHF.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonMBPLNASelectHigh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPLNASelectHigh.Click
		Try
			ButtonMBPLNASelectUHF.BackColor = ButtonColorOrig
			ButtonMBPLNASelectHigh.BackColor = ButtonColorOrig
			ButtonMBPLNASelectLow.BackColor = ButtonColorOrig
			ButtonMBPLNASelectL.BackColor = ButtonColorOrig

			Call CommQC("FTM_MF_LNA_SELECT", AnsQC, "01", HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPLNASelectHigh.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPLNASelectHigh.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPLNASelectHigh.BackColor = ButtonColorRed
				End Select

			Else
				ButtonMBPLNASelectHigh.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try

	End Sub

	Private Sub ButtonMBPLNASelectLow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPLNASelectLow.Click
		Try
			ButtonMBPLNASelectUHF.BackColor = ButtonColorOrig
			ButtonMBPLNASelectHigh.BackColor = ButtonColorOrig
			ButtonMBPLNASelectLow.BackColor = ButtonColorOrig
			ButtonMBPLNASelectL.BackColor = ButtonColorOrig

			' The argument "02" selects the Low setting, following the order of the four LNA
			' handlers.
			Call CommQC("FTM_MF_LNA_SELECT", AnsQC, "02", HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPLNASelectLow.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPLNASelectLow.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPLNASelectLow.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPLNASelectLow.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try

	End Sub

	Private Sub ButtonMBPLNASelectL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPLNASelectL.Click
		Try
			ButtonMBPLNASelectUHF.BackColor = ButtonColorOrig
			ButtonMBPLNASelectHigh.BackColor = ButtonColorOrig
			ButtonMBPLNASelectLow.BackColor = ButtonColorOrig
			ButtonMBPLNASelectL.BackColor = ButtonColorOrig

			' The argument "03" selects the L setting, the last of the four LNA codes.
			Call CommQC("FTM_MF_LNA_SELECT", AnsQC, "03", HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPLNASelectL.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPLNASelectL.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPLNASelectL.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPLNASelectL.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try

	End Sub

	Private Sub ButtonMBPRFSetAntTune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMBPRFSetAntTune.Click
		Try
			ButtonMBPRFSetAntTune.BackColor = ButtonColorOrig

			' The tune value is one byte taken from the text box through Val, so text that is not
			' numeric is sent as 0.
			Call CommQC("FTM_MF_RF_SET_ANT_TUNE", AnsQC, Dec2Hex(Val(TextBoxMBPRFSetAntTune.Text), 1), HexOut, True)

			If AnsQC = True Then

				Select Case Mid(HexOut, 1, 2)
					Case "00"
						ButtonMBPRFSetAntTune.BackColor = ButtonColorGreen
					Case "01"
						ButtonMBPRFSetAntTune.BackColor = ButtonColorRed
					Case "02"
						ButtonMBPRFSetAntTune.BackColor = ButtonColorRed
				End Select
			Else
				ButtonMBPRFSetAntTune.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub


#End Region

End Class
