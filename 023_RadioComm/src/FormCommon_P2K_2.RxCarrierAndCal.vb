' Handlers on this form turn control values into hex payload strings and send each one as a named
' test command through CommP2K. Before sending, most handlers check the combo selections and the
' lengths of some text boxes; on a failed check they show an error box and return without sending.
' Combo boxes supply their first two characters as a code, and numeric text boxes go through Val
' and Dec2Hex with a width argument. CommP2K leaves its status in the shared AnsP2K field and the
' reply hex in HexOut, which the handlers then decode or show. Any exception goes to ErrorHandler.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Friend Class FormCommon_P2K_2
	Inherits System.Windows.Forms.Form

	Private Sub ButtonE_CONT_RXStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_CONT_RXStop.Click
		Try
			' The leading code picks the action for the command: "00" stops, and the start handler
			' below sends "01" followed by its parameters.
			Call CommP2K("E_CONT_RX", AnsP2K, "00", HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_CONT_RXStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_CONT_RXStart.Click
		Try
			If Me.ComboBoxE_CONT_RXPath.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Path", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_CONT_RXBW.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for BW", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			' The payload is "01", then EARFCN at width 2, path code, then bandwidth code. Val
			' returns 0 for empty or non-numeric text, so a blank EARFCN sends zero instead of
			' raising an error.
			Call CommP2K("E_CONT_RX", AnsP2K, "01" & Dec2Hex(Val(Me.TextBoxE_CONT_RXEARFCN.Text), 2) & Mid(Me.ComboBoxE_CONT_RXPath.Text, 1, 2) & Mid(Me.ComboBoxE_CONT_RXBW.Text, 1, 2), HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_MEASUREExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_MEASUREExecute.Click
		Try
			If Me.ComboBoxE_MEASUREParam.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Param", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			Call CommP2K("E_MEASURE", AnsP2K, "00" & Mid(Me.ComboBoxE_MEASUREParam.Text, 1, 2), HexOut, True)

			' Code "00" shows the raw unsigned value. Codes "01" and "02" read the reply as a
			' signed 16-bit value with 8 fractional bits and round it to one decimal.
			Select Case Mid(Me.ComboBoxE_MEASUREParam.Text, 1, 2)
				Case "00"
					Me.TextBoxE_MEASURE.Text = Hex2Dec(HexOut, False)
				Case "01", "02"
					Dim Dec As Integer = Hex2Dec(HexOut, False)
					' Values at or above 0x8000 are negative in two's complement. For example,
					' FF80 is 65408; subtracting 65536 gives -128, and dividing by 256 gives -0.5.
					If Dec >= &H8000 Then
						Me.TextBoxE_MEASURE.Text = Math.Round((Dec - &H10000) / 2 ^ 8, 1)
					Else
						Me.TextBoxE_MEASURE.Text = Math.Round((Dec) / 2 ^ 8, 1)
					End If
			End Select
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_CARRIERStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_CARRIERStop.Click
		Try
			Call CommP2K("E_CARRIER", AnsP2K, "00", HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_CARRIERStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_CARRIERStart.Click
		Try
			If Me.ComboBoxE_CARRIERPath.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Path", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_CARRIERBW.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for BW", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_CARRIERModulation.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Modulation", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_CARRIERDataPattern.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Data Pattern", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			' The field order is "01", duration, EARFCN and transmit power at width 2, then path,
			' bandwidth and modulation codes, then RB start and stop at width 1, then data
			' pattern. The receiving side parses these by position, so the order must not change.
			Call CommP2K("E_CARRIER", AnsP2K, "01" & Dec2Hex(Val(Me.TextBoxE_CARRIERDuration.Text), 2) & Dec2Hex(Val(Me.TextBoxE_CARRIEREARFCN.Text), 2) & Dec2Hex(Val(Me.TextBoxE_CARRIERTransPwr.Text), 2) & Mid(Me.ComboBoxE_CARRIERPath.Text, 1, 2) & Mid(Me.ComboBoxE_CARRIERBW.Text, 1, 2) & Mid(Me.ComboBoxE_CARRIERModulation.Text, 1, 2) & Dec2Hex(Val(Me.TextBoxE_CARRIERRBStart.Text), 1) & Dec2Hex(Val(Me.TextBoxE_CARRIERRBStop.Text), 1) & Mid(Me.ComboBoxE_CARRIERDataPattern.Text, 1, 2), HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_RSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_RSSI.Click
		Try
			' The box is cleared before validation, so a rejected selection leaves it empty.
			Me.RichTextBoxE_RSSI.Clear()
			If Me.ComboBoxE_RSSIPath.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Path", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_RSSIBW.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for BW", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			Call CommP2K("E_RSSI", AnsP2K, Dec2Hex(Val(Me.TextBoxE_RSSIEARFCN.Text), 2) & Mid(Me.ComboBoxE_RSSIPath.Text, 1, 2) & Mid(Me.ComboBoxE_RSSIBW.Text, 1, 2) & Dec2Hex(Val(Me.TextBoxE_RSSINumMeas.Text), 1), HexOut, True)

			' The reply is decoded only when the status equals TCSuccess_NoDataP2K. Any other
			' status leaves the box empty.
			If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
				' The first two reply characters give the path code, and only 01, 02 and 03 print
				' a label.
				Select Case Mid(HexOut, 1, 2)
					Case "01" : Me.RichTextBoxE_RSSI.AppendText("Main Path" & VbCrLf)
					Case "02" : Me.RichTextBoxE_RSSI.AppendText("Diversity Path" & VbCrLf)
					Case "03" : Me.RichTextBoxE_RSSI.AppendText("Both Path" & VbCrLf)
				End Select

				' Characters 3 to 6 hold the main RSSI and characters 7 to 10 hold the diversity
				' RSSI. Both use the same signed 8-fractional-bit conversion, so 0A80 (2688) gives
				' 10.5.
				Dim Dec1 As Integer = Hex2Dec(Mid(HexOut, 3, 4), False)

				If Dec1 >= &H8000 Then
					Me.RichTextBoxE_RSSI.AppendText("RSSI Main Path: " & Math.Round((Dec1 - &H10000) / 2 ^ 8, 1) & VbCrLf)
				Else
					Me.RichTextBoxE_RSSI.AppendText("RSSI Main Path: " & Math.Round(Dec1 / 2 ^ 8, 1) & VbCrLf)
				End If

				Dim Dec2 As Integer = Hex2Dec(Mid(HexOut, 7, 4), False)

				If Dec2 >= &H8000 Then
					Me.RichTextBoxE_RSSI.AppendText("RSSI Div Path: " & Math.Round((Dec2 - &H10000) / 2 ^ 8, 1) & VbCrLf)
				Else
					Me.RichTextBoxE_RSSI.AppendText("RSSI Div Path: " & Math.Round(Dec2 / 2 ^ 8, 1) & VbCrLf)
				End If
			End If
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_CALRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_CALRead.Click
		Try
			Me.RichTextBoxE_CAL.Clear()
			If Me.ComboBoxE_CALLocation.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Location", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_CALRAT.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for RAT", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_CALBand.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Band", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Len(Me.TextBoxE_CALElementID.Text) <> 4 Then
				IntResponse = MsgBox("Not a Valid Entry for Element ID", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			' The read action is "00" followed by location, RAT, band and element ID. The raw
			' reply hex is shown in the box, where the write handler can pick it up.
			Call CommP2K("E_CAL", AnsP2K, "00" & Mid(Me.ComboBoxE_CALLocation.Text, 1, 2) & Mid(Me.ComboBoxE_CALRAT.Text, 1, 2) & Mid(Me.ComboBoxE_CALBand.Text, 1, 2) & Me.TextBoxE_CALElementID.Text, HexOut, True)

			Me.RichTextBoxE_CAL.AppendText(HexOut)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Unlike the read handler, this one does not check or send the location selection.
	''' </summary>
	Private Sub ButtonE_CALWriteSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_CALWriteSingle.Click
		Try
			If Me.ComboBoxE_CALRAT.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for RAT", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxE_CALBand.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Band", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Len(Me.TextBoxE_CALElementID.Text) <> 4 Then
				IntResponse = MsgBox("Not a Valid Entry for Element ID", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			' The data written is the whole text of the cal box, so a user can read, edit the hex
			' there, and write it back. The data offset goes through Dec2Hex at width 2, between
			' the element ID and the data.
			Call CommP2K("E_CAL", AnsP2K, "01" & Mid(Me.ComboBoxE_CALRAT.Text, 1, 2) & Mid(Me.ComboBoxE_CALBand.Text, 1, 2) & Me.TextBoxE_CALElementID.Text & Dec2Hex(Val(Me.TextBoxE_CALDataOffset.Text), 2) & Me.RichTextBoxE_CAL.Text, HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_CALReadfromRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_CALReadfromRF.Click
		Try
			' Action "03" sends the current box contents as its payload. The reply is appended
			' after that text rather than replacing it.
			Call CommP2K("E_CAL", AnsP2K, "03" & Me.RichTextBoxE_CAL.Text, HexOut, True)
			Me.RichTextBoxE_CAL.AppendText(HexOut)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonRX_CAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRX_CAL.Click
		Try
			Me.RichTextBoxRX_CAL.Clear()
			If Me.ComboBoxRX_CALRAT.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for RAT", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Len(Me.TextBoxRX_CALMainRxLevel.Text) <> 4 Then
				IntResponse = MsgBox("Not a Valid Entry for Main Rx Level", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Len(Me.TextBoxRX_CALDivRxLevel.Text) <> 4 Then
				IntResponse = MsgBox("Not a Valid Entry for Div Rx Level", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Me.ComboBoxRX_CALBand.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Band", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			ElseIf Len(Me.TextBoxRX_CALCalMode.Text) <> 2 Then
				IntResponse = MsgBox("Not a Valid Entry for Cal Mode", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			' The field order is RAT, main level, diversity level, band, channel at width 2,
			' frequency index at width 1, then cal mode.
			Call CommP2K("RX_CAL", AnsP2K, Mid(Me.ComboBoxRX_CALRAT.Text, 1, 2) & Me.TextBoxRX_CALMainRxLevel.Text & Me.TextBoxRX_CALDivRxLevel.Text & Mid(Me.ComboBoxRX_CALBand.Text, 1, 2) & Dec2Hex(Val(Me.TextBoxRX_CALChannel.Text), 2) & Dec2Hex(Val(Me.TextBoxRX_CALFreqIndex.Text), 1) & Me.TextBoxRX_CALCalMode.Text, HexOut, True)

			Me.RichTextBoxRX_CAL.AppendText(HexOut)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonWCDMA_QA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWCDMA_QA.Click
		Try
			Me.RichTextBoxWCDMA_QAOutput.Clear()
			' The input box text is passed as the payload unchanged, so it must already be the
			' full hex parameter string. The GSM handler below works the same way.
			Call CommP2K("WCDMA_QA", AnsP2K, Me.RichTextBoxWCDMA_QAInput.Text, HexOut, True)
			Me.RichTextBoxWCDMA_QAOutput.AppendText(HexOut)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonGSM_QA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGSM_QA.Click
		Try
			Me.RichTextBoxGSM_QAOutput.Clear()
			Call CommP2K("GSM_QA", AnsP2K, Me.RichTextBoxGSM_QAInput.Text, HexOut, True)
			Me.RichTextBoxGSM_QAOutput.AppendText(HexOut)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_BLERStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_BLERStop.Click
		Try
			' The BLER command uses "00" to start, "01" to query and "02" to stop.
			Call CommP2K("E_BLER", AnsP2K, "02", HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_BLERQuery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_BLERQuery.Click
		Try
			Me.RichTextBoxE_BLER.Clear()
			Call CommP2K("E_BLER", AnsP2K, "01", HexOut, True)

			If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
				' The query reply is read by position: characters 1 to 8 hold total TBs, 9 to 16
				' good TBs, 17 to 18 wideband CQI, 19 to 22 RSRP, and 23 to 26 RSRQ.
				Me.RichTextBoxE_BLER.AppendText("Total TBs: " & Hex2Dec(Mid(HexOut, 1, 8), False) & VbCrLf)
				Me.RichTextBoxE_BLER.AppendText("Good TBs: " & Hex2Dec(Mid(HexOut, 9, 8), False) & VbCrLf)
				' BLER is (total − good) / total × 100, with a total of zero reported as 0 to
				' avoid dividing by zero. For example, 200 total and 190 good give 5.
				Me.RichTextBoxE_BLER.AppendText("BLER: " & If(Hex2Dec(Mid(HexOut, 1, 8), False) = 0, 0, (Hex2Dec(Mid(HexOut, 1, 8), False) - Hex2Dec(Mid(HexOut, 9, 8), False)) / Hex2Dec(Mid(HexOut, 1, 8), False) * 100) & VbCrLf)
				Me.RichTextBoxE_BLER.AppendText("Last WB CQI: " & Hex2Dec(Mid(HexOut, 17, 2), False) & VbCrLf)

				' RSRP and RSRQ use the same 16-bit sign test as RSSI but are not divided by 256.
				' For example, FF9C (65436) minus 65536 gives -100.
				If Hex2Dec(Mid(HexOut, 19, 4), False) >= &H8000 Then
					Me.RichTextBoxE_BLER.AppendText("RSRP: " & Math.Round(Hex2Dec(Mid(HexOut, 19, 4), False) - &H10000L, 1) & VbCrLf)
				Else
					Me.RichTextBoxE_BLER.AppendText("RSRP: " & Math.Round(Hex2Dec(Mid(HexOut, 19, 4), False), 1) & VbCrLf)
				End If

				If Hex2Dec(Mid(HexOut, 23, 4), False) >= &H8000 Then
					Me.RichTextBoxE_BLER.AppendText("RSRQ: " & Math.Round(Hex2Dec(Mid(HexOut, 23, 4), False) - &H10000L, 1) & VbCrLf)
				Else
					Me.RichTextBoxE_BLER.AppendText("RSRQ: " & Math.Round(Hex2Dec(Mid(HexOut, 23, 4), False), 1) & VbCrLf)
				End If
			Else
				' Any status other than TCSuccess_NoDataP2K shows only this text, and none of the
				' fields are parsed.
				Me.RichTextBoxE_BLER.AppendText("Test Command Failure")
			End If
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonE_BLERStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_BLERStart.Click
		Try
			If Me.ComboBoxE_BLERPath.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Path", CInt(MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If

			' The start payload is "00", EARFCN at width 2, path code, cell ID at width 2, Pb and
			' Pa at width 1, then C-RNTI at width 2. Only the path selection is checked before
			' sending.
			Call CommP2K("E_BLER", AnsP2K, "00" & Dec2Hex(Val(Me.TextBoxE_BLEREARFCN.Text), 2) & Mid(Me.ComboBoxE_BLERPath.Text, 1, 2) & Dec2Hex(Val(Me.TextBoxE_BLERCellID.Text), 2) & Dec2Hex(Val(Me.TextBoxE_BLERPb.Text), 1) & Dec2Hex(Val(Me.TextBoxE_BLERPa.Text), 1) & Dec2Hex(Val(Me.TextBoxE_BLERCRNTI.Text), 2), HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, String.Empty, Nothing, Nothing)
		End Try
	End Sub
End Class
