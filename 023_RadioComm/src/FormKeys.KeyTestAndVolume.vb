Partial Class FormKeys
    Inherits System.Windows.Forms.Form

    Private Sub CmdKeyTestStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdKeyTestStop.Click
        ' This only clears the flag. It sends no release, so a key held down in press-only mode
        ' stays pressed on the handset and keeps its "Pressed" entry.
        KeyPolling = 0
    End Sub
    Private Sub cmdKEYSSprkPhne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKEYSSprkPhne.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKEYSSprkPhne.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "31", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(49) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "8031", "", True)
                ButtonArray(49) = "Pressed"
                cmdKEYSSprkPhne.BackColor = ButtonColorGreen
            ElseIf ButtonArray(49) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "0031", "", True)
                ButtonArray(49) = "NotPressed"
                cmdKEYSSprkPhne.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    Private Sub cmdKeyCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeyCode.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeyCode.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, txtKeyCode.Text, "", True)
            ' Unlike the fixed keys, this button is left green after a single press and release.
            cmdKeyCode.BackColor = ButtonColorGreen
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(255) = "NotPressed" Then
                ' The hold state for every typed code is kept in slot 255. The release below is
                ' built from the text as it is when released, so the text must be left unchanged
                ' between press and release for the same key to be let go. For example, text 3E
                ' gives 803E to press and 003E to release.
                CommP2K("KEY_PRESS", AnsP2K, "80" & txtKeyCode.Text, "", True)
                ButtonArray(255) = "Pressed"
                cmdKeyCode.BackColor = ButtonColorGreen
            ElseIf ButtonArray(255) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "00" & txtKeyCode.Text, "", True)
                ButtonArray(255) = "NotPressed"
                cmdKeyCode.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    Private Sub cmdKeysJogdialLeft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJogdialLeft.Click
        ' Hold state for key code 42 is kept in slot 66, which is shared with the first carrier
        ' button in GSM mode.
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysJogdialLeft.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "42", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(66) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "8042", "", True)
                ButtonArray(66) = "Pressed"
                cmdKeysJogdialLeft.BackColor = ButtonColorGreen
            ElseIf ButtonArray(66) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "0042", "", True)
                ButtonArray(66) = "NotPressed"
                cmdKeysJogdialLeft.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    Private Sub cmdKeysJogdialRight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJogdialRight.Click
        ' Hold state for key code 41 is kept in slot 65.
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysJogdialRight.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "41", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(65) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "8041", "", True)
                ButtonArray(65) = "Pressed"
                cmdKeysJogdialRight.BackColor = ButtonColorGreen
            ElseIf ButtonArray(65) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "0041", "", True)
                ButtonArray(65) = "NotPressed"
                cmdKeysJogdialRight.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    Private Sub cmdKeysScrollDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysScrollDown.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysScrollDown.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "0D", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(13) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "800D", "", True)
                ButtonArray(13) = "Pressed"
                cmdKeysScrollDown.BackColor = ButtonColorGreen
            ElseIf ButtonArray(13) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "000D", "", True)
                ButtonArray(13) = "NotPressed"
                cmdKeysScrollDown.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    Private Sub cmdKeysScrollUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysScrollUp.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysScrollUp.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "0C", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(12) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "800C", "", True)
                ButtonArray(12) = "Pressed"
                cmdKeysScrollUp.BackColor = ButtonColorGreen
            ElseIf ButtonArray(12) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "000C", "", True)
                ButtonArray(12) = "NotPressed"
                cmdKeysScrollUp.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    Private Sub cmdKeysVAVR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysVAVR.Click
        If optQCCommands.Checked = True Then
        ElseIf optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
            cmdKeysVAVR.BackColor = ButtonColorOrig
            ' Code "2B" is 43 decimal. This is the largest index in the class and sets the minimum
            ' ButtonArray size of 44.
            CommP2K("KEYS", AnsP2K, "2B", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
            If ButtonArray(43) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "802B", "", True)
                ButtonArray(43) = "Pressed"
                cmdKeysVAVR.BackColor = ButtonColorGreen
            ElseIf ButtonArray(43) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "002B", "", True)
                ButtonArray(43) = "NotPressed"
                cmdKeysVAVR.BackColor = ButtonColorOrig
            End If
        End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
    End Sub
    Private Sub cmdKeysVolDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysVolDown.Click
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysVolDown.BackColor = ButtonColorOrig
                ' Code "18" is 24 decimal, matching ButtonArray index 24.
                CommP2K("KEYS", AnsP2K, "18", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                If ButtonArray(24) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8018", "", True)
                    ButtonArray(24) = "Pressed"
                    cmdKeysVolDown.BackColor = ButtonColorGreen
                ElseIf ButtonArray(24) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0018", "", True)
                    ButtonArray(24) = "NotPressed"
                    cmdKeysVolDown.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            CommQC("KeyPress", AnsQC, "0055", "", True)
        End If
    End Sub
    Private Sub cmdKeysVolUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysVolUp.Click
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysVolUp.BackColor = ButtonColorOrig
                ' Code "17" is 23 decimal, matching ButtonArray index 23.
                CommP2K("KEYS", AnsP2K, "17", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                If ButtonArray(23) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8017", "", True)
                    ButtonArray(23) = "Pressed"
                    cmdKeysVolUp.BackColor = ButtonColorGreen
                ElseIf ButtonArray(23) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0017", "", True)
                    ButtonArray(23) = "NotPressed"
                    cmdKeysVolUp.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' The QC volume codes "0054" and "0055" are consecutive, like the P2K codes "17" and
            ' "18".
            CommQC("KeyPress", AnsQC, "0054", "", True)
        End If
    End Sub
    Private Sub cmdKeyTestStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeyTestStart.Click
        Try
            KeyPolling = 1
            txtKEY_TEST.Text = ""
            Do While KeyPolling = 1
                Call CommP2K("KEY_TEST", AnsP2K, "01", HexOut, True)
                If HexOut <> "" Then txtKEY_TEST.Text = txtKEY_TEST.Text & HexOut & vbCrLf
                Application.DoEvents()
            Loop
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub FormKeys_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim m As Integer
        Try
            Me.Icon = FormMDIMainPtr.Icon
            For m = 0 To 255
                ButtonArray(m) = "NotPressed"
            Next
            ' QC key commands exist only for the CDMA1X family.
            optQCCommands.Visible = (MA = MAType.CDMA1X)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub FormKeys_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Ends a running key test loop when the window closes.
        KeyPolling = 0
    End Sub

End Class
