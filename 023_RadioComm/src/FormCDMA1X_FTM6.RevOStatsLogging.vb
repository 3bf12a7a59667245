' Reads hex log data from the comm driver's buffer on each Timer1 tick, splits it into
' fixed-length frames that follow a 16-character marker, and decodes each frame's 4-byte fields
' into a statistics grid with pass, fail, total and fail-percentage columns. It can then compare
' one row's fail percentage against a threshold and colour a label. Enable logging picks the mode,
' builds the grid source and starts Timer1 or Timer2. Reset sends a command and holds back grid
' updates until the frame sequence number drops below the value it captured. Disable stops both
' timers. The pieces share module-level HexOut and AnsGeneral and this form's public fields, and
' the grid must be bound by enable logging before any tick writes to it.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_FTM6
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticks only while EVDOMode is "O". The handler turns it off for the length of each tick.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Only ever appended to here, one block per non-empty buffer read, separated by a blank line,
    ''' so it grows for as long as chkShowRawData stays checked.
    ''' </summary>
    Friend WithEvents txtRawEVDOData As System.Windows.Forms.RichTextBox
	''' <summary>
	''' Addressed as Item(row, column): rows 0 to 11 hold the decoded counters, row 12 holds column
	''' totals and row 13 column 1 holds the last sequence number.
	''' </summary>
	Friend WithEvents DataGridTCStats As System.Windows.Forms.DataGrid
	Friend WithEvents chkShowRawData As System.Windows.Forms.CheckBox
	''' <summary>
	''' Read as a percentage through Val, so "1" becomes 0.01 and non-numeric text becomes 0.
	''' </summary>
	Friend WithEvents txtPERLimit As System.Windows.Forms.TextBox
	Friend WithEvents chkNotifyAtConfidence As System.Windows.Forms.CheckBox
	Friend WithEvents lblConfidenceNotify As System.Windows.Forms.Label
	''' <summary>
	''' Enabled instead of Timer1 when EVDOMode is "A". The reset handler pauses whichever of the
	''' two matches the mode.
	''' </summary>
	Friend WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' A value from 1 to 12 picks grid row DataRateUsed - 1 for the confidence check. Any other
    ''' value leaves the check with zero inputs.
    ''' </summary>
    Public DataRateUsed As Integer
    ''' <summary>
    ''' Sequence number captured when stats were reset. While ResetStats is set, frames are skipped
    ''' until a frame's number falls below it.
    ''' </summary>
    Public StatsResetatSeqNumber As Integer
    Public SequenceNumber As Integer
    Public ResetStats As Boolean

    ''' <summary>
    ''' "A" selects Timer2 and the Rev A grid. Enable logging turns any other value into "O".
    ''' </summary>
    Public EVDOMode As String
	
	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		' Turned off for the whole tick and back on after the Try, so the interval restarts only
		' once parsing is finished.
		Timer1.Enabled = False
		
		Dim PktCRCPass As Integer
		Dim PktCRCFail As Integer
		Dim PktNAKSent As Integer
		Dim PktNAKSentMiss As Integer
		Dim PktPassRate3 As Integer
		Dim PktFailRate3 As Integer
		Dim PktPassRate4 As Integer
		Dim PktFailRate4 As Integer
		Dim PktPassRate5 As Integer
		Dim PktFailRate5 As Integer
		Dim PktPassRate6 As Integer
		Dim PktFailRate6 As Integer
		Dim PktPassRate7 As Integer
		Dim PktFailRate7 As Integer
		Dim PktPassRate8 As Integer
		Dim PktFailRate8 As Integer
		Dim PktPassRate9 As Integer
		Dim PktFailRate9 As Integer
		Dim PktPassRate10 As Integer
		Dim PktFailRate10 As Integer
		Dim PktPassRate11 As Integer
		Dim PktFailRate11 As Integer
		Dim PktPassRate12 As Integer
		Dim PktFailRate12 As Integer
		Dim DataSlotInt As Integer
		Dim DataRateVar As Integer
		Dim DataSymbolLen As Integer
		Dim DataHeaderInt As Integer
		Dim ChiinvOutput As Double
		
		Try
			
			' Array bounds are upper indices, so (15) holds 16 counters and (1) holds 2.
			Dim PktCRCPass36(15) As Integer
			Dim PktCRCFail36(7) As Integer
			Dim PktNAKSent50(3) As Integer
			Dim PktNAKSentMiss51(1) As Integer
			Dim PktCRCPass52(3) As Integer
			Dim PktCRCPass72(1) As Integer
			Dim PktCRCFail37(1) As Integer
			Dim PktNAKSent55(1) As Integer
			Dim PktCRCPass58(15) As Integer
			Dim PktCRCFail38(7) As Integer
			Dim ParseMe As String
			
			ModuleGlobalVariables.AnsGeneral = ModuleGlobalVariables.CommQCPtr.ClearGlobalTempBuffer
			ModuleGlobalVariables.HexOut = ModuleGlobalVariables.CommQCPtr.GetGlobalTempBuffer
			
			ParseMe = ""
			
			' An empty read skips all parsing, and the grid keeps its previous values.
			If ModuleGlobalVariables.HexOut <> "" Then
				If chkShowRawData.Checked = True Then
					If txtRawEVDOData.Text = "" Then
						txtRawEVDOData.AppendText(ModuleGlobalVariables.HexOut)
					Else
						txtRawEVDOData.AppendText(vbCrLf & vbCrLf & ModuleGlobalVariables.HexOut)
					End If
				End If
				
				
				' The decoded text written to ParseMe replaces HexOut, so every offset below
				' counts into the decoded string.
				ModuleGlobalVariables.CommQCPtr.Convert_From_Escape(ModuleGlobalVariables.HexOut, ParseMe)
				ModuleGlobalVariables.HexOut = ParseMe
				
				Dim Position As Integer
				
				
				Do 
