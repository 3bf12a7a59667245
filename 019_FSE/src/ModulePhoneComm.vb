Option Strict Off
Option Explicit On
Module ModulePhoneComm

	
	''' <summary>
	''' Returns 0 when USB enumeration fails or an exception is caught, and 1 when no restart was
	''' asked. Otherwise it returns the result of QCModeSet or SuspendPhone.
	''' </summary>
	Function WaitForEnumeration(ByRef USBMode As String, ByRef CommType As String, ByVal bRestart As Boolean) As Short
		Try
			
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			
			If bRestart = True Then
				'if we have to restart the phone.then it must be in Normal Expert mode
				If CommType = "QC" Then
					CommP2K("RESTART", Ans, "", "")
				Else
					QCModeClear()
				End If
				
			End If
			
			' RS232 needs no USB re-enumeration, so only the restart step applies to it.
			If CommMode <> CommModeType.RS232 Then
				' clear and confirm that the USB device is enumerated
				PrintStatus("NEW", 1)
				PrintStatus("Waiting for USB Enumeration", 3)
				
				Select Case CommMode
					Case CommModeType.GNPOUSB
						
						'wait for new COM port to show up.When phone re-enumerates, it comes up with a different com port
						Select Case CommType
							Case "QC"
								SetupUSBMode("USBMODEM", CommType)
							Case Else
								SetupUSBMode("USB", CommType)
						End Select
					Case CommModeType.MLINKUSB
						Select Case CommType
							Case "QC"
								SetupUSBMode("MLINKUSBMODEM", CommType)
							Case Else
								SetupUSBMode("MLINKUSB", CommType)
						End Select
					Case CommModeType.PSTUSB
						Select Case CommType
							Case "QC"
								SetupUSBMode("PSTUSBMODEM", CommType)
							Case Else
								SetupUSBMode("PSTUSB", CommType)
						End Select
				End Select
				
				Wait_Monitor(20)
				
				If CommP2KPtr.USB_GetInterfaceHandle(True) <> 1 Then
					PrintStatus("NEW", 2)
					PrintStatus("Failed - USB Enumeration", 2)
					WaitForEnumeration = 0
					Exit Function
				End If
				
			End If
			
			If bRestart Then
				If CommType = "QC" Then
					WaitForEnumeration = QCModeSet()
				Else
					WaitForEnumeration = SuspendPhone()
				End If
			Else
				WaitForEnumeration = 1
			End If
			Exit Function
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		Finally
			' The cursor is restored here even after the early Exit Function.
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		End Try
		
	End Function
	
	Sub SetupCommPort(ByRef PortNumber As Short, ByRef BaudRate As Integer)
		
		' This subrotine is called to setup the port
		Try
			' The caller's BaudRate is always replaced by 19200, and because it is ByRef the
			' caller sees 19200 too.
			BaudRate = 19200
			
			' All port menu items are cleared first so at most one stays checked. Ports above 4
			' still open but check none.
			FormFSEPtr.MenuItemCOM1.Checked = False
			FormFSEPtr.MenuItemCOM2.Checked = False
			FormFSEPtr.MenuItemCOM3.Checked = False
			FormFSEPtr.MenuItemCOM4.Checked = False
			FormFSEPtr.MenuItemCloseCOMPort.Checked = False
			
			'set baudrate and port number
			Select Case PortNumber
				Case -1, 0
					' -1 closes the port and keeps the stored CommPort, while 0 closes it and
					' records 0.
					If PortNumber <> -1 Then CommPort = PortNumber
					FormFSEPtr.StatusBarCOMPort.Text = "COM Port: Closed"
					FormFSEPtr.StatusBarBaudRate.Text = "BR: N/A"
					Ans = CommP2KPtr.CloseComPort
					FormFSEPtr.MenuItemCloseCOMPort.Checked = True
					GoTo SaveSettings
				Case 1
					FormFSEPtr.MenuItemCOM1.Checked = True
				Case 2
					FormFSEPtr.MenuItemCOM2.Checked = True
				Case 3
					FormFSEPtr.MenuItemCOM3.Checked = True
				Case 4
					FormFSEPtr.MenuItemCOM4.Checked = True
			End Select
			
			
			CommPort = PortNumber
			
			Ans = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			Ans = CommP2KPtr.SetupComPort(CommPort, BaudRate)
			If Ans <> 1 Then
				' A failed open leaves CommPort at 0, and that 0 is then saved as the remembered
				' port.
				CommPort = 0
			Else
				FormFSEPtr.StatusBarCommMode.Text = " COM Mode: RS232 "
				FormFSEPtr.StatusBarCOMPort.Text = " COM Port: " & Str(CommPort) & " "
				CommMode = CommModeType.RS232
				Select Case BaudRate
					Case 19200
						FormFSEPtr.StatusBarBaudRate.Text = " BR: " & Str(19.2) & " "
					Case 38400
						FormFSEPtr.StatusBarBaudRate.Text = " BR: " & Str(38.4) & " "
					Case 115200
						FormFSEPtr.StatusBarBaudRate.Text = " BR: " & Str(115.2) & " "
				End Select
				FormFSEPtr.StatusBarUSB.Text = "" 'clear any USB information
			End If
