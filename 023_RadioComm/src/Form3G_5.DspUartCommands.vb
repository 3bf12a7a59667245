' Click handlers that each read form controls into fixed-width hex fields and send them to the
' radio as one named command through CommP2K. Each handler checks field lengths, shows a message
' box and stops on bad input, then joins the fields into the shared HexIn and calls CommP2K with a
' command name. Afterwards it shows whatever the call left in the shared HexOut. The audio-sample
' and Bluetooth handlers also set Poll_After_Command around the call and read PollingHexData
' afterwards. Any exception goes to ErrorHandler.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3G_5
    Inherits System.Windows.Forms.Form

    Private Sub cmdAUD_SAMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAUD_SAMP.Click
		
		Dim RateIN, TimeIN As String
		Dim i As Integer
        Dim SplitArray() As String
		
		Try
			
			
			RateIN = ""
			TimeIN = ""
			SplitArray = Nothing
			
 			' If no option in a group is checked, that field stays empty and HexIn is shorter by
 			' one byte.
 			If optAUD_SAMPRate8.Checked = True Then RateIN = "08" 'OFFSET:00 = 0x08, Rate = 8K Samples/sec
			If optAUD_SAMPRate16.Checked = True Then RateIN = "10" 'OFFSET:00 = 0x10, Rate = 16K Samples/sec
			
			If optAUD_SAMPTime20.Checked = True Then TimeIN = "14" 'OFFSET:01 = 0x14, Time = 20mS
			If optAUD_SAMPTime40.Checked = True Then TimeIN = "28" 'OFFSET:01 = 0x28, Time = 40mS
			If optAUD_SAMPTime60.Checked = True Then TimeIN = "3C" 'OFFSET:01 = 0x3C, Time = 60ms
			If optAUD_SAMPTime80.Checked = True Then TimeIN = "50" 'OFFSET:01 = 0x50, Time = 80ms
			If optAUD_SAMPTime100.Checked = True Then TimeIN = "64" 'OFFSET:01 = 0x64, Time = 100ms
			
			' HexIn is two bytes, rate then time: for example 16K and 40ms gives "1028".
			HexIn = RateIN & TimeIN
			
			' The flag is set only around this call and cleared straight after it, so other
			' commands run without polling.
			Poll_After_Command = True
            CommP2K("AUD_SAMP", AnsP2K, HexIn, HexOut, True)
			Poll_After_Command = False
			
			If HexOut <> "" Then
				
				' The first four hex characters of the reply are the sample count, converted by
				' Hex2Dec and shown as decimal text.
				txtAUD_SAMPSamples.Text = CStr(Hex2Dec(VB.Mid(HexOut, 1, 4), False))
				' Everything after the count is the sample data.
				txtAUD_SAMP.Text = VB.Mid(HexOut, 5)
				
				If PollingHexData <> "" Then
                    ' The polled data is cut at each "010000000000" marker. Element 0, before the
                    ' first marker, is kept whole. Each later piece loses a header: 16 hex
                    ' characters (8 bytes) for P2K and 24 (12 bytes) for P2K05. With any other
                    ' CmdFormat the pieces are kept as they are.
                    SplitArray = Split(PollingHexData, "010000000000")
					For i = 1 To UBound(SplitArray)
						If CmdFormat = "P2K" Then
							SplitArray(i) = Mid(SplitArray(i), 17)
						ElseIf CmdFormat = "P2K05" Then 
							SplitArray(i) = Mid(SplitArray(i), 25)
						End If
					Next 
					' The trimmed pieces are joined with no separator and appended after the
					' direct reply's data.
					txtAUD_SAMP.Text = txtAUD_SAMP.Text & Join(SplitArray, "")
				End If
			Else
				' An empty reply resets both boxes rather than leaving the previous result.
				txtAUD_SAMPSamples.Text = "0"
				txtAUD_SAMP.Text = ""
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdBTExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTExecute.Click
		
		Dim TCIin, DataIn As String
		Dim InputParmByte As String
		
		Try
			
			InputParmByte = ""
			DataIn = ""
			TCIin = ""
			
			' The TCI byte comes from the combo, so nothing can be sent without a selection.
			If ComboBTTCIParm.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for BT TCI Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The first two characters of the combo entry are the TCI byte. The entry whose code
			' is "99" asks for the byte to be typed in instead.
			Select Case VB.Mid(ComboBTTCIParm.Text, 1, 2)
				
				Case "99"
					
