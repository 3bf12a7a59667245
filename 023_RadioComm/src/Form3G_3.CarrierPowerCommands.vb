' Button handlers on this form build hex request strings from the form's text boxes, option
' buttons and combo boxes, send them with CommP2K under a command name, and show any reply that
' arrives in HexOut. Each handler checks its inputs first. When a check fails it shows a critical
' message box and returns without sending. Any exception is handed to ErrorHandler. Payloads
' travel through the non-local HexIn and replies are read from HexOut, so both hold whatever the
' latest handler left there. The BER poll loop and the Poll Off button share the
' Stop_RQBER_Polling flag, which is how the loop is ended.
Option Strict Off
Option Explicit On
Partial Friend Class Form3G_3
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Requests the bit error counters once. The reply must be exactly 24 hex characters, read as
	''' three 8-character fields: frames collected (1-8), frames in error (9-16) and bits in error
	''' (17-24). Any other length leaves every box unchanged.
	''' </summary>
	Private Sub cmdRQBER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQBER.Click
		
		Try
			
			CommP2K("RQBER", AnsP2K, "", HexOut, True)
			
			If Len(HexOut) = 24 Then
				txtRQBERFramesCollected.Text = Hex2Dec(Mid(HexOut, 1, 8), False)
				txtRQBERFramesError.Text = Hex2Dec(Mid(HexOut, 9, 8), False)
				txtRQBERBits.Text = Hex2Dec(Mid(HexOut, 17, 8), False)
				
				' The percentages are computed from the text just written, so the boxes double as
				' storage. Example: 100 frames with 5 in error give 5, and 100 frames give 24400
				' collected bits, so 61 bit errors give 61 / 24400 * 100 = 0.25.
				txtRQBERFramesInErrorPercent.Text = Val(txtRQBERFramesError.Text) / Val(txtRQBERFramesCollected.Text) * 100
				txtRQBERBitsCollected.Text = Val(txtRQBERFramesCollected.Text) * 244
				txtRQBERBitsInErrorPercent.Text = Val(txtRQBERBits.Text) / Val(txtRQBERBitsCollected.Text) * 100
			End If
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Only raises the flag. The loop in cmdRQBERPollOn_Click sees it on its next pass, after the
	''' current request and wait finish. The green colour marks which mode is active.
	''' </summary>
	Private Sub cmdRQBERPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQBERPollOff.Click
		
		Try
			
			Stop_RQBER_Polling = True
			
			cmdRQBERPollOn.BackColor = ButtonColorOrig
			cmdRQBERPollOff.BackColor = ButtonColorGreen
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Repeats the same request and display as cmdRQBER_Click until Stop_RQBER_Polling turns True.
	''' The loop runs inside this click handler itself.
	''' </summary>
	Private Sub cmdRQBERPollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQBERPollOn.Click
		
		Dim Wait As Double
		
		Try
			cmdRQBERPollOn.BackColor = ButtonColorGreen
			cmdRQBERPollOff.BackColor = ButtonColorOrig
			
			' Cleared first so that a flag left True by an earlier Poll Off does not end the new
			' loop at once.
			Stop_RQBER_Polling = False
			
			Do Until Stop_RQBER_Polling
				
				CommP2K("RQBER", AnsP2K, "", HexOut, True)
				
				If Len(HexOut) = 24 Then
					txtRQBERFramesCollected.Text = Hex2Dec(Mid(HexOut, 1, 8), False)
					txtRQBERFramesError.Text = Hex2Dec(Mid(HexOut, 9, 8), False)
					txtRQBERBits.Text = Hex2Dec(Mid(HexOut, 17, 8), False)
					
					txtRQBERFramesInErrorPercent.Text = Val(txtRQBERFramesError.Text) / Val(txtRQBERFramesCollected.Text) * 100
					txtRQBERBitsCollected.Text = Val(txtRQBERFramesCollected.Text) * 244
					txtRQBERBitsInErrorPercent.Text = Val(txtRQBERBits.Text) / Val(txtRQBERBitsCollected.Text) * 100
				End If
				
				' Without this the form never processes the Poll Off click, so the flag would
				' never be set and the loop would not end.
				System.Windows.Forms.Application.DoEvents()
				
				' A value of 1 goes to Wait_Monitor on every pass, between the display update and
				' the next request.
				Wait = 1
				Wait_Monitor(Wait)
			Loop
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Builds the W_CARRIER payload from nine fields: frequency ID, action, three power values, the
	''' DPC byte, the DPCH byte, the channelization code and the scrambling code. Any failed check
	''' returns before anything is sent.
	''' </summary>
	Private Sub cmdW_CARRIER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdW_CARRIER.Click
		
		Dim WCARR_ChannelID As String
		Dim WCARR_MinTransPow As String
		Dim WCARR_MaxTransPow As String
		Dim WCARR_MinRecvPow As String
		Dim WCARR_Action As String
		Dim WCARR_Channelization As String
		Dim WCARR_ScramCode As String
		Dim WCARR_DRC As String
		Dim WCARR_Chann As String
		Dim WCARR_DPC As String
		Dim WCARR_DPCH As String
		Dim WCARR_Reserved As String
		Dim WCARR_DPCCH As String
		Dim WCARR_DPDCH As String
		Dim WCARR_ChannCode As String
		Dim WCARR_ScramInclude As String
		Try
			' Every part starts empty, so an option group with nothing checked contributes nothing
			' and the payload comes out shorter rather than failing.
			WCARR_ChannelID = ""
			WCARR_Action = ""
			WCARR_MaxTransPow = ""
			WCARR_MinTransPow = ""
			WCARR_MinRecvPow = ""
			WCARR_DPC = ""
			WCARR_DPCH = ""
			WCARR_ChannCode = ""
			WCARR_ScramInclude = ""
			WCARR_DRC = ""
			WCARR_Chann = ""
			WCARR_Channelization = ""
			WCARR_ScramCode = ""
			WCARR_Reserved = ""
			WCARR_DPCCH = ""
			WCARR_DPDCH = ""
			
			WCARR_ChannelID = Dec2Hex(Val(txtW_CARRIERChannel.Text), 2)
			' The channel number must not exceed &H3FFF (16383). The other two tests compare the
			' hex text as strings, not as numbers.
			If Val(txtW_CARRIERChannel.Text) > &H3FFF Or (WCARR_ChannelID < "0000") Or (WCARR_ChannelID > "3FFF") Then
				
				IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			If optW_CARRIERActionEnable.Checked = True Then
				WCARR_Action = "00"
			End If
			If optW_CARRIERActionDisable.Checked = True Then
				WCARR_Action = "01"
			End If
			
			' Each power value accepts -127 through 126: 126 passes, while 127 and -128 are
			' rejected.
			If (Val(txtW_CARRIERTransPwr.Text) >= 127) Or (Val(txtW_CARRIERTransPwr.Text) <= - 128) Then
				
				IntResponse = MsgBox("Invalid Transmit Power value", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			WCARR_MaxTransPow = Dec2Hex(Val(txtW_CARRIERTransPwr.Text), 1)
			
			If (Val(txtW_CARRIERMaxPwr.Text) >= 127) Or (Val(txtW_CARRIERMaxPwr.Text) <= - 128) Then
				
				IntResponse = MsgBox("Invalid Max Power value", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			' The value from txtW_CARRIERMaxPwr goes into WCARR_MinTransPow, and the one from
			' txtW_CARRIERMinPwr goes into WCARR_MinRecvPow. Only the concatenation order on the
			' HexIn line decides where each lands.
			WCARR_MinTransPow = Dec2Hex(Val(txtW_CARRIERMaxPwr.Text), 1)
			
			If (Val(txtW_CARRIERMinPwr.Text) >= 127) Or (Val(txtW_CARRIERMinPwr.Text) <= - 128) Then
				
				IntResponse = MsgBox("Invalid Min Power value", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			WCARR_MinRecvPow = Dec2Hex(Val(txtW_CARRIERMinPwr.Text), 1)
			
			' The DPC byte is eight bits, most significant first: two zero bits, three
			' data-pattern bits, one channelization bit and two scrambling bits.
			WCARR_DRC = "00"
			If optW_CARRIERData0.Checked = True Then
				WCARR_Chann = "000"
			End If
			If optW_CARRIERData1.Checked = True Then
				WCARR_Chann = "001"
			End If
			If optW_CARRIERDataPN9.Checked = True Then
				WCARR_Chann = "010"
			End If
			If optW_CARRIERDataPN15.Checked = True Then
				WCARR_Chann = "011"
			End If
			If optW_CARRIERChannelizationDisable.Checked = True Then
				WCARR_Channelization = "0"
			End If
			If optW_CARRIERChannelizationEnable.Checked = True Then
				WCARR_Channelization = "1"
			End If
			If optW_CARRIERScramDisable.Checked = True Then
				WCARR_ScramCode = "00"
			End If
			If optW_CARRIERScramLong.Checked = True Then
				WCARR_ScramCode = "01"
			End If
			If optW_CARRIERScramShort.Checked = True Then
				WCARR_ScramCode = "10"
			End If
			
			WCARR_DPC = WCARR_DRC & WCARR_Chann & WCARR_Channelization & WCARR_ScramCode
			' Example: PN9 (010), channelization enabled (1) and long scrambling (01) give
			' 00010101, which is 21, before Dec2Hex formats it.
			WCARR_DPC = Dec2Hex(Bin2Dec(WCARR_DPC), 1)
			
			' The DPCH byte is two reserved zero bits, three DPCCH bits and three DPDCH bits.
			WCARR_Reserved = "00"
			If optW_CARRIERDPCCHSF0.Checked = True Then
				WCARR_DPCCH = "000"
			End If
			If optW_CARRIERDPCCHSF1.Checked = True Then
				WCARR_DPCCH = "001"
			End If
			If optW_CARRIERDPCCHSF5.Checked = True Then
				WCARR_DPCCH = "101"
			End If
			If optW_CARRIERDPDCHSF0.Checked = True Then
				WCARR_DPDCH = "000"
			End If
			If optW_CARRIERDPDCHSF1.Checked = True Then
				WCARR_DPDCH = "001"
			End If
			If optW_CARRIERDPDCHSF6.Checked = True Then
				WCARR_DPDCH = "110"
			End If
			WCARR_DPCH = WCARR_Reserved & WCARR_DPCCH & WCARR_DPDCH
			' Example: DPCCH option SF5 (101) and DPDCH option SF6 (110) give 00101110, which is
			' 46.
			WCARR_DPCH = Dec2Hex(Bin2Dec(WCARR_DPCH), 1)
			
			WCARR_ChannCode = txtW_CARRIERChanCode.Text
			' Left-padded with zeros to two characters, so "7" becomes "07". The text is sent as
			' typed, with no numeric check.
			WCARR_ChannCode = New String("0", 2 - Len(WCARR_ChannCode)) & WCARR_ChannCode
			If Len(WCARR_ChannCode) > 2 Then
				
				IntResponse = MsgBox("Incorrect Channelization Code", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			WCARR_ScramInclude = txtW_CARRIERScramCode.Text
			' Padded the same way to six characters, so "1A" becomes "00001A".
			WCARR_ScramInclude = New String("0", 6 - Len(WCARR_ScramInclude)) & WCARR_ScramInclude
			If Len(WCARR_ScramInclude) > 6 Then
				
				IntResponse = MsgBox("Incorrect Scrambling Code", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			
			' The request is laid out in the order of these terms, so reordering them changes the
			' message that is sent.
			HexIn = WCARR_ChannelID & WCARR_Action & WCARR_MaxTransPow & WCARR_MinTransPow & WCARR_MinRecvPow & WCARR_DPC & WCARR_DPCH & WCARR_ChannCode & WCARR_ScramInclude
			CommP2K("W_CARRIER", AnsP2K, HexIn, "", True)
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Sends the receive value followed by the transmit value, each passed through Dec2Hex with the
	''' argument 2. Each entered value is shown divided by 5, so 10000 appears as 2000. The display
	''' is updated before the send, even if the send then fails.
	''' </summary>
	Private Sub cmdWLOAD_SYN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWLOAD_SYN.Click
		
		Dim RX As String
		Dim TX As String
		
		Try
			
			RX = Dec2Hex(Val(txtWLOAD_SYNRX.Text), 2)
			TX = Dec2Hex(Val(txtWLOAD_SYNTX.Text), 2)
			txtRxFreq.Text = Val(txtWLOAD_SYNRX.Text) / 5
			txtTxFreq.Text = Val(txtWLOAD_SYNTX.Text) / 5
			
			HexIn = RX & TX
			CommP2K("WLOAD_SYN", AnsP2K, HexIn, "", True)
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Every combo must have a selection. The first two characters of the selected item's text are
	''' taken as that field's hex code, so the item texts must begin with the code.
	''' </summary>
	Private Sub cmdWOPCHAN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWOPCHAN.Click
		
		Dim WOPCHAN_FreqID As String
		Dim WOPCHAN_TFCI As String
		Dim WOPCHAN_ActionItem As String
		Dim WOPCHAN_ChanType As String
		Dim WOPCHAN_L1Stats As String
		Dim WOPCHAN_Coding As String
		Dim WOPCHAN_Compression As String
		
		Try
			
			If ComboWOPCHANAction.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Selection for Action Parameter", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			If ComboWOPCHANTFCI.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Selection for TFCI Parameter", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			If ComboWOPCHANType.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Selection for Channel Type Parameter", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			If ComboWOPCHANCoding.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Selection for Coding Method Parameter", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			If ComboWOPCHANL1StatsType.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Selection for Layer 1 Stats Parameter", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			If ComboWOPCHANCompressedMode.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Selection for Compressed Mode Parameter", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			
			WOPCHAN_FreqID = Dec2Hex(Val(txtWOPCHANChannel.Text), 2)
			If Val(txtWOPCHANChannel.Text) > &H3FFF Or (WOPCHAN_FreqID < "0000") Or (WOPCHAN_FreqID > "3FFF") Then
				
				IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			' Text shorter than two characters is left-padded, so "3" becomes "03".
			WOPCHAN_ActionItem = Mid(ComboWOPCHANAction.Text, 1, 2)
			WOPCHAN_ActionItem = New String("0", 2 - Len(WOPCHAN_ActionItem)) & WOPCHAN_ActionItem
			
			WOPCHAN_ChanType = Mid(ComboWOPCHANType.Text, 1, 2)
			WOPCHAN_ChanType = New String("0", 2 - Len(WOPCHAN_ChanType)) & WOPCHAN_ChanType
			
			WOPCHAN_L1Stats = Mid(ComboWOPCHANL1StatsType.Text, 1, 2)
			WOPCHAN_L1Stats = New String("0", 2 - Len(WOPCHAN_L1Stats)) & WOPCHAN_L1Stats
			
			WOPCHAN_TFCI = Mid(ComboWOPCHANTFCI.Text, 1, 2)
			WOPCHAN_TFCI = New String("0", 2 - Len(WOPCHAN_TFCI)) & WOPCHAN_TFCI
			
			WOPCHAN_Coding = Mid(ComboWOPCHANCoding.Text, 1, 2)
			WOPCHAN_Coding = New String("0", 2 - Len(WOPCHAN_Coding)) & WOPCHAN_Coding
			
			WOPCHAN_Compression = Mid(ComboWOPCHANCompressedMode.Text, 1, 2)
			WOPCHAN_Compression = New String("0", 2 - Len(WOPCHAN_Compression)) & WOPCHAN_Compression
			
			' Channel types 00 and 03 accept only actions 00 and 01. The test compares strings, so
			' "02" and above are rejected. It runs after every code is read and before anything is
			' sent.
			If ((WOPCHAN_ChanType = "00") Or (WOPCHAN_ChanType = "03")) AndAlso (WOPCHAN_ActionItem > "01") Then
				IntResponse = MsgBox("Not a Valid Action for the selected Channel Type", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The send order (frequency, action, type, Layer 1 stats, TFCI, coding, compressed
			' mode) differs from the order the combos are checked in. Only this line sets the
			' layout.
			HexIn = WOPCHAN_FreqID & WOPCHAN_ActionItem & WOPCHAN_ChanType & WOPCHAN_L1Stats & WOPCHAN_TFCI & WOPCHAN_Coding & WOPCHAN_Compression
			CommP2K("WOPCHAN", AnsP2K, HexIn, HexOut, True)
			
			' A reply of four or more characters is split: the first two characters become the
			' status and the rest the AFC DAC value. Shorter replies leave both boxes unchanged.
			If Len(HexOut) > 3 Then
				txtWOPCHANStatus.Text = Mid(HexOut, 1, 2)
				txtWOPCHANAFC_DAC.Text = Mid(HexOut, 3)
			End If
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub cmdWPC_DTAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWPC_DTAR.Click
		
		Try
			
			If ComboWPC_DTAR.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Selection for WPC_DTAR Parameter", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			' The two-character code from the combo decides whether the data box is used at all.
			HexIn = Mid(ComboWPC_DTAR.Text, 1, 2)
			HexIn = New String("0", 2 - Len(HexIn)) & HexIn
			
			' Code 00 always sends 0000 and ignores the data box. Any other code appends the box
			' text, so the box must hold exactly four characters.
			Select Case HexIn
				Case "00"
					HexIn = HexIn & "0000"
					CommP2K("WPC_DTAR", AnsP2K, HexIn, "", True)
				Case Else
					HexIn = HexIn & txtWPC_DTAR.Text
					If Len(HexIn) <> 6 Then
						
						IntResponse = MsgBox("Invalid WPC_DTAR Data.  Data must be 2 bytes, in Hex format.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
						Exit Sub
						
					End If
					CommP2K("WPC_DTAR", AnsP2K, HexIn, "", True)
			End Select
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Packs the mode, LI uplink and algorithm choices into one value, then appends the pattern
	''' code from the combo and the step size.
	''' </summary>
	Private Sub cmdWPC_TPC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWPC_TPC.Click
		
		Dim WPC_TPCHex As String
		Dim TPC_Mode1 As String
		Dim TPC_LIUplink1 As String
		Dim TPC_Algorit1 As String
		Dim WPC_TPCBin As String
		Dim WPC_TPCItem As String
		Dim WPC_TPCStep As String
		
		Try
			
			If ComboWPC_TPC.SelectedIndex = - 1 Then
				
				IntResponse = MsgBox("Not a Valid Pattern", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			If OptWPC_TPCModeSingle.Checked = True Then
				TPC_Mode1 = "0"
			Else
				TPC_Mode1 = "1"
			End If
			
			If OptWPC_TPCLIUplink.Checked = True Then
				TPC_LIUplink1 = "0"
			Else
				TPC_LIUplink1 = "1"
			End If
			
			If optWPC_TPCAlgorithm1.Checked = True Then
				TPC_Algorit1 = "01"
			Else
				TPC_Algorit1 = "10"
			End If
			
			' Four bits: mode, LI uplink, then two algorithm bits. Single mode, LI uplink and
			' algorithm 1 give 0001 (1), while the opposite choices give 1110 (14). These are
			' If/Else tests, so an unchecked option counts as the second choice.
			WPC_TPCBin = TPC_Mode1 & TPC_LIUplink1 & TPC_Algorit1
			WPC_TPCHex = Bin2Dec(WPC_TPCBin)
			WPC_TPCHex = Dec2Hex(CInt(WPC_TPCHex), 1)
			
			WPC_TPCItem = Mid(ComboWPC_TPC.Text, 1, 2)
			WPC_TPCItem = New String("0", 2 - Len(WPC_TPCItem)) & WPC_TPCItem
			
			WPC_TPCStep = txtWPC_TPC.Text
			' The step size must be 0 through 255. Val reads empty or non-numeric text as 0, which
			' passes.
			If (Val(WPC_TPCStep) < 0) Or (Val(WPC_TPCStep) > 255) Then
				
				IntResponse = MsgBox("Invalid Step Size Value", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			WPC_TPCStep = Dec2Hex(Val(WPC_TPCStep), 1)
			
			HexIn = WPC_TPCHex & WPC_TPCItem & WPC_TPCStep
			CommP2K("WPC_TPC", AnsP2K, HexIn, "", True)
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Sends a read mask, a write mask and the force values, then shows the raw reply. The required
	''' amount of force data depends on the write mask.
	''' </summary>
	Private Sub cmdWPC_VAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWPC_VAR.Click
		
		Dim Variable_READ As String
		Dim Variable_WRITE As String
		Dim Variable_COUNT As Short
		Dim Variable_FORCE As String
		Dim Variable_CHECKVALUE As Integer
		Dim Variable_CHECKVALUE2 As String
		Dim i As Integer
		
		Try
			
			Variable_READ = txtWPC_VARRead.Text
			' Both masks are left-padded to eight hex characters.
			Variable_READ = New String("0", 8 - Len(Variable_READ)) & Variable_READ
			If Len(Variable_READ) > 8 Then
				
				IntResponse = MsgBox("Incorrect Number of Read Mask Bytes", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			
			Variable_WRITE = txtWPC_VARWrite.Text
			Variable_WRITE = New String("0", 8 - Len(Variable_WRITE)) & Variable_WRITE
			If Len(Variable_WRITE) > 8 Then
				
				IntResponse = MsgBox("Incorrect Number of Write Mask Bytes", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			
			' Counts the "1" characters in the first 32 positions of the Dec2Bin text, one for
			' each bit set in the write mask.
			Variable_CHECKVALUE = Hex2Dec(Variable_WRITE, False)
			Variable_CHECKVALUE2 = Dec2Bin(Variable_CHECKVALUE)
			Variable_COUNT = 0
			For i = 1 To 32
				If Mid(Variable_CHECKVALUE2, i, 1) = "1" Then
					Variable_COUNT = Variable_COUNT + 1
				End If
			Next
			
			Variable_FORCE = txtWPC_VARForce.Text
			' Each set write-mask bit needs four characters of force data. Example: write mask
			' 00000005 has two set bits, so the force text must be exactly 8 characters. A write
			' mask of zero requires an empty force box.
			If Len(Variable_FORCE) <> (Variable_COUNT * 4) Then
				
				IntResponse = MsgBox("Incorrect Number of Force Values", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
				
			End If
			
			
			HexIn = Variable_READ & Variable_WRITE & Variable_FORCE
			CommP2K("WPC_VAR", AnsP2K, HexIn, HexOut, True)
			
			txtWPC_VARReadValues.Text = HexOut
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
End Class
