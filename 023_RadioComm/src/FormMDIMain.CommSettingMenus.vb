' Menu handlers on the main form that change communication settings: command retry count, command
' timeout, serial port, baud rate and FSAC command timeout. The retry and timeout handlers assign
' a shared setting variable, check only the chosen item in its menu group, persist the value under
' the "RadioComm"/"Settings" section with SaveSetting, and refresh a status bar panel. Command
' timeout handlers also pass the new value to CommP2KPtr.SetCmdTimeout, keeping its return in
' AnsGeneral, while the FSAC handlers only store and save. Port and baud items hand everything to
' SetupCommPort, reusing the current baud rate or port for the argument they leave unchanged. Any
' exception in a handler goes to ErrorHandler.
Option Strict Off
Option Explicit On
Partial Friend Class FormMDIMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Sets one command retry; MenuCmdRetries2 and MenuCmdRetries3 follow the same steps with their
	''' own counts.
	''' </summary>
	Public Sub MenuCmdRetries1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdRetries1.Click
		Try 
			
			' set the command retries
			CmdRetries = 1
			' All four retry items, including 0, are written so that exactly one stays checked,
			' whichever item was checked before.
			MenuCmdRetries0.Checked = False
			MenuCmdRetries1.Checked = True
			MenuCmdRetries2.Checked = False
			MenuCmdRetries3.Checked = False
			' Str gives a positive number a leading space (" 1"), so Trim makes the saved value
			' "1".
			SaveSetting("RadioComm", "Settings", "CommandRetries", Trim(Str(CmdRetries)))
			' The status panel is padded on both sides, for example " CR: 1 ".
			StatusBarCR.Text = " CR: " & CStr(CmdRetries) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdRetries2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdRetries2.Click
		Try 
			
			' set the command retries
			CmdRetries = 2
			MenuCmdRetries0.Checked = False
			MenuCmdRetries1.Checked = False
			MenuCmdRetries2.Checked = True
			MenuCmdRetries3.Checked = False
			SaveSetting("RadioComm", "Settings", "CommandRetries", Trim(Str(CmdRetries)))
			StatusBarCR.Text = " CR: " & CStr(CmdRetries) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdRetries3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdRetries3.Click
		Try 
			
			' set the command retries
			CmdRetries = 3
			MenuCmdRetries0.Checked = False
			MenuCmdRetries1.Checked = False
			MenuCmdRetries2.Checked = False
			MenuCmdRetries3.Checked = True
			SaveSetting("RadioComm", "Settings", "CommandRetries", Trim(Str(CmdRetries)))
			StatusBarCR.Text = " CR: " & CStr(CmdRetries) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	''' <summary>
	''' Each preset timeout handler below repeats this sequence and differs only in the value and
	''' which item it checks.
	''' </summary>
	Public Sub MenuCmdTimeout1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeout1.Click
		Try 
			
			CmdTimeout = 1
			MenuCmdTimeout1.Checked = True
			MenuCmdTimeout3.Checked = False
			MenuCmdTimeout5.Checked = False
			MenuCmdTimeout10.Checked = False
			MenuCmdTimeout15.Checked = False
			MenuCmdTimeout20.Checked = False
			MenuCmdTimeout30.Checked = False
			' Choosing a preset unchecks the user-defined item and resets its label, so the label
			' no longer shows a stale custom value.
			MenuCmdTimeoutUser.Checked = False
			MenuCmdTimeoutUser.Text = "User Def (Not Set)"
			' The value is saved and the menus are updated before the comm object is told; if
			' SetCmdTimeout throws, those changes remain and only the status panel keeps its old
			' text.
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			' The same value that was just saved is applied to the live comm object.
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdTimeout10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeout10.Click
		Try 
			
			CmdTimeout = 10
			MenuCmdTimeout1.Checked = False
			MenuCmdTimeout3.Checked = False
			MenuCmdTimeout5.Checked = False
			MenuCmdTimeout10.Checked = True
			MenuCmdTimeout15.Checked = False
			MenuCmdTimeout20.Checked = False
			MenuCmdTimeout30.Checked = False
			MenuCmdTimeoutUser.Checked = False
			MenuCmdTimeoutUser.Text = "User Def (Not Set)"
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdTimeout15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeout15.Click
		Try 
			
			CmdTimeout = 15
			MenuCmdTimeout1.Checked = False
			MenuCmdTimeout3.Checked = False
			MenuCmdTimeout5.Checked = False
			MenuCmdTimeout10.Checked = False
			MenuCmdTimeout15.Checked = True
			MenuCmdTimeout20.Checked = False
			MenuCmdTimeout30.Checked = False
			MenuCmdTimeoutUser.Checked = False
			MenuCmdTimeoutUser.Text = "User Def (Not Set)"
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdTimeout20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeout20.Click
		Try 
			
			CmdTimeout = 20
			MenuCmdTimeout1.Checked = False
			MenuCmdTimeout3.Checked = False
			MenuCmdTimeout5.Checked = False
			MenuCmdTimeout10.Checked = False
			MenuCmdTimeout15.Checked = False
			MenuCmdTimeout20.Checked = True
			MenuCmdTimeout30.Checked = False
			MenuCmdTimeoutUser.Checked = False
			MenuCmdTimeoutUser.Text = "User Def (Not Set)"
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdTimeout3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeout3.Click
		Try 
			
			CmdTimeout = 3
			MenuCmdTimeout1.Checked = False
			MenuCmdTimeout3.Checked = True
			MenuCmdTimeout5.Checked = False
			MenuCmdTimeout10.Checked = False
			MenuCmdTimeout15.Checked = False
			MenuCmdTimeout20.Checked = False
			MenuCmdTimeout30.Checked = False
			MenuCmdTimeoutUser.Checked = False
			MenuCmdTimeoutUser.Text = "User Def (Not Set)"
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdTimeout30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeout30.Click
		Try 
			
			CmdTimeout = 30
			MenuCmdTimeout1.Checked = False
			MenuCmdTimeout3.Checked = False
			MenuCmdTimeout5.Checked = False
			MenuCmdTimeout10.Checked = False
			MenuCmdTimeout15.Checked = False
			MenuCmdTimeout20.Checked = False
			MenuCmdTimeout30.Checked = True
			MenuCmdTimeoutUser.Checked = False
			MenuCmdTimeoutUser.Text = "User Def (Not Set)"
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuCmdTimeout5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeout5.Click
		Try 
			
			CmdTimeout = 5
			MenuCmdTimeout1.Checked = False
			MenuCmdTimeout3.Checked = False
			MenuCmdTimeout5.Checked = True
			MenuCmdTimeout10.Checked = False
			MenuCmdTimeout15.Checked = False
			MenuCmdTimeout20.Checked = False
			MenuCmdTimeout30.Checked = False
			MenuCmdTimeoutUser.Checked = False
			MenuCmdTimeoutUser.Text = "User Def (Not Set)"
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	''' <summary>
	''' Prompts for a custom command timeout and loops until the entry contains only digits or the
	''' user cancels.
	''' </summary>
	Public Sub MenuCmdTimeoutUser_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdTimeoutUser.Click
		Dim TempString As String
		Dim Index, LenTemp As Integer
		Try 
			