GetAnotherBTParm: 
					' This repeats until exactly two characters are entered. An empty answer,
					' including Cancel, leaves the handler without sending.
					InputAnswer = InputBox("Enter BT TCI Parameter (1 Byte Hex)", "BT TCI Parameter Manual Entry")
					If InputAnswer = "" Then Exit Sub
					If Len(InputAnswer) <> 2 Then
						IntResponse = MsgBox("Invalid BT TCI Parameter Value", MsgBoxStyle.Critical, "Error")
						GoTo GetAnotherBTParm
					End If
					
					InputParmByte = InputAnswer
					TCIin = New String("0", 2 - Len(InputParmByte)) & InputParmByte
					
				Case Else
					TCIin = VB.Mid(ComboBTTCIParm.Text, 1, 2)
			End Select
			
			DataIn = txtBTDataToRadio.Text
			' The data box is appended as typed, without any length or hex check.
			HexIn = TCIin & DataIn
			
			' Polling is enabled only when the Bluetooth box is checked, and it is switched off
			' again only in the matching branch below.
			If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True
			
            CommP2K("BT", AnsP2K, HexIn, HexOut, True)
			
			txtBTDataFromRadio.Text = HexOut
			If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then
				' The polled data goes to its own box, separate from the direct reply.
				txtBTPollData.Text = PollingHexData
				Poll_After_Command = False
			End If
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdGENERIC_DSP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGENERIC_DSP.Click
		
		Dim QueSelect, RspSelect, MsgIn As String
		
		Try
			
			QueSelect = ""
			RspSelect = ""
			MsgIn = ""
			
			QueSelect = txtGENERIC_DSPQueSelect.Text
			' The queue select must be exactly two characters, one hex byte.
			If Len(QueSelect) <> 2 Then
				IntResponse = MsgBox("Incorrect Number of Bytes for Que Select, must be 1 byte hex", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The reply flag byte is "01" for reply and "00" for no reply.
			If optGENERIC_DSPReply.Checked = True Then RspSelect = "01"
			If optGENERIC_DSPNoReply.Checked = True Then RspSelect = "00"
			
			MsgIn = txtGENERIC_DSPMessage.Text
			
			' For example, queue "05" with reply and message "AABB" gives "0501AABB".
			HexIn = QueSelect & RspSelect & MsgIn
			CommP2K("GENERIC_DSP", AnsP2K, HexIn, HexOut, True)
			
			' With No Reply selected the handler leaves after sending and shows nothing.
			If optGENERIC_DSPReply.Checked = True Then
				If HexOut = "" Then
					txtGenericDSP.Text = "Nothing returned..."
				Else
					txtGenericDSP.Text = HexOut
					' The status area is cleared first so that only this command's success lines
					' remain.
					PrintStatus("CLEAR", 0)
					PrintStatus("COMMAND: GENERIC_DSP ==>SUCCESSFUL", 1)
					PrintStatus("LINEFEED", 1)
					PrintStatus("Data displayed in Response window for command", 1)
				End If
			Else
				Exit Sub
			End If
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdMSG_INJ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMSG_INJ.Click
		
		Dim StrDestPort, StrReplyPort As String
		Dim StrMsgType, StrLen, StrReplyPortLen As String
		Dim StrDestLen, DestPort, StrData As String
		Dim TempStr As String = ""
		Dim i As Short = 0
		
		Try
			
			StrMsgType = ""
			StrLen = ""
			StrReplyPortLen = ""
			StrReplyPort = ""
			StrDestLen = ""
			StrDestPort = ""
			StrData = ""
			DestPort = ""
			
			StrMsgType = txtMSG_INJType.Text
			' The message type must be 8 hex characters, four bytes.
			If Len(StrMsgType) <> 8 Then
				IntResponse = MsgBox("Incorrect Number of Bytes for Message Type, must be 4 bytes hex", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			StrDestPort = txtMSG_INJDestPort.Text
			If Len(StrDestPort) = 0 Then
				IntResponse = MsgBox("Must specify a Destination Port", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The destination port length in characters becomes one hex byte, so "abc" gives "03".
			' A length above 255 makes the pad count negative, which throws and lands in
			' ErrorHandler.
			StrDestLen = Hex(Len(StrDestPort))
			StrDestLen = New String("0", 2 - Len(StrDestLen)) & StrDestLen
			
			' Each character is sent as its character code in two hex digits, so "ab" becomes
			' "6162".
			For i = 1 To Len(StrDestPort)
				TempStr = Hex(Asc(VB.Mid(StrDestPort, i, 1)))
				TempStr = New String("0", 2 - Len(TempStr)) & TempStr
				DestPort = DestPort & TempStr
			Next 
			
			' StrDestPort is reused here for the reply port text; the encoded destination is
			' already held in DestPort.
			StrDestPort = txtMSG_INJReplyPort.Text
			
			If Len(StrDestPort) = 0 Then
				
				' An empty reply port is sent as length "00" with no port bytes.
				StrReplyPortLen = "00"
				StrReplyPort = ""
				
			Else
				
				StrReplyPortLen = Hex(Len(StrDestPort))
				StrReplyPortLen = New String("0", 2 - Len(StrReplyPortLen)) & StrReplyPortLen
				
				For i = 1 To Len(StrDestPort)
					TempStr = Hex(Asc(VB.Mid(StrDestPort, i, 1)))
					TempStr = New String("0", 2 - Len(TempStr)) & TempStr
					StrReplyPort = StrReplyPort & TempStr
				Next 
				
			End If
			
			StrData = txtMSG_INJData.Text
			
			If Len(StrData) = 0 Then
				IntResponse = MsgBox("Must specify data to send to phone", MsgBoxStyle.Critical, "Error")
				Exit Sub
			ElseIf Len(StrData) Mod 2 <> 0 Then
				IntResponse = MsgBox("Incorrect Number of Characters for Data, must be whole bytes hex", MsgBoxStyle.Critical, "Error")
				Exit Sub
			Else
				' The data length in bytes goes into four hex digits. For example, 10 hex
				' characters is 5 bytes, giving "0005". The odd-length check above guarantees the
				' division is exact.
				StrLen = Hex(Len(StrData) / 2)
				StrLen = New String("0", 4 - Len(StrLen)) & StrLen
			End If
			' Layout: type, destination length, reply length, data length, destination bytes,
			' reply bytes, data.
			HexIn = StrMsgType & StrDestLen & StrReplyPortLen & StrLen & DestPort & StrReplyPort & StrData
			
			CommP2K("MSG_INJ", AnsP2K, HexIn, HexOut, True)
			
			txtMSG_INJResponse.Text = HexOut
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdRD_IC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRD_IC.Click
		
		Dim Filename As String
		
		Try
			
			Filename = ""
			' The command is sent with a fixed one-byte parameter "00". Nothing is saved if the
			' reply is empty.
			CommP2K("RD_ID", AnsP2K, "00", HexOut, True)
			If Len(HexOut) > 0 Then
				FormGeneralPtr.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
				FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
				FormGeneralPtr.SaveFileDialog1.DefaultExt = ".txt"
				' The name is cleared first so that a cancelled dialog leaves it empty, and the
				' test below then exits.
				FormGeneralPtr.SaveFileDialog1.FileName = ""
				FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
				FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
				FormGeneralPtr.SaveFileDialog1.ShowDialog()
				Filename = FormGeneralPtr.SaveFileDialog1.FileName
				If Filename = "" Then Exit Sub
				Try 
					' The file is opened as file number 1. Any failure to open it only shows a
					' message and stops.
					FileOpen(1, Filename, OpenMode.Output)
				Catch 
					IntResponse = MsgBox("Error while attempting to open output file.", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End Try
				
				PrintLine(1, "Full Response from test command:  0x" & HexOut)
				' The first 16 reply bytes are written as separate 0x values. A shorter reply
				' leaves bare "0x" entries for the missing bytes.
				PrintLine(1, "0x" & VB.Mid(HexOut, 1, 2) & " 0x" & VB.Mid(HexOut, 3, 2) & " 0x" & VB.Mid(HexOut, 5, 2) & " 0x" & VB.Mid(HexOut, 7, 2) & " 0x" & VB.Mid(HexOut, 9, 2) & " 0x" & VB.Mid(HexOut, 11, 2) & " 0x" & VB.Mid(HexOut, 13, 2) & " 0x" & VB.Mid(HexOut, 15, 2) & " 0x" & VB.Mid(HexOut, 17, 2) & " 0x" & VB.Mid(HexOut, 19, 2) & " 0x" & VB.Mid(HexOut, 21, 2) & " 0x" & VB.Mid(HexOut, 23, 2) & " 0x" & VB.Mid(HexOut, 25, 2) & " 0x" & VB.Mid(HexOut, 27, 2) & " 0x" & VB.Mid(HexOut, 29, 2) & " 0x" & VB.Mid(HexOut, 31, 2))
				FileClose(1)
				
			End If
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdRDWR_HARM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRDWR_HARM.Click
		
		Dim RegAdd, RegLen, FieldMSB As String
		Dim FieldLSB, HARMMode As String
		Dim TempStr1 As String
		Dim DataLen As String
		Dim TempInt As Integer
		
		
		Try
			
			RegAdd = ""
			RegLen = ""
			FieldMSB = ""
			FieldLSB = ""
			DataLen = ""
			
			HARMMode = ""
			TempStr1 = ""
			TempInt = 0
			
			RegAdd = txtRDWR_HARMRegAdd.Text
			' The register address must be 4 hex characters, two bytes.
			If Len(RegAdd) <> 4 Then
				IntResponse = MsgBox("Incorrect Number of Bytes for Reg Address, must be 2 bytes hex", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The three mode blocks differ in their two leading mode bits: "00" for read, "01" for
			' write, "10" for modify.
			If optRDWR_HARMModeRead.Checked = True Then
				HARMMode = "00"
				' Dec2Bin's output is kept from its 11th character on. The mode bits are placed
				' before those bits and the result becomes the one-byte RegLen. TempInt is the
				' length read back from the kept bits alone.
				TempStr1 = VB.Mid(Dec2Bin(Val(txtRDWR_HARMRegLength.Text)), 11)
				RegLen = Hex(Bin2Dec(HARMMode & TempStr1))
				RegLen = New String("0", 2 - Len(RegLen)) & RegLen
				TempInt = Bin2Dec(TempStr1)
				FieldMSB = "00"
				FieldLSB = "00"
				DataLen = ""
			End If
			
			If optRDWR_HARMModeWrite.Checked = True Then
				HARMMode = "01"
				TempStr1 = VB.Mid(Dec2Bin(Val(txtRDWR_HARMRegLength.Text)), 11)
				RegLen = Hex(Bin2Dec(HARMMode & TempStr1))
				RegLen = New String("0", 2 - Len(RegLen)) & RegLen
				TempInt = Bin2Dec(TempStr1)
				FieldMSB = "00"
				FieldLSB = "00"
				DataLen = txtRDWR_HARMData.Text
				' Write data must be exactly TempInt bytes, that is TempInt*2 hex characters.
				If Len(DataLen) <> TempInt * 2 Then
					IntResponse = MsgBox("Incorrect Number of Bytes for Data, must be equal to number of bytes specified in Reg Length field", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
			End If
			
			If optRDWR_HARMModeModify.Checked = True Then
				HARMMode = "10"
				TempStr1 = VB.Mid(Dec2Bin(Val(txtRDWR_HARMRegLength.Text)), 11)
				RegLen = Hex(Bin2Dec(HARMMode & TempStr1))
				RegLen = New String("0", 2 - Len(RegLen)) & RegLen
				TempInt = Bin2Dec(TempStr1)
				' A modify allows only 1, 2, 3, 4 or 8 bytes.
				Select Case TempInt
					Case 1, 2, 3, 4, 8
						
					Case Else
						IntResponse = MsgBox("Incorrect Number of Bytes for Data, can only be 1,2,3,4 or 8 bytes for a modify", MsgBoxStyle.Critical, "Error")
						Exit Sub
				End Select
				
				FieldMSB = txtRDWR_HARMFieldMSB.Text
				If Len(FieldMSB) <> 2 Then
					IntResponse = MsgBox("Incorrect Number of Bytes for Field MSB, must be 1 byte hex", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
				
				FieldLSB = txtRDWR_HARMFieldLSB.Text
				If Len(FieldLSB) <> 2 Then
					IntResponse = MsgBox("Incorrect Number of Bytes for Field LSB, must be 1 byte hex", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
				
				DataLen = txtRDWR_HARMData.Text
				If Len(DataLen) <> TempInt * 2 Then
					IntResponse = MsgBox("Incorrect Number of Bytes for Data, must be equal to number of bytes specified in Reg Length field", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
			End If
			
			' For read and write, both field bytes are "00". A read also carries no data.
			HexIn = RegAdd & RegLen & FieldMSB & FieldLSB & DataLen
			' Only a read shows the reply; write and modify discard it.
			If optRDWR_HARMModeRead.Checked = True Then
				CommP2K("RDWR_HARM", AnsP2K, HexIn, HexOut, True)
				txtRDWR_HARMReadData.Text = HexOut
			Else
				CommP2K("RDWR_HARM", AnsP2K, HexIn, HexOut, True)
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdRDWR_UART_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRDWR_UART.Click
		
		Dim Action, Port, Parity, StopBits, Baud As String
		Dim DataBits, Data As String
		
		Try
			
			Action = ""
			Port = ""
			Parity = ""
			StopBits = ""
			Baud = ""
			DataBits = ""
			Data = ""
			
			' The baud rate comes from the combo, so a selection is required even for read and
			' write.
			If ComboRDWR_UARTBaud.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Baud Rate", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			If optRDWR_UARTActionRead.Checked = True Then Action = "00"
			If optRDWR_UARTActionWrite.Checked = True Then Action = "01"
			If optRDWR_UARTActionConfigure.Checked = True Then Action = "02"
			
			If optRDWR_UARTPortUART1.Checked = True Then Port = "00"
			If optRDWR_UARTPortUART2.Checked = True Then Port = "01"
			If optRDWR_UARTPortUART3.Checked = True Then Port = "02"
			
			If optRDWR_UARTParityEven.Checked = True Then Parity = "00"
			If optRDWR_UARTParityOdd.Checked = True Then Parity = "01"
			If optRDWR_UARTParityOff.Checked = True Then Parity = "02"
			
			If optRDWR_UARTStopBits1.Checked = True Then StopBits = "00"
			If optRDWR_UARTStopBits2.Checked = True Then StopBits = "01"
			
            ' The baud rate is sent as 8 hex digits, four bytes. "Auto Detect" is all zeros, and
            ' "115200" gives "0001C200".
            If ComboRDWR_UARTBaud.Text = "Auto Detect" Then
                Baud = "00000000"
            Else
                Baud = Hex(Val(ComboRDWR_UARTBaud.Text))
                Baud = New String("0", 8 - Len(Baud)) & Baud
            End If
			
			If optRDWR_UARTDataBits7.Checked = True Then DataBits = "00"
			If optRDWR_UARTDataBits8.Checked = True Then DataBits = "01"
			
			Data = txtRDWR_UARTData.Text
			' The data field must be two characters, one byte.
			If Len(Data) <> 2 Then
				IntResponse = MsgBox("Incorrect Number of Data Bytes, must be 1 byte hex", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The request is 10 bytes: action, port, parity, stop bits, four baud bytes, data
			' bits, data.
			HexIn = Action & Port & Parity & StopBits & Baud & DataBits & Data
			CommP2K("RDWR_UART", AnsP2K, HexIn, HexOut, True)
			
			txtRDWR_UARTDataOut.Text = HexOut
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
End Class
