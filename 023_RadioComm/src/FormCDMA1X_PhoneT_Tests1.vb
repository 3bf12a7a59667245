Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_PhoneT_Tests1
	Inherits System.Windows.Forms.Form
	
	Public WithEvents txtAudioChannel As System.Windows.Forms.TextBox
	Friend WithEvents UpDownTxPDM As System.Windows.Forms.NumericUpDown
	Friend WithEvents UpDownTxAudLev As System.Windows.Forms.NumericUpDown
	Friend WithEvents UpDownTxFSG As System.Windows.Forms.NumericUpDown
	
	''' <summary>
	''' Sends the transmit test setup with the compander on. Each command after SetMode is sent only
	''' while AnsQC is still True, so the first failure skips the rest.
	''' </summary>
	Private Sub cmdTxMute1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute1.Click
		
		Dim bAudioLevel As String
		Dim iChannel As Short
		Dim bChannel As String
		
		Dim bHysteresis As String
		
		Dim iPDM As Short
		Dim bPDM As String
		
		Try
			
			' Val gives 0 for text that is not a number. A value above 32767 overflows the Short,
			' and ErrorHandler reports it.
			iChannel = Val(Me.txtAudioChannel.Text)
			
			Call CommQC("SetMode", AnsQC, "0100", "", True)
			
			'set channel
			bChannel = Hex(iChannel)
			' Pads the channel to four hex digits, then swaps the bytes so the low byte goes
			' first. For example, 283 becomes "011B", then "1B01".
			bChannel = New String("0", 4 - Len(bChannel)) & bChannel
			bChannel = Mid(bChannel, 3, 2) & Mid(bChannel, 1, 2)
			If AnsQC = True Then Call CommQC("PhoneT_SetChannel", AnsQC, bChannel, "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_RXAMute", AnsQC, "01", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_TXAMute", AnsQC, "00", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetPDMClose", AnsQC, "04000000", "", True)
			
			iPDM = UpDownTxPDM.Value
			' PDM is sent as a low-byte hex pair followed by a high-byte flag. For example, 300
			' becomes "2C01" and 200 becomes "C800". The two-digit padding holds only for values 0
			' to 511.
			If iPDM >= 256 Then
				iPDM = iPDM - 256
				bPDM = Hex(iPDM)
				bPDM = New String("0", 2 - Len(bPDM)) & bPDM
				bPDM = bPDM & "01"
			Else
				bPDM = Hex(iPDM)
				bPDM = New String("0", 2 - Len(bPDM)) & bPDM
				bPDM = bPDM & "00"
			End If
			
			If AnsQC = True Then Call CommQC("PhoneT_SetPDM", AnsQC, "0200" & bPDM, "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "4C0400000000", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetCompander", AnsQC, "01", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetTxOn", AnsQC, "", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetPARange", AnsQC, "0100", "", True)
			
			If AnsQC = True Then Call CommQC("NVWrite", AnsQC, "940000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", "", True)
			
			' The FSG value must be 0 to 255 to fit the two hex digits in this NV record.
			bHysteresis = Hex(Me.UpDownTxFSG.Value)
			bHysteresis = New String("0", 2 - Len(bHysteresis)) & bHysteresis
			If AnsQC = True Then Call CommQC("NVWrite", AnsQC, "7E00" & bHysteresis & "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", "", True)
			
			' The audio level goes out as two bytes, low byte first. For example, 1000 becomes
			' "03E8", then "E803".
			bAudioLevel = Hex(Me.UpDownTxAudLev.Value)
			bAudioLevel = New String("0", 4 - Len(bAudioLevel)) & bAudioLevel
			bAudioLevel = Mid(bAudioLevel, 3, 2) & Mid(bAudioLevel, 1, 2)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "6C07" & bAudioLevel & "0000", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetLNARange", AnsQC, "0000", "", True)
			
			' The header is updated whenever no exception occurs, even if a command returned a
			' failure.
			ModuleGlobalVariables.FormCDMA1X_HeaderPtr.txtSetChannel.Text = Me.txtAudioChannel.Text
			
		Catch excep As Exception
			' Commands sent before an exception are not undone.
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Sends only the transmit mute, whatever the state of AnsQC, and leaves the rest of the setup
	''' in place.
	''' </summary>
	Private Sub cmdTxMute2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute2.Click
		
		Try
			
			Call CommQC("PhoneT_SetFM_TXAMute", AnsQC, "01", "", True)
			
		Catch excep As Exception
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same sequence as cmdTxMute1_Click except the compander setting. Keep the two in step.
	''' </summary>
	Private Sub cmdTxResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxResponse.Click
		
		Dim bAudioLevel As String
		Dim iChannel As Short
		Dim bChannel As String
		
		Dim bHysteresis As String
		
		Dim iPDM As Short
		Dim bPDM As String
		
		Try
			
			iChannel = Val(Me.txtAudioChannel.Text)
			
			Call CommQC("SetMode", AnsQC, "0100", "", True)
			
			'set channel
			bChannel = Hex(iChannel)
			bChannel = New String("0", 4 - Len(bChannel)) & bChannel
			bChannel = Mid(bChannel, 3, 2) & Mid(bChannel, 1, 2)
			If AnsQC = True Then Call CommQC("PhoneT_SetChannel", AnsQC, bChannel, "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_RXAMute", AnsQC, "01", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_TXAMute", AnsQC, "00", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetPDMClose", AnsQC, "04000000", "", True)
			
			iPDM = UpDownTxPDM.Value
			If iPDM >= 256 Then
				iPDM = iPDM - 256
				bPDM = Hex(iPDM)
				bPDM = New String("0", 2 - Len(bPDM)) & bPDM
				bPDM = bPDM & "01"
			Else
				bPDM = Hex(iPDM)
				bPDM = New String("0", 2 - Len(bPDM)) & bPDM
				bPDM = bPDM & "00"
			End If
			
			If AnsQC = True Then Call CommQC("PhoneT_SetPDM", AnsQC, "0200" & bPDM, "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "4C0400000000", "", True)
			
			' The compander is off here. This is the only difference from cmdTxMute1_Click.
			If AnsQC = True Then Call CommQC("PhoneT_SetCompander", AnsQC, "00", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetTxOn", AnsQC, "", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetPARange", AnsQC, "0100", "", True)
			
			If AnsQC = True Then Call CommQC("NVWrite", AnsQC, "940000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", "", True)
			
			bHysteresis = Hex(Me.UpDownTxFSG.Value)
			bHysteresis = New String("0", 2 - Len(bHysteresis)) & bHysteresis
			If AnsQC = True Then Call CommQC("NVWrite", AnsQC, "7E00" & bHysteresis & "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", "", True)
			
			bAudioLevel = Hex(Me.UpDownTxAudLev.Value)
			bAudioLevel = New String("0", 4 - Len(bAudioLevel)) & bAudioLevel
			bAudioLevel = Mid(bAudioLevel, 3, 2) & Mid(bAudioLevel, 1, 2)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "6C07" & bAudioLevel & "0000", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetLNARange", AnsQC, "0000", "", True)
			
			ModuleGlobalVariables.FormCDMA1X_HeaderPtr.txtSetChannel.Text = Me.txtAudioChannel.Text
			
		Catch excep As Exception
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
End Class
