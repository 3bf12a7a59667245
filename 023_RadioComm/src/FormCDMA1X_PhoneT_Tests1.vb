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
	
	''' <summary>
	''' A PDM as PhoneT_SetPDM takes it after its "0200" (Tx) or "0400" (tracking LO) selector, the
	''' way cmdTxMute1 sends it: the low byte, then "01" from 256 up, else "00" (300 gives "2C01").
	''' Values 0 to 511; a larger one makes the padding throw.
	''' </summary>
	Private Function PhoneTPDM(ByVal PDM As Short) As String
		Dim bPDM As String
		bPDM = Hex(IIf(PDM >= 256, PDM - 256, PDM))
		bPDM = New String("0", 2 - Len(bPDM)) & bPDM
		Return bPDM & IIf(PDM >= 256, "01", "00")
	End Function
	
	''' <summary>
	''' The frequency sense gain as cmdTxMute1 writes it: NV item 148 cleared, then NV item 126 with
	''' the gain in its first data byte. Sent only while AnsQC is still True.
	''' </summary>
	Private Sub PhoneTSetFSG(ByVal FSG As Decimal)
		If AnsQC = True Then Call CommQC("NVWrite", AnsQC, "94" & New String("0", 262), "", True)
		If AnsQC = True Then Call CommQC("NVWrite", AnsQC, "7E00" & Dec2Hex(FSG, 1) & New String("0", 258), "", True)
	End Sub
	
	''' <summary>
	''' Sets one DVT option to a level, option and level each low byte first, as cmdTxMute1 sets the
	''' Tx audio level (option 1900, "6C07"). The options run in hundreds in the order of PhoneT 2's
	''' DVT preset list, as its two known ones show (TX Audio Level 1900, GPS Ant Switch 2300):
	''' DTMF Tone Duration 1700, RX Audio Level 1800, TX Audio Level 1900, TX DTMF Level 2000, SAT
	''' Level 2100. Sent only while AnsQC is still True.
	''' </summary>
	Private Sub PhoneTSetLevel(ByVal DVTOption As Integer, ByVal Level As Decimal)
		If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, ByteSwap(Dec2Hex(DVTOption, 2)) & ByteSwap(Dec2Hex(Level, 2)) & "0000", "", True)
	End Sub
	
	''' <summary>
	''' GPS SINAD setup, as FTM Tests' own in PhoneT commands: mode 04, the tracking LO PDM from
	''' UpDownTrackLoAdj, Rx unmuted, Tx muted, external path, compander on, then the Rx audio level.
	''' No channel is set, so the header's channel stays.
	''' </summary>
	Private Sub cmdGPSSINAD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSSINAD.Click
		
		Try
			
			Call CommQC("SetMode", AnsQC, "0400", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetPDM", AnsQC, "0400" & PhoneTPDM(UpDownTrackLoAdj.Value), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_RXAMute", AnsQC, "00", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_TXAMute", AnsQC, "01", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "4C0400000000", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetCompander", AnsQC, "01", "", True)
			Call PhoneTSetLevel(1800, UpDownRxAudLev.Value)
			
		Catch excep As Exception
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' The Rx setups (Distortion, Hum and Noise, Muting, Response, SINAD) as FTM Tests' own in
	''' PhoneT commands: channel, Rx unmuted, Tx mute and compander as the button's test wants them,
	''' the tracking loop closed (SINAD instead writes the tracking LO PDM from UpDownTrackLoAdj),
	''' the Tx PDM from txtPDM, external path, Tx on at PA range 1, the gain from UpDownTxFSG, the Rx
	''' audio level from UpDownRxAudLev, LNA range 0. Each command after SetMode is sent only while
	''' AnsQC is still True.
	''' </summary>
	Private Sub RxSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxDistortion.Click, cmdRxHum.Click, cmdRxMute1.Click, cmdRxResponse.Click, cmdSinad.Click
		
		Dim iChannel As Short
		Dim TxMute As String
		Dim Compander As String
		
		Try
			
			' Hum and Noise leaves Tx unmuted; Hum and Noise and Response turn the compander off.
			TxMute = IIf(eventSender Is cmdRxHum, "00", "01")
			Compander = IIf(eventSender Is cmdRxHum Or eventSender Is cmdRxResponse, "00", "01")
			
			iChannel = Val(Me.txtAudioChannel.Text)
			
			Call CommQC("SetMode", AnsQC, "0100", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetChannel", AnsQC, ByteSwap(Dec2Hex(iChannel, 2)), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_RXAMute", AnsQC, "00", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_TXAMute", AnsQC, TxMute, "", True)
			If AnsQC = True And eventSender Is cmdSinad Then Call CommQC("PhoneT_SetPDM", AnsQC, "0400" & PhoneTPDM(UpDownTrackLoAdj.Value), "", True)
			If AnsQC = True And eventSender IsNot cmdSinad Then Call CommQC("PhoneT_SetPDMClose", AnsQC, "04000000", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPDM", AnsQC, "0200" & PhoneTPDM(Val(Me.txtPDM.Text)), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "4C0400000000", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetCompander", AnsQC, Compander, "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetTxOn", AnsQC, "", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPARange", AnsQC, "0100", "", True)
			Call PhoneTSetFSG(Me.UpDownTxFSG.Value)
			Call PhoneTSetLevel(1800, Me.UpDownRxAudLev.Value)
			If AnsQC = True Then Call CommQC("PhoneT_SetLNARange", AnsQC, "0000", "", True)
			
			ModuleGlobalVariables.FormCDMA1X_HeaderPtr.txtSetChannel.Text = Me.txtAudioChannel.Text
			
		Catch excep As Exception
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Sends only the receive mute, whatever the state of AnsQC, and leaves the rest of the setup in
	''' place.
	''' </summary>
	Private Sub cmdRxMute2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxMute2.Click
		
		Try
			
			Call CommQC("PhoneT_SetFM_RXAMute", AnsQC, "01", "", True)
			
		Catch excep As Exception
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Tx Distortion and Tx Hum and Noise: cmdTxMute1's sequence with Rx unmuted; Hum and Noise also
	''' turns the compander off, as FTM Tests' own do.
	''' </summary>
	Private Sub TxSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxDistortion.Click, cmdTxHum.Click
		
		Dim iChannel As Short
		
		Try
			
			iChannel = Val(Me.txtAudioChannel.Text)
			
			Call CommQC("SetMode", AnsQC, "0100", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetChannel", AnsQC, ByteSwap(Dec2Hex(iChannel, 2)), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_RXAMute", AnsQC, "00", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_TXAMute", AnsQC, "00", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPDMClose", AnsQC, "04000000", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPDM", AnsQC, "0200" & PhoneTPDM(UpDownTxPDM.Value), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "4C0400000000", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetCompander", AnsQC, IIf(eventSender Is cmdTxHum, "00", "01"), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetTxOn", AnsQC, "", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPARange", AnsQC, "0100", "", True)
			Call PhoneTSetFSG(Me.UpDownTxFSG.Value)
			Call PhoneTSetLevel(1900, Me.UpDownTxAudLev.Value)
			If AnsQC = True Then Call CommQC("PhoneT_SetLNARange", AnsQC, "0000", "", True)
			
			ModuleGlobalVariables.FormCDMA1X_HeaderPtr.txtSetChannel.Text = Me.txtAudioChannel.Text
			
		Catch excep As Exception
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' The deviation setups (Rx Audio, SAT, DTMF, ST, Mic) as FTM Tests' own in PhoneT commands, on
	''' the Tx PDM from txtPDM and the gain from UpDownFSG: Rx Audio unmutes Rx and mutes Tx and sets
	''' the Rx audio level (no gain); SAT mutes both, compander off, and sets the SAT level; DTMF
	''' (no audio path, compander off) sets the Tx DTMF level and a zero Tx audio level, then after
	''' the LNA range the tone duration (2000 ms) and DTMF key 5; ST (no audio path, compander off)
	''' turns the signalling tone on before Tx; Mic sets the Tx audio level.
	''' </summary>
	Private Sub DeviationSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupRXAudio.Click, cmdSetupSATDev.Click, cmdSetupDTMFDev.Click, cmdSetupSTDev.Click, cmdSetupMicDev.Click
		
		Dim iChannel As Short
		Dim RxAudio, SAT, DTMF, ST As Boolean
		
		Try
			
			RxAudio = eventSender Is cmdSetupRXAudio
			SAT = eventSender Is cmdSetupSATDev
			DTMF = eventSender Is cmdSetupDTMFDev
			ST = eventSender Is cmdSetupSTDev
			
			iChannel = Val(Me.txtAudioChannel.Text)
			
			Call CommQC("SetMode", AnsQC, "0100", "", True)
			
			If AnsQC = True Then Call CommQC("PhoneT_SetChannel", AnsQC, ByteSwap(Dec2Hex(iChannel, 2)), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_RXAMute", AnsQC, IIf(RxAudio, "00", "01"), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetFM_TXAMute", AnsQC, IIf(RxAudio Or SAT Or ST, "01", "00"), "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPDMClose", AnsQC, "04000000", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPDM", AnsQC, "0200" & PhoneTPDM(Val(Me.txtPDM.Text)), "", True)
			If AnsQC = True And Not (DTMF Or ST) Then Call CommQC("PhoneT_SetDVTOption", AnsQC, "4C0400000000", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetCompander", AnsQC, IIf(SAT Or DTMF Or ST, "00", "01"), "", True)
			If AnsQC = True And ST Then Call CommQC("PhoneT_SetFM_TX_ST", AnsQC, "01", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetTxOn", AnsQC, "", "", True)
			If AnsQC = True Then Call CommQC("PhoneT_SetPARange", AnsQC, "0100", "", True)
			If Not RxAudio Then Call PhoneTSetFSG(Me.UpDownFSG.Value)
			If RxAudio Then Call PhoneTSetLevel(1800, Me.UpDownRxAudioLev.Value)
			If SAT Then Call PhoneTSetLevel(2100, Me.UpDownSATDevLev.Value)
			If DTMF Then Call PhoneTSetLevel(2000, Me.UpDownDTMFDevLev.Value)
			If DTMF Then Call PhoneTSetLevel(1900, 0)
			If eventSender Is cmdSetupMicDev Then Call PhoneTSetLevel(1900, Me.UpDownMicDevAudLev.Value)
			If AnsQC = True Then Call CommQC("PhoneT_SetLNARange", AnsQC, "0000", "", True)
			If DTMF Then Call PhoneTSetLevel(1700, 2000)
			' Key 5 ("35") as PhoneT 2's Set DTMF sends a key, followed by "0001".
			If AnsQC = True And DTMF Then Call CommQC("PhoneT_SetDTMF", AnsQC, "350001", "", True)
			
			ModuleGlobalVariables.FormCDMA1X_HeaderPtr.txtSetChannel.Text = Me.txtAudioChannel.Text
			
		Catch excep As Exception
			Call ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' The RTC check of FTM Common 1: the oscillator halt flag is read, and when it is set it is
	''' cleared and read again after two seconds. "00" is PASS.
	''' </summary>
	Private Sub cmdRTCCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRTCCheck.Click
		Try
			CommQC("FTM_SLEEP_XTAL_GET_OSC_HALT", AnsQC, "00", HexOut, True)
			If HexOut = "00" Then
				txtRTCCheck.Text = "PASS"
			Else
				If AnsQC Then CommQC("FTM_SLEEP_XTAL_CLR_OSC_HALT_IRQ", AnsQC, "", HexOut, True)
				Wait_Monitor((2))
				If AnsQC Then CommQC("FTM_SLEEP_XTAL_GET_OSC_HALT", AnsQC, "00", HexOut, True)
				txtRTCCheck.Text = IIf(HexOut = "00", "PASS", "FAIL")
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
