' Click handlers that send simulated key presses to a connected phone through one of two command
' paths, chosen by radio buttons: CommP2K when optMotorolaCommands is checked and CommQC when
' optQCCommands is checked. On the CommP2K path, optPressRelease sends one KEYS command carrying a
' two-digit hex key code. optPressOnlyReleaseOnly instead turns each button into a toggle: the
' first click sends KEY_PRESS with 80 in front of the code and the next click sends it with 00 in
' front. The toggle state lives in the shared ButtonArray, indexed by the decimal value of the key
' code, and the button turns green while its slot holds Pressed. A separate start/stop pair runs a
' polling loop on the UI thread, driven by the shared KeyPolling flag.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Most key handlers check this first to pick the CommP2K path. The center-right softkey, Menu
    ''' and VAVR handlers never read it: whenever optQCCommands is unchecked, they go straight to
    ''' the press-mode options.
    ''' </summary>
    Public WithEvents optMotorolaCommands As System.Windows.Forms.RadioButton

    '-------------------------------------------------
    Private Sub CmdKeyTestStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdKeyTestStop.Click
        ' Any value other than 1 ends the loop in cmdKeyTestStart_Click at its next check. This
        ' click can only be handled while that loop runs because the loop yields to the message
        ' queue on every pass.
        KeyPolling = 0
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeyTestStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeyTestStart.Click
        ' Polls the radio for pressed keys until Stop clears KeyPolling; DoEvents lets Stop run.
        Try
            ' The flag is raised before the loop starts, so the While test passes on the first
            ' check.
            KeyPolling = 1
            ' The log is cleared once per start, so each run shows only its own polled results.
            txtKEY_TEST.Text = ""
            Do While KeyPolling = 1
                ' Each pass sends KEY_TEST with argument 01 and then looks at HexOut. There is no
                ' delay between passes other than the call itself and DoEvents, so the polling
                ' rate depends on how long CommP2K takes to return.
                CommP2K("KEY_TEST", AnsP2K, "01", HexOut, True)
                ' Empty results are skipped, so idle polls add no blank lines; each non-empty
                ' result is appended followed by a line break.
                If HexOut <> "" Then txtKEY_TEST.Text = txtKEY_TEST.Text & HexOut & vbCrLf
                ' Without this the form would stop processing messages, so the Stop click would
                ' never run and the loop would never see KeyPolling change. Other clicks,
                ' including Start again, can also be dispatched from here while the loop is
                ' active.
                Application.DoEvents()
            Loop
        Catch ex As Exception
            ' An exception from CommP2K ends polling here and is handed to ErrorHandler.
            ' KeyPolling is not reset on this path, so it stays at 1 until Stop is clicked.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysSoftkeyLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysSoftkeyLeft.Click
        ' Each path acts only when its own radio button is checked. If neither is checked, the
        ' click does nothing.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                ' In single-shot mode the colour is reset to the original, which clears any green
                ' left from toggle mode. ButtonArray(14) keeps whatever value it held.
                cmdKeysSoftkeyLeft.BackColor = ButtonColorOrig
                ' KEYS takes the bare hex code. 0E is 14 in decimal, the same slot the toggle
                ' branch uses in ButtonArray.
                CommP2K("KEYS", AnsP2K, "0E", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' Worked case: with ButtonArray(14) = NotPressed, the first click sends 800E and
                ' stores Pressed, and the second click sends 000E and restores NotPressed. A slot
                ' holding any other value matches neither branch, so the click sends nothing and
                ' changes nothing.
                If ButtonArray(14) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "800E", "", True)
                    ' The state is written only after CommP2K returns. If that call throws, there
                    ' is no handler here, so the slot and the colour are left unchanged.
                    ButtonArray(14) = "Pressed"
                    cmdKeysSoftkeyLeft.BackColor = ButtonColorGreen
                ElseIf ButtonArray(14) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "000E", "", True)
                    ButtonArray(14) = "NotPressed"
                    cmdKeysSoftkeyLeft.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' The QC path sends KeyPress with its own four-digit code, whose form does not follow
            ' the CommP2K codes. It has no press-only mode and does not change the button colour.
            CommQC("KeyPress", AnsQC, "0009", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysSoftkeyCenterRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysSoftkeyCenterRight.Click
        ' The QC branch is empty, so this softkey sends nothing on the QC path. Otherwise the
        ' press-mode options are used without checking optMotorolaCommands.
        If optQCCommands.Checked = True Then
        ElseIf optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
            cmdKeysSoftkeyCenterRight.BackColor = ButtonColorOrig
            ' 0F is 15 in decimal, which matches the ButtonArray slot used just below.
            CommP2K("KEYS", AnsP2K, "0F", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
            ' The toggle sends 800F on press and 000F on release, flipping slot 15 each time. A
            ' slot holding a value other than the two known states blocks both sends.
            If ButtonArray(15) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "800F", "", True)
                ButtonArray(15) = "Pressed"
                cmdKeysSoftkeyCenterRight.BackColor = ButtonColorGreen
            ElseIf ButtonArray(15) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "000F", "", True)
                ButtonArray(15) = "NotPressed"
                cmdKeysSoftkeyCenterRight.BackColor = ButtonColorOrig
            End If
        End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysSoftkeyRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysSoftkeyRight.Click
        ' Same two-path structure as the left softkey, with hex code 10 for this key.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysSoftkeyRight.BackColor = ButtonColorOrig
                ' Hex 10 is 16 in decimal, so slot 16 is the one used in toggle mode.
                CommP2K("KEYS", AnsP2K, "10", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The press sends 8010 and the release sends 0010. The slot and the colour change
                ' only after the send returns.
                If ButtonArray(16) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8010", "", True)
                    ButtonArray(16) = "Pressed"
                    cmdKeysSoftkeyRight.BackColor = ButtonColorGreen
                ElseIf ButtonArray(16) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0010", "", True)
                    ButtonArray(16) = "NotPressed"
                    cmdKeysSoftkeyRight.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' The QC path sends code 000A with no held state and no colour change.
            CommQC("KeyPress", AnsQC, "000A", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysEnd.Click
        ' The End key follows the same pattern, with hex code 11.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysEnd.BackColor = ButtonColorOrig
                ' Hex 11 is 17 in decimal, so this key uses ButtonArray(17) in toggle mode.
                CommP2K("KEYS", AnsP2K, "11", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8011 on press and 0011 on release.
                If ButtonArray(17) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8011", "", True)
                    ButtonArray(17) = "Pressed"
                    cmdKeysEnd.BackColor = ButtonColorGreen
                ElseIf ButtonArray(17) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0011", "", True)
                    ButtonArray(17) = "NotPressed"
                    cmdKeysEnd.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0051, sent once per click.
            CommQC("KeyPress", AnsQC, "0051", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysMenu.Click
        ' The QC branch is empty, as for the center-right softkey, so Menu sends nothing when QC
        ' is selected.
        If optQCCommands.Checked = True Then
        ElseIf optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
            cmdKeysMenu.BackColor = ButtonColorOrig
            ' The code is hex 14, which is 20 in decimal. That is why the slot below is 20 and not
            ' 14; slot 14 belongs to the left softkey's code 0E.
            CommP2K("KEYS", AnsP2K, "14", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
            ' The toggle uses 8014 and 0014 with slot 20, so the Menu and left-softkey states stay
            ' independent.
            If ButtonArray(20) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "8014", "", True)
                ButtonArray(20) = "Pressed"
                cmdKeysMenu.BackColor = ButtonColorGreen
            ElseIf ButtonArray(20) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "0014", "", True)
                ButtonArray(20) = "NotPressed"
                cmdKeysMenu.BackColor = ButtonColorOrig
            End If
        End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysSend.Click
        ' Send follows the same two-path pattern, with hex code 12.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysSend.BackColor = ButtonColorOrig
                ' Hex 12 is 18 in decimal, the slot read below.
                CommP2K("KEYS", AnsP2K, "12", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8012 on press and 0012 on release. While the key is held, the green
                ' colour is the only visible sign that the phone still sees it as pressed.
                If ButtonArray(18) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8012", "", True)
                    ButtonArray(18) = "Pressed"
                    cmdKeysSend.BackColor = ButtonColorGreen
                ElseIf ButtonArray(18) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0012", "", True)
                    ButtonArray(18) = "NotPressed"
                    cmdKeysSend.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0050 for this key.
            CommQC("KeyPress", AnsQC, "0050", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysVolUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysVolUp.Click
        ' Volume up uses hex code 17.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysVolUp.BackColor = ButtonColorOrig
                ' Hex 17 is 23 in decimal, so toggle mode uses ButtonArray(23).
                CommP2K("KEYS", AnsP2K, "17", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8017 on press and 0017 on release.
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
            ' QC code 0054.
            CommQC("KeyPress", AnsQC, "0054", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysVolDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysVolDown.Click
        ' Volume down uses hex code 18, one above volume up.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysVolDown.BackColor = ButtonColorOrig
                ' Hex 18 is 24 in decimal, giving ButtonArray(24).
                CommP2K("KEYS", AnsP2K, "18", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8018 on press and 0018 on release. Switching to single-shot mode
                ' while this key is held leaves slot 24 at Pressed, so the next toggle-mode click
                ' sends the release.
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
            ' QC code 0055.
            CommQC("KeyPress", AnsQC, "0055", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeysVAVR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysVAVR.Click
        ' The QC branch is empty, so VAVR sends nothing on the QC path. Otherwise it goes straight
        ' to the press-mode options.
        If optQCCommands.Checked = True Then
        ElseIf optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
            cmdKeysVAVR.BackColor = ButtonColorOrig
            ' Hex 2B is 2 × 16 + 11 = 43 in decimal, the slot used below.
            CommP2K("KEYS", AnsP2K, "2B", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
            ' The pair is 802B on press and 002B on release, tracked in slot 43.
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
    '-------------------------------------------------
    Private Sub cmdKeysClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysClear.Click
        ' Clear follows the two-path pattern, with hex code 25.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeysClear.BackColor = ButtonColorOrig
                ' Hex 25 is 2 × 16 + 5 = 37 in decimal, so toggle mode uses ButtonArray(37).
                CommP2K("KEYS", AnsP2K, "25", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8025 on press and 0025 on release.
                If ButtonArray(37) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8025", "", True)
                    ButtonArray(37) = "Pressed"
                    cmdKeysClear.BackColor = ButtonColorGreen
                ElseIf ButtonArray(37) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0025", "", True)
                    ButtonArray(37) = "NotPressed"
                    cmdKeysClear.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0052.
            CommQC("KeyPress", AnsQC, "0052", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeys1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys1.Click
        ' The digit handlers share one layout. For digits 1 to 6 the hex code equals the digit, so
        ' each slot in ButtonArray is the digit itself.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeys1.BackColor = ButtonColorOrig
                ' Digit 1 sends code 01.
                CommP2K("KEYS", AnsP2K, "01", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8001 on press and 0001 on release, tracked in slot 1.
                If ButtonArray(1) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8001", "", True)
                    ButtonArray(1) = "Pressed"
                    cmdKeys1.BackColor = ButtonColorGreen
                ElseIf ButtonArray(1) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0001", "", True)
                    ButtonArray(1) = "NotPressed"
                    cmdKeys1.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0031 for digit 1. Digits 2 to 6 continue upward from it, one per key.
            CommQC("KeyPress", AnsQC, "0031", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeys2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys2.Click
        ' Digit 2 uses code 02 and slot 2.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeys2.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "02", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8002 on press and 0002 on release.
                If ButtonArray(2) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8002", "", True)
                    ButtonArray(2) = "Pressed"
                    cmdKeys2.BackColor = ButtonColorGreen
                ElseIf ButtonArray(2) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0002", "", True)
                    ButtonArray(2) = "NotPressed"
                    cmdKeys2.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0032.
            CommQC("KeyPress", AnsQC, "0032", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeys3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys3.Click
        ' Digit 3 uses code 03 and slot 3.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeys3.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "03", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8003 on press and 0003 on release.
                If ButtonArray(3) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8003", "", True)
                    ButtonArray(3) = "Pressed"
                    cmdKeys3.BackColor = ButtonColorGreen
                ElseIf ButtonArray(3) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0003", "", True)
                    ButtonArray(3) = "NotPressed"
                    cmdKeys3.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0033.
            CommQC("KeyPress", AnsQC, "0033", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeys4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys4.Click
        ' Digit 4 uses code 04 and slot 4.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeys4.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "04", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8004 on press and 0004 on release.
                If ButtonArray(4) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8004", "", True)
                    ButtonArray(4) = "Pressed"
                    cmdKeys4.BackColor = ButtonColorGreen
                ElseIf ButtonArray(4) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0004", "", True)
                    ButtonArray(4) = "NotPressed"
                    cmdKeys4.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0034.
            CommQC("KeyPress", AnsQC, "0034", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeys5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys5.Click
        ' Digit 5 uses code 05 and slot 5.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeys5.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "05", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8005 on press and 0005 on release.
                If ButtonArray(5) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8005", "", True)
                    ButtonArray(5) = "Pressed"
                    cmdKeys5.BackColor = ButtonColorGreen
                ElseIf ButtonArray(5) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0005", "", True)
                    ButtonArray(5) = "NotPressed"
                    cmdKeys5.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0035.
            CommQC("KeyPress", AnsQC, "0035", "", True)
        End If
    End Sub
    '-------------------------------------------------
    Private Sub cmdKeys6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys6.Click
        ' Digit 6 uses code 06 and slot 6.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then ' --------------------- Con command PRESS-RELEASE
                cmdKeys6.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "06", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then ' --------------------- Con command PRESS ONLY - RELEASE ONLY
                ' The pair is 8006 on press and 0006 on release. As with every toggle here, the
                ' state flips only after the send returns.
                If ButtonArray(6) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8006", "", True)
                    ButtonArray(6) = "Pressed"
                    cmdKeys6.BackColor = ButtonColorGreen
                ElseIf ButtonArray(6) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0006", "", True)
                    ButtonArray(6) = "NotPressed"
                    cmdKeys6.BackColor = ButtonColorOrig
                End If
            End If ' --------------------- Fine command PRESS ONLY - RELEASE ONLY
        ElseIf optQCCommands.Checked = True Then
            ' QC code 0036, sent once per click with no held state.
            CommQC("KeyPress", AnsQC, "0036", "", True)
        End If
    End Sub
End Class