LoopBackUp: 
					' The GoTo below lands here, so a trimmed buffer is rescanned without testing
					' the Loop While condition.
					Position = InStr(1, ModuleGlobalVariables.HexOut, "1000900190018410")
					If Position = 0 Then Exit Do
					' The search starts 3 characters past Position so it cannot match the same
					' marker again.
					If InStr(Position + 3, ModuleGlobalVariables.HexOut, "1000900190018410") = 0 Then
						' With no later marker, a buffer shorter than 791 characters cannot hold a
						' frame, so parsing stops for this tick.
						If Len(ModuleGlobalVariables.HexOut) < 791 Then Exit Do
					Else
						' A second marker starting less than 809 characters after this one means the
						' current packet is cut short. Drop everything before that marker and rescan.
						If InStr(Position + 3, ModuleGlobalVariables.HexOut, "1000900190018410") - Position + 1 < 810 Then
							ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, InStr(Position + 3, ModuleGlobalVariables.HexOut, "1000900190018410"))
							GoTo LoopBackUp
						End If
					End If
					' Cuts off everything up to and including the 16-character marker. A marker at
					' 5 leaves Mid(HexOut, 21), and all field offsets below start from there.
					ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, Position + 16)
					
					
					'Need at least 791 bytes
					If Len(ModuleGlobalVariables.HexOut) < 791 Then Exit Do
					' Each field is an 8-character group at 1-based offset 1 + 8k, passed through
					' ByteSwap and Hex2Dec and then CInt. Offset 49 is the seventh group, and the
					' first two groups, characters 1 to 16, are never read.
					DataSlotInt = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 17, 8)), False))
					DataRateVar = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 25, 8)), False))
					DataSymbolLen = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 33, 8)), False))
					DataHeaderInt = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 41, 8)), False))
					
					PktCRCPass = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 49, 8)), False))
					PktCRCFail = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 57, 8)), False))
					PktNAKSent = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 65, 8)), False))
					PktNAKSentMiss = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 73, 8)), False))
					PktPassRate3 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 81, 8)), False))
					PktFailRate3 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 89, 8)), False))
					PktPassRate4 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 97, 8)), False))
					PktFailRate4 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 105, 8)), False))
					PktPassRate5 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 113, 8)), False))
					PktFailRate5 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 121, 8)), False))
					
					PktPassRate6 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 129, 8)), False))
					PktFailRate6 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 137, 8)), False))
					PktPassRate7 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 145, 8)), False))
					PktFailRate7 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 153, 8)), False))
					PktPassRate8 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 161, 8)), False))
					PktFailRate8 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 169, 8)), False))
					PktPassRate9 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 177, 8)), False))
					PktFailRate9 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 185, 8)), False))
					PktPassRate10 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 193, 8)), False))
					PktFailRate10 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 201, 8)), False))
					PktPassRate11 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 209, 8)), False))
					PktFailRate11 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 217, 8)), False))
					PktPassRate12 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 225, 8)), False))
					PktFailRate12 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 233, 8)), False))
					
					
					' The blocks run back to back. Here i = 15 reads from 361 to 368, and the next
					' block starts at 369. The Double loop index is converted to an integer index
					' because Option Strict is off.
					For i As Double = 0 To 15
						PktCRCPass36(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 241 + (i * 8), 8)), False))
					Next i
					
					For i As Double = 0 To 7
						PktCRCFail36(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 369 + (i * 8), 8)), False))
					Next i
					
					For i As Double = 0 To 3
						PktNAKSent50(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 433 + (i * 8), 8)), False))
					Next i
					For i As Double = 0 To 1
						PktNAKSentMiss51(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 465 + (i * 8), 8)), False))
					Next i
					For i As Double = 0 To 3
						PktCRCPass52(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 481 + (i * 8), 8)), False))
					Next i
					Dim ResetPktCount As Integer
					' A single field between the 4-entry block ending at 512 and the 2-entry block
					' starting at 521.
					ResetPktCount = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 513 + (0 * 8), 8)), False))
					
					For i As Double = 0 To 1
						PktCRCPass72(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 521 + (i * 8), 8)), False))
					Next i
					For i As Double = 0 To 1
						PktCRCFail37(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 537 + (i * 8), 8)), False))
					Next i
					Dim ResetPktCount2 As Integer
					ResetPktCount2 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 553 + (0 * 8), 8)), False))
					
					For i As Double = 0 To 1
						PktNAKSent55(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 561 + (i * 8), 8)), False))
					Next i
					
					Dim ResetPktCount3 As Integer
					Dim PktCRCFail51 As Integer
					ResetPktCount3 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 577 + (0 * 8), 8)), False))
					PktCRCFail51 = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 585 + (0 * 8), 8)), False))
					
					For i As Double = 0 To 15
						PktCRCPass58(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 593 + (i * 8), 8)), False))
					Next i
					For i As Double = 0 To 7
						PktCRCFail38(i) = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 721 + (i * 8), 8)), False))
					Next i
					
					' The last field in the frame, characters 785 to 792.
					SequenceNumber = CInt(Hex2Dec(ByteSwap(Mid(ModuleGlobalVariables.HexOut, 785, 8)), False))
					
					
					' After a reset, frames whose sequence number is at or above the captured
					' value are skipped. For example, with 500 captured, frames 500 and 501 are
					' dropped, and a frame numbered 3 clears ResetStats and is shown.
					If ResetStats = True Then
						If SequenceNumber < StatsResetatSeqNumber Then
							ResetStats = False
						Else
							GoTo SkipOverStuff
						End If
					End If
					
					' Rows 0 to 11 share this layout: column 1 is pass, column 2 is fail, column 3
					' is their sum and column 4 is fail as a percent of the sum. For example, 990
					' and 10 give 1. Integer "/" divides as Double, so when both counts are 0 the
					' result is NaN, not an exception.
					DataGridTCStats.Item(0, 1) = PktCRCPass
					DataGridTCStats.Item(0, 2) = PktCRCFail
					DataGridTCStats.Item(0, 3) = PktCRCPass + PktCRCFail
					DataGridTCStats.Item(0, 4) = PktCRCFail / (PktCRCPass + PktCRCFail) * 100
					' Columns 5 to 20 take the 16 block values, using i - 5 as the array index.
					For i As Double = 5 To 20
						DataGridTCStats.Item(0, i) = PktCRCPass36(i - 5)
					Next i
					
					
					DataGridTCStats.Item(1, 1) = PktNAKSent
					DataGridTCStats.Item(1, 2) = PktNAKSentMiss
					DataGridTCStats.Item(1, 3) = PktNAKSent + PktNAKSentMiss
					DataGridTCStats.Item(1, 4) = PktNAKSentMiss / (PktNAKSent + PktNAKSentMiss) * 100
					
					For i As Double = 5 To 12
						DataGridTCStats.Item(1, i) = PktCRCFail36(i - 5)
					Next i
					
					DataGridTCStats.Item(2, 1) = PktPassRate3
					DataGridTCStats.Item(2, 2) = PktFailRate3
					DataGridTCStats.Item(2, 3) = PktPassRate3 + PktFailRate3
					DataGridTCStats.Item(2, 4) = PktFailRate3 / (PktPassRate3 + PktFailRate3) * 100
					
					For i As Double = 5 To 8
						DataGridTCStats.Item(2, i) = PktNAKSent50(i - 5)
					Next i
					
					DataGridTCStats.Item(3, 1) = PktPassRate4
					DataGridTCStats.Item(3, 2) = PktFailRate4
					DataGridTCStats.Item(3, 3) = PktPassRate4 + PktFailRate4
					DataGridTCStats.Item(3, 4) = PktFailRate4 / (PktPassRate4 + PktFailRate4) * 100
					
					For i As Double = 5 To 6
						DataGridTCStats.Item(3, i) = PktNAKSentMiss51(i - 5)
					Next i
					
					DataGridTCStats.Item(4, 1) = PktPassRate5
					DataGridTCStats.Item(4, 2) = PktFailRate5
					DataGridTCStats.Item(4, 3) = PktPassRate5 + PktFailRate5
					DataGridTCStats.Item(4, 4) = PktFailRate5 / (PktPassRate5 + PktFailRate5) * 100
					
					For i As Double = 5 To 8
						DataGridTCStats.Item(4, i) = PktCRCPass52(i - 5)
					Next i
					
					
					DataGridTCStats.Item(5, 1) = PktPassRate6
					DataGridTCStats.Item(5, 2) = PktFailRate6
					DataGridTCStats.Item(5, 3) = PktPassRate6 + PktFailRate6
					' Rows 5, 8, 10 and 11 put a single value in column 5 instead of an array
					' block.
					DataGridTCStats.Item(5, 5) = ResetPktCount
					DataGridTCStats.Item(5, 4) = PktFailRate6 / (PktPassRate6 + PktFailRate6) * 100
					
					
					DataGridTCStats.Item(6, 1) = PktPassRate7
					DataGridTCStats.Item(6, 2) = PktFailRate7
					DataGridTCStats.Item(6, 3) = PktPassRate7 + PktFailRate7
					DataGridTCStats.Item(6, 4) = PktFailRate7 / (PktPassRate7 + PktFailRate7) * 100
					
					For i As Double = 5 To 6
						DataGridTCStats.Item(6, i) = PktCRCPass72(i - 5)
					Next i
					
					DataGridTCStats.Item(7, 1) = PktPassRate8
					DataGridTCStats.Item(7, 2) = PktFailRate8
					DataGridTCStats.Item(7, 3) = PktPassRate8 + PktFailRate8
					DataGridTCStats.Item(7, 4) = PktFailRate8 / (PktPassRate8 + PktFailRate8) * 100
					
					For i As Double = 5 To 6
						DataGridTCStats.Item(7, i) = PktCRCFail37(i - 5)
					Next i
					
					DataGridTCStats.Item(8, 1) = PktPassRate9
					DataGridTCStats.Item(8, 2) = PktFailRate9
					DataGridTCStats.Item(8, 3) = PktPassRate9 + PktFailRate9
					DataGridTCStats.Item(8, 5) = ResetPktCount2
					
					DataGridTCStats.Item(8, 4) = PktFailRate9 / (PktPassRate9 + PktFailRate9) * 100
					
					
					
					DataGridTCStats.Item(9, 1) = PktPassRate10
					DataGridTCStats.Item(9, 2) = PktFailRate10
					DataGridTCStats.Item(9, 3) = PktPassRate10 + PktFailRate10
					DataGridTCStats.Item(9, 4) = PktFailRate10 / (PktPassRate10 + PktFailRate10) * 100
					
					For i As Double = 5 To 6
						DataGridTCStats.Item(9, i) = PktNAKSent55(i - 5)
					Next i
					
					DataGridTCStats.Item(10, 1) = PktPassRate11
					DataGridTCStats.Item(10, 2) = PktFailRate11
					DataGridTCStats.Item(10, 3) = PktPassRate11 + PktFailRate11
					DataGridTCStats.Item(10, 5) = ResetPktCount3
					DataGridTCStats.Item(10, 4) = PktFailRate11 / (PktPassRate11 + PktFailRate11) * 100
					DataGridTCStats.Item(11, 1) = PktPassRate12
					DataGridTCStats.Item(11, 2) = PktFailRate12
					DataGridTCStats.Item(11, 3) = PktPassRate12 + PktFailRate12
					DataGridTCStats.Item(11, 5) = PktCRCFail51
					DataGridTCStats.Item(11, 4) = PktFailRate12 / (PktPassRate12 + PktFailRate12) * 100
					
					Dim TotalValue As Integer
					TotalValue = 0
					' The totals read cells back from the grid through late binding, so they add
					' up whatever rows 0 to 11 hold after the writes above. Column 4 is not
					' totalled.
					For j As Double = 0 To 11
						TotalValue = TotalValue + DataGridTCStats(CInt(j), 1)
					Next j
					
					DataGridTCStats.Item(12, 1) = TotalValue
					TotalValue = 0
					For j As Double = 0 To 11
						TotalValue = TotalValue + DataGridTCStats(CInt(j), 2)
					Next j
					
					DataGridTCStats.Item(12, 2) = TotalValue
					
					TotalValue = 0
					For j As Double = 0 To 11
						TotalValue = TotalValue + DataGridTCStats(CInt(j), 3)
					Next j
					
					DataGridTCStats.Item(12, 3) = TotalValue
					
					DataGridTCStats.Item(13, 1) = SequenceNumber
					
					If chkNotifyAtConfidence.Checked = True Then
						
						Dim PERFromChart As Double
						Dim NumOfPacketsTocheck As Integer
						Dim NumOfPacketsTocheck2x As Integer
                        Dim MaxPERFromGraph As Double

                        ' For example, "1.5" gives 0.015. An empty box gives 0, which makes the
                        ' threshold 0, so only a row with no failures passes.
                        MaxPERFromGraph = Val(txtPERLimit.Text) / 100

						' Takes the fail percentage from column 4 and the fail count from column 2
						' of the selected row.
						Select Case DataRateUsed
							Case 1
								PERFromChart = DataGridTCStats.Item(0, 4)
								NumOfPacketsTocheck = DataGridTCStats.Item(0, 2)
							Case 2
								PERFromChart = DataGridTCStats.Item(1, 4)
								NumOfPacketsTocheck = DataGridTCStats.Item(1, 2)
							Case 3
								PERFromChart = DataGridTCStats.Item(2, 4)
								NumOfPacketsTocheck = DataGridTCStats.Item(2, 2)
							Case 4
								PERFromChart = DataGridTCStats.Item(3, 4)
								NumOfPacketsTocheck = DataGridTCStats.Item(3, 2)
							Case 5
								PERFromChart = DataGridTCStats.Item(4, 4)
								NumOfPacketsTocheck = DataGridTCStats.Item(4, 2)
							Case 6
                                PERFromChart = DataGridTCStats.Item(5, 4)
                                NumOfPacketsTocheck = DataGridTCStats.Item(5, 2)
                            Case 7
                                PERFromChart = DataGridTCStats.Item(6, 4)
                                NumOfPacketsTocheck = DataGridTCStats.Item(6, 2)
                            Case 8
                                PERFromChart = DataGridTCStats.Item(7, 4)
                                NumOfPacketsTocheck = DataGridTCStats.Item(7, 2)
                            Case 9
                                PERFromChart = DataGridTCStats.Item(8, 4)
                                NumOfPacketsTocheck = (DataGridTCStats.Item(8, 2))
                            Case 10
                                PERFromChart = DataGridTCStats.Item(9, 4)
                                NumOfPacketsTocheck = (DataGridTCStats.Item(9, 2))
                            Case 11
                                PERFromChart = DataGridTCStats.Item(10, 4)
                                NumOfPacketsTocheck = (DataGridTCStats.Item(10, 2))
                            Case 12
                                PERFromChart = DataGridTCStats.Item(11, 4)
                                NumOfPacketsTocheck = (DataGridTCStats.Item(11, 2))
                        End Select
						
						' Keeps the count at least 1, so the lookup key below is at least 2.
						If NumOfPacketsTocheck = 0 Then NumOfPacketsTocheck = 1
						' Counts above 500 use a closed form. Counts from 1 to 500 need a
						' ChiinvLookup entry for 2N, which means each even key from 2 to 1000.
						If NumOfPacketsTocheck > 500 Then
							NumOfPacketsTocheck2x = NumOfPacketsTocheck * 2
							' For example, with a limit of 0.01 and N = 1000, 2N is 2000 and the
							' denominator is 2117.5509 + 20.768 = 2138.319. That gives 1000 /
							' 2138.319 ≈ 0.46766, then × 0.02 × 100 ≈ 0.935 percent.
							ChiinvOutput = (2 * MaxPERFromGraph * (NumOfPacketsTocheck / ((1.05877545 * NumOfPacketsTocheck2x) + 20.76805704))) * 100
						Else
							NumOfPacketsTocheck2x = NumOfPacketsTocheck * 2
							ChiinvOutput = 2 * MaxPERFromGraph * (NumOfPacketsTocheck / ModuleGlobalVariables.ChiinvLookup.Item(NumOfPacketsTocheck2x)) * 100
						End If
						
						
						' Both sides are percentages. The label keeps its colour until the next
						' frame that is not skipped, or until a reset.
						If PERFromChart <= ChiinvOutput Then
							lblConfidenceNotify.Text = "95% confidence met."
							lblConfidenceNotify.BackColor = ModuleGlobalVariables.ButtonColorGreen
						Else
							lblConfidenceNotify.Text = "95% confidence NOT met."
							lblConfidenceNotify.BackColor = ModuleGlobalVariables.ButtonColorRed
						End If
						
					End If
					
