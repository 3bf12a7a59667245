' Handlers for a form's phasing and compensation command panel: each Execute, Start, Stop or
' Update button builds a hex request string from option buttons, combos and text boxes. It sends
' the request through CommP2K under a command name (W_PHASE, WSCMP or WUPD_COMP) and shows fields
' cut from the hex reply. Requests and replies pass through the shared fields HexIn and HexOut, so
' each button handler sets HexIn just before its CommP2K call and reads HexOut just after it. The
' selection and option-change handlers only enable, disable or clear controls and fill mask boxes,
' and never send anything.
Option Strict Off
Option Explicit On

Partial Friend Class Form3G_3
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds and sends a W_PHASE request, then for an NVM read reformats the returned data into
	''' the data text box. The request is one command value, the element ID, record number and
	''' record count, and, for write actions only, a length and the data.
	''' </summary>
	Private Sub cmdWPhaseExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWPhaseExecute.Click
		
		Dim HexInCmd As String
		Dim HexInElement As String
		Dim HexInRecNum As String
		Dim HexInNumRec As String
		Dim HexInLength As String
		
		Dim BinElement As String
		
		Dim i As Integer
		Dim s As Short
		Dim Index As Short
		Dim Q As Integer
		Dim DataString As String
		Dim DataLine As String
		
		Dim ElementInt As Integer
		Dim P As Integer
		Dim NumLines As Integer
		Dim Remainder As Integer
		
		Dim BinAction As String
		Dim DataSend As String
		
		Try 
			
			HexInRecNum = ""
			HexInCmd = ""
			HexInElement = ""
			HexInNumRec = ""
			BinAction = ""
			HexInLength = ""
			BinElement = ""
			DataSend = ""
			DataString = ""
			DataLine = ""
			
			'Check User Inputs
			If (comboElement.SelectedIndex = - 1) Then
				IntResponse = MsgBox("Not a Valid Element", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' BinAction holds a 4-bit binary operation code, not hex: 0000 reads NVM, 0001
			' writes DSP, 0010 writes NVM and 0011 writes the DSP table.
			If (optReadNVM.Checked) Then
				BinAction = "0000"
			End If
			
			If (optWriteDSP.Checked) Then
				BinAction = "0001"
			End If
			
			If (optWriteNVM.Checked) Then
				BinAction = "0010"
			End If
			
			If (optWriteTableDSP.Checked) Then
				BinAction = "0011"
			End If
			
			' The element number is the leading two characters of the combo text. Only characters
			' 13 to 16 of its Dec2Bin string are kept, giving four binary digits.
			ElementInt = Val(Mid(comboElement.Text, 1, 2))
			BinElement = Dec2Bin(ElementInt)
			BinElement = Mid(BinElement, 13, 4)
			' The four action digits followed by the four element digits form one eight-digit
			' binary value. For example, Write NVM "0010" with element digits "0101" gives
			' 00100101, which is 37 in decimal.
			HexInCmd = Dec2Hex(Bin2Dec(BinAction & BinElement), 1)
			
			HexInElement = Dec2Hex(Val(txtElementID.Text), 1)
			HexInRecNum = Dec2Hex(Val(txtRecordNum.Text), 1)
			HexInNumRec = Dec2Hex(Val(txtNumRecords.Text), 1)
			
			If optWriteDSP.Checked = True Or optWriteNVM.Checked = True Or optWriteTableDSP.Checked = True Then
				DataSend = txtWPhaseData.Text
				Index = 1
				
				' Removes every space, CR and LF, one character per pass. Each pass rescans from
				' the start and restarts after a removal, and the outer loop ends only after a
				' pass finds none. For example, "0A 0B" & vbCrLf & "0C" becomes "0A0B0C" after
				' three passes. This also lets data pasted back from the read display below be
				' sent.
				Do While Index <> 0
					Index = 0
					DataSend = Trim(DataSend)
					
					Q = Len(DataSend)
					s = 0
					Do While s <= Q
						s = s + 1
						If Mid(DataSend, s, 1) = " " Or Mid(DataSend, s, 1) = vbLf Or Mid(DataSend, s, 1) = vbCr Then
							DataSend = Mid(DataSend, 1, s - 1) & Mid(DataSend, s + 1, Q)
							Index = 1
							Exit Do
						End If
					Loop
				Loop 
				
				' Two hex characters make one byte, so an odd count cannot be split into bytes.
				If Len(DataSend) Mod 2 <> 0 Then
					IntResponse = MsgBox("Invalid Data Length", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
				' The length field counts bytes, not characters: "0A0B0C" gives 3.
				HexInLength = Dec2Hex((Len(DataSend) / 2), 2)
				txtLength.Text = CStr(Len(DataSend) / 2)
			Else
				HexInLength = ""
				DataSend = ""
				txtLength.Text = "0"
			End If
			
			' Field order matters to the receiver. For reads, the length and data fields are empty
			' strings, so the request ends after the record count.
			HexIn = HexInCmd & HexInElement & HexInRecNum & HexInNumRec & HexInLength & DataSend
			
			'Get W_PHASE Output
			Call CommP2K("W_PHASE", AnsP2K, HexIn, HexOut, True)
			
			If optReadNVM.Checked = True Then
				
				' An NVM read reply starts with a four-character hex length. The remaining
				' characters are the data.
				txtLength.Text = CStr(Hex2Dec(Mid(HexOut, 1, 4), False))
				HexOut = Mid(HexOut, 5)
				
				' Line count is rounded up to whole 32-character lines. For example, 40 data
				' characters give one full line plus a remainder of 8, so two lines.
				Q = Len(HexOut)
				NumLines = Int(Q / 32)
				Remainder = Q Mod 32
				If Remainder <> 0 Then
					NumLines = NumLines + 1
				End If
				
				txtWPhaseData.Text = ""
				For P = 1 To NumLines
					DataString = Mid(HexOut, ((P - 1) * 32) + 1, 32)
					DataLine = ""
					For i = 1 To 8
						' Each line shows eight 4-character groups, each preceded by two spaces.
						' On a short last line, Mid returns "" past the end, so the missing groups
						' add only spaces.
						DataLine = DataLine & "  " & Mid(DataString, ((i - 1) * 4) + 1, 4)
					Next i
					txtWPhaseData.Text = txtWPhaseData.Text & DataLine & vbNewLine
				Next P
				
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
		
	End Sub
	
	Private Sub cmdWSCMPStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWSCMPStart.Click
		
		Dim HexInFreq As String
		Dim HexInAction As String
		
		Try 
			
			HexInFreq = Dec2Hex(Val(txtWSCMPFreq.Text), 2)
			
			' The decimal value must not exceed 3FFF hex (16383). The string checks compare the
			' hex text in text order.
			If Val(txtWSCMPFreq.Text) > &H3FFF Or HexInFreq < "0000" Or HexInFreq > "3FFF" Then
				IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			
			' Action "00" starts the WSCMP operation. The Stop handler sends the same frequency
			' with "01".
			HexInAction = "00"
			HexIn = HexInFreq & HexInAction
			Call CommP2K("WSCMP", AnsP2K, HexIn, HexOut, True)
			
			
			' A reply of four or more characters is split into a two-character response code and a
			' hex AFC DAC value, shown in decimal. A shorter reply leaves both boxes unchanged.
			If Len(HexOut) > 3 Then
				txtWSCMPResponse.Text = Mid(HexOut, 1, 2)
				txtWSCMPAFCDAC.Text = CStr(Hex2Dec(Mid(HexOut, 3), False))
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub cmdWSCMPStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWSCMPStop.Click
		
		Dim HexInFreq As String
		Dim HexInAction As String
		
		Try 
			
			HexInFreq = Dec2Hex(Val(txtWSCMPFreq.Text), 2)
			
			If Val(txtWSCMPFreq.Text) > &H3FFF Or HexInFreq < "0000" Or HexInFreq > "3FFF" Then
				IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			
			HexInAction = "01"
			HexIn = HexInFreq & HexInAction
			Call CommP2K("WSCMP", AnsP2K, HexIn, HexOut, True)
			
			
			If Len(HexOut) > 3 Then
				txtWSCMPResponse.Text = Mid(HexOut, 1, 2)
				txtWSCMPAFCDAC.Text = CStr(Hex2Dec(Mid(HexOut, 3), False))
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
		
	End Sub
	
	Private Sub cmdWUPD_COMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWUPD_COMP.Click
		
		Dim HexInBitmask As String
		Dim HexInTXFreq As String
		
		Try 
			
			If ComboWUPD_COMP.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for WUPD_COMP Update Bitmask", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' Prefix "99" asks for a manual bitmask. Any other entry uses its first two characters
			' as the bitmask.
			Select Case Mid(ComboWUPD_COMP.Text, 1, 2)
				Case "99"
					Do 
						InputAnswer = InputBox("Enter WUPD_COMP Parameter (1 Byte Hex)", "WUPD_COMP Parameter Manual Entry")
						
						' An empty answer, including a cancelled InputBox, abandons the command
						' without sending.
						If InputAnswer = "" Then
							Exit Sub
						End If
						
						Select Case Len(InputAnswer)
							Case 0, 1, 2
								' Left-pads to two characters, so "5" becomes "05". Longer answers
								' are rejected and the prompt repeats.
								HexInBitmask = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
								Exit Do
							Case Else
								IntResponse = MsgBox("Invalid WUPD_COMP Parameter Value", MsgBoxStyle.Critical, "Error")
						End Select
					Loop 
				Case Else
					HexInBitmask = Mid(ComboWUPD_COMP.Text, 1, 2)
					HexInBitmask = New String("0"c, 2 - Len(HexInBitmask)) & HexInBitmask
			End Select
			
			
			' When character 16 of the bitmask's Dec2Bin string is "1", a validated TX UARFCN is
			' appended to the request. The selection handler below enables that text box for 01,
			' FF and 99 and disables it for 02.
			If Mid(Dec2Bin(Hex2Dec(HexInBitmask, False)), 16, 1) = "1" Then
				HexInTXFreq = Dec2Hex(Val(txtWUPD_TXUARFCN.Text), 2)
				If Val(txtWUPD_TXUARFCN.Text) > &H3FFF Or HexInTXFreq < "0000" Or HexInTXFreq > "3FFF" Then
					IntResponse = MsgBox("Not a Valid Entry for TX UARFCN for WUPD_COMP", MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
			Else
				HexInTXFreq = ""
			End If
			
			' The request is the bitmask, a fixed "00" byte and, only when that bit is set, the TX
			' frequency. The reply is shown unparsed.
			HexIn = HexInBitmask & "00" & HexInTXFreq
			Call CommP2K("WUPD_COMP", AnsP2K, HexIn, HexOut, True)
			
			txtWUPD_Response.Text = HexOut
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
		
	End Sub
	
	Private Sub ComboWPC_VAR_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboWPC_VAR.SelectedIndexChanged
		Dim HexBit As String
		
		Try 
			
			If ComboWPC_VAR.SelectedIndex = - 1 Then Exit Sub
			
			' Each listed prefix n maps to a 32-bit hex mask with only bit n set. For example,
			' "05" gives 20 hex (1 shifted left 5) and "17" gives 20000 hex. Unlisted prefixes
			' give an empty mask.
			Select Case Mid(ComboWPC_VAR.Text, 1, 2)
				Case "05"
					HexBit = "00000020"
				Case "06"
					HexBit = "00000040"
				Case "07"
					HexBit = "00000080"
				Case "08"
					HexBit = "00000100"
				Case "09"
					HexBit = "00000200"
				Case "10"
					HexBit = "00000400"
				Case "11"
					HexBit = "00000800"
				Case "12"
					HexBit = "00001000"
				Case "13"
					HexBit = "00002000"
				Case "17"
					HexBit = "00020000"
				Case "18"
					HexBit = "00040000"
				Case "20"
					HexBit = "00100000"
				Case "22"
					HexBit = "00400000"
				Case "23"
					HexBit = "00800000"
				Case Else
					HexBit = ""
			End Select
			
			' The mask goes to whichever of the read or write box belongs to the checked option.
			If optWPC_VARRead.Checked = True Then
				txtWPC_VARRead.Text = HexBit
			End If
			
			If optWPC_VARWrite.Checked = True Then
				txtWPC_VARWrite.Text = HexBit
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub optReadNVM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optReadNVM.CheckedChanged
		Try 
			' The option handlers do nothing until Form3G_3Ptr has been set.
			If Form3G_3Ptr Is Nothing Then Exit Sub
			
			' eventSender is typed Object, so .Checked is a late-bound call, which Option Strict
			' Off permits.
			If eventSender.Checked Then
				
				' Reads take their length from the reply, so the length input is disabled while
				' Read NVM is selected.
				lblLength.Enabled = False
				txtLength.Enabled = False
				
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub optWPC_VARRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optWPC_VARRead.CheckedChanged
		Try 
			If Form3G_3Ptr Is Nothing Then Exit Sub
			
			If eventSender.Checked Then
				
				
				lblWPC_VARWrite.Enabled = False
				txtWPC_VARWrite.Enabled = False
				
				lblWPC_VARForce.Enabled = False
				txtWPC_VARForce.Enabled = False
				
				lblWPC_VARRead.Enabled = True
				txtWPC_VARRead.Enabled = True
				
				lblWPC_VARReadValues.Enabled = True
				txtWPC_VARReadValues.Enabled = True
				
				txtWPC_VARRead.Text = ""
				txtWPC_VARWrite.Text = ""
				txtWPC_VARForce.Text = ""
				txtWPC_VARReadValues.Text = ""
				
				' Clearing the selection raises SelectedIndexChanged. ComboWPC_VAR's handler
				' returns at once on index -1, so the cleared boxes stay empty.
				ComboWPC_VAR.SelectedIndex = - 1
				
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub optWPC_VARWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optWPC_VARWrite.CheckedChanged
		Try 
			If Form3G_3Ptr Is Nothing Then Exit Sub
			
			If eventSender.Checked Then
				
				lblWPC_VARWrite.Enabled = True
				txtWPC_VARWrite.Enabled = True
				
				lblWPC_VARForce.Enabled = True
				txtWPC_VARForce.Enabled = True
				
				lblWPC_VARRead.Enabled = False
				txtWPC_VARRead.Enabled = False
				
				lblWPC_VARReadValues.Enabled = False
				txtWPC_VARReadValues.Enabled = False
				
				txtWPC_VARRead.Text = ""
				txtWPC_VARWrite.Text = ""
				txtWPC_VARForce.Text = ""
				txtWPC_VARReadValues.Text = ""
				
				ComboWPC_VAR.SelectedIndex = - 1
				
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub optWriteDSP_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optWriteDSP.CheckedChanged
		Try 
			If Form3G_3Ptr Is Nothing Then Exit Sub
			
			If eventSender.Checked Then
				
				
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub optWriteNVM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optWriteNVM.CheckedChanged
		Try 
			If Form3G_3Ptr Is Nothing Then Exit Sub
			
			If eventSender.Checked Then
				
				
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub optWriteTableDSP_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optWriteTableDSP.CheckedChanged
		Try 
			If Form3G_3Ptr Is Nothing Then Exit Sub
			
			If eventSender.Checked Then
				
				
			End If
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub ComboWUPD_COMP_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboWUPD_COMP.SelectedIndexChanged
		
		Try 
			
			If ComboWUPD_COMP.SelectedIndex = - 1 Then Exit Sub
			
			' These prefixes enable the TX UARFCN entry and clear it. Prefix 02 disables and
			' clears it. Other entries leave it as it is.
			Select Case Mid(ComboWUPD_COMP.Text, 1, 2)
				Case "01", "FF", "99"
					lblWUPD_COMPTXFREQ.Enabled = True
					txtWUPD_TXUARFCN.Enabled = True
					
					txtWUPD_TXUARFCN.Text = ""
					
				Case "02"
					lblWUPD_COMPTXFREQ.Enabled = False
					txtWUPD_TXUARFCN.Enabled = False
					
					txtWUPD_TXUARFCN.Text = ""
				Case Else
					
			End Select
			
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
		
	End Sub
	
End Class
