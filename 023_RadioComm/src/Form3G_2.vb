' Builds hex command strings from this form's controls and sends them to the radio through CommP2K
' for four test areas: DSP SPI trigger setup, raw DSP SPI reads and writes, FSAC file-system
' commands, and GPIO port access. Each handler validates its inputs, puts the payload in the
' shared HexIn variable and names the command. Where a reply is expected, it copies HexOut into an
' output text box. Validation failures show a message box (result kept in IntResponse) and return
' without sending. Any exception is passed to ErrorHandler instead of escaping the click event.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3G_2
	Inherits System.Windows.Forms.Form
	
	'***************************************************************************************************************
	'***************************************************************************************************************
	
	Private Sub cmdDSP_SPI_TRIG_CONFIG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSP_SPI_TRIG_CONFIG.Click
		
		' Builds a six-byte trigger configuration: one byte of flags and trigger ID, one direction
		' byte, a two-byte pointer and a two-byte mode, sent as DSP_SPI_TRIG_CONFIG with no reply
		' read back.
		Try
			Dim BinData As String
			Dim BinDataPriority As String
			Dim BinDataSPI As String
			Dim BinDataMQSPI As String
			Dim HexByte As String
			Dim P_D As String
			Dim Pointer As String
			Dim Trig_ID_Mode As String
			
			BinDataPriority = ""
			BinDataMQSPI = ""
			BinDataSPI = ""
			BinData = ""
			Pointer = ""
			HexByte = ""
			P_D = ""
			Trig_ID_Mode = ""
			
			' Each option pair supplies one bit, and they are placed in this order as the top
			' three bits of the first byte: MQSPI select, SPI select, then priority.
			If optDSPSPIMQSPI1.Checked = True Then BinDataMQSPI = "0"
			If optDSPSPIMQSPI2.Checked = True Then BinDataMQSPI = "1"
			If optDSPSPISPI1.Checked = True Then BinDataSPI = "0"
			If optDSPSPISPI2.Checked = True Then BinDataSPI = "1"
			If optDSPSPIPriorityLow.Checked = True Then BinDataPriority = "0"
			If optDSPSPIPriorityHigh.Checked = True Then BinDataPriority = "1"
			
			
			' Val returns 0 for text that does not start with a number, so a blank or non-numeric
			' box passes the range check as trigger ID 0.
			Dim z As Integer = CInt(Val(txtDSPSPITrigID.Text))
			
			' The ID must fit the five low bits of the first byte, hence 0 to 31.
			If z < 0 Or z > 31 Then
				IntResponse = MsgBox("Not Valid Trigger ID, must be between 0 and 31", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			Else
				BinData = Dec2Bin(z)
				' Keeps the characters from position 12 onward as the ID's low-order bits; if
				' Dec2Bin returns 16 digits, ID 5 ("0000000000000101") becomes "00101".
				BinData = Mid(BinData, 12)
			End If
			
			' Example: MQSPI2 (1), SPI1 (0), priority high (1) and ID 5 give "10100101" = 165,
			' which is formatted as the one-byte hex A5.
			z = Bin2Dec(BinDataMQSPI & BinDataSPI & BinDataPriority & BinData)
			HexByte = Dec2Hex(z, 1)
			
			' The high bit of the second byte selects the direction: 00 for write, 80 for read.
			If optDSPSPIWrite.Checked = True Then P_D = "00"
			If optDSPSPIRead.Checked = True Then P_D = "80"
			
			Pointer = txtDSPSPIPointer.Text
			
			' Only the length is checked, so the pointer and mode text go into the payload exactly
			' as typed.
			If Len(Pointer) <> 4 Then
				IntResponse = MsgBox("Not Valid Trigger Pointer, must be 2 bytes hex", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			End If
			
			Trig_ID_Mode = txtDSPSPITrigIDMode.Text
			
			If Len(Trig_ID_Mode) <> 4 Then
				IntResponse = MsgBox("Not Valid Trigger Mode, must be 2 bytes hex", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			End If
			
			
			HexIn = HexByte & P_D & Pointer & Trig_ID_Mode
			CommP2K("DSP_SPI_TRIG_CONFIG", AnsP2K, HexIn, "", True)
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' The two chip options are tested with separate If blocks, so each checked option sends its
	''' own RDWR_DSP_SPI request and nothing is sent when neither is checked.
	''' </summary>
	Private Sub cmdDSPSPIExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSPSPIExecute.Click
		
		Try
			Dim HexData As String
			Dim HexDefinition As String
			Dim BinValue As String
			Dim Length As Integer
			Dim CMDHex As String
			Dim HexByte As String
			Dim LengthHex As String
			
			HexDefinition = ""
			HexData = ""
			LengthHex = ""
			CMDHex = ""
			HexByte = ""
			BinValue = ""
			
			
			If optDSPSPIChipBB2.Checked = True Then
				If ComboDSPSPIDevice.SelectedIndex = - 1 Then
					IntResponse = MsgBox("Not a Valid Selection for SPI Device", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
					Exit Sub
				Else
					' The first two characters of the combo text are the device number; the code
					' "99" asks for a manual entry instead.
					Dim DeviceCode As String = Mid(ComboDSPSPIDevice.Text, 1, 2)
					If DeviceCode = "99" Then
' Re-prompts through the GoTo until the entry is in range; a blank answer cancels, and non-numeric
' text makes CDbl throw into the Catch.
InputAnswerStart: 
						InputAnswer = InputBox("Enter DSP SPI Device (Decimal)", "DSP SPI Device Manual Entry", "")
						If InputAnswer = "" Then Exit Sub
						If CDbl(InputAnswer) < 0 Or CDbl(InputAnswer) > 127 Then
							IntResponse = MsgBox("Invalid DSP SPI Device Value", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
							GoTo InputAnswerStart
						Else
							' The manual value is kept as decimal text, like the combo's
							' two-character codes, because both are passed to Dec2Bin below.
							HexDefinition = InputAnswer ' Vaild entry for Manual.
						End If
					Else
						HexDefinition = Mid(ComboDSPSPIDevice.Text, 1, 2) 'Device
					End If
				End If
				
				HexData = txtDSPSPIDataToRadio.Text
				
				' Appending one bit doubles the device number and adds a flag: 1 when there is
				' data to send, 0 for a read-only request. Device 5 with data gives 11 (0B). The
				' 0–127 limit keeps the result within one byte (127 gives 255).
				HexByte = Dec2Bin(HexDefinition)
				If HexData <> "" Then
					HexByte = HexByte & "1"
				Else
					HexByte = HexByte & "0"
				End If
				
				CMDHex = Dec2Hex(Bin2Dec(HexByte), 1)
				
				' The length field counts bits: each hex character is four bits, so "ABCD" gives
				' 16, sent as a two-byte field.
				Length = Len(HexData) * 4
				
				LengthHex = Dec2Hex(Length, 2)
				
				' The request is the bit length, then the command byte, then the raw data text.
				HexIn = LengthHex & CMDHex & HexData
				
				CommP2K("RDWR_DSP_SPI", AnsP2K, HexIn, HexOut, True)
				txtDSPSPIDataFromRadio.Text = HexOut
				
			End If
			
			
			' For this chip the command byte encodes direction in bit 7 and MQSPI choice in bit 6.
			' Read with MQSPI1 is 00, read with MQSPI2 is 40, write with MQSPI1 is 80 and write
			' with MQSPI2 is C0. A fixed 00 byte follows it.
			If optDSPSPIRainbow.Checked = True Then
				
				HexData = txtDSPSPIDataToRadio.Text
				If optRead.Checked = True Then
					If optMQSPI1.Checked = True Then
						BinValue = "00"
					Else
						BinValue = "40"
					End If
				Else
					If optMQSPI1.Checked = True Then
						BinValue = "80"
					Else
						BinValue = "C0"
					End If
				End If
				
				Length = Len(HexData) * 4
				LengthHex = Dec2Hex(Length, 2)
				HexIn = LengthHex & BinValue & "00" & HexData
				
				CommP2K("RDWR_DSP_SPI", AnsP2K, HexIn, HexOut, True)
				txtDSPSPIDataFromRadio.Text = HexOut
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub cmdFSACExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFSACExecute.Click
		Try
			' Clears the output box first, so a failed or rejected command does not leave the
			' previous reply on screen.
			txtFSACOut.Text = "" ' Clear out field before excuting a command.
			
			
			If ComboFSAC.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for FSAC Command", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			Else
				' The combo index selects both the FSAC opcode prefix and how the Data TO Radio
				' text is appended; the cases rely on the combo's item order.
				Select Case ComboFSAC.SelectedIndex
					
					' The empty-name message is only a hint; execution continues and the command
					' is sent with whatever name text is present.
					Case 0 ' FSACOpenFile
						If txtFSACIn.Text = "" Then
							IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						End If
						
						' The checkbox chooses whether the file name is sent as single-byte hex or
						' as Unicode hex.
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000000" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000000" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
					' The open and create cases share an eight-byte prefix whose last value is 0
					' for open. Each create variant sets a single bit: 1, 2, 4, 8, 10, 20 or 40
					' hex.
					Case 1 'FSACCreateFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000001" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000001" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
						
					Case 2 'FSACCreateReadOnlyFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000002" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000002" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
						
					Case 3 'FSACCreateHiddenPhoneFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000004" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000004" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 4 'FSACCreateSystemFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000008" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000008" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 5 'FSACCreateUTF8File
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000010" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000010" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 6 'FSACCreateSecurePhoneFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000020" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000020" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 7 'FSACCreateUnencryptedFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000040" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000040" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
					Case 8 'FSACReadFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter number of Bytes to Read in Dat TO Radio section. (4 Bytes in Hex) The maximum amount of information that can be read from an open file in one call to READ is 1024 bytes. Subsequent READ calls will return the next 1024 bytes until the file is read out completely. This command will return a EOF error when all of the information has been read out of a file. Response data: 0x01 = File Not Open, 0x08 = EOF error.", MsgBoxStyle.OKOnly, "Enter Number of Bytes to Read")
						' From here the prefix is a four-byte opcode: 1 read, 2 write, 3 seek, 4
						' sync, 5 delete, 6 clear, 7 and 8 get and set attributes, 9 file count,
						' 0A volume list, 0B volume info and 11 date/time. For read, write and
						' seek the text must already be hex and is appended unchanged.
						HexIn = "00000001" & txtFSACIn.Text
					Case 9 'FSACWriteFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Number of Bytes to Write and Data in Data TO Radio section. Bytes 1-4 = Number of Bytes to write. Bytes 5+ = data to be written. The maximum amount of information that can be written to the phone in one call to Write is 1024 bytes. The first write to a newly open file will truncate it to zero length and overwrite it. Subsequent WRITE calls will append the new information to the end of the file. If a SEEK is preformed before the first write to an open file,the file will not be truncated to zero length but instead be overwritten at the current file position. Response Data: 0x01 = File not open.", MsgBoxStyle.OKOnly, "Enter Number of Bytes to Write and Data")
						HexIn = "00000002" & txtFSACIn.Text
					Case 10 'FSACSeekFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data and Size in Dat TO Radio Section. 5 Bytes total. Bytes 1-4 = Offset to move by. Byte 5 = Initial location of pointer in the file. Must be one of the following: 0x00 - Absolute offset position from the beginning of the file., 0x01 - Offset is added to the current position of the file., 0x02 - Offset is subtracted from the end position of file.", MsgBoxStyle.OKOnly, "Enter Request Data and Size")
						HexIn = "00000003" & txtFSACIn.Text
					Case 11 'FSACSyncFile
						HexIn = "00000004"
					Case 12 'FSACDeleteFile
						' Destructive commands ask for confirmation first; answering No returns
						' before anything is sent.
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "00000005" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "00000005" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 13 'FSACClearAllFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all files.  Are you sure you want to clear all files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						' The clear commands share opcode 6 and differ only in a trailing selector
						' byte: 00 all files, 01 read-only, 02 hidden, 04 preload/system.
						HexIn = "0000000600"
					Case 14 'FSACClearPhoneReadOnlyFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all read only files.  Are you sure you want to clear all read only files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000601"
					Case 15 'FSACClearPhoneHiddenFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all hidden files.  Are you sure you want to clear all hidden files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000602"
					Case 16 'FSACClearPhonePreloadAndSystemFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all preload/system files.  Are you sure you want to clear all preload/system files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000604"
						
					Case 17 'FSACGetFileAttributes
						HexIn = "00000007" & txtFSACIn.Text
					Case 18 'FSACSetFileAttributes
						HexIn = "00000008" & txtFSACIn.Text
					Case 19 'FSACGetNumberOfFiles
						HexIn = "00000009"
					Case 20 'FSACGetVolumeList
						HexIn = "0000000A"
					Case 21 'FSACGetPhoneVolumeInfo
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data and Size in Data TO Radio section. 2-513 Bytes. Bytes 1-2 = Owner ID, Bytes 3-513 = Volume Name. Owner ID is defined as one of the DL_FS_OWNER_T types. Volume Name should be one of the UNICODE volumes returned in the (Get File Volumes) test command. It will be formatted as a UNICODE string and is terminated with a UNICODE NULL (0x00 0x00). Only one volume name is allowed to be passed in one call. Response Data and Size: 4 Bytes - Free space in a phone volume.", MsgBoxStyle.OKOnly, "Enter Request Data and Size")
						HexIn = "0000000B" & txtFSACIn.Text
					Case 22 'FSACSetFileDateTime
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data in Data TO Radio section. 511 Bytes maximum.", MsgBoxStyle.OKOnly, "Enter Request Data")
						' The text is sent as Unicode hex followed by 0000, a two-byte null
						' terminator.
						HexIn = "00000011" & Ascii2UnicodeHex(txtFSACIn.Text) & "0000"
				End Select
				
				' HexOut is reset so that, if CommP2K leaves it untouched, the box shows nothing
				' rather than a stale reply.
				HexOut = "" ' If nothing happens during call, clears out out
				CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
				txtFSACOut.Text = HexOut
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub cmdGpioExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGpioExecute.Click
		
		' Builds a GPIO_TEST request in this order: operation byte, port byte, mode byte, two
		' reserve bytes, a four-byte pin mask and four bytes of pin values. Any reply is shown as
		' a binary string.
		Try
			
			Dim Port As String
			Dim Num_Ports As String
			Dim Read_Write_Modes As String
			Dim Reserves As String
			Dim Port_Mask_Bits As String
			Dim Port_Value_Bits As String
			Dim BinData As String
			
			Port_Mask_Bits = ""
			Read_Write_Modes = ""
			Num_Ports = ""
			Port = ""
			Reserves = ""
			Port_Value_Bits = ""
			BinData = ""
			
			If comboGpioPort.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Port", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			End If
			
			' Codes 00–03 are copied as the port byte, and 99 asks for a two-character hex port.
			' Any other code leaves Port empty, which shortens the request.
			Dim PortCode As String = VB.Mid(comboGpioPort.Text, 1, 2)
			If PortCode = "99" Then
InputAnswerStart: 
				' Only the length of the manual entry is checked; the GoTo repeats the prompt
				' until it is exactly two characters or blank (blank cancels).
				InputAnswer = InputBox("Enter the Port (In Hex, Ex: 01)", "GPIO Port Manual Entry", "00")
				If InputAnswer = "" Then Exit Sub
				Dim kLen As Integer = Len(InputAnswer)
				If kLen <> 2 Then
					IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
					GoTo InputAnswerStart
				Else
					Port = InputAnswer
				End If
			ElseIf PortCode = "00" Then
				Port = "00"
			ElseIf PortCode = "01" Then
				Port = "01"
			ElseIf PortCode = "02" Then
				Port = "02"
			ElseIf PortCode = "03" Then
				Port = "03"
			End If
			
			' The Num_Ports field carries the operation: 00 read, 01 write, 02 configure. A read
			' sends zero mask and value fields.
			If optGpioRead.Checked = True Then
				Num_Ports = "00"
				Read_Write_Modes = "00"
				Reserves = "0000"
				Port_Mask_Bits = "00000000"
				Port_Value_Bits = "00000000"
				
			End If
			
			If optGpioWrite.Checked = True Then
				Num_Ports = "01"
				Read_Write_Modes = "00"
				Reserves = "0000"
				
				' The mask must be typed as exactly 32 binary digits, one per pin. The prepended 0
				' does not change its value, and the four-byte Dec2Hex gives eight hex digits: 31
				' zeros and a final 1 become 00000001.
				BinData = Trim(txtGpioPinMask.Text)
				If Len(BinData) <> 32 Then
					IntResponse = MsgBox("Incorrect Number of Pin Mask Bits", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
					Exit Sub
				Else
					BinData = "0" & BinData
					Port_Mask_Bits = Dec2Hex(Bin2Dec(BinData), 4)
				End If
				
				' Pin values follow the same 32-digit rule and conversion as the mask.
				BinData = Trim(txtGpioPinValues.Text)
				If Len(BinData) <> 32 Then
					IntResponse = MsgBox("Incorrect Number of Pin Values Bits", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
					Exit Sub
				Else
					BinData = "0" & BinData
					Port_Value_Bits = Dec2Hex(Bin2Dec(BinData), 4)
				End If
				
			End If
			
			If optGpioConfigure.Checked = True Then
				Num_Ports = "02"
				Read_Write_Modes = "00"
				' Configure puts the I/O selection text in the reserve field, sends the mask, and
				' sends zero pin values.
				Reserves = txtGPIOIOSelection.Text
				
				BinData = Trim(txtGpioPinMask.Text)
				If Len(BinData) <> 32 Then
					IntResponse = MsgBox("Incorrect Number of Pin Mask Bits", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
					Exit Sub
				Else
					BinData = "0" & BinData
					Port_Mask_Bits = Dec2Hex(Bin2Dec(BinData), 4)
				End If
				
				Port_Value_Bits = "00000000"
			End If
			
			HexIn = Num_Ports & Port & Read_Write_Modes & Reserves & Port_Mask_Bits & Port_Value_Bits
			CommP2K("GPIO_TEST", AnsP2K, HexIn, HexOut, True)
			
			' The hex reply is converted to a number and then to binary, so each pin's state shows
			' as one digit.
			If HexOut <> "" Then
				
				Dim Result_1 As Long = Hex2Dec(HexOut, False)
				BinData = Dec2Bin(Result_1)
				txtGpioPortData.Text = BinData
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
End Class
