' Main form's load, convert and download logic. Startup restores the communication settings and
' loads the status images. The two convert handlers either read one selected file and display it,
' or walk a folder and append every matching file to one CSV whose header is written first. The
' download handler suspends the radio and reads the call drop log in blocks through CommP2K "FSAC"
' commands. It saves the hex text as a file, points txtSource at it and calls the convert handler
' chosen by Cb_FileType. File number 1 is shared by the CSV header writer and the download save
' step.
Imports System.IO
Imports System.Media
Imports CallPerformanceBuffer.ModuleGeneral
Imports CallPerformanceBuffer.ModuleGlobalVariables


Partial Public Class FormMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Use to print the CSV Header row at beginning of new CSV File
	''' </summary>
	''' <param name="outFile"></param>
	''' <remarks></remarks>
	Sub printCsvHeader(ByRef outFile As String)
		' Opening with OpenMode.Output truncates outFile, so this must run once before any data
		' rows are appended. With FileVersion 3 the header has 97 columns: 2 leading, 4 version-3
		' extras, 64 from the 32 event pairs and 27 fixed trailing names. Any other FileVersion
		' gives 93 columns.
		Dim strHeader As Object
		Dim iCount As Short
		Try
			FileOpen(1, outFile, OpenMode.Output)
			strHeader = "MagicHdr"
			strHeader = strHeader & ",SW Ver"
			' Only FileVersion 3 adds the hardware, serial and lifetime-duration columns; every
			' other value skips them.
			Select Case FileVersion
				Case 3
					strHeader = strHeader & ",HW Ver"
					strHeader = strHeader & ",Serial #"
					strHeader = strHeader & ",LT Dur Start"
					strHeader = strHeader & ",LT Dur End"
			End Select
			' Each of the 32 passes adds an ID column and a count column, for example
			' "LoggedEventID_1" and "LoggedEventCnt_ 1".
			For iCount = 1 To 32
				strHeader = strHeader & ",LoggedEventID_" & iCount
				strHeader = strHeader & ",LoggedEventCnt_ " & iCount
			Next iCount
			strHeader = strHeader & ",CurrentIndex"
			strHeader = strHeader & ",TotalDroppedCalls"
			strHeader = strHeader & ",MOAttempts"
			strHeader = strHeader & ",MTAttempts"
			strHeader = strHeader & ",MOConnects"
			strHeader = strHeader & ",MTConnects"
			strHeader = strHeader & ",CallDropEventID"
			strHeader = strHeader & ",MCC"
			strHeader = strHeader & ",MNC"
			strHeader = strHeader & ",LAC"
			strHeader = strHeader & ",Date"
			strHeader = strHeader & ",CallDuration"
			strHeader = strHeader & ",L1 Channel Number"
			strHeader = strHeader & ",BSIC"
			strHeader = strHeader & ",Power Level"
			strHeader = strHeader & ",Max Tx Power On CCB"
			strHeader = strHeader & ",TD CHANST ISR STATE"
			strHeader = strHeader & ",TD L1 DATA DEDICATED STATE"
			strHeader = strHeader & ",TD CHANNEL MODE"
			strHeader = strHeader & ",CELL ID"
			strHeader = strHeader & ",DL SIG REG STATE"
			strHeader = strHeader & ",DL SIG REG SIGNAL STRENGTH"
			strHeader = strHeader & ",DL SIG REG CELL ID T"
			strHeader = strHeader & ",TD REFERENCE TRANSATION ID"
			strHeader = strHeader & ",DL SIG CALL TYPE"
			strHeader = strHeader & ",DL CC GSM SM STATE"
			strHeader = strHeader & ",DL SIG CALL DROP CAUSE"
			PrintLine(1, strHeader)
		Catch ex As Exception
			ErrorHandler(ex, "")
		Finally
			' Runs even when the header write throws, so file number 1 is released for the next
			' FileOpen.
			FileClose(1)
		End Try
	End Sub

	Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim sCommMode As String
		Dim sCmdFormat As String

		' If the COMMP2K reference cannot be found, the form closes before any images or settings
		' are touched. Outside RADIOCOMM mode, the saved CommMode and CmdFormat are replayed
		' through their menu click handlers. Empty or unknown values fall back to USB and P2K, and
		' that choice is saved.
		Try
			' Get Version
			CPBVersion = StripVersion()

			' Set Form pointer
			FormMainPtr.Text = "Call Performance Buffer Reader v" & CPBVersion
			FormMainPtr.StartPosition = FormStartPosition.CenterScreen

			FormMainPtr.Cb_FileName.SelectedIndex = 0
			FormMainPtr.Cb_FileType.SelectedIndex = 0

			' Found is set by GetObjectReference; zero means no reference was returned.
			CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
			If Found = 0 Then
				IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
				FormMainPtr.Close()
				Exit Sub
			End If
			' Set Image Variables
			ImageRed = System.Drawing.Image.FromFile(CPBAppPath & "\Red.gif")
			ImageBlue = System.Drawing.Image.FromFile(CPBAppPath & "\Blue.gif")
			ImageGreen = System.Drawing.Image.FromFile(CPBAppPath & "\Green.gif")
			ImagePink = System.Drawing.Image.FromFile(CPBAppPath & "\Pink.gif")
			ImageYellow = System.Drawing.Image.FromFile(CPBAppPath & "\Yellow.gif")

			' ShrinkImage disposes the image it is given, so each full-size image is replaced by
			' its thumbnail here and must not be used afterwards.
			ImageBlue = ShrinkImage(ImageBlue)
			ImageRed = ShrinkImage(ImageRed)
			ImageGreen = ShrinkImage(ImageGreen)
			ImagePink = ShrinkImage(ImagePink)
			ImageYellow = ShrinkImage(ImageYellow)

			PictureBoxRadioConnection.Image = ImageRed
			' Set Defaults
			If RunAs = "RADIOCOMM" Then
				' Disable mode button
				MenuSettings.Visible = False
				lblRadioConnection.Visible = False
				PictureBoxRadioConnection.Visible = False
			Else
				MenuSettings.Visible = True
				lblRadioConnection.Visible = True
				PictureBoxRadioConnection.Visible = True
				' Get default and then check actual value. Use that value to set the default
				sCommMode = GetSetting("CPB", "Settings", "CommMode", "")
				sCmdFormat = GetSetting("CPB", "Settings", "CmdFormat", "")
				Select Case sCommMode
					Case "USB"
						' Calling the handler directly runs SetupUSBMode, sets the menu checks and
						' saves the setting, just as a user click would.
						MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)
					Case "TCPIPUSB"
						MenuGNPOBLAN_Click(FormMainPtr, New System.EventArgs)
					Case "PSTUSB"
						MenuPSTUSB_Click(FormMainPtr, New System.EventArgs)
					Case "PSTTCPIPUSB"
						MenuPSTBLAN_Click(FormMainPtr, New System.EventArgs)
					Case "MLINKUSB"
						MenuMLinkUSB_Click(FormMainPtr, New System.EventArgs)
					Case "MLINKTCPIPUSB"
						MenuMLinkBLAN_Click(FormMainPtr, New System.EventArgs)
					Case Else
						MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)
						SaveSetting("CPB", "Settings", "CommMode", Trim("USB"))

				End Select
				Select Case sCmdFormat
					Case "P2K"
						MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)
					Case "P2K05"
						MenuCmdFormatP2K05_Click(FormMainPtr, New System.EventArgs)
					Case Else
						MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)
						SaveSetting("CPB", "Settings", "CmdFormat", Trim("P2K"))

				End Select
			End If

		Catch ex As Exception
			ErrorHandler(ex, "")
		End Try
	End Sub

	''' <summary>
	''' Returns a 20 by 20 thumbnail. The Finally disposes the source image even if thumbnail
	''' creation throws, so callers must treat the argument as consumed.
	''' </summary>
	Private Function ShrinkImage(ByVal Full As Image) As Image
		Try
			Return Full.GetThumbnailImage(20, 20, dummyCallBack, New IntPtr)
		Finally
			Full.Dispose()
		End Try
	End Function

	''' <summary>
	''' In single mode txtSource is split at its last backslash. For "C:\logs\a.cpb" (length 13) the
	''' reversed string has "\" at position 6, so intBegin = 13 - 6 + 2 = 9, the file is "a.cpb" and
	''' the directory is "C:\logs". Otherwise the first Dir$ match names the CSV by dropping its
	''' last four characters, so "a.cpb" gives "C:\logs\a.csv". Every later file in the folder is
	''' appended to that one CSV.
	''' </summary>
	Private Sub cmdConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvert.Click
		' Initialize function variables
		Dim strFilter As String
		Dim intBegin As Short
		Dim saryLines(10000) As String
		Dim strPointer As Object
		Dim strSourceDir As String
		Dim strSourceFile As String
		Dim strDestFile As String

		Try

			strFilter = ""
			strPointer = Nothing
			strDestFile = ""
			' Select Case True takes the first checked radio option as the Dir$ file pattern.
			Select Case True
				Case optOnlyCpb.Checked
					strFilter = "*.cpb"
				Case optOnlyBin.Checked
					strFilter = "*.bin"
				Case optAll.Checked
					strFilter = "*.*"

			End Select


			If optViewSingle.Checked = True Then
				' View Single File Only
				intBegin = Len(txtSource.Text) - InStr(StrReverse(txtSource.Text), "\") + 2
				strSourceFile = Mid$(txtSource.Text, intBegin)
				strSourceDir = Mid(txtSource.Text, 1, intBegin - 2)

				' Indicate Viewing with Progress Bar
				ProgressBar.Maximum = 100
			Else
				' View All Files in Ordered File
				' Initialize Search
				strSourceFile = Dir$(txtSource.Text & "\" & strFilter, FileAttribute.Normal)
				' If current file not found
				If strSourceFile = "" Then
					Exit Sub
				End If

				strSourceDir = txtSource.Text
				strDestFile = strSourceFile

				strDestFile = strSourceDir & "\" & Mid(strDestFile, 1, Len(strDestFile) - 4) & ".csv"
				' Print CSV header in destination file
				printCsvHeader(strDestFile)

			End If

			' The name is cleared after each pass, so the loop ends after one file unless optBatch
			' is checked. In that case Dir$ with no arguments returns the next match of the
			' earlier pattern, and "" when none remain.
			Do While strSourceFile <> ""

				ReadCallPerformanceBuffer(strSourceDir, strSourceFile, strPointer)

				If optViewSingle.Checked = True Then
					ShowData(strSourceDir & "\" & strSourceFile, strPointer)
				Else
					PutInCsvFile(strPointer, strDestFile)
				End If
				strSourceFile = ""

				If optBatch.Checked = True Then
					' Look for more files
					strSourceFile = Dir$
					' The progress bar wraps back to 1 at Maximum, so long batches keep cycling
					' instead of raising an out-of-range value.
					If ProgressBar.Value < ProgressBar.Maximum Then
						ProgressBar.Value += 1
					Else
						ProgressBar.Value = 1
					End If
				End If
			Loop

			' Show Progress bar complete
			If optBatch.Checked = True Then
				' The CSV is opened for the user only in batch mode; single mode has already shown
				' its data through ShowData.
				ProgressBar.Value = ProgressBar.Maximum
				' Open the destination csv file automatically
				OpenFileForUser(strDestFile)
			End If
			' Clear the text
			txtSource.Text = ""
			txtDest.Text = ""

			' Convert stays disabled until a browse picks a new source, and Cb_FileType returns to
			' index 0, the standard converter.
			cmdConvert.Enabled = False
			cmdConvertLJ.Enabled = False
			Cb_FileType.SelectedIndex = 0

		Catch ex As Exception
			ErrorHandler(ex, "")
		End Try
	End Sub

	''' <summary>
	''' Same flow as cmdConvert_Click, including the path split and CSV naming, but it reads, shows
	''' and writes through the _LJ routines. The download handler picks this one when Cb_FileType is
	''' not index 0.
	''' </summary>
	Private Sub cmdConvertLJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvertLJ.Click
		' Initialize function variables
		Dim strFilter As String
		Dim intBegin As Short
		Dim saryLines(10000) As String
		Dim strPointer As Object
		Dim strSourceDir As String
		Dim strSourceFile As String
		Dim strDestFile As String

		Try

			strFilter = ""
			strPointer = Nothing
			strDestFile = ""
			Select Case True
				Case optOnlyCpb.Checked
					strFilter = "*.cpb"
				Case optOnlyBin.Checked
					strFilter = "*.bin"
				Case optAll.Checked
					strFilter = "*.*"

			End Select


			If optViewSingle.Checked = True Then
				' View Single File Only
				intBegin = Len(txtSource.Text) - InStr(StrReverse(txtSource.Text), "\") + 2
				strSourceFile = Mid$(txtSource.Text, intBegin)
				strSourceDir = Mid(txtSource.Text, 1, intBegin - 2)

				' Indicate Viewing with Progress Bar
				ProgressBar.Maximum = 100
			Else
				' View All Files in Ordered File
				' Initialize Search
				strSourceFile = Dir$(txtSource.Text & "\" & strFilter, FileAttribute.Normal)
				' If current file not found
				If strSourceFile = "" Then
					Exit Sub
				End If

				strSourceDir = txtSource.Text
				strDestFile = strSourceFile

				strDestFile = strSourceDir & "\" & Mid(strDestFile, 1, Len(strDestFile) - 4) & ".csv"
				' Print CSV header in destination file
				printCsvHeader(strDestFile)

			End If

			Do While strSourceFile <> ""

				ReadCallPerformanceBuffer_LJ(strSourceDir, strSourceFile, strPointer)

				If optViewSingle.Checked = True Then
					ShowData_LJ(strSourceDir & "\" & strSourceFile, strPointer)
				Else
					PutInCsvFile_LJ(strPointer, strDestFile)
				End If
				strSourceFile = ""

				If optBatch.Checked = True Then
					' Look for more files
					strSourceFile = Dir$
					If ProgressBar.Value < ProgressBar.Maximum Then
						ProgressBar.Value += 1
					Else
						ProgressBar.Value = 1
					End If
				End If
			Loop

			' Show Progress bar complete
			If optBatch.Checked = True Then
				ProgressBar.Value = ProgressBar.Maximum
				' Open the destination csv file automatically
				OpenFileForUser(strDestFile)
			End If
			' Clear the text
			txtSource.Text = ""
			txtDest.Text = ""

			cmdConvert.Enabled = False
			cmdConvertLJ.Enabled = False
			Cb_FileType.SelectedIndex = 0

		Catch ex As Exception
			ErrorHandler(ex, "")
		End Try
	End Sub

	Private Sub cmdSourceBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSourceBrowse.Click
		' Browse for source directory

		Try
			If optViewSingle.Checked = True Then
				' Browse files
				OpenFileDialog1.Title = "Select file to convert."
				OpenFileDialog1.Filter = "All Files (*.*)|*.*|CPB Files (*.cpb)|*.cpb|BIN Files (*.bin)|*.bin"
				' FilterIndex is 1-based, so 3 preselects the BIN filter.
				OpenFileDialog1.FilterIndex = 3

				If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
					' Accept and process
					txtSource.Text = OpenFileDialog1.FileName
					cmdConvert.Enabled = True
					cmdConvertLJ.Enabled = True
				Else
					txtSource.Text = ""
					cmdConvert.Enabled = False
					cmdConvertLJ.Enabled = False
				End If
			Else
				' Browse directories
				FolderBrowserDialog1.Description = "Location of HEX CPB Files."
				' In folder mode the chosen folder becomes both source and destination. Cancelling
				' clears both boxes and disables both convert buttons.
				If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
					' Accept and process
					txtDest.Text = FolderBrowserDialog1.SelectedPath
					txtSource.Text = FolderBrowserDialog1.SelectedPath
					cmdConvert.Enabled = True
					cmdConvertLJ.Enabled = True
				Else
					txtDest.Text = ""
					txtSource.Text = ""
					cmdConvert.Enabled = False
					cmdConvertLJ.Enabled = False
				End If
			End If

		Catch ex As Exception
			ErrorHandler(ex, "")
		End Try
	End Sub

	Private Sub cmdDestBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDestBrowse.Click
		' Browse for destination directory
		Try
			FolderBrowserDialog1.Description = "Select directory to place output files in."
			' Only cmdConvert is enabled or disabled here; cmdConvertLJ keeps whatever state the
			' source browse left it in.
			If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
				' Accept and process
				txtDest.Text = FolderBrowserDialog1.SelectedPath
				cmdConvert.Enabled = True
			Else
				txtDest.Text = ""
				cmdConvert.Enabled = False
			End If
		Catch ex As Exception
			ErrorHandler(ex, "")
		End Try
	End Sub

	''' <summary>
	''' The steps must run in order: SUSPEND, open, repeated reads, close, then save. FileOpenFlag
	''' records that the radio file is open, so the Finally can close it if a later step fails.
	''' Every failure sets ErrorMessage and jumps to CleanUpAndExit.
	''' </summary>
	Private Sub cmdDownloadandConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownloadandConvert.Click

		' Downloads the call drop log from the radio, saves it as a .cpb file and converts it.
		Dim FileOpenFlag As Boolean = False
		Dim sCallBuffer As String
		Dim BytesInBlock As Integer
		Dim DataFileName As String
		Dim ErrorMessage As String
		Dim CallBufferHex As String

		Try

			BytesInBlock = 8
			' Suspend Phone
			CommP2K("SUSPEND", AnsP2K, "00", HexOut, True)
			' A reply of 6 means success. The file-type combo is then synced to the chosen log,
			' and its index picks the PreOption prefix used by every FSAC command below: "0000"
			' for index 0, "0001" otherwise.
			If AnsP2K = 6 Then
				' Successful
				FormMainPtr.Cb_FileType.SelectedIndex = FormMainPtr.Cb_FileName.SelectedIndex
				Select Case FormMainPtr.Cb_FileType.SelectedIndex

					Case 0
						PreOption = "0000"
					Case Else
						PreOption = "0001"
				End Select
			Else
				' Suspend Failed.
				ErrorMessage = "SUSPEND command failed."
				GoTo CleanUpAndExit
			End If

			' Get command format
			CmdFormat = CommP2KPtr.Command_Format

			If CmdFormat = "P2K05" Then
				' BytesInBlock is the AnsP2K value each read reply must match: 8 by default, 6 for
				' the P2K05 format.
				BytesInBlock = 6
			End If

			' Convert File Name to Hex
			CallBufferHex = Ascii2Hex(Cb_FileName.Text)


			Cursor.Current = Cursors.WaitCursor
			System.Windows.Forms.Application.DoEvents()

			' The open request is PreOption, twelve zero hex digits, then the file name as hex.
			HexIn = PreOption & "000000000000" & CallBufferHex
			' Open file
			CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
			' And binds tighter than Or, so a reply of 6 is accepted alone, while 8 is accepted
			' only with HexOut "00".
			If AnsP2K = 6 Or AnsP2K = 8 And HexOut = "00" Then
				FileOpenFlag = True
			Else
				' Open file failed
				ErrorMessage = "FSAC Open File command failed."
				GoTo CleanUpAndExit
			End If
			' Read log data
			sCallBuffer = ""
			Do While True

				HexIn = PreOption & "000100000400"
				CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
				' A read is valid only when AnsP2K equals BytesInBlock. Then HexOut "08" marks end
				' of file, an empty HexOut is an error, and anything else is data appended to
				' sCallBuffer.
				If Not AnsP2K = BytesInBlock Then
					' Read file failed
					ErrorMessage = "FSAC read command failed."
					GoTo CleanUpAndExit
				ElseIf HexOut = "08" Then
					' All Done
					Exit Do
				ElseIf HexOut = "" Then
					' Error
					ErrorMessage = "FSAC read command is no longer returning data " & _
					  "and is also not sending the EOF notice."
					GoTo CleanUpAndExit
				Else
					Cursor.Current = Cursors.WaitCursor
					' Stick it on the end
					sCallBuffer = sCallBuffer & HexOut
				End If

			Loop

			' Close file
			HexIn = PreOption & "0004"
			CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
			If AnsP2K = 6 Or AnsP2K = 8 And HexOut = "00" Then
				' File closed
				FileOpenFlag = False
			Else
				' Close file failed
				ErrorMessage = "FSAC command to Close File failed."
				GoTo CleanUpAndExit
			End If

			' Check for empty buffer
			If sCallBuffer = "" Then
				ErrorMessage = "The call drop log file is either empty or is not supported by this radio."
				GoTo CleanUpAndExit
			Else
				' Save files here
				Cursor.Current = Cursors.Default
				' Forcing single-file mode makes the convert handler split txtSource as one file
				' path and display it instead of batching.
				optViewSingle.Checked = True
				SaveFileDialog1.DefaultExt = ".cpb"
				If Cb_FileName.SelectedIndex = 1 Then
					SaveFileDialog1.FileName = "2G_CALL_DROP_"
				Else
					SaveFileDialog1.FileName = ""
				End If

				If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
					' OK was selected
					DataFileName = SaveFileDialog1.FileName
				Else
					ErrorMessage = "User canceled saving file.  Cannot continue."
					GoTo CleanUpAndExit
				End If


				'Writing .cpb Version of buffer into file:

				Try
					' The buffer is saved as the hex text received, written as one line.
					FileOpen(1, DataFileName, OpenMode.Output)
					PrintLine(1, sCallBuffer)
					FileClose(1)
				Catch
					ErrorMessage = "Could not open file to save data."
					GoTo CleanUpAndExit
				End Try

				txtSource.Text = DataFileName
				Select FormMainPtr.Cb_FileType.SelectedIndex
					Case 0
						' Cb_FileType was copied from Cb_FileName after SUSPEND, so index 0
						' converts with the standard routines and any other index with the _LJ
						' routines.
						cmdConvert_Click(FormMainPtr, New System.EventArgs())
					Case Else
						cmdConvertLJ_Click(FormMainPtr, New System.EventArgs())

				End Select
				' Leaving here skips the error message box below; the Finally still runs.
				Exit Sub
			End If

' Reached only through the GoTo statements, each of which sets ErrorMessage first.
CleanUpAndExit:
			IntResponse = MsgBox(ErrorMessage, MsgBoxStyle.Critical, "Error")

			' All Done
			Cursor.Current = Cursors.Default

		Catch ex As Exception

			ErrorHandler(ex, "")

		Finally
			' Close any open connections
			If FileOpenFlag Then
				' Sends the close again only when an error struck after a successful open and
				' before the close succeeded.
				HexIn = PreOption & "0004"
				CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
				If AnsP2K = 6 Or AnsP2K = 8 And HexOut = "00" Then
					FileOpenFlag = False
				End If
			End If

			' Releases file number 1 if the save step threw before its own FileClose.
			FileClose(1)
		End Try

	End Sub

	Private Sub MenuGNPOUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOUSB.Click
		' The six comm-mode menu items act as a radio group: this one is checked and the other
		' five cleared, and "USB" is saved so the next load restores it.
		Try
			CommMode = CommModeType.GNPOUSB
			SetupUSBMode("USB")
			MenuGNPOUSB.Checked = True
			MenuGNPOBLAN.Checked = False
			MenuPSTUSB.Checked = False
			MenuPSTBLAN.Checked = False
			MenuMLinkUSB.Checked = False
			MenuMLinkBLAN.Checked = False
			SaveSetting("CPB", "Settings", "CommMode", Trim("USB"))
		Catch ex As Exception
			ErrorHandler(ex, "")
		End Try
	End Sub
End Class