' Jump target for re-prompting when the entry contains anything other than a digit.
TryAgain: 
			
			InputAnswer = InputBox("Enter the # of seconds desired for command timeout.", "Command Timeout Manual Entry", "")
			' Cancel or an empty entry returns "", which leaves every setting, check mark and
			' label as it was.
			If InputAnswer = "" Then Exit Sub
			
			TempString = "0123456789"
			LenTemp = Len(InputAnswer)
			' Each character must be found in "0123456789"; for "12a" the 'a' gives InStr = 0 and
			' the prompt is shown again, and "-5" or "1.5" are rejected the same way, while "0"
			' passes.
			For Index = 1 To LenTemp
				If InStr(TempString, Mid(InputAnswer, Index, 1)) = 0 Then GoTo TryAgain
			Next 
			
			' Under Option Strict Off the digit string converts implicitly, so "007" becomes 7; a
			' digit string too large for CmdTimeout's type throws here and goes to ErrorHandler
			' before anything changes.
			CmdTimeout = InputAnswer
			' The custom item's label shows the value in use, for example "User Def (45 Sec)".
			MenuCmdTimeoutUser.Text = "User Def (" & CStr(CmdTimeout) & " Sec)"
			MenuCmdTimeout1.Checked = False
			MenuCmdTimeout3.Checked = False
			MenuCmdTimeout5.Checked = False
			MenuCmdTimeout10.Checked = False
			MenuCmdTimeout15.Checked = False
			MenuCmdTimeout20.Checked = False
			MenuCmdTimeout30.Checked = False
			' The custom item becomes the only checked timeout, mirroring what the preset handlers
			' do for their own items.
			MenuCmdTimeoutUser.Checked = True
			SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
    ''' <summary>
    ''' Changes only the port; the current BaudRate is passed so the speed stays the same.
    ''' </summary>
    Public Sub MenuCOM1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCOM1.Click
        Try

            ' SetupCommPort receives the port number directly; COM2 to COM4 differ only in this
            ' number.
            SetupCommPort(1, BaudRate)

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub
	
    Public Sub MenuCOM2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCOM2.Click
        Try

            SetupCommPort(2, BaudRate)

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub
	
    Public Sub MenuCOM3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCOM3.Click
        Try

            SetupCommPort(3, BaudRate)

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub
	
    Public Sub MenuCOM4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCOM4.Click
        Try

            SetupCommPort(4, BaudRate)

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub
	
    ''' <summary>
    ''' Changes only the speed; the current CommPort is passed so the port stays the same.
    ''' </summary>
    Public Sub MenuForceBaudRate115200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuForceBaudRate115200.Click
        Try

            ' The baud rate is a literal here, not taken from a stored setting.
            SetupCommPort(CommPort, 115200)

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

    Public Sub MenuForceBaudRate19200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuForceBaudRate19200.Click
        Try

            SetupCommPort(CommPort, 19200)

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

    Public Sub MenuForceBaudRate38400_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuForceBaudRate38400.Click
        Try

            SetupCommPort(CommPort, 38400)

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

	
	''' <summary>
	''' The FSAC timeout has just two menu choices, the fixed 600 and a user-defined value.
	''' </summary>
	Public Sub MenuFSACCmdTime600_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuFSACCmdTime600.Click
		Try 
			
			' set the FSAC command timeout
			FSACCmdTimeout = 600
			MenuFSACCmdTime600.Checked = True
			MenuFSACCmdTimeUser.Checked = False
			' Resetting the label shows that no custom FSAC value is in use after choosing the
			' preset.
			MenuFSACCmdTimeUser.Text = "User Def (Not Set)"
			' The FSAC value is only stored and saved; no status panel or comm object call is made
			' for it.
			SaveSetting("RadioComm", "Settings", "FSACCommandTimeout", Trim(Str(FSACCmdTimeout)))
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Public Sub MenuFSACCmdTimeUser_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuFSACCmdTimeUser.Click
		Try 
			
			' Cancel or an empty entry exits with no change, as in the command timeout prompt.
			InputAnswer = InputBox("Enter the # of seconds desired for FSAC command timeout.", "FSAC Command Timeout Manual Entry", "")
			If InputAnswer = "" Then Exit Sub
			
			' The text converts implicitly under Option Strict Off; input such as "abc" throws
			' here, so ErrorHandler receives it before any menu or saved value changes.
			FSACCmdTimeout = InputAnswer
			MenuFSACCmdTime600.Checked = False
			MenuFSACCmdTimeUser.Checked = True
            ' For example an entry of "900" produces the label "User Def (900 Sec)".
            MenuFSACCmdTimeUser.Text = "User Def (" & CStr(FSACCmdTimeout) & " Sec)"
			' Saved with the same Trim(Str(...)) form as the preset, so both choices are stored
			' the same way.
			SaveSetting("RadioComm", "Settings", "FSACCommandTimeout", Trim(Str(FSACCmdTimeout)))
			
		Catch excep As Exception
			
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
End Class