SkipOverStuff: 
					' Drops 796 characters, which is the 792-character frame plus 4 more. This
					' applies to frames skipped after a reset too, so each marker is handled once.
					' The loop continues while another marker remains.
					ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, 797)
				Loop While InStr(1, ModuleGlobalVariables.HexOut, "1000900190018410") > 0
			End If
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Timer1.Enabled = True
		
	End Sub

    ''' <summary>
    ''' Pauses the timer for the current mode while the reset command is sent, so a tick can't use
    ''' HexOut at the same time, and starts it again after the Try even when the reset fails. An
    ''' EVDOMode other than "O" or "A" pauses nothing.
    ''' </summary>
    Private Sub cmdResetTCStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetTCStats.Click
        Try
            If EVDOMode = "O" Then
                Timer1.Enabled = False
            ElseIf EVDOMode = "A" Then
                Timer2.Enabled = False
            End If

            ' Sends the raw command "4B050100" through CommQC. Its reply goes into AnsQC and the
            ' shared HexOut, which is why the timer is paused first.
            CommQC("RawData", AnsQC, "4B050100", HexOut, True)

            ' Forces the label back to red, so a result from before the reset is not left showing.
            lblConfidenceNotify.Text = "95% confidence NOT met."
            lblConfidenceNotify.BackColor = ButtonColorRed

            ' Uses the last sequence number parsed by Timer1_Tick. If no frame has been parsed
            ' yet, this is 0, and every frame with a non-negative number is then skipped.
            StatsResetatSeqNumber = SequenceNumber

            ResetStats = True
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

        If EVDOMode = "O" Then
            Timer1.Enabled = True
        ElseIf EVDOMode = "A" Then
            Timer2.Enabled = True
        End If
    End Sub
	

    ''' <summary>
    ''' Starts collecting the phone's log data into the driver's buffer and shows the TC stats
    ''' grid for the EVDO mode last set up (Rev A by Mod RTC Rev A, else Rev 0).
    ''' </summary>
    Public Sub cmdEnableLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnableLogging.Click
        Try
            ' Passes False here, while disable logging passes True. The buffer is then emptied so
            ' the first tick does not see data from before logging started.
            AnsGeneral = CommQCPtr.SetClearBufferState(False)
            AnsGeneral = CommQCPtr.ClearGlobalTempBuffer

            ' Each table builder adds its own grid style; a second style for the same table is refused.
            DataGridTCStats.TableStyles.Clear()
            If EVDOMode = "A" Then
                DataGridTCStats.DataSource = CreateDataSourceTCStatsRevA()
                Timer2.Enabled = True
            Else
                ' Normalising to "O" keeps the reset handler pausing Timer1. With any other value,
                ' that handler would pause nothing.
                EVDOMode = "O"
                DataGridTCStats.DataSource = CreateDataSourceTCStatsRevO()
                Timer1.Enabled = True
            End If

            lblTCStats.Visible = True
            DataGridTCStats.Visible = True
            cmdResetTCStats.Visible = True
            chkShowRawData.Visible = True
            chkNotifyAtConfidence.Visible = True
            cmdEnableLogging.BackColor = ButtonColorGreen
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Stops both timers whatever the mode and passes True to SetClearBufferState. The grid and the
    ''' controls that enable logging showed stay visible with their last values.
    ''' </summary>
    Public Sub cmdDisableLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisableLogging.Click
        Try
            Timer1.Enabled = False
            Timer2.Enabled = False
            AnsGeneral = CommQCPtr.SetClearBufferState(True)
            cmdEnableLogging.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
