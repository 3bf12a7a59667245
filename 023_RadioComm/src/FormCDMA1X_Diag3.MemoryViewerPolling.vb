' Runs the memory viewer's repeated refresh with optional text logging, and also saves its twenty
' address/data/ASCII rows once on request. Poll On loops on the UI thread. Each pass calls
' cmdMemoryViewer_Click and appends the rows whose SavePollLine flags are set to file number 1.
' The loop ends when Poll Off clears PollingMemoryViewer during Application.DoEvents. The save
' checkboxes set those flags and fill PollingFileName, which must be non-empty before Poll On
' opens the log. MemoryViewerLogOpen records whether polling opened file number 1, so it is closed
' only then. cmdDataSave uses the same file number and is disabled while polling.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_Diag3
	Inherits System.Windows.Forms.Form

#Region "Memory Viewer"
	''' <summary>
	''' True only between a successful FileOpen of the poll log and its close by Poll Off or the
	''' error path; it guards both FileClose(1) calls and the per-pass log writes.
	''' </summary>
	Private MemoryViewerLogOpen As Boolean
	
	''' <summary>
	''' Stays inside this handler for the whole poll. The form remains responsive only because
	''' DoEvents lets other events, including the Poll Off click, run while this handler is still on
	''' the stack.
	''' </summary>
	Private Sub cmdMemoryViewerPollOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoryViewerPollOn.Click
		Try 
			
			' Set before the loop so the Do Until test is false on entry; within this file only
			' Poll Off and the catch blocks clear it.
			PollingMemoryViewer = True
			cmdMemoryViewerPollOn.BackColor = ButtonColorGreen
			cmdMemoryViewerPollOff.BackColor = ButtonColorOrig
			cmdMemoryViewerPollOff.Focus()
			cmdDataSave.Enabled = False ' Don't allow saving of data during polling
			ButtonOpenFile.Enabled = False
			
			
			' With no file name, polling still runs and refreshes the display but writes nothing,
			' since the write block below also tests the name.
			If PollingFileName <> "" Then
				' Open file for output
				Try 
					FileOpen(1, PollingFileName, OpenMode.Output)
					MemoryViewerLogOpen = True
				Catch exc As Exception
					' If the log cannot be opened, the buttons are restored and the method returns
					' before the loop starts.
					PollingMemoryViewer = False
					cmdMemoryViewerPollOn.BackColor = ButtonColorOrig
					cmdDataSave.Enabled = True
					ButtonOpenFile.Enabled = True
					MessageBox.Show("Error while attempting to open output file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
					Exit Sub
				End Try
			End If
			
			' Nothing inside the loop body clears the flag, so the exit depends on it changing
			' during DoEvents or on an exception.
			Do Until PollingMemoryViewer = False
				
				' Calls the viewer's own click handler directly, so the logged rows are whatever
				' that handler leaves in the text boxes on this pass.
				cmdMemoryViewer_Click(cmdMemoryViewer, New System.EventArgs())
				' Reapplied after each refresh, so the buttons stay disabled whatever the called
				' handler sets.
				cmdDataSave.Enabled = False ' Don't allow saving of data during polling
				ButtonOpenFile.Enabled = False
				
				' Uses non-short-circuit And, so both tests are evaluated; a poll started without
				' a file name never opened a log and skips this block.
				If MemoryViewerLogOpen And PollingFileName <> "" Then
					' Each pass writes a timestamp line, then one address,data,ascii line per
					' flagged row; for example, with rows 1 and 3 flagged each pass adds three
					' lines.
					PrintLine(1, "Time of poll: " & Now.ToString)
					If SavePollLine1 = True Then
						' Print debug data
						PrintLine(1, txtAddress1.Text & "," & txtData1.Text & "," & txtAscii1.Text)
					End If
					
					If SavePollLine2 = True Then
						' Print debug data
						PrintLine(1, txtAddress2.Text & "," & txtData2.Text & "," & txtAscii2.Text)
					End If
					
					If SavePollLine3 = True Then
						' Print debug data
						PrintLine(1, txtAddress3.Text & "," & txtData3.Text & "," & txtAscii3.Text)
					End If
					
					If SavePollLine4 = True Then
						' Print debug data
						PrintLine(1, txtAddress4.Text & "," & txtData4.Text & "," & txtAscii4.Text)
					End If
					
					If SavePollLine5 = True Then
						' Print debug data
						PrintLine(1, txtAddress5.Text & "," & txtData5.Text & "," & txtAscii5.Text)
					End If
					
					If SavePollLine6 = True Then
						' Print debug data
						PrintLine(1, txtAddress6.Text & "," & txtData6.Text & "," & txtAscii6.Text)
					End If
					
					If SavePollLine7 = True Then
						' Print debug data
						PrintLine(1, txtAddress7.Text & "," & txtData7.Text & "," & txtAscii7.Text)
					End If
					
					If SavePollLine8 = True Then
						' Print debug data
						PrintLine(1, txtAddress8.Text & "," & txtData8.Text & "," & txtAscii8.Text)
					End If
					
					If SavePollLine9 = True Then
						' Print debug data
						PrintLine(1, txtAddress9.Text & "," & txtData9.Text & "," & txtAscii9.Text)
					End If
					
					If SavePollLine10 = True Then
						' Print debug data
						PrintLine(1, txtAddress10.Text & "," & txtData10.Text & "," & txtAscii10.Text)
					End If
					
					If SavePollLine11 = True Then
						' Print debug data
						PrintLine(1, txtAddress11.Text & "," & txtData11.Text & "," & txtAscii11.Text)
					End If
					
					If SavePollLine12 = True Then
						' Print debug data
						PrintLine(1, txtAddress12.Text & "," & txtData12.Text & "," & txtAscii12.Text)
					End If
					
					If SavePollLine13 = True Then
						' Print debug data
						PrintLine(1, txtAddress13.Text & "," & txtData13.Text & "," & txtAscii13.Text)
					End If
					
					If SavePollLine14 = True Then
						' Print debug data
						PrintLine(1, txtAddress14.Text & "," & txtData14.Text & "," & txtAscii14.Text)
					End If
					
					If SavePollLine15 = True Then
						' Print debug data
						PrintLine(1, txtAddress15.Text & "," & txtData15.Text & "," & txtAscii15.Text)
					End If
					
					If SavePollLine16 = True Then
						' Print debug data
						PrintLine(1, txtAddress16.Text & "," & txtData16.Text & "," & txtAscii16.Text)
					End If
					
					If SavePollLine17 = True Then
						' Print debug data
						PrintLine(1, txtAddress17.Text & "," & txtData17.Text & "," & txtAscii17.Text)
					End If
					
					If SavePollLine18 = True Then
						' Print debug data
						PrintLine(1, txtAddress18.Text & "," & txtData18.Text & "," & txtAscii18.Text)
					End If
					
					If SavePollLine19 = True Then
						' Print debug data
						PrintLine(1, txtAddress19.Text & "," & txtData19.Text & "," & txtAscii19.Text)
					End If
					
					If SavePollLine20 = True Then
						' Print debug data
						PrintLine(1, txtAddress20.Text & "," & txtData20.Text & "," & txtAscii20.Text)
					End If
				End If
				
				' Val reads the leading number of the interval box, so "500ms" gives 500 and empty
				' or non-numeric text gives 0.
				Wait_Monitor(Val(txtMemoryViewerPolling.Text))
				' Pumps queued UI messages so that Poll Off clicks, checkbox changes and repaints
				' are handled between passes.
				Application.DoEvents()
				
			Loop 
			
			' Reached after the loop ends normally; by then Poll Off has already closed any log it
			' found open.
			cmdDataSave.Enabled = True ' Allow saving of data again
			ButtonOpenFile.Enabled = True
			
		Catch excep As Exception
			' Any exception during polling ends the poll and restores the buttons; the log is
			' closed only if this poll opened it.
			PollingMemoryViewer = False
			cmdMemoryViewerPollOn.BackColor = ButtonColorOrig
			cmdDataSave.Enabled = True
			ButtonOpenFile.Enabled = True
			If MemoryViewerLogOpen Then
				MemoryViewerLogOpen = False
				FileClose(1)
			End If
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Usually runs re-entrantly from the DoEvents call in the Poll On loop; clearing the flag
	''' makes that loop stop after its current pass.
	''' </summary>
	Private Sub cmdMemoryViewerPollOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoryViewerPollOff.Click
		Try 
			
			cmdMemoryViewerPollOn.BackColor = ButtonColorOrig
			cmdMemoryViewerPollOff.BackColor = ButtonColorGreen
			PollingMemoryViewer = False
			
			' Closes only if the poll opened the log file.
			If MemoryViewerLogOpen Then
				MemoryViewerLogOpen = False
				FileClose(1)
			End If
			
			' With the name cleared, a following Poll On opens no log even if SavePollLine flags
			' remain set; checking a save box asks for a file again.
			PollingFileName = ""
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Writes all twenty rows once to a file chosen in the general form's dialog, ignoring the
	''' SavePollLine flags.
	''' </summary>
	Private Sub cmdDataSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDataSave.Click
		Dim FileName As String
		
		Try 
			FileName = ""
			
			ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.Filter = "TXT Files (*.TXT)|*.TXT"
			ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.DefaultExt = ".TXT"
			' Cleared first so that a cancelled dialog leaves an empty name and the check below
			' exits; the dialog's result value is not read.
			ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.FileName = ""
			ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
			ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
			ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
			ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.ShowDialog()
			FileName = ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.FileName
			' Rejects a name with no folder separator, so only a full path is accepted.
			If FileName = "" Or InStr(1, FileName, IO.Path.DirectorySeparatorChar) = 0 Then
				Exit Sub
			End If
			
			
			' Open file for output
			Try 
				' Output mode truncates an existing file; OverwritePrompt, set above, asks the
				' user before that happens.
				FileOpen(1, FileName, OpenMode.Output)
			Catch exc As Exception
				MessageBox.Show("Error while attempting to open output file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
			
			' One address,data,ascii line per row with no timestamp line, unlike the poll log.
			PrintLine(1, txtAddress1.Text & "," & txtData1.Text & "," & txtAscii1.Text)
			PrintLine(1, txtAddress2.Text & "," & txtData2.Text & "," & txtAscii2.Text)
			PrintLine(1, txtAddress3.Text & "," & txtData3.Text & "," & txtAscii3.Text)
			PrintLine(1, txtAddress4.Text & "," & txtData4.Text & "," & txtAscii4.Text)
			PrintLine(1, txtAddress5.Text & "," & txtData5.Text & "," & txtAscii5.Text)
			PrintLine(1, txtAddress6.Text & "," & txtData6.Text & "," & txtAscii6.Text)
			PrintLine(1, txtAddress7.Text & "," & txtData7.Text & "," & txtAscii7.Text)
			PrintLine(1, txtAddress8.Text & "," & txtData8.Text & "," & txtAscii8.Text)
			PrintLine(1, txtAddress9.Text & "," & txtData9.Text & "," & txtAscii9.Text)
			PrintLine(1, txtAddress10.Text & "," & txtData10.Text & "," & txtAscii10.Text)
			PrintLine(1, txtAddress11.Text & "," & txtData11.Text & "," & txtAscii11.Text)
			PrintLine(1, txtAddress12.Text & "," & txtData12.Text & "," & txtAscii12.Text)
			PrintLine(1, txtAddress13.Text & "," & txtData13.Text & "," & txtAscii13.Text)
			PrintLine(1, txtAddress14.Text & "," & txtData14.Text & "," & txtAscii14.Text)
			PrintLine(1, txtAddress15.Text & "," & txtData15.Text & "," & txtAscii15.Text)
			PrintLine(1, txtAddress16.Text & "," & txtData16.Text & "," & txtAscii16.Text)
			PrintLine(1, txtAddress17.Text & "," & txtData17.Text & "," & txtAscii17.Text)
			PrintLine(1, txtAddress18.Text & "," & txtData18.Text & "," & txtAscii18.Text)
			PrintLine(1, txtAddress19.Text & "," & txtData19.Text & "," & txtAscii19.Text)
			PrintLine(1, txtAddress20.Text & "," & txtData20.Text & "," & txtAscii20.Text)
			
			FileClose(1)
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Checking asks for a log file only when none is set yet, so the first box checked chooses the
	''' file and later boxes share it.
	''' </summary>
	Private Sub CheckBoxSavePoll1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll1.CheckedChanged
		Try 
			
			' Under Option Strict Off, sender is late-bound, so its checked property is resolved
			' at run time.
			If (sender.checked = True) Then
				SavePollLine1 = True
				If PollingFileName = "" Then
					PollingFileName = GetPollingFileName()
					' Unchecking from inside the handler raises CheckedChanged again; that second
					' call takes the Else branch and resets SavePollLine1 to False.
					If PollingFileName = "" Then
						' Don't allow check to happen because no file has been identified
						sender.checked = False
					End If
				End If
			Else
				SavePollLine1 = False
				' The shared file name is cleared only when every other row flag is also off;
				' SavePollLine1 was just set False, so the test leaves it out.
				If SavePollLine2 = False And SavePollLine3 = False And SavePollLine4 = False And SavePollLine5 = False And SavePollLine6 = False And SavePollLine7 = False And SavePollLine8 = False And SavePollLine9 = False And SavePollLine10 = False And SavePollLine11 = False And SavePollLine12 = False And SavePollLine13 = False And SavePollLine14 = False And SavePollLine15 = False And SavePollLine16 = False And SavePollLine17 = False And SavePollLine18 = False And SavePollLine19 = False And SavePollLine20 = False Then
					' All boxes unchecked... Clear the Polling File Variable so a new one can be identified if the checkbox gets set.
					PollingFileName = ""
				End If
			End If
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same flow as the first box but for row 2; the all-off test leaves out SavePollLine2 instead.
	''' </summary>
	Private Sub CheckBoxSavePoll2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll2.CheckedChanged
		Try 
			
			If (sender.checked = True) Then
				SavePollLine2 = True
				If PollingFileName = "" Then
					PollingFileName = GetPollingFileName()
					If PollingFileName = "" Then
						' Don't allow check to happen because no file has been identified
						sender.checked = False
					End If
				End If
			Else
				SavePollLine2 = False
				If SavePollLine1 = False And SavePollLine3 = False And SavePollLine4 = False And SavePollLine5 = False And SavePollLine6 = False And SavePollLine7 = False And SavePollLine8 = False And SavePollLine9 = False And SavePollLine10 = False And SavePollLine11 = False And SavePollLine12 = False And SavePollLine13 = False And SavePollLine14 = False And SavePollLine15 = False And SavePollLine16 = False And SavePollLine17 = False And SavePollLine18 = False And SavePollLine19 = False And SavePollLine20 = False Then
					' All boxes unchecked... Clear the Polling File Variable so a new one can be identified if the checkbox gets set.
					PollingFileName = ""
				End If
			End If
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same flow for row 3; a file chosen here is shared with every other checked box until all are
	''' unchecked.
	''' </summary>
	Private Sub CheckBoxSavePoll3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll3.CheckedChanged
		Try 
			
			If (sender.checked = True) Then
				SavePollLine3 = True
				If PollingFileName = "" Then
					PollingFileName = GetPollingFileName()
					If PollingFileName = "" Then
						' Don't allow check to happen because no file has been identified
						sender.checked = False
					End If
				End If
			Else
				SavePollLine3 = False
				If SavePollLine1 = False And SavePollLine2 = False And SavePollLine4 = False And SavePollLine5 = False And SavePollLine6 = False And SavePollLine7 = False And SavePollLine8 = False And SavePollLine9 = False And SavePollLine10 = False And SavePollLine11 = False And SavePollLine12 = False And SavePollLine13 = False And SavePollLine14 = False And SavePollLine15 = False And SavePollLine16 = False And SavePollLine17 = False And SavePollLine18 = False And SavePollLine19 = False And SavePollLine20 = False Then
					' All boxes unchecked... Clear the Polling File Variable so a new one can be identified if the checkbox gets set.
					PollingFileName = ""
				End If
			End If
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Same flow for row 4; if the prompt yields no name, the re-raised event clears SavePollLine4
	''' again.
	''' </summary>
	Private Sub CheckBoxSavePoll4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll4.CheckedChanged
		Try 
			
			If (sender.checked = True) Then
				SavePollLine4 = True
				If PollingFileName = "" Then
					PollingFileName = GetPollingFileName()
					If PollingFileName = "" Then
						' Don't allow check to happen because no file has been identified
						sender.checked = False
					End If
				End If
			Else
				SavePollLine4 = False
				If SavePollLine1 = False And SavePollLine2 = False And SavePollLine3 = False And SavePollLine5 = False And SavePollLine6 = False And SavePollLine7 = False And SavePollLine8 = False And SavePollLine9 = False And SavePollLine10 = False And SavePollLine11 = False And SavePollLine12 = False And SavePollLine13 = False And SavePollLine14 = False And SavePollLine15 = False And SavePollLine16 = False And SavePollLine17 = False And SavePollLine18 = False And SavePollLine19 = False And SavePollLine20 = False Then
					' All boxes unchecked... Clear the Polling File Variable so a new one can be identified if the checkbox gets set.
					PollingFileName = ""
				End If
			End If
			
		Catch excep As Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
#End Region
	
End Class
