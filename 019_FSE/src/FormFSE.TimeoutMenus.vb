' Handles the command-timeout submenu: each preset item sets CmdTimeout to a fixed number of
' seconds, and the user item prompts for a digits-only value. Every handler follows the same
' order. It updates CmdTimeout, then moves the checkmark so only the chosen item among the eight
' listed is checked. It then saves the value with SaveSetting under FSE/Settings/CommandTimeout
' and passes it to CommP2KPtr.SetCmdTimeout. Because saving comes before the call on CommP2KPtr,
' the stored setting is written even if that call throws, and any exception goes to ErrorHandler
' with an empty message.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Partial Public Class FormFSE
	Inherits System.Windows.Forms.Form
#Region "Event Handlers"


    ''' <summary>
    ''' Selects the 5-second preset; the preset handlers below differ only in the number and in
    ''' which item is checked.
    ''' </summary>
    Private Sub MenuCmdTimeout5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdTimeout5.Click
        Try
            CmdTimeout = 5
            Me.MenuCmdTimeout1.Checked = False
            Me.MenuCmdTimeout3.Checked = False
            Me.MenuCmdTimeout5.Checked = True
            Me.MenuCmdTimeout10.Checked = False
            Me.MenuCmdTimeout15.Checked = False
            Me.MenuCmdTimeout20.Checked = False
            Me.MenuCmdTimeout30.Checked = False
            Me.MenuCmdTimeoutUser.Checked = False
            ' A preset replaces any custom value, so the user item's caption is reset to show that
            ' no custom value is in effect.
            Me.MenuCmdTimeoutUser.Text = "User Def (Not Set)"

            ' Str gives a non-negative number a leading space for the sign, e.g. Str(5) returns "
            ' 5", so Trim makes the stored text "5".
            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            ' The return value is kept in AnsGeneral; nothing in these handlers inspects it.
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

        Catch Ex As Exception
            ErrorHandler(Ex, "", Nothing, Nothing)
        End Try
    End Sub

 
    Private Sub MenuCmdTimeout10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdTimeout10.Click
        Try
            CmdTimeout = 10
            Me.MenuCmdTimeout1.Checked = False
            Me.MenuCmdTimeout3.Checked = False
            Me.MenuCmdTimeout5.Checked = False
            Me.MenuCmdTimeout10.Checked = True
            Me.MenuCmdTimeout15.Checked = False
            Me.MenuCmdTimeout20.Checked = False
            Me.MenuCmdTimeout30.Checked = False
            Me.MenuCmdTimeoutUser.Checked = False
            Me.MenuCmdTimeoutUser.Text = "User Def (Not Set)"

            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

        Catch Ex As Exception
            ErrorHandler(Ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdTimeout15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdTimeout15.Click
        Try
            CmdTimeout = 15
            Me.MenuCmdTimeout1.Checked = False
            Me.MenuCmdTimeout3.Checked = False
            Me.MenuCmdTimeout5.Checked = False
            Me.MenuCmdTimeout10.Checked = False
            Me.MenuCmdTimeout15.Checked = True
            Me.MenuCmdTimeout20.Checked = False
            Me.MenuCmdTimeout30.Checked = False
            Me.MenuCmdTimeoutUser.Checked = False
            Me.MenuCmdTimeoutUser.Text = "User Def (Not Set)"

            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

        Catch Ex As Exception
            ErrorHandler(Ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdTimeout20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdTimeout20.Click
        Try
            CmdTimeout = 20
            Me.MenuCmdTimeout1.Checked = False
            Me.MenuCmdTimeout3.Checked = False
            Me.MenuCmdTimeout5.Checked = False
            Me.MenuCmdTimeout10.Checked = False
            Me.MenuCmdTimeout15.Checked = False
            Me.MenuCmdTimeout20.Checked = True
            Me.MenuCmdTimeout30.Checked = False
            Me.MenuCmdTimeoutUser.Checked = False
            Me.MenuCmdTimeoutUser.Text = "User Def (Not Set)"

            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

        Catch Ex As Exception
            ErrorHandler(Ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdTimeout30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdTimeout30.Click
        Try
            CmdTimeout = 30
            Me.MenuCmdTimeout1.Checked = False
            Me.MenuCmdTimeout3.Checked = False
            Me.MenuCmdTimeout5.Checked = False
            Me.MenuCmdTimeout10.Checked = False
            Me.MenuCmdTimeout15.Checked = False
            Me.MenuCmdTimeout20.Checked = False
            Me.MenuCmdTimeout30.Checked = True
            Me.MenuCmdTimeoutUser.Checked = False
            Me.MenuCmdTimeoutUser.Text = "User Def (Not Set)"

            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

        Catch Ex As Exception
            ErrorHandler(Ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps prompting until the entry contains only the characters 0 to 9, or until the box
    ''' returns an empty string.
    ''' </summary>
    Private Sub MenuCmdTimeoutUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdTimeoutUser.Click
        Dim InputStr, ValidStr As String
        Dim I As Integer
        Try
            InputStr = ""
            ValidStr = ""
            I = 0
            Do
                InputStr = InputBox("Enter the # of seconds desired for command timeout.", "Command Timeout Manual Entry")
                ' InputBox returns an empty string both on Cancel and on OK with nothing typed, so
                ' either leaves the current timeout, checkmarks and caption untouched.
                If InputStr = "" Then Exit Sub
                'determine if user input is valid
                ValidStr = "0123456789"
                For I = 1 To Len(InputStr)
                    If InStr(ValidStr, Mid(InputStr, I, 1)) = 0 Then
                        ' Continue Do leaves the For and restarts the outer Do, so a single bad
                        ' character, e.g. in "1a", brings the prompt back; a minus sign or decimal
                        ' point is rejected the same way.
                        Continue Do
                    End If
                Next
                ' Reached only when every character passed the digit check; an all-digit entry
                ' such as "45" falls through to here.
                Exit Do
            Loop

            ' With Option Strict Off the digit string is converted implicitly to CmdTimeout's
            ' type; a failed conversion ends up in the Catch below.
            CmdTimeout = InputStr
            ' The caption shows the value after conversion, e.g. "User Def (45 Sec)" for input 45.
            Me.MenuCmdTimeoutUser.Text = "User Def (" & CmdTimeout & " Sec)"
            Me.MenuCmdTimeout1.Checked = False
            Me.MenuCmdTimeout3.Checked = False
            Me.MenuCmdTimeout5.Checked = False
            Me.MenuCmdTimeout10.Checked = False
            Me.MenuCmdTimeout15.Checked = False
            Me.MenuCmdTimeout20.Checked = False
            Me.MenuCmdTimeout30.Checked = False
            Me.MenuCmdTimeoutUser.Checked = True

            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
        Catch Ex As Exception
            ErrorHandler(Ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region
End Class
