' Runs user-defined custom buttons as scripts and records new scripts by button presses. A custom
' button click looks up its category and script name in ArrayCustomButtons and hands them to
' RunScript. Recording begins in cmdNewScript_Click, which clears the buttons, shows the editing
' controls and turns on CommP2KPtr's script buffer. Each add button then appends one
' pipe-delimited command such as "WAIT|500|" and reports it through PrintStatus. Save or Cancel
' hide the editing controls again and rebuild the buttons with CreateCustomButtons. Option Strict
' Off is needed for the late-bound eventSender.name lookup below.
Option Strict Off
Option Explicit On
Partial Friend Class FormCustomButtons
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	''' <summary>
	''' Shared click handler for the custom buttons, with no Handles clause; the button's index
	''' comes from its control name rather than from eventArgs.
	''' </summary>
	Public Sub cmdCustButton_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs)

		Try

			'This procedure responds to the click to one of the custom buttons
			Dim Button_num As Integer
			Dim CatagoryName As String
			Dim ButtonName As String

			'Extract the custom button index from the Button name
			Button_num = CInt(Val(Mid(eventSender.name, 14)))

			' Column 2 of the row holds the category and column 3 the script name, the two values
			' RunScript needs.
			CatagoryName = ArrayCustomButtons(Button_num, 2)
			ButtonName = ArrayCustomButtons(Button_num, 3)

			'Show error if defunct entry
			If CatagoryName = "" Or CatagoryName = "<NONE>" Or ButtonName = "" Then
				IntResponse = MsgBox("This Button is not defined.  Go to Setup to define the button.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If

			' These globals are set before RunScript is called: a complete log and a single run
			' for each press.
			ScriptLogFileType = "COMPLETE"
			ScriptNumberOfTimesToRun = 1

			RunScript("CustomButton", CatagoryName, 0, ButtonName, False)


		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

	Private Sub cmdSetupCustomButtons_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupCustomButtons.Click

		Try

			' Only one setup window is kept; if it exists, a minimized window is restored and a
			' normal one is brought forward, while a maximized one is left as it is.
			If Not (FormCustomButtonsEntryPtr Is Nothing) Then
				If FormCustomButtonsEntryPtr.WindowState = FormWindowState.Minimized Then
					FormCustomButtonsEntryPtr.WindowState = FormWindowState.Normal
				ElseIf FormCustomButtonsEntryPtr.WindowState = FormWindowState.Normal Then 'bring to front
					FormCustomButtonsEntryPtr.BringToFront()
				End If

			Else
				' On first use the setup window is created as a centred MDI child of the main
				' form.
				FormCustomButtonsEntryPtr = New FormCustomButtonsEntry
				FormCustomButtonsEntryPtr.MdiParent = FormMDIMainPtr
				FormCustomButtonsEntryPtr.StartPosition = FormStartPosition.CenterScreen

				' Builds other than the full version call SetRadioCommVersion before the window is
				' shown.
				If Compile <> CompileType.FullVersion Then SetRadioCommVersion()

				FormCustomButtonsEntryPtr.Show()

			End If

			' The custom buttons are cleared in both branches, whether the setup window was reused
			' or newly created.
			ClearCustomButtons()

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub


	Private Sub cmdNewScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewScript.Click

		Try
			' The custom buttons are removed so the recording controls shown below take their
			' place.
			ClearCustomButtons()


			cmdSetupCustomButtons.Visible = False
			cmdNewScript.Visible = False


			'show the selection controls
			cmdSaveScript.Visible = True
			cmdCancel.Visible = True
			cmdAddWait.Visible = True
			txtAddWait.Visible = True
			lblTime.Visible = True
			cmdAddScriptFile.Visible = True
			ButtonAddPrompt.Visible = True
			chkAutoAddWaitBetweenCommands.Visible = True
			cmdPollResponsesP2K.Visible = True
			ButtonWaitForEnum.Visible = True
			ButtonAddFlexFile.Visible = True
			ButtonAddFlashFile.Visible = True


			'set the script buffer state to save testscript commands
			CommP2KPtr.SetScriptBufferState(True)
			' Both the buffer state on CommP2KPtr and the SaveScript flag are switched on here;
			' Cancel switches both off again.
			SaveScript = True

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub
	Private Sub cmdSaveScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveScript.Click

		Try
			' SaveTestScript runs before the controls are swapped back, so if it throws, the catch
			' leaves the editing controls on screen.
			SaveTestScript()

			cmdSetupCustomButtons.Visible = True
			cmdNewScript.Visible = True
			cmdSaveScript.Visible = False
			cmdCancel.Visible = False
			cmdAddWait.Visible = False
			txtAddWait.Visible = False
			lblTime.Visible = False
			chkAutoAddWaitBetweenCommands.Visible = False
			cmdAddScriptFile.Visible = False
			ButtonAddPrompt.Visible = False
			cmdPollResponsesP2K.Visible = False
			ButtonWaitForEnum.Visible = False
			ButtonAddFlexFile.Visible = False
			ButtonAddFlashFile.Visible = False

			' Rebuilds the custom buttons that ClearCustomButtons removed when recording began.
			CreateCustomButtons()

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub
	Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

		Try

			cmdSetupCustomButtons.Visible = True
			cmdNewScript.Visible = True
			cmdSaveScript.Visible = False
			cmdCancel.Visible = False
			cmdAddWait.Visible = False
			txtAddWait.Visible = False
			lblTime.Visible = False
			chkAutoAddWaitBetweenCommands.Visible = False
			cmdAddScriptFile.Visible = False
			ButtonAddPrompt.Visible = False
			cmdPollResponsesP2K.Visible = False
			ButtonWaitForEnum.Visible = False
			ButtonAddFlexFile.Visible = False
			ButtonAddFlashFile.Visible = False

			'stop saving testscript commands to the script buffer
			CommP2KPtr.SetScriptBufferState(False)
			SaveScript = False

			' Cancel ends in the same state as Save, minus the save, by rebuilding the buttons.
			CreateCustomButtons()

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

	Public Sub cmdAddWait_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddWait.Click

		Try
			' Each add handler clears the status with "NEW" before printing a confirmation at
			' level 1.
			PrintStatus("NEW", 0)
			' The text box content is inserted unchecked, so typing 500 buffers "WAIT|500|", which
			' the status line reports as 500 mS.
			CommP2KPtr.AddtoScriptBuffer("WAIT|" & txtAddWait.Text & "|")
			PrintStatus("Added Wait: " & txtAddWait.Text & "mS", 1)

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

	Private Sub FormCustomButtons_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

		Try
			' The logo takes focus at load, and the connection image starts red until other code
			' changes it.
			imgRCLogo.Focus()
			'default to red
			PictureBoxRadioConnection.Image = ImageRed

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub


	Private Sub cmdPollResponsesP2K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPollResponsesP2K.Click

		Try

			PrintStatus("NEW", 0)
			' The empty field between the pipes keeps the same COMMAND|argument| shape as commands
			' that carry an argument.
			CommP2KPtr.AddtoScriptBuffer("UNSOLPOLL_P2K||")
			PrintStatus("Added Unsolicited Poll P2K", 1)

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

	Private Sub cmdAddScriptFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddScriptFile.Click

		Try
			'allow the user to select a custom script file and add it to the buffer

			Dim FileName As String

			' OpenFileDialog1 belongs to FormGeneralPtr and is shared with other browse actions,
			' so filter, index, file name and title are all reset each time.
			FormGeneralPtr.OpenFileDialog1.Filter = "Test Command Script Files (*.tcs)|*.tcs"
			FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
			FormGeneralPtr.OpenFileDialog1.FileName = ""
			FormGeneralPtr.OpenFileDialog1.Title = "Browse for Script File to Add to this script"

			FormGeneralPtr.OpenFileDialog1.ShowDialog()
			FileName = FormGeneralPtr.OpenFileDialog1.FileName

			' FileName was cleared before ShowDialog, so cancelling the dialog leaves it empty and
			' nothing is added.
			If FileName = "" Then Exit Sub

			PrintStatus("NEW", 0)
			CommP2KPtr.AddtoScriptBuffer("FILE|" & FileName & "|")
			PrintStatus("Added Script File: " & FileName, 1)

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

	Private Sub ButtonAddPrompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddPrompt.Click

		Try
			'allow the user to enter a message and add it to the buffer
			Dim Message As String
			Message = InputBox("Please enter the message you would like to add with this prompt.", "Prompt Message Entry")
			' InputBox returns an empty string on Cancel or blank entry, and either case adds no
			' prompt.
			If Message = "" Then Exit Sub

			PrintStatus("NEW", 0)
			CommP2KPtr.AddtoScriptBuffer("PROMPT|" & Message & "|")
			PrintStatus("Added Prompt", 1)

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

	Private Sub ButtonWaitForEnum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWaitForEnum.Click

		Try

			PrintStatus("NEW", 0)
			' The argument TRUE is the only value this button ever buffers for USBFINDDEVICE.
			CommP2KPtr.AddtoScriptBuffer("USBFINDDEVICE|TRUE|")
			PrintStatus("Added Wait for enumeration", 1)

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

	Private Sub ButtonAddFlexFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddFlexFile.Click

		Try
			'allow the user to select a flex file and add it to the buffer

			Dim FileName As String

			FormGeneralPtr.OpenFileDialog1.Filter = "Flex Files (*.hs)|*.hs"
			FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
			FormGeneralPtr.OpenFileDialog1.FileName = ""
			FormGeneralPtr.OpenFileDialog1.Title = "Browse for Flex File to Add to this script"

			FormGeneralPtr.OpenFileDialog1.ShowDialog()
			FileName = FormGeneralPtr.OpenFileDialog1.FileName

			If FileName = "" Then Exit Sub

			PrintStatus("NEW", 0)
			CommP2KPtr.AddtoScriptBuffer("FLEX|" & FileName & "|")
			PrintStatus("Added Flex File: " & FileName, 1)

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub
	Private Sub ButtonAddFlashFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddFlashFile.Click

		Try
			'allow the user to select a flash file and add it to the buffer

			Dim FileName As String

			' One filter entry covers all four flash extensions, so they are listed together in a
			' single choice.
			FormGeneralPtr.OpenFileDialog1.Filter = "Flash Files (*.shx;*.sbf;*.zip;*.gz)|*.shx;*.sbf;*.zip;*.gz"
			FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
			FormGeneralPtr.OpenFileDialog1.FileName = ""
			FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"

			FormGeneralPtr.OpenFileDialog1.ShowDialog()
			FileName = FormGeneralPtr.OpenFileDialog1.FileName

			If FileName = "" Then Exit Sub

			PrintStatus("NEW", 0)
			CommP2KPtr.AddtoScriptBuffer("FLASH|" & FileName & "|")
			PrintStatus("Added Flash File: " & FileName, 1)

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)

		End Try

	End Sub

    Private Sub NumericUpDownDeviceNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDeviceNumber.ValueChanged

        ' Nothing is done while FormCustomButtonsPtr is still Nothing, so a value change made
        ' while that pointer is unset does not touch the device.
        If FormCustomButtonsPtr Is Nothing Then Exit Sub

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The Decimal value is passed with implicit conversion under Option Strict Off; the device
        ' is switched first so the two refresh calls that follow read the newly chosen device.
        CommP2KPtr.USB_SetDeviceNumber(NumericUpDownDeviceNumber.Value)

        GetIPandPort()
        UpdateConnectedDeviceName()


        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub
    Private Sub cmdPollResponsesQC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPollResponsesQC.Click

        Try

            PrintStatus("NEW", 0)
            ' Same shape as the P2K poll command, differing only in its command word.
            CommP2KPtr.AddtoScriptBuffer("UNSOLPOLL_QC||")
            PrintStatus("Added Unsolicited Poll QC", 1)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

End Class
