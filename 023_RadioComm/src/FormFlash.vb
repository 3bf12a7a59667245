' Lets the user pick a .shx or .sbf file and flash it to a phone through CommP2KPtr.USB_FlashFile,
' reporting progress in lblStatus and through PrintStatus. Browsing fills txtFlash, and the Flash
' button reads that text as the file path. FlashTimer is enabled only while the flash call runs.
' Closing the form clears the shared FormFlashPtr reference.
Option Strict Off
Option Explicit On
Friend Class FormFlash
	Inherits System.Windows.Forms.Form
	Private Sub formFlash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			
			FormFlashPtr.Icon = FormMDIMainPtr.Icon
			
			lblStatus.Text = "Select flash file..."
			
			' This only warns; the Flash button itself refuses to run while the RS232 menu item is
			' checked.
			If FormMDIMainPtr.MenuRS232.Checked = True Then
				IntResponse = MsgBox("Flashing only works over USB.  Please select one of the USB or TCPIP drivers from the Settings menu before continuing.", MsgBoxStyle.Information, "Warning")
			End If
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdBrowseFlashFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseFlashFile.Click
		Try
			
			FormGeneralPtr.OpenFileDialog1.Filter = "Flash Files (*.shx;*.sbf)|*.shx;*.sbf"
			FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
			' Clearing the name first means a cancelled dialog leaves it empty, so the early exit
			' below keeps the earlier selection in txtFlash.
			FormGeneralPtr.OpenFileDialog1.FileName = ""
			FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
			
			FormGeneralPtr.OpenFileDialog1.ShowDialog()
			
			Dim strFile As String
			
			strFile = FormGeneralPtr.OpenFileDialog1.FileName
			
			If strFile = "" Then
				Exit Sub
			End If
			
			txtFlash.Text = strFile
			
			lblStatus.Text = "Ready to flash phone..."
			lblStatus.BackColor = System.Drawing.SystemColors.Control 'OLE &H8000000F
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdFlash_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFlash.Click
		Try
			
			Dim strError As String

			' Only the placeholder text is rejected; any other text is passed to USB_FlashFile as
			' a path.
			If txtFlash.Text = "<No File Selected>" Then
				IntResponse = MsgBox("A valid Flash File (.shx) must be chosen first.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			If FormMDIMainPtr.MenuRS232.Checked = True Then
				IntResponse = MsgBox("Flashing only works over USB.  Please select USB from the Settings menu before continuing.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			Dim intCommPort As Short
			Dim lngReturn As Integer
			Dim lngResponse As Integer
			
			' In RS232 mode the port number is saved here so the same port can be set up again
			' after a successful flash.
			If CommMode = CommModeType.RS232 Then
				intCommPort = CommPort
				
				lngReturn = 0
				lngResponse = 0
				Call SetupCommPort(lngReturn, lngResponse)
			End If
			
			Dim lngError As Integer
			
			' Only a return of exactly 1 counts as success; every other value is reported as an
			' error code.
			lngError = -999
			
			FormGeneralPtr.FlashTimer.Enabled = True
			
			PrintStatus("NEW", 0)
			
			PrintStatus("Starting Flashing.", 0)
			
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			
			lblStatus.Text = "Flashing in progress...  Do not remove phone..."
			' OLE colours are ordered BGR, so &HFFFF is yellow, &HFF00 is green and &HFF is red.
			lblStatus.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFF&)
			
			Wait_Monitor((4))
			
			' The call blocks until flashing ends, and FlashTimer is disabled straight after it
			' returns.
			lngError = CommP2KPtr.USB_FlashFile(txtFlash.Text)
			
			FormGeneralPtr.FlashTimer.Enabled = False
			
			Select Case lngError
				Case 1
					
					If CommMode = CommModeType.RS232 Then
						lngReturn = intCommPort
						lngResponse = 0
						Call SetupCommPort(lngReturn, lngResponse)
						intCommPort = lngReturn
					End If
					
					PrintStatus("NEW", 0)
					PrintStatus("Flashing Passed.", 1)
					lblStatus.Text = "Flashing Passed."
					lblStatus.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00&)
				Case Else
					strError = "Error while flashing phone.  Error: " & CStr(lngError)
					IntResponse = MsgBox(strError, MsgBoxStyle.Critical, "Error")
					
					
					PrintStatus("NEW", 0)
					PrintStatus("Flashing Failed.", 2)
					lblStatus.Text = "Flashing Failed."
					lblStatus.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
			End Select
			
			
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	
	Private Sub Formflash_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
		'ACCESS FORM VARIABLE:  FormFlashPtr
		'REASON:  Set form variable to nothing
		
		Try
			
			' This stops the shared reference from pointing at a form that has already been
			' closed.
			FormFlashPtr = Nothing
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