SaveSettings:
			' Store record with default values for next use
			If CommPort >= 0 Then
				SaveSetting("FSE", "Settings", "CommPort", Trim(Str(CommPort)))
				SaveSetting("FSE", "Settings", "BaudRate", Trim(Str(BaudRate)))
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
		' TCStatusP2K is an enumeration of all the Canadian P2K communications return codes
		Dim Retries As Short
		Dim Response As TCStatusP2K
		Dim OriginalHexOut As String
		Dim OriginalErrDesc As String
		Try
			OriginalHexOut = ""
			OriginalErrDesc = ""
			
			'make sure a command isn't already in progress
			If CommPortInUse = True Then
				' A second caller is refused, not queued. The flag is set before any port traffic
				' and cleared only after the loop ends.
				Call MsgBox("A command has already been sent to the radio and it is not yet complete.  You cannot send more than one command to the radio at a time.  Please wait for the previous command to complete  and then try again.", MsgBoxStyle.Information + MsgBoxStyle.OkCancel)
				Exit Sub
			Else
				' This serial port is now in use
				CommPortInUse = True
			End If
			
			If WritePort Then
				PrintStatus("NEW", 0)
			End If
			
			' Hour glass mouse pointer
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			
			Retries = 0
			
			' HexIn is uppercased once before the loop so the FSAC HexIn comparisons match hex
			' typed in lower case.
			HexIn = UCase(HexIn)
			Do Until False
				If WritePort Then
					PrintStatus("Sending '" & Cmd & "' command to the radio...", 0)
				End If
				
				If (Cmd = "FSAC") And (HexIn = "00000006" Or HexIn = "0000000803") Then
					'store to reset the mailslot
					IntResponse = CommP2KPtr.SetCmdTimeout(FSACCmdTimeout)
				End If
				' TESTCMD takes these strings by reference, so any Nothing becomes an empty string
				' before each call.
				If HexIn Is Nothing Then HexIn = ""
				If HexOut Is Nothing Then HexOut = ""
				If OriginalHexOut Is Nothing Then OriginalHexOut = ""
				If OriginalErrDesc Is Nothing Then OriginalErrDesc = ""
				Response = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, OriginalHexOut, OriginalErrDesc, True)
				
				' With WritePort False there is a single attempt with no retry, and HexOut is
				' replaced by OriginalHexOut. Otherwise only an FSAC failure whose HexIn, from the
				' fifth character on, is "00000400" and is not TCNotForP2K gets retried. Any other
				' response takes the successful branch.
				If WritePort Then
					
					'Added code to perform conditional line feed as necessary
					
					If (Response <> TCStatusP2K.TCSuccess_DataP2K) And (Response <> TCStatusP2K.TCSuccess_NoDataP2K) And (Cmd = "FSAC") And (Mid(HexIn, 5) = "00000400") And (Response <> TCStatusP2K.TCNotForP2K) Then
						PrintStatus(Cmd & ": " & "HexIn=" & HexIn & "  ==>" & "FAILED", 2)
						'This is the line feed we are talking about
						PrintStatus("LINEFEED", 2)
						Cans = Response
						' This allows CmdRetries + 1 sends in all, so with CmdRetries = 2 a
						' command goes out at most three times. Cans keeps the code of the last
						' failure.
						If Retries < CmdRetries Then
							Retries = Retries + 1
						Else
							Exit Do
						End If
					Else
						PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
						PrintStatus("LINEFEED", 1)
						Cans = Response
						Exit Do ' success
					End If
				Else
					HexOut = OriginalHexOut
					Exit Do
				End If
			Loop 
			
			If (Cmd = "FSAC") And (HexIn = "00000006" Or HexIn = "0000000803") Then
				'reset the timoout
				IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			End If
			
			' command is now complete
			CommPortInUse = False
			
			' Normal mouse pointer
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Catch ex As Exception
			'just record the error, don't disrupt the user
			CommPortInUse = False
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Dim ErrMsg As String
			ErrMsg = ""
			' {0} is the separator character placed between the Cmd and HexIn fields.
			ErrMsg = String.Format("Cmd= {1}{0}HexIn= {2}", "Û"c, Cmd, HexIn)
			ErrorHandler(ex, ErrMsg, Nothing, Nothing)
		End Try
	End Sub
	
	Sub CommQC(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
		' TCStatusP2K is an enumeration of all the Canadian P2K communications return codes
		Dim Retries As Short
		Dim Response As TCStatusP2K
		Dim OriginalHexOut As String
		Dim OriginalErrDesc As String
		Try
			OriginalHexOut = ""
			OriginalErrDesc = ""
			
			'make sure a command isn't already in progress
			If CommPortInUse = True Then
				Call MsgBox("A command has already been sent to the radio and it is not yet complete.  You cannot send more than one command to the radio at a time.  Please wait for the previous command to complete  and then try again.", MsgBoxStyle.Information + MsgBoxStyle.OkCancel)
				Exit Sub
			Else
				' This serial port is now in use
				CommPortInUse = True
			End If
			
			If WritePort Then
				PrintStatus("NEW", 0)
			End If
			
			' Hour glass mouse pointer
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			
			Retries = 0
			
			HexIn = UCase(HexIn)
			Do Until False
				If WritePort Then
					PrintStatus("Sending '" & Cmd & "' command to the radio...", 0)
				End If
				
				If HexIn Is Nothing Then HexIn = ""
				If HexOut Is Nothing Then HexOut = ""
				If OriginalHexOut Is Nothing Then OriginalHexOut = ""
				If OriginalErrDesc Is Nothing Then OriginalErrDesc = ""
				Response = CommQCPtr.TESTCMD(Cmd, HexIn, HexOut, OriginalHexOut, OriginalErrDesc, True)
				
				' Unlike CommP2K, every response other than the two success codes counts as a
				' failure here and is retried.
				If WritePort Then
					
					'Added code to perform conditional line feed as necessary
					
					If (Response <> TCStatusP2K.TCSuccess_DataP2K) And (Response <> TCStatusP2K.TCSuccess_NoDataP2K) Then
						PrintStatus(Cmd & " ==>" & "FAILED", 2)
						'This is the line feed we are talking about
						PrintStatus("LINEFEED", 2)
						Cans = Response
						If Retries < CmdRetries Then
							Retries = Retries + 1
						Else
							Exit Do
						End If
					Else
						PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
						PrintStatus("LINEFEED", 1)
						Cans = Response
						Exit Do ' success
					End If
				Else
					HexOut = OriginalHexOut
					Exit Do
				End If
			Loop 
			
			' command is now complete
			CommPortInUse = False
			
			' Normal mouse pointer
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Catch ex As Exception
			CommPortInUse = False
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Module
