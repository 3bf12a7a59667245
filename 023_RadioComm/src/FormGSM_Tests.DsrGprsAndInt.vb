' Event handlers on the GSM test form drive target pins, watch the serial DSR line and start a
' GPRS loopback test. Each pin button sends two GPIO_TEST commands through CommP2K, an enable
' followed by a level, and then recolors its High/Low pair so the last successful press shows
' green. DSR Start runs a polling loop that ends only when DSR Stop clears the shared DSRCheck
' flag, and that can happen only because the loop pumps the message queue. GPRS Execute validates
' the form fields, turns each one into fixed-width hex and joins them into one GPRS_LPB payload.
' Every handler passes exceptions to ErrorHandler.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormGSM_Tests
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Colors change only after both commands return; if CommP2K throws, control jumps to
	''' ErrorHandler and the button pair keeps its previous colors.
	''' </summary>
	Private Sub cmdAudioInHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudioInHigh.Click
		
		Try
			
			'Enable
			Call CommP2K("GPIO_TEST", AnsP2K, "0202200000000100" , "", True)
			
			'Turn HI
			Call CommP2K("GPIO_TEST", AnsP2K, "0102200020000000" , "", True)
			
			cmdAudioInHigh.BackColor = ButtonColorGreen
			cmdAudioInLow.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
	
	
	''' <summary>
	''' Mirrors the High handler: the same enable command is sent first, then a different level
	''' string, then the colors swap the other way.
	''' </summary>
	Private Sub cmdAudioInLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudioInLow.Click
		
		Try
			
			'Enable
			Call CommP2K("GPIO_TEST", AnsP2K, "0202200000000100" , "", True)
			
			'Turn LO
			Call CommP2K("GPIO_TEST", AnsP2K, "0102200000000000" , "", True)
			
			cmdAudioInLow.BackColor = ButtonColorGreen
			cmdAudioInHigh.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
	
	
	
	''' <summary>
	''' Copies CommP2KPtr.COM_DSRState into txtDSRState as 1 or 0 for as long as DSRCheck stays 1.
	''' The handler does not return by itself; it leaves only when DSRCheck is set to another value,
	''' as DSR Stop does, or when an exception goes to ErrorHandler.
	''' </summary>
	Private Sub cmdDSRStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStart.Click
		
		Dim LoopCount As Integer
		Try
			
			' The flag is set before the loop so that a Stop from an earlier run does not end this
			' one at once; Stop's green is reset so the button pair shows polling as active.
			DSRCheck = 1
			
			cmdDSRStop.BackColor = ButtonColorOrig
			
			While DSRCheck = 1
				LoopCount = LoopCount + 1
				' The state is read on every pass, and AnsGeneral holds only the latest reading.
				AnsGeneral = CommP2KPtr.COM_DSRState
				If AnsGeneral = True Then
					txtDSRState.Text = "1"
				Else
					txtDSRState.Text = "0"
				End If
				' Makes the Start button blink: red at pass 20 and back to its original color at
				' pass 40 of each 40-pass cycle, e.g. LoopCount 60 turns it red and 80 restores
				' it.
				If LoopCount Mod 40 = 20 Then
					cmdDSRStart.BackColor = ButtonColorRed
				End If
				' Wait_Monitor paces each pass, so one blink cycle lasts 40 of these waits plus
				' the loop's own work.
				Call Wait_Monitor(0.001)
				If LoopCount Mod 40 = 0 Then
					cmdDSRStart.BackColor = ButtonColorOrig
				End If
				
				' Without DoEvents the UI thread would stay inside this loop, the Stop click could
				' never run, and DSRCheck would never change.
				System.Windows.Forms.Application.DoEvents()
			End While
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
	
	
	
	''' <summary>
	''' Only clears the flag; the polling loop sees it on its next pass and exits, leaving
	''' txtDSRState at the last value it read.
	''' </summary>
	Private Sub cmdDSRStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStop.Click
		
		Try
			
			DSRCheck = 0
			
			cmdDSRStart.BackColor = ButtonColorOrig
			
			cmdDSRStop.BackColor = ButtonColorGreen
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Builds and sends the GPRS_LPB payload from the form. Fields are checked in order (channel,
	''' coding scheme, downlink mask, uplink mask, channel measurement, then the optional access
	''' masks), and the first invalid one shows a message box and exits without sending anything.
	''' </summary>
	Private Sub cmdGPRSExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPRSExecute.Click
		
		Dim HopCh As String
		Dim TSC As String
		Dim TSCValue As Integer
		Dim Tavg As String
		Dim TavgValue As Integer
		Dim ChannelNbr As Integer
		Dim CodingScheme As Integer
		Dim ChanMeasType As String
		Dim MultislotClassHex As String
		Dim TimeSlotIndex As Integer
		Dim DLTimeslotAssign As Integer
		Dim DLTimeslotAssignhex As String
		Dim TempHex As String
		Dim TimeslotAssign As Integer
		Dim ULTimeslotAssign As Integer
		Dim ULTimeslotAssignhex As String
		Dim TempHexU As String
		Dim BinT0 As String
		Dim TN0 As Integer
		Dim HexT0 As String
		Dim BinT1 As String
		Dim TN1 As Integer
		Dim HexT1 As String
		Dim BinT2 As String
		Dim TN2 As Integer
		Dim HexT2 As String
		Dim BinT3 As String
		Dim TN3 As Integer
		Dim HexT3 As String
		Dim BinT4 As String
		Dim TN4 As Integer
		Dim HexT4 As String
		Dim BinT5 As String
		Dim TN5 As Integer
		Dim HexT5 As String
		Dim BinT6 As String
		Dim TN6 As Integer
		Dim HexT6 As String
		Dim BinT7 As String
		Dim TN7 As Integer
		Dim HexT7 As String
		Dim TN8 As Integer
		Dim HexT8 As String
		Dim AlphaV As String
		Dim AlphaIndicator As Integer
		Dim HexChanMeas As String
		Dim UplinkTypeMask As String
		Dim AccessTypeMask As String
		Dim EgprsBit As String
		Dim UplinkMultislot As String
		Dim CSTN0bin4K As Integer
		Dim CSTN1bin4K As Integer
		Dim CSTN2bin4K As Integer
		Dim CSTN3bin4K As Integer
		Dim CSTN4bin4K As Integer
		Dim CSTN5bin4K As Integer
		Dim CSTN6bin4K As Integer
		Dim CSTN7bin4K As Integer
		Dim CSTN0bin4V As String
		Dim CSTN1bin4V As String
		Dim CSTN2bin4V As String
		Dim CSTN3bin4V As String
		Dim CSTN4bin4V As String
		Dim CSTN5bin4V As String
		Dim CSTN6bin4V As String
		Dim CSTN7bin4V As String
		Dim CSTN0hex2 As String
		Dim CSTN1hex2 As String
		Dim CSTN2hex2 As String
		Dim CSTN3hex2 As String
		
		Try
			' The four CSTN strings start empty, so without uplink multislot they add nothing to
			' the payload.
			CSTN0hex2 = ""
			CSTN1hex2 = ""
			CSTN2hex2 = ""
			CSTN3hex2 = ""
			
			' Val returns 0 for empty or non-numeric text, so a blank field passes as channel 0;
			' only 0 to 1023 is accepted.
			ChannelNbr = CInt(Val(txtGPRSChannel.Text))
			If ChannelNbr < 0 Or ChannelNbr > 1023 Then
				IntResponse = MsgBox("Not a Valid Channel Number", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The channel is the only four-digit field: 62 gives Hex "3E", which is padded to
			' "003E", and 1023 gives "03FF".
			HopCh = Hex(ChannelNbr)
			If Len(HopCh) < 4 Then
				HopCh = New String("0", 4 - Len(HopCh)) & HopCh
			End If
			
			TSCValue = UpDownGPRSTSC.Value
			' The same left zero padding is used for every two-digit field, e.g. TSC 5 becomes
			' "05"; a value above 255 would give more than two digits.
			TSC = Hex(TSCValue)
			If Len(TSC) < 2 Then
				TSC = New String("0", 2 - Len(TSC)) & TSC
			End If
			
			TavgValue = UpDownGPRSTiming.Value
			Tavg = Hex(TavgValue)
			If Len(Tavg) < 2 Then
				Tavg = New String("0", 2 - Len(Tavg)) & Tavg
			End If
			
			If ComboGPRSCodingScheme.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Coding Scheme Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			' The first two characters of the selected combo text are read as a hex number.
			CodingScheme = CInt(Hex2Dec(Mid(ComboGPRSCodingScheme.Text, 1, 2), False))
			ChanMeasType = Dec2Bin(CodingScheme)
			
			If optEGPRS.Checked Then
				EgprsBit = "1"
			Else
				EgprsBit = "0"
			End If
			
			' With uplink multislot selected, each of the eight per-timeslot values keeps only the
			' last four characters of its Dec2Bin string.
			If optGPRSUplinkMultislot.Checked Then
				UplinkMultislot = "1"
				CSTN0bin4K = updnCSTN0.Value
				CSTN1bin4K = updnCSTN1.Value
				CSTN2bin4K = updnCSTN2.Value
				CSTN3bin4K = updnCSTN3.Value
				CSTN4bin4K = updnCSTN4.Value
				CSTN5bin4K = updnCSTN5.Value
				CSTN6bin4K = updnCSTN6.Value
				CSTN7bin4K = updnCSTN7.Value
				CSTN0bin4V = VB.Right(Dec2Bin(CSTN0bin4K), 4)
				CSTN1bin4V = VB.Right(Dec2Bin(CSTN1bin4K), 4)
				CSTN2bin4V = VB.Right(Dec2Bin(CSTN2bin4K), 4)
				CSTN3bin4V = VB.Right(Dec2Bin(CSTN3bin4K), 4)
				CSTN4bin4V = VB.Right(Dec2Bin(CSTN4bin4K), 4)
				CSTN5bin4V = VB.Right(Dec2Bin(CSTN5bin4K), 4)
				CSTN6bin4V = VB.Right(Dec2Bin(CSTN6bin4K), 4)
				CSTN7bin4V = VB.Right(Dec2Bin(CSTN7bin4K), 4)
				
				' Timeslots are packed two to a byte with the even-numbered one in the high half:
				' TN0 and TN1 form the first byte, and TN6 and TN7 form the fourth.
				CSTN0hex2 = Hex(Bin2Dec(CSTN0bin4V & CSTN1bin4V))
				CSTN0hex2 = New String("0", 2 - Len(CSTN0hex2)) & CSTN0hex2
				
				CSTN1hex2 = Hex(Bin2Dec(CSTN2bin4V & CSTN3bin4V))
				CSTN1hex2 = New String("0", 2 - Len(CSTN1hex2)) & CSTN1hex2
				
				CSTN2hex2 = Hex(Bin2Dec(CSTN4bin4V & CSTN5bin4V))
				CSTN2hex2 = New String("0", 2 - Len(CSTN2hex2)) & CSTN2hex2
				
				CSTN3hex2 = Hex(Bin2Dec(CSTN6bin4V & CSTN7bin4V))
				CSTN3hex2 = New String("0", 2 - Len(CSTN3hex2)) & CSTN3hex2
				
			Else
				UplinkMultislot = "0"
			End If
			'Multislot Class
			ChanMeasType = "00" & UplinkMultislot & EgprsBit & Mid(ChanMeasType, Len(ChanMeasType) - 3)
			' The class byte comes from an eight-character string: two zero bits, the uplink
			' multislot flag, the EGPRS flag, then the last four characters of the coding scheme's
			' Dec2Bin string.
			MultislotClassHex = Hex(Bin2Dec(ChanMeasType))
			If Len(MultislotClassHex) < 2 Then
				MultislotClassHex = New String("0", 2 - Len(MultislotClassHex)) & MultislotClassHex
			End If
			
			' The downlink mask must be exactly eight characters, each 0 or 1. TimeslotAssign
			' serves here only as an error flag that any other character sets, so "1100000x",
			' "1100" and an empty field are all rejected.
			TempHex = txtGPRSDownlink.Text
			TimeslotAssign = 0
			For TimeSlotIndex = 1 To Len(TempHex)
				If InStr("01", Mid(TempHex, TimeSlotIndex, 1)) = 0 Then TimeslotAssign = 1
			Next TimeSlotIndex
			If Not Len(TempHex) = 8 Or TimeslotAssign = 1 Then
				IntResponse = MsgBox("Not a Valid Downlink Timeslot Assignment.  Must be 8 bits, either '1' or '0'", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			DLTimeslotAssign = Bin2Dec(TempHex)
			
			DLTimeslotAssignhex = Hex(DLTimeslotAssign)
			If Len(DLTimeslotAssignhex) < 2 Then
				DLTimeslotAssignhex = New String("0", 2 - Len(DLTimeslotAssignhex)) & DLTimeslotAssignhex
			End If
			
			' The uplink mask gets the same check and encoding as the downlink mask.
			TempHexU = txtGPRSUplink.Text
			TimeslotAssign = 0
			For TimeSlotIndex = 1 To Len(TempHexU)
				If InStr("01", Mid(TempHexU, TimeSlotIndex, 1)) = 0 Then TimeslotAssign = 1
			Next TimeSlotIndex
			If Not Len(TempHexU) = 8 Or TimeslotAssign = 1 Then
				IntResponse = MsgBox("Not a Valid Uplink Timeslot Assignment.  Must be 8 bits, either '1' or '0'", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			ULTimeslotAssign = Bin2Dec(TempHexU)
			
			ULTimeslotAssignhex = Hex(ULTimeslotAssign)
			If Len(ULTimeslotAssignhex) < 2 Then
				ULTimeslotAssignhex = New String("0", 2 - Len(ULTimeslotAssignhex)) & ULTimeslotAssignhex
			End If
			
			AlphaIndicator = UpDownGPRSAlpha.Value
			AlphaV = Hex(AlphaIndicator)
			If Len(AlphaV) < 2 Then
				AlphaV = New String("0", 2 - Len(AlphaV)) & AlphaV
			End If
			
			' TN0 to TN7 each go through the same steps; only the source up-down control differs.
			TN0 = UpDownGPRSTN0.Value
			BinT0 = Dec2Bin(TN0)
			' Only the five characters from position 11 of the Dec2Bin string are kept, behind
			' three forced zeros, so the top three of the eight characters are always "0".
			BinT0 = "000" & Mid(BinT0, 11, 5)
			TN0 = Bin2Dec(BinT0)
			HexT0 = Hex(TN0)
			If Len(HexT0) < 2 Then
				HexT0 = New String("0", 2 - Len(HexT0)) & HexT0
			End If
			
			
			TN1 = UpDownGPRSTN1.Value
			BinT1 = Dec2Bin(TN1)
			BinT1 = "000" & Mid(BinT1, 11, 5)
			TN1 = Bin2Dec(BinT1)
			HexT1 = Hex(TN1)
			If Len(HexT1) < 2 Then
				HexT1 = New String("0", 2 - Len(HexT1)) & HexT1
			End If
			
			TN2 = UpDownGPRSTN2.Value
			BinT2 = Dec2Bin(TN2)
			BinT2 = "000" & Mid(BinT2, 11, 5)
			TN2 = Bin2Dec(BinT2)
			HexT2 = Hex(TN2)
			If Len(HexT2) < 2 Then
				HexT2 = New String("0", 2 - Len(HexT2)) & HexT2
			End If
			
			TN3 = UpDownGPRSTN3.Value
			BinT3 = Dec2Bin(TN3)
			BinT3 = "000" & Mid(BinT3, 11, 5)
			TN3 = Bin2Dec(BinT3)
			HexT3 = Hex(TN3)
			If Len(HexT3) < 2 Then
				HexT3 = New String("0", 2 - Len(HexT3)) & HexT3
			End If
			
			TN4 = UpDownGPRSTN4.Value
			BinT4 = Dec2Bin(TN4)
			BinT4 = "000" & Mid(BinT4, 11, 5)
			TN4 = Bin2Dec(BinT4)
			HexT4 = Hex(TN4)
			If Len(HexT4) < 2 Then
				HexT4 = New String("0", 2 - Len(HexT4)) & HexT4
			End If
			
			TN5 = UpDownGPRSTN5.Value
			BinT5 = Dec2Bin(TN5)
			BinT5 = "000" & Mid(BinT5, 11, 5)
			TN5 = Bin2Dec(BinT5)
			HexT5 = Hex(TN5)
			If Len(HexT5) < 2 Then
				HexT5 = New String("0", 2 - Len(HexT5)) & HexT5
			End If
			
			TN6 = UpDownGPRSTN6.Value
			BinT6 = Dec2Bin(TN6)
			BinT6 = "000" & Mid(BinT6, 11, 5)
			TN6 = Bin2Dec(BinT6)
			HexT6 = Hex(TN6)
			If Len(HexT6) < 2 Then
				HexT6 = New String("0", 2 - Len(HexT6)) & HexT6
			End If
			
			TN7 = UpDownGPRSTN7.Value
			BinT7 = Dec2Bin(TN7)
			BinT7 = "000" & Mid(BinT7, 11, 5)
			TN7 = Bin2Dec(BinT7)
			HexT7 = Hex(TN7)
			If Len(HexT7) < 2 Then
				HexT7 = New String("0", 2 - Len(HexT7)) & HexT7
			End If
			
			' Unlike TN0 to TN7, this value is not masked, only padded.
			TN8 = UpDownGPRSTavg.Value
			HexT8 = Hex(TN8)
			If Len(HexT8) < 2 Then
				HexT8 = New String("0", 2 - Len(HexT8)) & HexT8
			End If
			
			If ComboGPRSChanMeas.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Channel Measurement Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			If ComboGPRSChanMeas.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Channel Measurement Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			HexChanMeas = Hex(Mid(ComboGPRSChanMeas.Text, 1, 2))
			If Len(HexChanMeas) < 2 Then
				HexChanMeas = New String("0", 2 - Len(HexChanMeas)) & HexChanMeas
			End If
			
			' The two extra masks are validated and placed between the channel measurement byte
			' and the CSTN bytes only when uplink access is selected.
			If optGPRSUplnkAcc.Checked Then
				UplinkTypeMask = txtGPRSUplinkType.Text
				TimeslotAssign = 0
				For TimeSlotIndex = 1 To Len(UplinkTypeMask)
					If InStr("01", Mid(UplinkTypeMask, TimeSlotIndex, 1)) = 0 Then TimeslotAssign = 1
				Next TimeSlotIndex
				' The length must be eight and every character must be 0 or 1.
				If Not Len(UplinkTypeMask) = 8 Or TimeslotAssign = 1 Then
					IntResponse = MsgBox("Not a Valid Uplink Type bitmask", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
				' A validated mask becomes two hex digits, padded like the other fields.
				UplinkTypeMask = Hex(Bin2Dec(UplinkTypeMask))
				UplinkTypeMask = New String("0", 2 - Len(UplinkTypeMask)) & UplinkTypeMask
				
				AccessTypeMask = txtGPRSAccessType.Text
				TimeslotAssign = 0
				For TimeSlotIndex = 1 To Len(AccessTypeMask)
					If InStr("01", Mid(AccessTypeMask, TimeSlotIndex, 1)) = 0 Then TimeslotAssign = 1
				Next TimeSlotIndex
				If Not Len(AccessTypeMask) = 8 Or TimeslotAssign = 1 Then
					IntResponse = MsgBox("Not a Valid Access Type bitmask", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
				AccessTypeMask = Hex(Bin2Dec(AccessTypeMask))
				AccessTypeMask = New String("0", 2 - Len(AccessTypeMask)) & AccessTypeMask
				
				
				' Field order is fixed: channel (four digits), TSC, Tavg, class, DL, UL, alpha,
				' TN0 to TN7, TN8, channel measurement, then the optional masks and CSTN bytes.
				' When every two-digit field is in range, the base payload is 36 hex characters;
				' the masks add 4 and the CSTN bytes add 8.
				HexIn = HopCh & TSC & Tavg & MultislotClassHex & DLTimeslotAssignhex & ULTimeslotAssignhex & AlphaV & HexT0 & HexT1 & HexT2 & HexT3 & HexT4 & HexT5 & HexT6 & HexT7 & HexT8 & HexChanMeas & UplinkTypeMask & AccessTypeMask & CSTN0hex2 & CSTN1hex2 & CSTN2hex2 & CSTN3hex2
			Else
				HexIn = HopCh & TSC & Tavg & MultislotClassHex & DLTimeslotAssignhex & ULTimeslotAssignhex & AlphaV & HexT0 & HexT1 & HexT2 & HexT3 & HexT4 & HexT5 & HexT6 & HexT7 & HexT8 & HexChanMeas & CSTN0hex2 & CSTN1hex2 & CSTN2hex2 & CSTN3hex2
			End If
			
			' Reached only after every check has passed, so an earlier Exit Sub leaves the target
			' untouched.
			Call CommP2K("GPRS_LPB", AnsP2K, HexIn, "", True)
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Uses the same enable-then-level pattern as the audio input buttons, with its own pair of
	''' GPIO_TEST strings.
	''' </summary>
	Private Sub cmdINT3High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdINT3High.Click
		
		Try
			
			'Enable
			Call CommP2K("GPIO_TEST", AnsP2K, "0202800000000100" , "", True)
			
			'Turn HI
			Call CommP2K("GPIO_TEST", AnsP2K, "0102800080000000" , "", True)
			
			cmdINT3High.BackColor = ButtonColorGreen
			cmdINT3Low.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
	
	''' <summary>
	''' Sends the same enable string as INT3 High; only the level string and the color swap differ.
	''' </summary>
	Private Sub cmdINT3Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdINT3Low.Click
		
		Try
			
			'Enable
			Call CommP2K("GPIO_TEST", AnsP2K, "0202800000000100" , "", True)
			
			'Turn LO
			Call CommP2K("GPIO_TEST", AnsP2K, "0102800000000000" , "", True)
			
			cmdINT3Low.BackColor = ButtonColorGreen
			cmdINT3High.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
	
	Private Sub cmdINT4High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdINT4High.Click
		
		Try
			
			' optGSM chooses which pair of GPIO_TEST strings is sent, so this button sends
			' different commands in each mode, while the colors change the same way in both.
			If optGSM.Checked Then
				'Enable
				Call CommP2K("GPIO_TEST", AnsP2K, "0200004000000100" , "", True)
				'Turn HI
				Call CommP2K("GPIO_TEST", AnsP2K, "0100004000400000" , "", True)
			Else
				'Enable
				Call CommP2K("GPIO_TEST", AnsP2K, "0204000800000100" , "", True)
				'Turn HI
				Call CommP2K("GPIO_TEST", AnsP2K, "0104000800080000" , "", True)
			End If
			
			cmdINT4High.BackColor = ButtonColorGreen
			cmdINT4Low.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
	
	''' <summary>
	''' Uses the same mode split and the same enable strings as INT4 High, so both buttons send the
	''' same enable command for a given optGSM state.
	''' </summary>
	Private Sub cmdINT4Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdINT4Low.Click
		
		Try
			If optGSM.Checked Then
				
				'Enable
				Call CommP2K("GPIO_TEST", AnsP2K, "0200004000000100" , "", True)
				
				'Turn LO
				Call CommP2K("GPIO_TEST", AnsP2K, "0100004000000000" , "", True)
			Else
				
				'Enable
				Call CommP2K("GPIO_TEST", AnsP2K, "0204000800000100" , "", True)
				
				'Turn LO
				Call CommP2K("GPIO_TEST", AnsP2K, "0104000800000000" , "", True)
				
			End If
			
			cmdINT4Low.BackColor = ButtonColorGreen
			cmdINT4High.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
	
	''' <summary>
	''' Follows the INT4 pattern, with its own enable and level strings for each optGSM state.
	''' </summary>
	Private Sub cmdINT5High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdINT5High.Click
		
		Try
			If optGSM.Checked Then
				'Enable
				Call CommP2K("GPIO_TEST", AnsP2K, "0200008000000100" , "", True)
				'Turn HI
				Call CommP2K("GPIO_TEST", AnsP2K, "0100008000800000" , "", True)
			Else
				'Enable
				Call CommP2K("GPIO_TEST", AnsP2K, "0200100000000100" , "", True)
				'Turn HI
				Call CommP2K("GPIO_TEST", AnsP2K, "0100100010000000" , "", True)
			End If
			
			cmdINT5High.BackColor = ButtonColorGreen
			cmdINT5Low.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
	End Sub
End Class
