' Ties the "save poll" check boxes numbered 5 to 20 to the form's shared polling-file state, so
' that any number of poll lines can be logged to one text file. Checking a box sets its
' SavePollLine flag and, if no file is chosen yet, asks the user for one through
' GetPollingFileName. If the user picks no file, the handler unchecks its own box, which re-enters
' the same handler on its unchecked path. Unchecking a box clears its flag and forgets
' PollingFileName once all twenty flags are False, so the next box checked asks for a file again.
Partial Public Class FormCDMA1X_Diag3
    Inherits System.Windows.Forms.Form

#Region "Variable Declarations"

#End Region

    ''' <summary>
    ''' Keeps SavePollLine5 in step with its check box and keeps PollingFileName set only while at
    ''' least one SavePollLine flag is True. This is the pattern all sixteen handlers here follow,
    ''' differing only in which flag they set and which flag they leave out of the all-clear test.
    ''' </summary>
    Private Sub CheckBoxSavePoll5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll5.CheckedChanged
        Try
            ' sender is an Object, so Checked is reached by late binding at run time rather than
            ' through a typed CheckBox reference.
            If sender.checked = True Then
                SavePollLine5 = True
                ' The file name is shared by every poll line, so the user is asked only when no
                ' other box has supplied one yet. With box 3 already checked and a file chosen,
                ' checking box 5 just sets its flag and logs to that same file.
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        ' Unchecking here raises CheckedChanged again, and the nested call takes
                        ' the Else branch and resets SavePollLine5 to False. For example, checking
                        ' box 5 with no file and cancelling the dialog ends with SavePollLine5
                        ' False, the box clear and PollingFileName still "".
                        sender.checked = False
                    End If
                End If
            Else
                ' The flag is cleared before the all-clear test below, and the test leaves out
                ' this handler's own flag for the same reason.
                SavePollLine5 = False
                ' Uses non-short-circuit And, so all nineteen other flags are read every time.
                ' With only boxes 5 and 9 checked, unchecking 5 keeps the file name because
                ' SavePollLine9 is True; unchecking 9 afterwards finds every flag False and clears
                ' it.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    ' Resetting to "" is what makes the next checked box prompt for a new file.
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            ' Exceptions from the late-bound calls or the dialog are passed to the shared handler,
            ' and the flags stay as far as they got before the failure.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine6, with SavePollLine6 left out of the all-clear
    ''' test.
    ''' </summary>
    Private Sub CheckBoxSavePoll6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll6.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine6 = True
                ' An empty name means no box has chosen a file yet, or every box was unchecked
                ' since the last one was chosen.
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        ' This re-entry runs the Else branch, which sets SavePollLine6 back to
                        ' False, so a cancelled prompt never leaves the flag True.
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine6 = False
                ' PollingFileName is cleared only when this box was the last one checked among all
                ' twenty.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine7.
    ''' </summary>
    Private Sub CheckBoxSavePoll7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll7.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine7 = True
                If PollingFileName = "" Then
                    ' The name returned is either "" or a path that contains a folder separator,
                    ' because GetPollingFileName filters out anything else.
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                ' Clearing the flag first means the test below needs only the other nineteen
                ' flags.
                SavePollLine7 = False
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine8.
    ''' </summary>
    Private Sub CheckBoxSavePoll8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll8.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine8 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        ' A selection rejected by GetPollingFileName, such as a bare name with no
                        ' folder, also ends up here and unchecks the box.
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine8 = False
                ' Any single other flag still True keeps the current file for the remaining lines.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine9.
    ''' </summary>
    Private Sub CheckBoxSavePoll9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll9.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine9 = True
                If PollingFileName = "" Then
                    ' The dialog is modal, so this handler waits here until the user closes it.
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine9 = False
                ' Lists every flag from 1 to 20 except SavePollLine9.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine10.
    ''' </summary>
    Private Sub CheckBoxSavePoll10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll10.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine10 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        ' On the re-entered call PollingFileName is still "", so the all-clear
                        ' test there leaves it "".
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine10 = False
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine11.
    ''' </summary>
    Private Sub CheckBoxSavePoll11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll11.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine11 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine11 = False
                ' Lists every flag except SavePollLine11; any flag added later has to be added to
                ' all of these conditions as well.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine12.
    ''' </summary>
    Private Sub CheckBoxSavePoll12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll12.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine12 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        ' Unchecking re-fires this handler, and the nested Else branch undoes the
                        ' True set just above.
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine12 = False
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine13.
    ''' </summary>
    Private Sub CheckBoxSavePoll13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll13.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine13 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine13 = False
                ' Lists every flag except SavePollLine13.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine14.
    ''' </summary>
    Private Sub CheckBoxSavePoll14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll14.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine14 = True
                If PollingFileName = "" Then
                    ' When several boxes are checked one after another with no file yet, the first
                    ' one prompts and the rest reuse its answer.
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine14 = False
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine15.
    ''' </summary>
    Private Sub CheckBoxSavePoll15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll15.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine15 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine15 = False
                ' Lists every flag except SavePollLine15.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine16.
    ''' </summary>
    Private Sub CheckBoxSavePoll16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll16.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine16 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        ' The box ends unchecked and SavePollLine16 ends False once the nested
                        ' call returns.
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine16 = False
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine17.
    ''' </summary>
    Private Sub CheckBoxSavePoll17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll17.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine17 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine17 = False
                ' Lists every flag except SavePollLine17.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine18 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine18.
    ''' </summary>
    Private Sub CheckBoxSavePoll18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll18.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine18 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine18 = False
                ' Lists every flag except SavePollLine18.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine19 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine19.
    ''' </summary>
    Private Sub CheckBoxSavePoll19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll19.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine19 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine19 = False
                ' Lists every flag except SavePollLine19.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine20 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as box 5, applied to SavePollLine20, the highest-numbered flag.
    ''' </summary>
    Private Sub CheckBoxSavePoll20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSavePoll20.CheckedChanged
        Try
            If sender.checked = True Then
                SavePollLine20 = True
                If PollingFileName = "" Then
                    PollingFileName = GetPollingFileName()
                    If PollingFileName = "" Then
                        sender.checked = False
                    End If
                End If
            Else
                SavePollLine20 = False
                ' Lists flags 1 to 19, so it stops one flag short of the other handlers' lists.
                If Not SavePollLine1 And Not SavePollLine2 And Not SavePollLine3 And Not SavePollLine4 And Not SavePollLine5 And Not SavePollLine6 And Not SavePollLine7 And Not SavePollLine8 And Not SavePollLine9 And Not SavePollLine10 And Not SavePollLine11 And Not SavePollLine12 And Not SavePollLine13 And Not SavePollLine14 And Not SavePollLine15 And Not SavePollLine16 And Not SavePollLine17 And Not SavePollLine18 And Not SavePollLine19 Then
                    PollingFileName = ""
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Prompts for a text file through the save dialog that lives on the form reached by
    ''' FormGeneralPtr, and returns the chosen path or "" when none was usable. The check-box
    ''' handlers treat "" as a refusal and uncheck their box.
    ''' </summary>
    Private Function GetPollingFileName() As String
        ' Holds the dialog's FileName so it can be checked before it is returned.
        Dim TmpString As String
        Try
            ' Every property is set again on each call because the dialog belongs to another form
            ' and may still hold settings from its other uses.
            ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.Filter = "TXT Files (*.TXT)|*.TXT"
            ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.DefaultExt = ".TXT"
            ' Clearing FileName first means a dialog closed without a choice leaves it "", which
            ' the check below turns into a refusal.
            ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.FileName = ""
            ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
            ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            ' When the chosen file already exists, the dialog asks before returning it, and the
            ' handlers go on to use that name.
            ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
            ' The DialogResult is not read; the outcome is judged only from FileName afterwards.
            ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.ShowDialog()
        Catch ex As Exception
            ' After a reported exception, execution still continues to read FileName below.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
        ' Read outside the Try, so this runs whether or not the dialog setup succeeded.
        TmpString = ModuleGlobalVariables.FormGeneralPtr.SaveFileDialog1.FileName
        ' InStr is 1-based and returns 0 when the folder separator is absent, so only names with a folder part are
        ' kept. For example, "C:\Logs\poll.txt" is returned and "poll.txt" becomes "".
        If TmpString = "" Or InStr(1, TmpString, IO.Path.DirectorySeparatorChar) = 0 Then TmpString = ""
        ' The caller stores this in PollingFileName, where "" means no file is selected.
        Return TmpString
    End Function
End Class
