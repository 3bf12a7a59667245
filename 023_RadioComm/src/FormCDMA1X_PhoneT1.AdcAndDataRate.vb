' Handles the phone test form's buttons that send single commands through CommQC to set the audio
' path, the compander, the transmit data rate and a GPIO line, and to read ADC channels and AGC
' values. Each handler passes a command name and an argument string to CommQC, then reads the
' shared AnsQC flag and, for reads, the shared HexOut reply string. Setter handlers colour the
' pressed button green on success and reset the other buttons of its group. Readers swap the first
' two reply bytes before converting the result to decimal. The RX AGC poll keeps calling the RX
' AGC read handler until CAGC_RX_AGCPoll is cleared, either by the Off button or by closing the
' form, which also clears the form's other poll flags.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_PhoneT1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set by the poll On button and cleared by the poll Off button or by closing the form. The
	''' polling loop checks it on each pass.
	''' </summary>
	Public CAGC_RX_AGCPoll As Boolean

    Private Sub cmdBoomPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBoomPath.Click

		Try
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "140500000000", "", True)
			
			' On success Boom becomes the only green path button. On a failed reply all three path
			' buttons go back to the original colour, so no path looks selected.
			If AnsQC = True Then
				cmdBoomPath.BackColor = ButtonColorGreen
				cmdExternalPath.BackColor = ButtonColorOrig
				cmdInternalPath.BackColor = ButtonColorOrig
				
			Else
				cmdBoomPath.BackColor = ButtonColorOrig
				cmdExternalPath.BackColor = ButtonColorOrig
				cmdInternalPath.BackColor = ButtonColorOrig
			End If
			
			
			
		Catch ex As Exception
			
			' Any exception from CommQC or from the colour update goes to ErrorHandler. The
			' buttons keep whatever colours they had before the throw.
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	
    Private Sub cmdCAGC_RX_AGCPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCAGC_RX_AGCPollOff.Click
		
		Try
			
			' The Off click is processed inside the poll loop's DoEvents call. When DoEvents
			' returns, the loop condition is False and the loop exits without another read.
			CAGC_RX_AGCPoll = False
			
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
		End Try
		
	End Sub
	
	''' <summary>
	''' Clearing every poll flag here lets each loop still running end at its next condition check,
	''' rather than keep sending commands after the form has closed.
	''' </summary>
	Private Sub StopCAGC_RX_AGCPollOnClose(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		CAGC_RX_AGCPoll = False
		'the polling loops of FormCDMA1X_PhoneT1.ReadsAndPolls end too
		TxAGCPoll = False : IOffsetPoll = False : QOffsetPoll = False : RxAGCPoll = False
		ALLPDMPoll = False : TxCompPoll = False : TRKLoPoll = False : RxCompPoll = False
	End Sub
	

    Private Sub cmdCAGC_RX_AGCPollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCAGC_RX_AGCPollOn.Click
		
		
		Try
			
			
			CAGC_RX_AGCPoll = True
			
			' This loop runs on the UI thread and ends only when CAGC_RX_AGCPoll turns False,
			' which the Off button or closing the form does. This handler does not return until then.
			Do While CAGC_RX_AGCPoll
				
				
				' Calls the read handler directly, so each pass sends one RX AGC read and updates
				' txtCAGCRX exactly as a click on that button would.
				cmdGetCAGCRX_Click(cmdGetCAGCRX, New System.EventArgs())
				
				Call Wait_Monitor(0.01)
				' Without DoEvents, the Off click and FormClosed would never be processed while
				' this loop runs. The flag would stay True and the form would stop responding.
				System.Windows.Forms.Application.DoEvents()
				
				
				
			Loop 
			
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	

    Private Sub cmdCompanderOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCompanderOff.Click
		
		Try
			' Compander Off sends 00 and On sends 01. Green marks whichever of the pair the phone
			' last accepted.
			Call CommQC("PhoneT_SetCompander", AnsQC, "00", "", True)
			
			If AnsQC = True Then
				cmdCompanderOn.BackColor = ButtonColorOrig
				cmdCompanderOff.BackColor = ButtonColorGreen
			Else
				' A failed reply leaves neither compander button green, because the state is then
				' unknown.
				cmdCompanderOn.BackColor = ButtonColorOrig
				cmdCompanderOff.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdCompanderOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCompanderOn.Click
		
		Try
			
			Call CommQC("PhoneT_SetCompander", AnsQC, "01", "", True)
			
			If AnsQC = True Then
				cmdCompanderOn.BackColor = ButtonColorGreen
				cmdCompanderOff.BackColor = ButtonColorOrig
			Else
				cmdCompanderOn.BackColor = ButtonColorOrig
				cmdCompanderOff.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdDataRateEighth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDataRateEighth.Click
		
		Try
			
			' The four data-rate buttons send 0000, 0100, 0200 or 0300 for full, half, quarter and
			' eighth. Only the first two characters differ between them.
			Call CommQC("PhoneT_SetTxPunctRate", AnsQC, "0300", "", True)
			
			If AnsQC = True Then
				cmdDataRateFull.BackColor = ButtonColorOrig
				cmdDataRateHalf.BackColor = ButtonColorOrig
				cmdDataRateQuarter.BackColor = ButtonColorOrig
				cmdDataRateEighth.BackColor = ButtonColorGreen
			Else
				cmdDataRateFull.BackColor = ButtonColorOrig
				cmdDataRateHalf.BackColor = ButtonColorOrig
				cmdDataRateQuarter.BackColor = ButtonColorOrig
				cmdDataRateEighth.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdDataRateFull_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDataRateFull.Click
		
		Try
			
			Call CommQC("PhoneT_SetTxPunctRate", AnsQC, "0000", "", True)
			
			If AnsQC = True Then
				cmdDataRateFull.BackColor = ButtonColorGreen
				cmdDataRateHalf.BackColor = ButtonColorOrig
				cmdDataRateQuarter.BackColor = ButtonColorOrig
				cmdDataRateEighth.BackColor = ButtonColorOrig
			Else
				cmdDataRateFull.BackColor = ButtonColorOrig
				cmdDataRateHalf.BackColor = ButtonColorOrig
				cmdDataRateQuarter.BackColor = ButtonColorOrig
				cmdDataRateEighth.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdDataRateHalf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDataRateHalf.Click
		
		Try
			Call CommQC("PhoneT_SetTxPunctRate", AnsQC, "0100", "", True)
			
			If AnsQC = True Then
				cmdDataRateFull.BackColor = ButtonColorOrig
				cmdDataRateHalf.BackColor = ButtonColorGreen
				cmdDataRateQuarter.BackColor = ButtonColorOrig
				cmdDataRateEighth.BackColor = ButtonColorOrig
			Else
				cmdDataRateFull.BackColor = ButtonColorOrig
				cmdDataRateHalf.BackColor = ButtonColorOrig
				cmdDataRateQuarter.BackColor = ButtonColorOrig
				cmdDataRateEighth.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdDataRateQuarter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDataRateQuarter.Click
		
		Try
			
			Call CommQC("PhoneT_SetTxPunctRate", AnsQC, "0200", "", True)
			
			If AnsQC = True Then
				cmdDataRateFull.BackColor = ButtonColorOrig
				cmdDataRateHalf.BackColor = ButtonColorOrig
				cmdDataRateQuarter.BackColor = ButtonColorGreen
				cmdDataRateEighth.BackColor = ButtonColorOrig
			Else
				cmdDataRateFull.BackColor = ButtonColorOrig
				cmdDataRateHalf.BackColor = ButtonColorOrig
				cmdDataRateQuarter.BackColor = ButtonColorOrig
				cmdDataRateEighth.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdExternalPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExternalPath.Click
		
		Try
			' Uses a different option string from the Boom path, with the same three-button colour
			' rule.
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "4C0400000000", "", True)
			
			If AnsQC = True Then
				cmdBoomPath.BackColor = ButtonColorOrig
				cmdExternalPath.BackColor = ButtonColorGreen
				cmdInternalPath.BackColor = ButtonColorOrig
			Else
				cmdBoomPath.BackColor = ButtonColorOrig
				cmdExternalPath.BackColor = ButtonColorOrig
				cmdInternalPath.BackColor = ButtonColorOrig
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	
    Private Sub cmdGEN63WPAOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGEN63WPAOff.Click
		
		
		Try
			' Sends the tristate command first, then the level command. AnsQC is never checked, so
			' the level command goes out even if the tristate command failed, and no button colour
			' shows the GPIO state.
			Call CommQC("PhoneT_SetGPIOTristate", AnsQC, "1C0001", "", True)
			Call CommQC("PhoneT_SetGPIO", AnsQC, "1C0000", "", True)
			
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
		
	End Sub
	

    Private Sub cmdGEN63WPAOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGEN63WPAOn.Click
		
		Try
			Call CommQC("PhoneT_SetGPIOTristate", AnsQC, "1C0001", "", True)
			' Differs from the Off handler only in the last character of the PhoneT_SetGPIO
			' argument.
			Call CommQC("PhoneT_SetGPIO", AnsQC, "1C0001", "", True)
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
		
	End Sub
	
    Private Sub cmdGetADC0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC0.Click
		
		Try
			' The ADC argument differs per channel only in its first two characters, from 00 for
			' ADC0 up to 06 for ADC6.
			Call CommQC("PhoneT_GetADC", AnsQC, "0000", HexOut, True)
			
			' There is no Else branch, so a failed read leaves the previous value in the box,
			' unlike the Get All handler.
			If AnsQC = True Then
                ' The reply is read low byte first. If HexOut starts with 3412, Hex2Dec receives
                ' 1234, which is hexadecimal for 4660.
                txtADC0.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	

    Private Sub cmdGetADC1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC1.Click
		
		Try
			' Same request and byte swap as ADC0, with argument 0100, written to txtADC1.
			Call CommQC("PhoneT_GetADC", AnsQC, "0100", HexOut, True)
			
			If AnsQC = True Then
                txtADC1.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdGetADC2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC2.Click
		
		Try
			Call CommQC("PhoneT_GetADC", AnsQC, "0200", HexOut, True)
			
			If AnsQC = True Then
                txtADC2.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	

    Private Sub cmdGetADC3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC3.Click
		
		Try
			Call CommQC("PhoneT_GetADC", AnsQC, "0300", HexOut, True)
			
			If AnsQC = True Then
                txtADC3.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
				
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	

    Private Sub cmdGetADC4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC4.Click
		
		Try
			' Same pattern as the other single-channel reads, for the fifth channel.
			Call CommQC("PhoneT_GetADC", AnsQC, "0400", HexOut, True)
			
			If AnsQC = True Then
                txtADC4.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	

    Private Sub cmdGetADC5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC5.Click
		
		Try
			Call CommQC("PhoneT_GetADC", AnsQC, "0500", HexOut, True)
			
			If AnsQC = True Then
                txtADC5.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	

    Private Sub cmdGetADC6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC6.Click
		
		Try
			' Same pattern, for the last channel handled on this form.
			Call CommQC("PhoneT_GetADC", AnsQC, "0600", HexOut, True)
			
			If AnsQC = True Then
                txtADC6.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
	End Sub
	
    Private Sub cmdGetADCAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADCAll.Click
		
		Try
			
			' Clearing the boxes first means a channel whose read fails shows empty rather than a
			' stale value from an earlier read.
			txtADC0.Text = ""
			txtADC1.Text = ""
			txtADC2.Text = ""
			txtADC3.Text = ""
			txtADC4.Text = ""
			txtADC5.Text = ""
			txtADC6.Text = ""
			
			' Channels are read in order 0 to 6. An exception part-way stops the remaining reads,
			' so those boxes stay empty.
			Call CommQC("PhoneT_GetADC", AnsQC, "0000", HexOut, True)
			
			If AnsQC = True Then
                txtADC0.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
			Call CommQC("PhoneT_GetADC", AnsQC, "0100", HexOut, True)
			
			If AnsQC = True Then
                txtADC1.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
			Call CommQC("PhoneT_GetADC", AnsQC, "0200", HexOut, True)
			
			If AnsQC = True Then
                txtADC2.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
			Call CommQC("PhoneT_GetADC", AnsQC, "0300", HexOut, True)
			
			If AnsQC = True Then
                txtADC3.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
			Call CommQC("PhoneT_GetADC", AnsQC, "0400", HexOut, True)
			
			If AnsQC = True Then
                txtADC4.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
			Call CommQC("PhoneT_GetADC", AnsQC, "0500", HexOut, True)
			
			If AnsQC = True Then
                txtADC5.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
			Call CommQC("PhoneT_GetADC", AnsQC, "0600", HexOut, True)
			
			If AnsQC = True Then
                txtADC6.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
		End Try
		
	End Sub
	
    Private Sub cmdGetCAGCRX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetCAGCRX.Click
		
		Try
			' This request takes an empty argument. The same two-byte swap as the ADC reads is
			' applied to the reply.
			Call CommQC("PhoneT_GetCAGC_RX_AGC", AnsQC, "", HexOut, True)
			
			If AnsQC = True Then
                txtCAGCRX.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			Else
				' A failed read blanks the box, so during polling a single failure shows as an
				' empty field until the next successful pass.
				txtCAGCRX.Text = ""
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub


    Private Sub cmdGetCAGCTX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetCAGCTX.Click
		
		Try
			' Reads the TX gain control value with the same byte swap as the RX read, and clears
			' the box on failure.
			Call CommQC("PhoneT_GetCAGC_TXG_CTL", AnsQC, "", HexOut, True)
			
			If AnsQC = True Then
                txtCAGCTX.Text = CStr(Hex2Dec(VB.Mid(HexOut, 3, 2) + VB.Mid(HexOut, 1, 2), False))
			Else
				txtCAGCTX.Text = ""
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
	End Sub
	
    Private Sub cmdGetGPSAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetGPSAGC.Click
		
		Try
			' The value of interest sits in characters 5 to 8 of the reply, that is the third and
			' fourth bytes, and is swapped low byte first like the other reads.
			Call CommQC("PhoneT_GetPDM", AnsQC, "03000000", HexOut, True)
			
			If AnsQC = True Then
				
                ' Hex2Dec is called again in each check on the same string, so both checks see the
                ' same value. Exactly one of the two branches fills the box.
                If Hex2Dec(VB.Mid(HexOut, 7, 2) + VB.Mid(HexOut, 5, 2), False) >= 0 Then
                    txtGPSAGC.Text = CStr(Hex2Dec(VB.Mid(HexOut, 7, 2) + VB.Mid(HexOut, 5, 2), False))
                End If
                If Hex2Dec(VB.Mid(HexOut, 7, 2) + VB.Mid(HexOut, 5, 2), False) < 0 Then
                    ' Shows a negative result as unsigned 16-bit. For example, -1 becomes 65535
                    ' and -32768 becomes 32768, so the box always holds a number from 0 to 65535.
                    txtGPSAGC.Text = CStr(Hex2Dec(VB.Mid(HexOut, 7, 2) + VB.Mid(HexOut, 5, 2), False) + 65536)
                End If
				
			Else
                ' A failed reply clears the box instead of keeping an old reading.
                txtGPSAGC.Text = ""
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			Exit Sub
			
		End Try
		
		
	End Sub
	
End Class
