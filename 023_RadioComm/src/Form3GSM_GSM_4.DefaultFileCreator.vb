' Two button handlers on the radio form. One resets the LONG_STAT display to blank values and bare
' captions. The other asks for an .hs output file, suspends the radio through CommP2K, and then
' works through each checked default-file row. For each row it reads or phases a range of
' elements, turns each successful reply into a follow-up command, and writes that command's framed
' send data as one line of the file. File number 1 is opened before the row loop and shared by
' every PrintLine until the final FileClose.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class Form3GSM_GSM_4
    Inherits System.Windows.Forms.Form

	
    ''' <summary>
    ''' Returns the LONG_STAT panel to its empty state: data and bin boxes are cleared, and each
    ''' label keeps only its caption, ready for the next decoded status.
    ''' </summary>
    Private Sub ButtonLONG_STATClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLONG_STATClear.Click
		
		Try
			
			TextBoxLONG_STATData.Text = ""
			TextBoxLONG_STATSignallingMode.Text = ""
			TextBoxLONG_STATBin0.Text = ""
			TextBoxLONG_STATBin1.Text = ""
			TextBoxLONG_STATBin2.Text = ""
			TextBoxLONG_STATBin3.Text = ""
			TextBoxLONG_STATBin4.Text = ""
			TextBoxLONG_STATBin5.Text = ""
			TextBoxLONG_STATBin6.Text = ""
			TextBoxLONG_STATBin7.Text = ""
			LabelLONG_STATSABit.Text = "SA Bit:"
			LabelLONG_STATTrafficChanBit.Text = "Traffic Channel Bit:"
			LabelLONG_STATBCBit.Text = "BC Bit:"
			LabelLONG_STATSDBit.Text = "SD Bit:"
			LabelLONG_STATChannel.Text = "Channel: "
			LabelLONG_STATFrequencyHopping.Text = "Frequency Hopping:"
			LabelLONG_STATInitComplete.Text = "Init Complete:"
			LabelLONG_STATScanMode.Text = "MS in Scan Mode:"
			LabelLONG_STATIdleMode.Text = "MS in Idle Mode:"
			LabelLONG_STATCampStatus.Text = "Camp Status:"
			LabelLONG_STATTestMode.Text = "Test Mode:"
			LabelLONG_STATIR0.Text = "IR0:"
			LabelLONG_STATIR1.Text = "IR1:"
			LabelLONG_STATIR2.Text = "IR2:"
			LabelLONG_STATIR3.Text = "IR3:"
			LabelLONG_STATCallStatus.Text = "Call Status:"
			LabelLONG_STATHeadset.Text = "Headset:"
			LabelLONG_STATBT0.Text = "BT0:"
			LabelLONG_STATTBFStatus.Text = "TBF Status: "
			
		Catch exc As Exception
			
			' Any failure while resetting controls is passed to the form's shared ErrorHandler and
			' is not rethrown.
			ErrorHandler(exc, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	
    Private Sub ButtonDefaultFileReadandSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefaultFileReadandSave.Click
		Try
			
			Dim options As System.Windows.Forms.CheckBox
			Dim BaseName As String
			Dim ItemStart As Integer
			Dim AllOK As Boolean
			Dim TestItem As String
			Dim BinTemp As String
			Dim j As Integer
			Dim LongItemNumber As Integer
			Dim STELEMHex As String
			Dim RDELEMHex As String
			Dim TextToReplace As System.Windows.Forms.TextBox
			Dim TextToReplaceStart As System.Windows.Forms.TextBox
			Dim TextToReplaceEnd As System.Windows.Forms.TextBox
			Dim TextToReplaceStatus As System.Windows.Forms.TextBox
			Dim LongItemToBeTested As Long
			Dim HexTemp As String
			Dim OutputFileName As String
			
			
			OutputFileName = ""
			LongItemToBeTested = 0
			BaseName = ""
			BinTemp = ""
			HexTemp = ""
			STELEMHex = ""
			RDELEMHex = ""
			TestItem = ""
			options = Nothing
			TextToReplace = Nothing
			TextToReplaceEnd = Nothing
			TextToReplaceStart = Nothing
			TextToReplaceStatus = Nothing
			AllOK = False
			' Only the first six status boxes are cleared, matching the six rows the loop below
			' visits.
			TextBoxDefaultFileItem1Status.Text = ""
			TextBoxDefaultFileItem2Status.Text = ""
			TextBoxDefaultFileItem3Status.Text = ""
			TextBoxDefaultFileItem4Status.Text = ""
			TextBoxDefaultFileItem5Status.Text = ""
			TextBoxDefaultFileItem6Status.Text = ""
			
			FormGeneralPtr.SaveFileDialog1.Filter = "hs Files (*.hs)|*.hs"
			FormGeneralPtr.SaveFileDialog1.DefaultExt = ".hs"
			FormGeneralPtr.SaveFileDialog1.FileName = ""
			FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
			FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
			FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
			FormGeneralPtr.SaveFileDialog1.ShowDialog()
			OutputFileName = FormGeneralPtr.SaveFileDialog1.FileName
			
			' Exits on an empty name or on a name with no folder separator, before any file is opened or
			' command sent.
			If OutputFileName = "" Or InStr(1, OutputFileName, IO.Path.DirectorySeparatorChar) = 0 Then
				Exit Sub
			End If
			
			'Open data file
			Try
				' File number 1 stays open for the whole loop; every PrintLine below writes to it,
				' and both the normal path and the outer Catch close it.
				FileOpen(1, OutputFileName, OpenMode.Output)
				Call CommP2K("SUSPEND", AnsP2K, "00", HexOut, True)
				' Anything other than a no-data success counts as a failed suspend. The already
				' opened file is closed before leaving so the handle is not left open.
				If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
					FileClose(1)
					MessageBox.Show("Radio failed to suspend.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
					Exit Sub
				End If
			Catch
				MessageBox.Show("Error while attempting to open output file or suspend radio.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
			
			' j runs from 1 to 6, so only the first six Select branches are ever taken.
			For j = 1 To 6
				
				' AllOK is reset for each row. Despite its name, it ends up True when any element
				' in the row's range gets a reply not starting with "00", and that is reported as
				' "Failed".
				AllOK = False
				Select Case j
					Case 1
						options = CheckBoxDefaultFileItem1
						TextToReplace = TextBoxDefaultFileItem1
						TextToReplaceStart = TextBoxDefaultFileItem1Start
						TextToReplaceEnd = TextBoxDefaultFileItem1End
						TextToReplaceStatus = TextBoxDefaultFileItem1Status
					Case 2
						options = CheckBoxDefaultFileItem2
						TextToReplace = TextBoxDefaultFileItem2
						TextToReplaceStart = TextBoxDefaultFileItem2Start
						TextToReplaceEnd = TextBoxDefaultFileItem2End
						TextToReplaceStatus = TextBoxDefaultFileItem2Status
					Case 3
						options = CheckBoxDefaultFileItem3
						TextToReplace = TextBoxDefaultFileItem3
						TextToReplaceStart = TextBoxDefaultFileItem3Start
						TextToReplaceEnd = TextBoxDefaultFileItem3End
						TextToReplaceStatus = TextBoxDefaultFileItem3Status
					Case 4
						options = CheckBoxDefaultFileItem4
						TextToReplace = TextBoxDefaultFileItem4
						TextToReplaceStart = TextBoxDefaultFileItem4Start
						TextToReplaceEnd = TextBoxDefaultFileItem4End
						TextToReplaceStatus = TextBoxDefaultFileItem4Status
					Case 5
						options = CheckBoxDefaultFileItem5
						TextToReplace = TextBoxDefaultFileItem5
						TextToReplaceStart = TextBoxDefaultFileItem5Start
						TextToReplaceEnd = TextBoxDefaultFileItem5End
						TextToReplaceStatus = TextBoxDefaultFileItem5Status
					Case 6
						options = CheckBoxDefaultFileItem6
						TextToReplace = TextBoxDefaultFileItem6
						TextToReplaceStart = TextBoxDefaultFileItem6Start
						TextToReplaceEnd = TextBoxDefaultFileItem6End
						TextToReplaceStatus = TextBoxDefaultFileItem6Status
					Case 7
						options = CheckBoxDefaultFileItem7
						TextToReplace = TextBoxDefaultFileItem7
						TextToReplaceStart = TextBoxDefaultFileItem7Start
						TextToReplaceEnd = TextBoxDefaultFileItem7End
						TextToReplaceStatus = TextBoxDefaultFileItem7Status
					Case 8
						options = CheckBoxDefaultFileItem8
						TextToReplace = TextBoxDefaultFileItem8
						TextToReplaceStart = TextBoxDefaultFileItem8Start
						TextToReplaceEnd = TextBoxDefaultFileItem8End
						TextToReplaceStatus = TextBoxDefaultFileItem8Status
					Case 9
						options = CheckBoxDefaultFileItem9
						TextToReplace = TextBoxDefaultFileItem9
						TextToReplaceStart = TextBoxDefaultFileItem9Start
						TextToReplaceEnd = TextBoxDefaultFileItem9End
						TextToReplaceStatus = TextBoxDefaultFileItem9Status
					Case 10
						options = CheckBoxDefaultFileItem10
						TextToReplace = TextBoxDefaultFileItem10
						TextToReplaceStart = TextBoxDefaultFileItem10Start
						TextToReplaceEnd = TextBoxDefaultFileItem10End
						TextToReplaceStatus = TextBoxDefaultFileItem10Status
					Case 11
						options = CheckBoxDefaultFileItem11
						TextToReplace = TextBoxDefaultFileItem11
						TextToReplaceStart = TextBoxDefaultFileItem11Start
						TextToReplaceEnd = TextBoxDefaultFileItem11End
						TextToReplaceStatus = TextBoxDefaultFileItem11Status
					Case 12
						options = CheckBoxDefaultFileItem12
						TextToReplace = TextBoxDefaultFileItem12
						TextToReplaceStart = TextBoxDefaultFileItem12Start
						TextToReplaceEnd = TextBoxDefaultFileItem12End
						TextToReplaceStatus = TextBoxDefaultFileItem12Status
				End Select
				
				If options.Checked = True Then
					
					
					TestItem = TextToReplace.Text
					' The row text must hold "(" followed later by "-". The base command is the
					' text between them, and the element prefix is the four characters after "-".
					' For example, "(RDELEM-1A2B" gives BaseName "RDELEM" and HexTemp "1A2B".
					ItemStart = InStr(1, TestItem, "(")
					LongItemNumber = InStr(1, TestItem, "-")
					
					If ItemStart = 0 Or LongItemNumber = 0 Then
						TextToReplaceStatus.Text = "Fail - invalid name format."
						' A row missing either marker gets a failure status and is skipped without
						' touching the radio. If "-" comes before "(", Mid gets a negative length
						' and throws, which lands in the outer Catch.
						GoTo NextNumber
					End If
					
					BaseName = Mid(TestItem, ItemStart + 1, LongItemNumber - ItemStart - 1)
					HexTemp = Mid(TestItem, LongItemNumber + 1, 4)
					
					' Val returns 0 for non-numeric text. If Start is greater than End the loop
					' body never runs, and the row still reports "Passed".
					For LongItemToBeTested = Val(TextToReplaceStart.Text) To Val(TextToReplaceEnd.Text)
						Select Case BaseName
							Case "PHASE"
								'To avoid changing to another mode, the following values are needed in the Datafile for phase Find element
								If LongItemToBeTested <= 7 Then
									' Builds an 8-bit pattern: "01", then characters 14 to 16 of
									' Dec2Bin's output, then "000" for values up to 7 or "100"
									' above 7. If those characters are "101" and the value is 5,
									' this gives "01101000", which is 104.
									BinTemp = "01" & Mid(Dec2Bin(LongItemToBeTested), 14, 3) & "000"
								Else
									BinTemp = "01" & Mid(Dec2Bin(LongItemToBeTested), 14, 3) & "100"
								End If
								STELEMHex = HexTemp & Dec2Hex(Bin2Dec(BinTemp), 1)
								'To avoid changing to another mode, the following values are needed in the Datafile for phase Read back element
								If LongItemToBeTested <= 7 Then
									' The read-back pattern differs from the find pattern only in
									' its leading "00". In the same example it gives "00101000",
									' which is 40.
									BinTemp = "00" & Mid(Dec2Bin(LongItemToBeTested), 14, 3) & "000"
								Else
									BinTemp = "00" & Mid(Dec2Bin(LongItemToBeTested), 14, 3) & "100"
								End If
								RDELEMHex = HexTemp & Dec2Hex(Bin2Dec(BinTemp), 1)
								HexIn = STELEMHex
							Case "RDELEM"
								' The RDELEM request is the four-character prefix, the element
								' number as two hex digits, and eight zero characters.
								HexIn = HexTemp & Dec2Hex(LongItemToBeTested, 2) & "00000000"
						End Select
						
						Call CommP2K(BaseName, AnsP2K, HexIn, HexOut, True)
						' A reply whose first two characters are "00" counts as success; those two
						' characters are removed, leaving only the payload.
						If Mid(HexOut, 1, 2) = "00" Then 'Passed
							HexOut = Mid(HexOut, 3)
							Select Case BaseName
								Case "PHASE"
									HexIn = RDELEMHex & HexOut
								Case "RDELEM"
									' The read payload becomes a STELEM command: prefix, element
									' number, "0000", the payload length in bytes, then the
									' payload. An 8-character payload gives a length of 4.
									HexIn = HexTemp & Dec2Hex(LongItemToBeTested, 2) & "0000" & Dec2Hex(Len(HexOut) / 2, 2) & HexOut
									BaseName = "STELEM"
							End Select
							
							' TESTCMD is bracketed by BEGINTCSTOHS and ENDTCSTOHS modes. Its last
							' argument is False, and FullSendData is cleared beforehand so that
							' only this command's framing is written.
							AnsGeneral = CommP2KPtr.SetCommMode("BEGINTCSTOHS")
							
							HexOut = ""
							FullSendData = ""
							FullReturnData = ""
							AnsGeneral = CommP2KPtr.TESTCMD(BaseName, HexIn, HexOut, FullSendData, FullReturnData, False)
							
							AnsGeneral = CommP2KPtr.SetCommMode("ENDTCSTOHS")
							
							PrintLine(1, FullSendData)
							
							
							' BaseName must go back to RDELEM before the next element. Otherwise
							' the next pass would skip the request-building Select and send STELEM
							' with the previous HexIn.
							If BaseName = "STELEM" Then
								BaseName = "RDELEM"
							End If
						Else
							AllOK = True
						End If
						
					Next LongItemToBeTested
					
					
					If AllOK = True Then
						TextToReplaceStatus.Text = "Failed"
					Else
						TextToReplaceStatus.Text = "Passed"
					End If
				End If
NextNumber: 
			Next j
			
			' The file is closed only after all six rows are done, so an early GoTo for one row
			' does not end the output.
			FileClose(1)
			
		Catch exc As Exception
			' Closes file number 1 on any unexpected error so later runs can reuse that file
			' number.
			FileClose(1)
			ErrorHandler(exc, "", Nothing, Nothing)
		End Try
	End Sub
	
End Class
