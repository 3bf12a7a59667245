' Click handlers that send radio test settings to a phone through CommQC. Each handler builds a
' hex parameter string, usually in the shared HexIn field, and checks the shared AnsQC flag after
' the call. Toggle groups (Rx mute, wideband FVC, SAT) paint the button whose command succeeded
' ButtonColorGreen and reset the others to ButtonColorOrig. Value handlers copy an up-down value
' to its trackbar, encode it as hex bytes and send a PhoneT_SetPDM command. On success they
' uncheck the matching Close option, which the Close handlers check after sending
' PhoneT_SetPDMClose. Every exception is routed to ErrorHandler.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_PhoneT1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Sends parameter "01" to PhoneT_SetFM_RXAMute. On success only the mute button turns green;
	''' on failure both buttons return to the original colour, so neither shows a state the phone
	''' did not accept.
	''' </summary>
	Private Sub cmdRxMute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxMute.Click
		
		Try
			CommQC("PhoneT_SetFM_RXAMute", AnsQC, "01", "", True)
			
			If AnsQC Then
				cmdRxMute.BackColor = ButtonColorGreen
				cmdRxUnmute.BackColor = ButtonColorOrig
			Else
				cmdRxMute.BackColor = ButtonColorOrig
				cmdRxUnmute.BackColor = ButtonColorOrig
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	
	''' <summary>
	''' Mirror of the mute handler: sends "00" and greens only the unmute button on success.
	''' </summary>
	Private Sub cmdRxUnmute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxUnmute.Click
		
		Try
			CommQC("PhoneT_SetFM_RXAMute", AnsQC, "00", "", True)
			
			If AnsQC Then
				cmdRxMute.BackColor = ButtonColorOrig
				cmdRxUnmute.BackColor = ButtonColorGreen
			Else
				cmdRxMute.BackColor = ButtonColorOrig
				cmdRxUnmute.BackColor = ButtonColorOrig
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	
	''' <summary>
	''' Sends "00" to PhoneT_SetFM_RXWBD_FVC. It uses the same success and failure colouring as the
	''' mute pair, with the OFF button green on success.
	''' </summary>
	Private Sub cmdRxWbdFvcOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxWbdFvcOFF.Click
		
		Try
			CommQC("PhoneT_SetFM_RXWBD_FVC", AnsQC, "00", "", True)
			
			If AnsQC Then
				cmdRxWbdFvcON.BackColor = ButtonColorOrig
				cmdRxWbdFvcOFF.BackColor = ButtonColorGreen
			Else
				cmdRxWbdFvcON.BackColor = ButtonColorOrig
				cmdRxWbdFvcOFF.BackColor = ButtonColorOrig
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	
	''' <summary>
	''' Sends "01" to PhoneT_SetFM_RXWBD_FVC and greens the ON button on success.
	''' </summary>
	Private Sub cmdRxWbdFvcON_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxWbdFvcON.Click
		
		Try
			CommQC("PhoneT_SetFM_RXWBD_FVC", AnsQC, "01", "", True)
			
			If AnsQC Then
				cmdRxWbdFvcON.BackColor = ButtonColorGreen
				cmdRxWbdFvcOFF.BackColor = ButtonColorOrig
			Else
				cmdRxWbdFvcON.BackColor = ButtonColorOrig
				cmdRxWbdFvcOFF.BackColor = ButtonColorOrig
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	
	''' <summary>
	''' The four SAT handlers share one command with a two-byte parameter. The first byte is 00, 01
	''' or 02 for the 5970, 6000 and 6030 buttons and 03 for disable, and the second byte is always
	''' 00. At most one of the four buttons is green afterwards.
	''' </summary>
	Private Sub cmdSat5970_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSAT5970.Click
		
		Try
			CommQC("PhoneT_SetFM_SATCC", AnsQC, "0000", "", True)
			
			If AnsQC Then
				cmdSAT5970.BackColor = ButtonColorGreen
				cmdSAT6000.BackColor = ButtonColorOrig
				cmdSAT6030.BackColor = ButtonColorOrig
				cmdSATDisable.BackColor = ButtonColorOrig
			Else
				cmdSAT5970.BackColor = ButtonColorOrig
				cmdSAT6000.BackColor = ButtonColorOrig
				cmdSAT6030.BackColor = ButtonColorOrig
				cmdSATDisable.BackColor = ButtonColorOrig
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub cmdSat6000_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSAT6000.Click
		
		Try
			CommQC("PhoneT_SetFM_SATCC", AnsQC, "0100", "", True)
			
			If AnsQC Then
				cmdSAT5970.BackColor = ButtonColorOrig
				cmdSAT6000.BackColor = ButtonColorGreen
				cmdSAT6030.BackColor = ButtonColorOrig
				cmdSATDisable.BackColor = ButtonColorOrig
			Else
				cmdSAT5970.BackColor = ButtonColorOrig
				cmdSAT6000.BackColor = ButtonColorOrig
				cmdSAT6030.BackColor = ButtonColorOrig
				cmdSATDisable.BackColor = ButtonColorOrig
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub cmdSat6030_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSAT6030.Click
		
		Try
			CommQC("PhoneT_SetFM_SATCC", AnsQC, "0200", "", True)
			
			If AnsQC Then
				cmdSAT5970.BackColor = ButtonColorOrig
				cmdSAT6000.BackColor = ButtonColorOrig
				cmdSAT6030.BackColor = ButtonColorGreen
				cmdSATDisable.BackColor = ButtonColorOrig
			Else
				cmdSAT5970.BackColor = ButtonColorOrig
				cmdSAT6000.BackColor = ButtonColorOrig
				cmdSAT6030.BackColor = ButtonColorOrig
				cmdSATDisable.BackColor = ButtonColorOrig
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' All four SAT buttons are reset regardless of AnsQC, so after a disable none of them is green
	''' even when the command succeeded.
	''' </summary>
	Private Sub cmdSatDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSATDisable.Click
		
		Try
			CommQC("PhoneT_SetFM_SATCC", AnsQC, "0300", "", True)
			
			cmdSAT5970.BackColor = ButtonColorOrig
			cmdSAT6000.BackColor = ButtonColorOrig
			cmdSAT6030.BackColor = ButtonColorOrig
			cmdSATDisable.BackColor = ButtonColorOrig
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub cmdSetIOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetIOffset.Click
		Dim DigitalSetting As String
		Dim HexSetting As Short
		
		
		Try
			' The trackbar is updated before anything is sent. A value outside the trackbar's
			' Minimum..Maximum makes the WinForms setter throw, so the command is then skipped and
			' ErrorHandler runs.
			TrackBarIOffset.Value = CInt(UpDownSetIOffset.Value)
			HexSetting = CShort(UpDownSetIOffset.Value)
			DigitalSetting = Hex(HexSetting)
			' Pads to exactly two hex digits, so the value must be 0..255. A longer hex string
			' (value 256 or above, or a negative Short, which Hex renders as four digits) gives
			' New String a negative count, which throws.
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			DigitalSetting = DigitalSetting & "00"
			' Example: value 10 gives Hex "A", padded "0A", then "0A00" and HexIn "00000A00".
			HexIn = "0000" & DigitalSetting
			
			CommQC("PhoneT_SetPDM", AnsQC, HexIn, "", True)
			
			' Unchecks the I-offset Close option, because the value just written replaces the
			' closed state.
			If AnsQC = True Then
				optIOffsetClose.Checked = False
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdSetLNAFall_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNAFall.Click
		
		Dim DigitalSetting As String
		Dim DigitalSetting2 As String
		Dim HexIndexValue As Integer
		Dim HexSLOPValue As Integer
		
		
		Try
			' Val reads the leading numeric part of the text and gives 0 when there is none. Under
			' Option Strict Off the Double result is converted implicitly to Integer with
			' rounding.
			HexIndexValue = Val(txtLNAFallIndex.Text)
			HexSLOPValue = Val(txtLNAFallValue.Text)
			
			' Each value becomes a single byte (two hex digits), hence the 0..255 bounds.
			If HexIndexValue < 0 Or HexIndexValue > 255 Or HexSLOPValue < 0 Or HexSLOPValue > 255 Then
				IntResponse = MsgBox("Values must be between 0 and 255 decimal.", 16, "Error")
			End If
			
			DigitalSetting = Hex(HexIndexValue)
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			
			DigitalSetting2 = Hex(HexSLOPValue)
			DigitalSetting2 = New String("0", 2 - VB.Len(DigitalSetting2)) & DigitalSetting2
			' Example: index 5 and value 200 give "05" & "C8" & "00" = "05C800".
			HexIn = DigitalSetting & DigitalSetting2 & "00"
			
			CommQC("PhoneT_SetLNAFall", AnsQC, HexIn, "", True)
			
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same index/value byte layout as the LNA fall handler, sent to PhoneT_SetLNAOffset.
	''' </summary>
	Private Sub cmdSetLNAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNAOffset.Click
		
		Dim DigitalSetting As String
		Dim DigitalSetting2 As String
		Dim HexIndexValue As Integer
		Dim HexSLOPValue As Integer
		
		
		Try
			HexIndexValue = Val(txtLNAOffsetIndex.Text)
			HexSLOPValue = Val(txtLNAOffsetValue.Text)
			
			
			If HexIndexValue < 0 Or HexIndexValue > 255 Or HexSLOPValue < 0 Or HexSLOPValue > 255 Then
				IntResponse = MsgBox("Values must be between 0 and 255 decimal.", 16, "Error")
			End If
			
			DigitalSetting = Hex(HexIndexValue)
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			
			DigitalSetting2 = Hex(HexSLOPValue)
			DigitalSetting2 = New String("0", 2 - VB.Len(DigitalSetting2)) & DigitalSetting2
			HexIn = DigitalSetting & DigitalSetting2 & "00"
			
			CommQC("PhoneT_SetLNAOffset", AnsQC, HexIn, "", True)
			
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	
	Private Sub cmdSetLNARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNARange.Click
		
		Try
			' SelectedIndex -1 means nothing is chosen in the combo, so the handler returns before
			' any command is built.
			If comboLNARange.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for LNA Range", 16, "Error")
				Exit Sub
			End If
			
			' Combo index n is sent as "0n00": the index in the first byte and zero in the second.
			Select Case comboLNARange.SelectedIndex
				Case 0
					HexIn = "0000"
				Case 1
					HexIn = "0100"
				Case 2
					HexIn = "0200"
				Case 3
					HexIn = "0300"
			End Select
			
			CommQC("PhoneT_SetLNARange", AnsQC, HexIn, "", True)
			
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same index/value byte layout as the LNA fall handler, sent to PhoneT_SetLNARise.
	''' </summary>
	Private Sub cmdSetLNARise_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNARise.Click
		
		Dim DigitalSetting As String
		Dim DigitalSetting2 As String
		Dim HexIndexValue As Integer
		Dim HexSLOPValue As Integer
		
		
		Try
			HexIndexValue = Val(txtLNARiseIndex.Text)
			HexSLOPValue = Val(txtLNARiseValue.Text)
			
			If HexIndexValue < 0 Or HexIndexValue > 255 Or HexSLOPValue < 0 Or HexSLOPValue > 255 Then
				IntResponse = MsgBox("Values must be between 0 and 255 decimal.", 16, "Error")
			End If
			
			DigitalSetting = Hex(HexIndexValue)
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			
			DigitalSetting2 = Hex(HexSLOPValue)
			DigitalSetting2 = New String("0", 2 - VB.Len(DigitalSetting2)) & DigitalSetting2
			HexIn = DigitalSetting & DigitalSetting2 & "00"
			
			CommQC("PhoneT_SetLNARise", AnsQC, HexIn, "", True)
			
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same encoding as the LNA range handler, with six entries, 0 to 5.
	''' </summary>
	Private Sub cmdSetPARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetPARange.Click
		
		Try
			If comboPARange.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for PA Range", 16, "Error")
				Exit Sub
			End If
			
			Select Case comboPARange.SelectedIndex
				Case 0
					HexIn = "0000"
				Case 1
					HexIn = "0100"
				Case 2
					HexIn = "0200"
				Case 3
					HexIn = "0300"
				Case 4
					HexIn = "0400"
				Case 5
					HexIn = "0500"
			End Select
			
			CommQC("PhoneT_SetPARange", AnsQC, HexIn, "", True)
			
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdSetQOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetQOffset.Click
		Dim DigitalSetting As String
		Dim HexSetting As Short
		
		
		Try
			TrackBarQOffset.Value = CInt(UpDownSetQOffset.Value)
			HexSetting = CShort(UpDownSetQOffset.Value)
			DigitalSetting = Hex(HexSetting)
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			DigitalSetting = DigitalSetting & "00"
			HexIn = "0100" & DigitalSetting
			
			CommQC("PhoneT_SetPDM", AnsQC, HexIn, "", True)
			
			If AnsQC = True Then
				optQOffsetClose.Checked = False
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same single-byte encoding with selector 03. A successful send unchecks the Rx AGC Close
	''' option.
	''' </summary>
	Private Sub cmdSetRxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetRxAGC.Click
		Dim DigitalSetting As String
		Dim HexSetting As Short
		
		
		Try
			TrackBarRxAGC.Value = CInt(UpDownSetRxAGC.Value)
			HexSetting = CShort(UpDownSetRxAGC.Value)
			DigitalSetting = Hex(HexSetting)
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			DigitalSetting = DigitalSetting & "00"
			HexIn = "0300" & DigitalSetting
			
			CommQC("PhoneT_SetPDM", AnsQC, HexIn, "", True)
			
			If AnsQC = True Then
				optRxAGCClose.Checked = False
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same single-byte encoding with selector 06. A successful send unchecks the Rx comp Close
	''' option.
	''' </summary>
	Private Sub cmdSetRxComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetRxComp.Click
		Dim DigitalSetting As String
		Dim HexSetting As Short
		
		
		Try
			TrackBarRxComp.Value = CInt(UpDownSetRxComp.Value)
			HexSetting = CShort(UpDownSetRxComp.Value)
			DigitalSetting = Hex(HexSetting)
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			DigitalSetting = DigitalSetting & "00"
			HexIn = "0600" & DigitalSetting
			
			CommQC("PhoneT_SetPDM", AnsQC, HexIn, "", True)
			
			If AnsQC = True Then
				optRxCompClose.Checked = False
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' This value can need 9 bits. The low 8 bits go in the value byte and the 256 bit goes in the
	''' following byte as 01 or 00.
	''' </summary>
	Private Sub cmdSetTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTRKLo.Click
		Dim DigitalSetting As String
		Dim HexSetting As Short
		
		
		Try
			TrackBarTRKLo.Value = CInt(UpDownSetTRKLo.Value)
			HexSetting = CShort(UpDownSetTRKLo.Value)
			
			' Example: 300 becomes 44, which is "2C", giving "2C01" and HexIn "04002C01". 255
			' stays in the Else branch as "FF00".
			If HexSetting >= 256 Then
				HexSetting = HexSetting - 256
				DigitalSetting = Hex(HexSetting)
				DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
				DigitalSetting = DigitalSetting & "01"
			Else
				DigitalSetting = Hex(HexSetting)
				DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
				DigitalSetting = DigitalSetting & "00"
			End If
			
			HexIn = "0400" & DigitalSetting
			
			CommQC("PhoneT_SetPDM", AnsQC, HexIn, "", True)
			
			If AnsQC = True Then
				optTRKLoClose.Checked = False
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
    ''' <summary>
    ''' Same 9-bit split as TRK Lo, with selector 02. This handler is Public, unlike the others in
    ''' this file.
    ''' </summary>
    Public Sub cmdSetTxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxAGC.Click
		Dim DigitalSetting As String
		Dim HexSetting As Short
		
		
		Try
			TrackBarTxAGC.Value = CInt(UpDownSetTxAGC.Value)
			HexSetting = CShort(UpDownSetTxAGC.Value)
			
			If HexSetting >= 256 Then
				HexSetting = HexSetting - 256
				DigitalSetting = Hex(HexSetting)
				DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
				DigitalSetting = DigitalSetting & "01"
			Else
				DigitalSetting = Hex(HexSetting)
				DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
				DigitalSetting = DigitalSetting & "00"
			End If
			
			HexIn = "0200" & DigitalSetting
			
			CommQC("PhoneT_SetPDM", AnsQC, HexIn, "", True)
			
			If AnsQC = True Then
				optTxAGCClose.Checked = False
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same single-byte encoding with selector 05. A successful send unchecks the Tx comp Close
	''' option.
	''' </summary>
	Private Sub cmdSetTxComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxComp.Click
		Dim DigitalSetting As String
		Dim HexSetting As Short
		
		
		Try
			TrackBarTxComp.Value = CInt(UpDownSetTxComp.Value)
			HexSetting = CShort(UpDownSetTxComp.Value)
			DigitalSetting = Hex(HexSetting)
			DigitalSetting = New String("0", 2 - VB.Len(DigitalSetting)) & DigitalSetting
			DigitalSetting = DigitalSetting & "00"
			HexIn = "0500" & DigitalSetting
			
			CommQC("PhoneT_SetPDM", AnsQC, HexIn, "", True)
			
			If AnsQC = True Then
				optTxCompClose.Checked = False
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Sends a 16-bit value with its low byte first.
	''' </summary>
	Private Sub cmdSetTXPWRLimit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTXPWRLimit.Click
		
		Dim AHexSetting As Short
		
		
		Try
			
			' Val's Double is converted implicitly to Short, so text outside -32768..32767 throws
			' an OverflowException, which ErrorHandler catches.
			AHexSetting = Val(txtSetTXPWRLimit.Text)
			HexIn = Hex(AHexSetting)
			' The hex string is padded to four digits and its two byte pairs are swapped. For
			' example 300 becomes "12C", padded "012C", sent as "2C01". A negative value such as
			' -2 gives Hex "FFFE", sent as "FEFF".
			HexIn = New String("0", 4 - VB.Len(HexIn)) & HexIn
			HexIn = VB.Mid(HexIn, 3, 2) & VB.Mid(HexIn, 1, 2)
			CommQC("PhoneT_SetTxPWRLimit", AnsQC, HexIn, "", True)
			
			
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' The Close handlers send the same selector byte as the matching value handler followed by
	''' three zero bytes. TRK Lo uses "04000000". On success each checks its Close option, the
	''' reverse of what the value handlers do.
	''' </summary>
	Private Sub cmdTRKLoClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTRKLoClose.Click
		
		Try
			CommQC("PhoneT_SetPDMClose", AnsQC, "04000000", "", True)
			
			If AnsQC = True Then
				optTRKLoClose.Checked = True
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' Closes the Tx AGC PDM with selector 02 and checks optTxAGCClose on success.
	''' </summary>
	Private Sub cmdTxAGCClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxAGCClose.Click
		
		Try
			CommQC("PhoneT_SetPDMClose", AnsQC, "02000000", "", True)
			
			If AnsQC = True Then
				optTxAGCClose.Checked = True
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Closes the Tx comp PDM with selector 05 and checks optTxCompClose on success.
	''' </summary>
	Private Sub cmdTxCompClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxCompClose.Click
		
		Try
			CommQC("PhoneT_SetPDMClose", AnsQC, "05000000", "", True)
			
			If AnsQC = True Then
				optTxCompClose.Checked = True
			End If
		Catch excep As Exception 
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
End Class
