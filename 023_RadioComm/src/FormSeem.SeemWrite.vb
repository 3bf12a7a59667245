' Writes the rows of the SEEM/NV table shown in DataGridSEEM back to a connected radio, using the
' P2K command set when optSeemCommP2K is checked and the Qualcomm command set otherwise. The
' handler first prepares the link (baud rate, AT or diagnostic mode, suspend or offline mode, and
' an SPC unlock on the Qualcomm side), then walks every grid row, builds a hex request from the
' ID, store, size and data columns and sends it with up to three attempts. Each row's outcome is
' stored as a colour in GridCellArray column 4, and the stop-on-fail option decides whether a
' failure pauses for the user. After the rows, an optional phasing checksum is recomputed and the
' radio is moved out of the write mode. Abort paths after setup jump to SEEMWriteDone, which
' restores the saved command timeout, progress bar, cursor and flags.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormSeem
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Control flow relies on labels: RetrySEEMWriteP2K, DoPRLWriteLoop and RetrySEEMWrite re-send
	''' a request, NextSEEMP2K and NextSEEM skip to the next row, and SEEMWriteDone is the shared
	''' cleanup reached by aborts, by normal completion and by falling out of the inner Catch.
	''' </summary>
	Private Sub cmdSEEMWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSEEMWrite.Click
		Dim SEEMFull As String
		Dim SEEMDataLength As String
		Dim SEEMDataLength2 As String
		Dim SEEMCommType As Short
		Dim SEEMDataStored As String
		Dim SEEMDataStoredSize As Integer
		Dim SEEMDataStoredLength1 As Integer
		Dim SEEMDataLengthOffset As Integer
		Dim SEEMDataLengthOffset2 As String
		Dim CommTimeoutStored As Single
		Dim ErrorCounter As Integer
		Dim PRL_Array() As String
		Dim PRL_Count As Short
		Dim TempStr As String
		Dim TempSpecific As String
		Dim Z As Integer
		Dim j As Integer
		Dim I As Integer
		Dim AnsPhone As Integer
		Dim SEEMIDDec As Integer
		Dim SEEMStoreDec As Integer
		
		Try
			SEEMFull = ""
			SEEMDataLength = ""
			SEEMDataLength2 = ""
			SEEMDataLengthOffset2 = ""
			SEEMDataStored = ""
			PRL_Array = Nothing
			TempStr = ""
			
			' Besides its name, this value is the status AnsP2K must equal for SET_BAUD, AT_MODE
			' and STELEM to count as successful: 8 normally, 6 when CmdFormat is P2K05.
			SEEMDataLengthOffset = 8
			
			Try
				'Make sure table is valid
				If ValidTable = False Then
					MessageBox.Show("A valid SEEM Table must be chosen first.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
					' Leaves before the timeout, cursor or flags are changed, so no cleanup is
					' needed on this path.
					Exit Sub
				End If
				
				If CmdFormat = "P2K05" Then
					SEEMDataLengthOffset = 6
				End If
				
				'Unselect a previously highlighted row
				DataGridSEEM.UnSelect(LastRowFound)
				
				ErrorCounter = 0
				
				'Increase the timeout
				CommTimeoutStored = CmdTimeout
				' The saved value is put back through SetCmdTimeout on every abort and again at
				' SEEMWriteDone.
				CmdTimeout = 10F
				AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
				
				'Set the cursor to an hourglass
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
				
				' Stays True for the whole write and is only cleared by the cleanup code.
				StopRowColChecking = True
				
				'Enable the STOP button
				CmdSEEMStop.Enabled = True
				
				'Reset the StopFlag
				StopFlag = 0
				
				If optSeemCommP2K.Checked Then
					SEEMCommType = 1
				Else
					SEEMCommType = 0
				End If
				
				If SEEMCommType = 1 Then
					'P2K commands
					
					'Suspend any AutoStartup
					
					If FormMDIMainPtr.MenuRS232.Checked And (checkATMode.CheckState = 1) Then
						
						'We need to set AT+BAUD to 115200 before we begin!
						
						If MA = MAType.CDMA1X And BaudRateP2K = 115200 Then
							
							' The port is opened at 19200 to send the baud change, and is reopened
							' at 115200 only if the phone accepts it; otherwise the write is
							' abandoned.
							SetupCommPort(CommPort, 19200)
							HexIn = "41542B4950523D3131353230300D0A" 'AT+IPR=115200<CR><LF>
							CommP2K("SET_BAUD", AnsP2K, HexIn, HexOut, True)
							If AnsP2K = SEEMDataLengthOffset Then
								SetupCommPort(CommPort, 115200)
							Else
								IntResponse = MsgBox("SET_BAUD to 115200 failed.  Power cycle phone then try again.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
								GoTo SEEMWriteDone
							End If
						Else
							SetupCommPort(CommPort, 19200)
						End If
						
						'Set phone to AT mode
						HexIn = "41542B4D4F44453D310D0A" 'AT+MODE=1<CR><LF>
						CommP2K("AT_MODE", AnsP2K, HexIn, HexOut, True)
						
						' The AT mode switch must succeed before SUSPEND is sent, otherwise the
						' write is abandoned.
						If AnsP2K <> SEEMDataLengthOffset Then
							IntResponse = MsgBox("AT+MODE=1 failed.  Power cycle phone then try again.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
							GoTo SEEMWriteDone
						End If
					End If
					
					'Exit Test Mode
					CommP2K("SUSPEND", AnsP2K, "00", "", True)
					' SUSPEND has to report success with no data; any other status abandons the
					' write before any row is sent.
					If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
						IntResponse = MsgBox("SUSPEND failed.  Power cycle phone then try again.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
						GoTo SEEMWriteDone
					End If
					
					Wait_Monitor(2)
					
				Else
					'Qualcomm commands
					
					If FormMDIMainPtr.MenuRS232.Checked And (checkATMode.CheckState = 1) Then
						SetupCommPort(CommPort, BaudRateDefault)
					ElseIf FormMDIMainPtr.MenuGNPOUSB.Checked Or FormMDIMainPtr.MenuPSTUSB.Checked Or FormMDIMainPtr.MenuMLinkUSB.Checked Then
						
						'Get the interface handle to the radio
						AnsPhone = CommP2KPtr.USB_GetInterfaceHandle(False)
						' Any return other than 1 means no handle was obtained, and nothing
						' further is sent.
						If AnsPhone <> 1 Then
							IntResponse = MsgBox("Interface handle to radio not obtained.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
							GoTo SEEMWriteDone
						End If
						
						'Setup modem for Pritatro NDI protocol
						If CommMode = CommModeType.PSTUSB Then
							AnsGeneral = CommP2KPtr.USB_SetupModem
							If AnsGeneral <> 1 Then
								IntResponse = MsgBox("Could not initialize modem.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
								GoTo SEEMWriteDone
							End If
						End If
						
					End If
					
					If (checkATMode.CheckState = 1) Then
						CommQC("DiagMode", AnsQC, "", HexOut, True)
					End If
					
					'If we're using RS232, set the comm baud rates
					'NOTE:  This should occur after the phone command above to prevent the command from failing!
					If FormMDIMainPtr.MenuRS232.Checked And (checkATMode.CheckState = 1) Then
						If SubMA = SubMAType.i510x Or SubMA = SubMAType.i510x_iden Then
							' The i510x sub-models are switched to 38400; every other model gets
							' 115200.
							SetupCommPort(CommPort, 38400)
						Else
							SetupCommPort(CommPort, 115200)
						End If
					End If
					
					
					Wait_Monitor(1)
					
					'Move to offline digital mode (MODE=0x0100)
					CommQC("ChangeMode", AnsQC, "0100", "", True)
					
					
					' Without offline mode the NV writes are not attempted.
					If AnsQC = False Then
						IntResponse = MsgBox("Could not change radio to Offline Digital mode.  Power cycle phone then try again.  Check baud rate setting.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
						GoTo SEEMWriteDone
					End If
					
					Wait_Monitor(1)
					
					'UNLOCK raw data 0x41
					CommQC("RawData", AnsQC, "413" & VB.Mid(TextBoxSPCCode.Text, 1, 1) & "3" & VB.Mid(TextBoxSPCCode.Text, 2, 1) & "3" & VB.Mid(TextBoxSPCCode.Text, 3, 1) & "3" & VB.Mid(TextBoxSPCCode.Text, 4, 1) & "3" & VB.Mid(TextBoxSPCCode.Text, 5, 1) & "3" & VB.Mid(TextBoxSPCCode.Text, 6, 1), HexOut, True)
					' The request above puts a "3" before each of the first six characters of
					' TextBoxSPCCode after the leading "41"; the unlock counts only when CommQC
					' succeeds and characters 3–4 of the reply are "01".
					If AnsQC = True And Mid(HexOut, 3, 2) = "01" Then
						
					Else
						IntResponse = MsgBox("Could not unlock the radio using the given SPC code.  Cannot continue.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
						GoTo SEEMWriteDone
					End If
					
				End If
				
				'MAIN SEEM archive writeing part
				
				prgSEEM.Visible = True
				prgSEEM.Minimum = 0
				
				' The bar's maximum is forced above its minimum: with NumRows = 1, j starts at 0,
				' equals Minimum and becomes 1.
				j = NumRows - 1
				If j = prgSEEM.Minimum Then
					j = j + 1
				End If
				prgSEEM.Maximum = j
				
				'Check if we want to disable showing a result popup window after each write command
				If State = 1 And CheckBoxDisableIndividualResults.Checked = True Then
					DisableResultsDisplay = True
				End If
				
				'Resize the GridCellArray
				ReDim Preserve GridCellArray(NumRows - 1, 4)
				
				For I = 0 To NumRows - 1
					
					' Grid columns used below: 0 holds the row name tested for PRL_0/PRL_1, 1 the
					' SEEM ID, 2 the store, 3 the byte size and 4 the hex data.
					prgSEEM.Value = I
					
					'Set the form to highlight rows
					If State = 1 Then DataGridSEEM.CurrentRowIndex = I
					
					If StopFlag = 1 Then
						'Have user verify if they want to break
						DialogResult = MessageBox.Show("Do you want to abort Writing to the radio?", "User Interuption!", MessageBoxButtons.YesNo, MessageBoxIcon.Stop)
						If DialogResult = System.Windows.Forms.DialogResult.Yes Then
							
							'Set the timeout back
							CmdTimeout = CommTimeoutStored
							AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
							
							prgSEEM.Visible = False
							GoTo SEEMWriteDone
						Else
							'Not breaking, continue on
							StopFlag = 0
						End If
					End If
					
					TempStr = DataGridSEEM.Item(I, 1)
					
					' A row with no ID is skipped without touching its GridCellArray entry.
					If TempStr = "" Then
						'Empty row, skip it
						GoTo NextSEEM
					End If
					
					' With Option Strict Off the cell is converted implicitly; text that is not
					' numeric throws and lands in the inner Catch.
					SEEMIDDec = DataGridSEEM.Item(I, 1)
					
					SEEMStoreDec = DataGridSEEM.Item(I, 2)
					' For P2K a store of 0 is sent as 1; the Qualcomm path keeps 0.
					If SEEMStoreDec = 0 And SEEMCommType = 1 Then
						SEEMStoreDec = 1
					End If
					
					SEEMDataStoredSize = DataGridSEEM.Item(I, 3)
					
					If optReadWithZeros.Checked = True Then
						' With the zeros option the size comes from the data itself: a data cell
						' "0A0B0C" gives 6 / 2 = 3 bytes, replacing the size column.
						SEEMDataStoredSize = (DataGridSEEM.Item(I, 4).Length) / 2
					End If
					
					'Change seem ID from dec to hex (4 chars)
					SEEMFull = Dec2Hex(SEEMIDDec, 2)
					
					'seem store (2 chars)
					SEEMDataLength = Dec2Hex(SEEMStoreDec, 2)
					
					'data length offset (4 chars)
					SEEMDataLengthOffset2 = "0000"
					
					'Actual data length (4 chars)
					SEEMDataLength2 = Dec2Hex(SEEMDataStoredSize, 2)
					
					'Actual stored data
					SEEMDataStored = DataGridSEEM.Item(I, 4)
					
					' P2K path: PRL rows abort the whole write, empty or "Not Programmed" rows are
					' skipped, a size mismatch under stop-on-fail is reported and marked red
					' without sending, and all other rows are sent with STELEM.
					If SEEMCommType = 1 Then
						'P2K commands
						
						'Beta!
						If (InStr(1, DataGridSEEM.Item(I, 0), "PRL_0") > 0) Or (InStr(1, DataGridSEEM.Item(I, 0), "PRL_1") > 0) Then
							MessageBox.Show("It appears you are trying to back/restore a radio using Pritatro P2K commands.  This is currently not supported.  Aborting back/restore.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
							GoTo SEEMWriteDone
						ElseIf ((SEEMDataStored.Length / 2) = 0) Or (SEEMDataStored = "Not Programmed") Then
							GoTo NextSEEMP2K
						ElseIf ((SEEMDataStored.Length / 2) <> (SEEMDataStoredSize)) And (optSEEMStopOnFail.Checked = True) Then
							MessageBox.Show("Number of actual data bytes does not match required number." & Chr(13) & Chr(10) & _
								"SEEM ID: " & Str(SEEMIDDec) & Chr(13) & Chr(10) & "Press 'OK' to continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
							GridCellArray(I, 4) = DataGridCellBackcolor.Red
						Else
							
							'Write the data to the phone
							'Args are hex rep of SEEM ID, hex rep of command type, data offset, length of data
							
							HexIn = SEEMFull & SEEMDataLength & SEEMDataLengthOffset2 & SEEMDataLength2 & SEEMDataStored 'Clear "" from HexOut before it starts being set and used
							HexOut = ""
							
							' Z counts failed sends; the label is re-entered while Z < 3, so a row
							' gets at most three attempts before it is marked as failed.
							Z = 0
RetrySEEMWriteP2K: 
							CommP2K("STELEM", AnsP2K, HexIn, HexOut, True)
							
							If AnsP2K = SEEMDataLengthOffset Then
								
								' A matching status is not enough: the first two characters of the
								' reply must also be "00" for the row to count as written.
								TempSpecific = Mid(HexOut, 1, 2)
								
								If TempSpecific = "00" Then
									GridCellArray(I, 4) = DataGridCellBackcolor.Normal
								Else
									Z = Z + 1
									If Z < 3 Then GoTo RetrySEEMWriteP2K
									
									' Any row that exhausts its retries makes ErrorCounter
									' non-zero, which triggers the summary message after the loop.
									ErrorCounter = 1
									
									GridCellArray(I, 4) = DataGridCellBackcolor.Red
									
									' With stop-on-fail off, a failure only marks the row red and
									' the loop moves on without asking. Answering No restores the
									' timeout and aborts; Yes offers to check optSEEMContOnFail.
									If optSEEMStopOnFail.Checked = True Then
										DialogResult = MessageBox.Show("Error while attempting write data to phone." & Chr(13) & Chr(10) & "SEEM ID: " & Str(SEEMIDDec) & Chr(13) & Chr(10) & "Error: " & Mid(HexOut, 1, 2) & Chr(13) & Chr(10) & "Press 'Yes' to continue, 'No' to abort.", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Stop)
										If DialogResult = System.Windows.Forms.DialogResult.No Then
											
											'Set the timeout back
											CmdTimeout = CommTimeoutStored
											AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
											
											GoTo SEEMWriteDone
										Else
											DialogResult = MessageBox.Show("Would you like to turn Continue on fail on?", "Continue on fail?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
											If DialogResult = System.Windows.Forms.DialogResult.Yes Then
												optSEEMContOnFail.Checked = True
											End If
										End If
									End If
								End If
							Else
								' A status other than the expected value is retried the same way,
								' but the error message carries no reply code.
								Z = Z + 1
								If Z < 3 Then GoTo RetrySEEMWriteP2K
								
								ErrorCounter = 1
								
								GridCellArray(I, 4) = DataGridCellBackcolor.Red
								
								If optSEEMStopOnFail.Checked = True Then
									DialogResult = MessageBox.Show("Error while attempting write data to phone." & Chr(13) & Chr(10) & "SEEM ID: " & Str(SEEMIDDec) & Chr(13) & Chr(10) & "Press 'Yes' to continue, 'No' to abort.", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Stop)
									If DialogResult = System.Windows.Forms.DialogResult.No Then
										
										'Set the timeout back
										CmdTimeout = CommTimeoutStored
										AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
										
										GoTo SEEMWriteDone
									Else
										DialogResult = MessageBox.Show("Would you like to turn Continue on fail on?", "Continue on fail?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
										If DialogResult = System.Windows.Forms.DialogResult.Yes Then
											optSEEMContOnFail.Checked = True
										End If
									End If
								End If
							End If
						End If
						
NextSEEMP2K: 
					Else
						'Qualcomm commands
						
						If (InStr(1, DataGridSEEM.Item(I, 0), "PRL_0") > 0) Or (InStr(1, DataGridSEEM.Item(I, 0), "PRL_1") > 0) Then
							
							'PRL needs to be broken into separate bytes
							
							If SEEMDataStored = "Not Programmed" Then
								GoTo NextSEEM
							End If
							
							' PRL data is stored as "|"-separated pieces, each sent as its own
							' 0x48 raw command: "AB|CD" becomes "48AB" then "48CD".
							PRL_Array = Split(SEEMDataStored, "|")
							
							For PRL_Count = 0 To UBound(PRL_Array)
								' Answering Yes here aborts the whole write exactly as the per-row
								' check does.
								If StopFlag = 1 Then
									'Have user verify if they want to break
									DialogResult = MessageBox.Show("Do you want to abort Reading from the radio?", "User Interruption!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
									If DialogResult = System.Windows.Forms.DialogResult.Yes Then
										
										'Set the timeout back
										CmdTimeout = CommTimeoutStored
										AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
										
										prgSEEM.Visible = False
										GoTo SEEMWriteDone
									Else
										'Not breaking, continue on
										StopFlag = 0
									End If
								End If
								
								'WRITE out one byte at a time
								'NV item write; 0x48 command
								Z = 0
DoPRLWriteLoop: 
								CommQC("RawData", AnsQC, "48" & PRL_Array(PRL_Count), HexOut, True)
								
								Select Case AnsQC
									Case True
										' The row colour reflects the most recently sent PRL
										' piece, since each piece overwrites GridCellArray(I, 4).
										GridCellArray(I, 4) = DataGridCellBackcolor.Normal
									Case Else
										Z = Z + 1
										If Z < 3 Then GoTo DoPRLWriteLoop
										
										ErrorCounter = 1
										
										GridCellArray(I, 4) = DataGridCellBackcolor.Red
										
										If optSEEMStopOnFail.Checked = True Then
											DialogResult = MessageBox.Show("Error while attempting write PRL data to phone." & Chr(13) & Chr(10) & "SEEM ID: " & Str(SEEMIDDec) & Chr(13) & Chr(10) & "Error: " & Mid(HexOut, 1, 2) & Chr(13) & Chr(10) & "Press 'Yes' to continue, 'No' to abort.", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Stop)
											If DialogResult = System.Windows.Forms.DialogResult.No Then
												
												'Set the timeout back
												CmdTimeout = CommTimeoutStored
												AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
												
												GoTo SEEMWriteDone
											Else
												DialogResult = MessageBox.Show("Would you like to turn Continue on fail on?", "Continue on fail?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
												If DialogResult = System.Windows.Forms.DialogResult.Yes Then
													optSEEMContOnFail.Checked = True
												End If
											End If
										End If
								End Select
							Next 
							
						ElseIf (SEEMDataStored.Length / 2) = 0 Or (SEEMDataStored = "Not Programmed") Then
							GoTo NextSEEM
							
						ElseIf ((SEEMDataStored.Length / 2) <> (SEEMDataStoredSize)) And (optSEEMStopOnFail.Checked = True) Then
							MessageBox.Show("Number of actual data bytes does not match required number." & Chr(13) & Chr(10) & "SEEM ID: " & Str(SEEMIDDec) & Chr(13) & Chr(10) & "Press 'OK' to continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
							GridCellArray(I, 4) = DataGridCellBackcolor.Red
						Else
							'Standard write
							'NV item write; 0x3D command
							HexIn = Mid(SEEMFull, 3, 2) & Mid(SEEMFull, 1, 2) & SEEMDataStored
							If (SEEMDataStored.Length / 2) <> 128 Then
								' The data is padded to a fixed 128-byte field: a row of size 10
								' gets 118 "00" bytes appended; data of exactly 128 bytes gets
								' none.
								For SEEMDataStoredLength1 = 1 To 128 - SEEMDataStoredSize
									HexIn = HexIn & "00"
								Next SEEMDataStoredLength1
							End If
							' Two zero bytes close the request after the padded data field.
							HexIn = HexIn & "0000"
							
							Z = 0
RetrySEEMWrite: 
							CommQC("NVWrite", AnsQC, HexIn, HexOut, True)
							
							If AnsQC = True Then
								' The write counts only when CommQC succeeds and the reply ends in
								' "0000"; otherwise the same three-attempt retry applies.
								If HexOut.EndsWith("0000") Then
									GridCellArray(I, 4) = DataGridCellBackcolor.Normal
								Else
									Z = Z + 1
									If Z < 3 Then GoTo RetrySEEMWrite
									
									ErrorCounter = 1
									
									GridCellArray(I, 4) = DataGridCellBackcolor.Red
									
									If optSEEMStopOnFail.Checked = True Then
										' The reported code is the first two of the reply's last
										' four characters: for a 20-character reply, characters
										' 17–18.
										DialogResult = MessageBox.Show("Error while attempting write data to phone. Error returned from the phone is: " & Mid(HexOut, HexOut.Length - 3, 2) & ".  Press 'Yes' to continue, 'No' to abort.", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Stop)
										If DialogResult = System.Windows.Forms.DialogResult.No Then
											
											'Set the timeout back
											CmdTimeout = CommTimeoutStored
											AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
											
											prgSEEM.Visible = False
											GoTo SEEMWriteDone
										Else
											DialogResult = MessageBox.Show("Would you like to turn Continue on fail on?", "Continue on fail?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
											If DialogResult = System.Windows.Forms.DialogResult.Yes Then
												optSEEMContOnFail.Checked = True
											End If
										End If
									End If
								End If
							Else
								Z = Z + 1
								If Z < 3 Then GoTo RetrySEEMWrite
								
								ErrorCounter = 1
								
								GridCellArray(I, 4) = DataGridCellBackcolor.Red
								
								If optSEEMStopOnFail.Checked = True Then
									' Math.Max keeps the start position at 1 or more when the
									' reply is shorter than four characters.
									DialogResult = MessageBox.Show("Error while attempting write data to phone. Error returned from the phone is: " & Mid(HexOut, Math.Max(HexOut.Length - 3, 1), 2) & ".  Press 'Yes' to continue, 'No' to abort.", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Stop)
									If DialogResult = System.Windows.Forms.DialogResult.No Then
										
										'Set the timeout back
										CmdTimeout = CommTimeoutStored
										AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
										
										GoTo SEEMWriteDone
									Else
										DialogResult = MessageBox.Show("Would you like to turn Continue on fail on?", "Continue on fail?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
										If DialogResult = System.Windows.Forms.DialogResult.Yes Then
											optSEEMContOnFail.Checked = True
										End If
									End If
								End If
							End If
						End If
					End If
NextSEEM: 
				Next I
				
				'If the phasing checksum needs to be updated, do so
				If GroupBoxPhasingChecksum.Visible = True Then
					' This step uses P2K commands whichever comm type was chosen, and runs only
					' when the checksum group is visible and the update option is selected.
					If RadioButtonPhasingChecksumUpdate.Checked = True Then
						'Update the phasing checksum
						
						'Calculate the checksum
						CommP2K("VERIFY_PHASE", AnsP2K, "00", HexOut, True)
						
						' Only a 12-character reply is accepted; characters 5–8 of it are then
						' kept as the checksum.
						If Len(HexOut) <> 12 Then
							IntResponse = MsgBox("Could not calculate the phasing checksum.  Phasing checksum not updated.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
						Else
							
							'Truncate only the checksum
							HexOut = Mid(HexOut, 5, 4)
							
							' The request prefix is chosen by MA and the checksum is appended to
							' it.
							If MA = MAType.i3G Then
								HexIn = "02F10001000000060000FFFF" & HexOut
							ElseIf MA = MAType.i3GSM Then 
								HexIn = "034F0001000000060000FFFF" & HexOut
							End If
							
							'Write the checksum back to the phone
							CommP2K("STELEM", AnsP2K, HexIn, HexOut, True)
							
							' The checksum counts as stored only when the STELEM reply is exactly
							' "00".
							If HexOut <> "00" Then
								IntResponse = MsgBox("Could not store calculated phasing checksum.  Phasing checksum not updated.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
							End If
							
						End If
						
					End If
				End If
				
				
				' A single summary is shown after all rows, regardless of how many rows failed.
				If ErrorCounter <> 0 Then
					IntResponse = MsgBox("At least one NV/SEEM write command failed during the process.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
				End If
				
				' P2K writes resume normal operation only in AT mode; the Qualcomm path always
				' sends a ChangeMode with mode "0200" to leave offline mode.
				If SEEMCommType = 1 Then
					'P2K command
					If (checkATMode.CheckState = 1) Then
						'Resume any AutoStartup
						CommP2K("RESTART", AnsP2K, "", "", True)
					End If
				Else
					'Qualcomm command
					Call CommQC("ChangeMode", AnsQC, "0200", "", True)
				End If
				
			Catch ex As Exception
				' After this cleanup execution continues past End Try into SEEMWriteDone, so the
				' same restores run again there.
				IntResponse = MsgBox("Unknown error occured during write.  Please try again.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
				
				'Set the timeout back
				CmdTimeout = CommTimeoutStored
				AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
				
				prgSEEM.Visible = False
				If State = 1 And CheckBoxDisableIndividualResults.Checked = True Then
					DisableResultsDisplay = False
				End If
				StopRowColChecking = False
				CompareDataLoaded = False
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			End Try
			
' Reached by every GoTo abort, by normal completion and after the inner Catch; it restores the
' timeout saved at the start and resets the UI flags set during the write.
SEEMWriteDone: 
			'Set the timeout back
			CmdTimeout = CommTimeoutStored
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			
			prgSEEM.Visible = False
			' Returns the grid highlight to the first row after rows were stepped through during
			' the write.
			DataGridSEEM.CurrentRowIndex = 0
			If State = 1 And CheckBoxDisableIndividualResults.Checked = True Then
				DisableResultsDisplay = False
			End If
			StopRowColChecking = False
			CompareDataLoaded = False
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			CmdSEEMStop.Enabled = False
			
		Catch ex As Exception
			' Only failures outside the inner Try, such as during this cleanup, reach the shared
			' ErrorHandler.
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
End Class
