' Three button handlers on the radio form turn control settings into hex request strings and pass
' them to CommP2K under different command names: raw AT or opcode traffic, FSAC file-system
' operations, and GPIO tests. Each handler writes its request into the shared HexIn field. The
' FSAC and GPIO handlers then read HexOut after CommP2K returns and show it in their output box.
' Poll_After_Command and PollingHexData tie the raw handler to polling around the send. Any
' exception in a handler goes to ErrorHandler, so a failed send does not escape the click event.
Option Strict Off
Option Explicit On

Partial Friend Class FormGSM_2
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Sends the text of txtRawOut either as an AT string or as an opcode-framed hex request, with
	''' optional polling around the send.
	''' </summary>
	Private Sub cmdExecuteRawCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExecuteRawCommand.Click
		Dim CommCommand As String
		Dim CommData As String
		Dim UseCommData As Boolean
		Dim PollingData As String
		
		Try
			
			' Poll_After_Command is raised before the send and lowered only after the polling text
			' has been printed, so both steps depend on the same check box state.
			If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
				Poll_After_Command = True
			End If
			
			If RadioButtonATCommand.Checked Then
				
				HexIn = txtRawOut.Text
				' Plain AT text is converted to hex and given a carriage return and line feed,
				' 0D0A. For example, typing AT gives the ASCII hex 4154 followed by 0D0A.
				If Mid(HexIn, 1, 2) = "AT" Then
					HexIn = Ascii2Hex(HexIn) & "0D0A"
				ElseIf Mid(HexIn, 1, 4) = "4154" And Not (HexIn.EndsWith("0D0A")) Then 
					HexIn = HexIn & "0D0A"
				End If
				Call CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)
			Else
				
				HexIn = txtRawOut.Text
				' A request starting with 4102 goes out whole as raw data. Any other text is split
				' after four hex digits: for 00220102 the opcode is 0022 and the payload is 0102.
				If Mid(HexIn, 1, 4) = "4102" Then
					Call CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)
				Else
					Call CommP2K("OPCODE=" & Mid(HexIn, 1, 4), AnsP2K, Mid(HexIn, 5), "", True)
				End If
			End If
			If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
				' PollingHexData is printed only when polling was requested, after CommP2K has
				' returned.
				Call PrintStatus("Polling Data: " & PollingHexData & vbCrLf, 1)
				Poll_After_Command = False
			End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	
	''' <summary>
	''' Builds an FSAC request from the selected combo entry, the image/flash choice and the text in
	''' txtFSACIn, sends it, and shows the reply in txtFSACOut.
	''' </summary>
	Private Sub cmdFSACExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFSACExecute.Click
		Dim FSACImageFlash As String
		
		Dim AntiRecall As Object
		Try
			
			' The output box is cleared first, so an earlier reply is not left showing if this
			' request fails or is cancelled.
			txtFSACOut.Text = ""
			' With no entry selected, the handler stops before anything is built or sent.
			If ComboFSAC.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for FSAC Command", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' FSACImageFlash is the first four hex digits of every request from case 0 to case 18;
			' 0000 when optBP is checked, 0001 otherwise.
			If optBP.Checked Then
				FSACImageFlash = "0000"
			Else
				FSACImageFlash = "0001"
			End If
			
			' Cases 0 to 7 share one layout: the flash field, then twelve hex digits whose last
			' two hold a single-bit value (00, 01, 02, 04, 08, 10, 20, 40), then the file name.
			' The name is ASCII hex or Unicode hex depending on CheckBoxFSACUNICODE.
			Select Case ComboFSAC.SelectedIndex
				Case 0 'Open File
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000000" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000000" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 1 'Create File
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000001" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000001" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 2 'REPLACE File
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000002" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000002" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 3 ' Directory
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000004" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000004" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 4 ' Exists
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000008" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000008" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 5 ' Creation Date
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000010" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000010" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 6 '  Size
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000020" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000020" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 7 ' Modification Date
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "000000000040" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "000000000040" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 8 ' Read
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter number of Bytes to Read in Dat TO Radio section. (4 Bytes in Hex) The maximum amount of information that can be read from an open file in one call to READ is 1024 bytes. Subsequent READ calls will return the next 1024 bytes until the file is read out completely. This command will return a EOF error when all of the information has been read out of a file. Response data: 0x01 = File Not Open, 0x08 = EOF error.", MsgBoxStyle.OkOnly, "Enter Number of Bytes to Read")
					End If
					' For Read, Write and Seek the subcommand 0001, 0002 or 0003 follows the flash
					' field, and txtFSACIn is appended unchanged, so the user must type it as hex.
					HexIn = FSACImageFlash & "0001" & txtFSACIn.Text
				Case 9 ' Write
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter Number of Bytes to Write and Data in Data TO Radio section. Bytes 1-4 = Number of Bytes to write. Bytes 5+ = data to be written. The maximum amount of information that can be written to the phone in one call to Write is 1024 bytes. The first write to a newly open file will truncate it to zero length and overwrite it. Subsequent WRITE calls will append the new information to the end of the file. If a SEEK is preformed before the first write to an open file,the file will not be truncated to zero length but instead be overwritten at the current file position. Response Data: 0x01 = File not open.", MsgBoxStyle.OkOnly, "Enter Number of Bytes to Write and Data")
					End If
					HexIn = FSACImageFlash & "0002" & txtFSACIn.Text
				Case 10 ' Seek
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter Request Data and Size in Dat TO Radio Section. 5 Bytes total. Bytes 1-4 = Offset to move by. Byte 5 = Initial location of pointer in the file. Must be one of the following: 0x00 - Absolute offset position from the beginning of the file., 0x01 - Offset is added to the current position of the file., 0x02 - Offset is subtracted from the end position of file.", MsgBoxStyle.OkOnly, "Enter Request Data and Size")
					End If
					HexIn = FSACImageFlash & "0003" & txtFSACIn.Text
				Case 11 ' End of File
					' End of File carries no payload beyond the flash field and subcommand 0004.
					HexIn = FSACImageFlash & "0004"
				Case 12 ' Delete File
					' Each destructive case asks for confirmation first, and answering No leaves
					' the handler before HexIn is changed or anything is sent.
					DialogResult = MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
					If DialogResult = DialogResult.No Then Exit Sub
					
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OkOnly, "Enter File Name")
					End If
					
					If Not (CheckBoxFSACUNICODE.Checked) Then
						HexIn = FSACImageFlash & "0005" & Ascii2Hex(txtFSACIn.Text)
					Else
						HexIn = FSACImageFlash & "0005" & Ascii2UnicodeHex(txtFSACIn.Text)
					End If
				Case 13 ' Clear FFS
					DialogResult = MessageBox.Show("You have chosen to clear all files.  Are you sure you want to clear all files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
					If DialogResult = DialogResult.No Then Exit Sub
					' Cases 13 to 16 share subcommand 0006 and differ only in the last byte (00,
					' 01, 02, 04), which selects which group of files to clear.
					HexIn = FSACImageFlash & "000600"
				Case 14 ' Clear All Read-Only Files
					DialogResult = MessageBox.Show("You have chosen to clear all read only files.  Are you sure you want to clear all read only files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
					If DialogResult = DialogResult.No Then Exit Sub
					HexIn = FSACImageFlash & "000601"
				Case 15 ' Clear All HiddenFiles
					DialogResult = MessageBox.Show("You have chosen to clear all hidden files.  Are you sure you want to clear all hidden files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
					If DialogResult = DialogResult.No Then Exit Sub
					HexIn = FSACImageFlash & "000602"
				Case 16 ' Clear All Preload / System Files
					DialogResult = MessageBox.Show("You have chosen to clear all preload/system files.  Are you sure you want to clear all preload/system files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
					If DialogResult = DialogResult.No Then Exit Sub
					HexIn = FSACImageFlash & "000604"
				Case 17 ' Copy File
					' Copy and Move append txtFSACIn as typed, so both file names must already be
					' in hex.
					HexIn = FSACImageFlash & "0007" & txtFSACIn.Text
				Case 18 ' Move File
					HexIn = FSACImageFlash & "0008" & txtFSACIn.Text
				Case 19 ' Get TF Flash Free Space
					' Cases 19 to 22 do not include FSACImageFlash, so the optBP choice has no
					' effect on them.
					HexIn = "00000009"
				Case 20 ' Get Flash Info
					HexIn = "0000000A"
				Case 21 ' Get Phones Volume
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter Request Data and Size in Data TO Radio section. 2-513 Bytes. Bytes 1-2 = Owner ID, Bytes 3-513 = Volume Name. Owner ID is defined as one of the DL_FS_OWNER_T types. Volume Name should be one of the UNICODE volumes returned in the (Get File Volumes) test command. It will be formatted as a UNICODE string and is terminated with a UNICODE NULL (0x00 0x00). Only one volume name is allowed to be passed in one call. Response Data and Size: 4 Bytes - Free space in a phone volume.", MsgBoxStyle.OkOnly, "Enter Request Data and Size")
					End If
					HexIn = "0000000B" & txtFSACIn.Text
				Case 22 ' Request System Reset 
					If txtFSACIn.Text = "" Then
						IntResponse = MsgBox("Enter Request Data in Data TO Radio section. 511 Bytes maximum.", MsgBoxStyle.OkOnly, "Enter Request Data")
					End If
					' The reset data is sent as Unicode hex followed by 0000, the Unicode null
					' that ends the string.
					HexIn = "00000011" & Ascii2UnicodeHex(txtFSACIn.Text) & "0000"
			End Select
			' HexOut is emptied before the call, so the text box shows only what this call leaves
			' in it.
			HexOut = ""
			Call CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
			
			txtFSACOut.Text = HexOut
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Builds a GPIO_TEST request, either from separate fields in binary mode or as raw hex, then
	''' shows the reply as hex or as a 16-digit pin string.
	''' </summary>
	Private Sub cmdGpioExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGpioExecute.Click
		Dim Port As String
		Dim rcount As Integer
		Dim Command As String
		Dim ReadField As Integer
		Dim EnableField As String
		Dim WriteDisableField As String
		Dim PortField As String
		Dim DirectionField As String
		Dim GroupField As String
		Dim GPIOData As String
		Dim bin_str As String
		
		Try
			
			' All fields start empty so that any field a mode does not set adds nothing to the
			' joined request.
			GPIOData = ""
			EnableField = ""
			Command = ""
			PortField = ""
			WriteDisableField = ""
			DirectionField = ""
			GroupField = ""
			bin_str = ""
			
			
			If optGPIOBinary.Checked Then
				Select Case comboGpioPort.SelectedIndex
					Case -1
						IntResponse = MsgBox("Not a Valid Port", MsgBoxStyle.Critical, "Error")
						Exit Sub
					Case 0
						' Manual port entry repeats until the answer has at most two characters,
						' and cancelling or leaving it empty exits without sending. A
						' one-character answer such as 3 is left-padded to 03.
						Do 
							
							InputAnswer = InputBox("Enter the Port (In Hex, Ex: 01)", "GPIO Port Manual Entry", "00")
							If InputAnswer = "" Then
								Exit Sub
							Else
								PortField = InputAnswer
								rcount = Len(InputAnswer)
								If rcount < 2 Then
									PortField = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
									Exit Do
								ElseIf rcount = 2 Then 
									Exit Do
								Else
									IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
								End If
							End If
						Loop 
					Case 1
						PortField = "00"
					Case 2
						PortField = "01"
					Case 3
						PortField = "02"
					Case 4
						PortField = "03"
					Case 5
						PortField = "04"
					Case 6
						PortField = "05"
				End Select
				
				' Read uses command 00 with every other field set to zero.
				If optGpioRead.Checked Then
					ReadField = 1
					Command = "00"
					EnableField = "0000"
					WriteDisableField = "0000"
					DirectionField = "00"
					GroupField = "00"
				End If
				
				If optGpioWrite.Checked Then
					ReadField = 0
					Command = "01"
					bin_str = Trim(txtGpioPinMask.Text)
					If Len(bin_str) <> 16 Then
						IntResponse = MsgBox("Incorrect Number of Pin Mask Bits", MsgBoxStyle.Critical, "Error")
						Exit Sub
					End If
					' A leading 0 is added before Bin2Dec. The 16-digit mask then becomes four hex
					' digits, e.g. 0000000000000011 gives Hex 3, padded to 0003.
					bin_str = "0" & bin_str
					EnableField = Hex(Bin2Dec(bin_str))
					EnableField = New String("0"c, 4 - Len(EnableField)) & EnableField
					bin_str = Trim(txtGpioPinValues.Text)
					If Len(bin_str) <> 16 Then
						IntResponse = MsgBox("Incorrect Number of Pin Values Bits", MsgBoxStyle.Critical, "Error")
						Exit Sub
					End If
					bin_str = "0" & bin_str
					' For Write, the pin values are carried in WriteDisableField, converted and
					' padded to four hex digits the same way as the mask.
					WriteDisableField = Hex(Bin2Dec(bin_str))
					WriteDisableField = New String("0"c, 4 - Len(WriteDisableField)) & WriteDisableField
					DirectionField = "00"
					GroupField = "00"
				End If
				
				' Configure sends the mask with WriteDisableField at zero, and DirectionField 00
				' for input or 01 for output.
				If optGpioConfigure.Checked Then
					ReadField = 0
					Command = "02"
					bin_str = Trim(txtGpioPinMask.Text)
					If Len(bin_str) <> 16 Then
						IntResponse = MsgBox("Incorrect Number of Pin Mask Bits", MsgBoxStyle.Critical, "Error")
						Exit Sub
					End If
					bin_str = "0" & bin_str
					EnableField = Hex(Bin2Dec(bin_str))
					EnableField = New String("0"c, 4 - Len(EnableField)) & EnableField
					WriteDisableField = "0000"
					If optGpioPinInput.Checked Then
						DirectionField = "00"
					End If
					If optGpioPinOutput.Checked Then
						DirectionField = "01"
					End If
					GroupField = "00"
				End If
				
				' The binary-mode request is 16 hex digits: command 2, port 2, enable 4,
				' write/disable 4, direction 2, group 2.
				HexIn = Command & PortField & EnableField & WriteDisableField & DirectionField & GroupField
			End If
			
			' In hex mode the typed text replaces whatever binary mode built.
			If optGPIOHex.Checked Then
				HexIn = txtGPIOHexData.Text
			End If
			
			' lblGpioPortData is enabled only when the first byte of the request is 00, the Read
			' command.
			If Mid(HexIn, 1, 2) = "00" Then
				lblGpioPortData.Enabled = True
			Else
				lblGpioPortData.Enabled = False
			End If
			
			Call CommP2K("GPIO_TEST", AnsP2K, HexIn, HexOut, True)
			
			If optGPIOHex.Checked Then
				txtGpioPortData.Text = HexOut
			Else
				' In binary mode the reply is turned into a binary digit string. A 32-digit result
				' is cut to its last 16 digits, the lower half-word; any other length is shown as
				' it is.
				GPIOData = Dec2Bin(Hex2Dec(HexOut, False))
				If Len(GPIOData) = 32 Then
					GPIOData = Mid(GPIOData, 17, 16)
				End If
				txtGpioPortData.Text = GPIOData
			End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
End Class
