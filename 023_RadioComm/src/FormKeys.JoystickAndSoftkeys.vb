Imports VB = Microsoft.VisualBasic
Partial Friend Class FormKeys
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any state other than QC checked is treated as the P2K set here, so no radio button needs to
    ''' be checked.
    ''' </summary>
    Private Sub cmdKeysHeadsetDP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysHeadsetDP.Click
        ' The QC branch is empty, so under the QC set this key sends nothing and leaves its colour
        ' and its ButtonArray(51) entry as they are.
        If optQCCommands.Checked = True Then
        Else
            ' Press mode is tested in this order. If neither press option is checked, the click
            ' does nothing, even though the P2K set is in effect.
            If optPressRelease.Checked = True Then
                ' Clears a highlight left from press-only mode. ButtonArray is not touched, so
                ' switching back to press-only resumes from the stored state, and a held key is
                ' not released first.
                cmdKeysHeadsetDP.BackColor = ButtonColorOrig
                ' A single KEYS command covers both press and release. Its argument is the bare
                ' two-digit key code.
                CommP2K("KEYS", AnsP2K, "33", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                ' The press code is the key code with 80 in front (33 becomes 8033), and the
                ' release code has 00 in front (0033). The command goes out before the state and
                ' colour change, so if CommP2K throws, the button keeps its previous state.
                If ButtonArray(51) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8033", "", True)
                    ButtonArray(51) = "Pressed"
                    cmdKeysHeadsetDP.BackColor = ButtonColorGreen
                ElseIf ButtonArray(51) = "Pressed" Then
                    ' A release goes out only when the stored state is Pressed, so successive
                    ' press-only clicks alternate 8033 and 0033. An entry holding any string other
                    ' than the two tested matches neither branch and sends nothing.
                    CommP2K("KEY_PRESS", AnsP2K, "0033", "", True)
                    ButtonArray(51) = "NotPressed"
                    cmdKeysHeadsetDP.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same shape as the headset DP handler but for key code 32. Read as hexadecimal, 32 is 3*16+2
    ''' = 50, which is the ButtonArray index this handler keeps its held state in.
    ''' </summary>
    Private Sub cmdKeysHeadsetSP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysHeadsetSP.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysHeadsetSP.BackColor = ButtonColorOrig
                ' Sending KEYS clears any highlight from press-only mode but leaves
                ' ButtonArray(50) unchanged. If the key was left Pressed, the next press-only
                ' click sends the 0032 release first.
                CommP2K("KEYS", AnsP2K, "32", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(50) = "NotPressed" Then
                    ' The press string is 80 followed by the key code, here 8032. The state and
                    ' colour change only after CommP2K returns.
                    CommP2K("KEY_PRESS", AnsP2K, "8032", "", True)
                    ButtonArray(50) = "Pressed"
                    cmdKeysHeadsetSP.BackColor = ButtonColorGreen
                ElseIf ButtonArray(50) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0032", "", True)
                    ButtonArray(50) = "NotPressed"
                    cmdKeysHeadsetSP.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Under the QC set nothing is sent for joystick down, because the only test is for QC being
    ''' checked and its branch is empty.
    ''' </summary>
    Private Sub cmdKeysJoyDown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJoyDown.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysJoyDown.BackColor = ButtonColorOrig
                ' The four joystick directions use consecutive key codes: up 2C, down 2D, left 2E,
                ' right 2F. That gives ButtonArray indexes 44 to 47.
                CommP2K("KEYS", AnsP2K, "2D", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                ' The index is the key code read as decimal: 2D is 2*16+13 = 45.
                If ButtonArray(45) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "802D", "", True)
                    ButtonArray(45) = "Pressed"
                    cmdKeysJoyDown.BackColor = ButtonColorGreen
                ElseIf ButtonArray(45) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "002D", "", True)
                    ButtonArray(45) = "NotPressed"
                    cmdKeysJoyDown.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Key code 2E is 2*16+14 = 46, the index that holds this button's press-only state.
    ''' </summary>
    Private Sub cmdKeysJoyLeft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJoyLeft.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysJoyLeft.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "2E", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(46) = "NotPressed" Then
                    ' The press and release strings differ only in their first two characters (80
                    ' or 00), and the key code 2E is kept in both.
                    CommP2K("KEY_PRESS", AnsP2K, "802E", "", True)
                    ButtonArray(46) = "Pressed"
                    cmdKeysJoyLeft.BackColor = ButtonColorGreen
                ElseIf ButtonArray(46) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "002E", "", True)
                    ButtonArray(46) = "NotPressed"
                    cmdKeysJoyLeft.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Joystick OK uses 3D, which is not adjacent to the direction codes. Its held state lives at
    ''' index 61.
    ''' </summary>
    Private Sub cmdKeysJoyOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJoyOK.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysJoyOK.BackColor = ButtonColorOrig
                ' In press-and-release mode the same KEYS command serves every key. Only the
                ' two-digit code differs between handlers.
                CommP2K("KEYS", AnsP2K, "3D", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                ' 3D is 61, the highest index any button here uses.
                If ButtonArray(61) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "803D", "", True)
                    ButtonArray(61) = "Pressed"
                    cmdKeysJoyOK.BackColor = ButtonColorGreen
                ElseIf ButtonArray(61) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "003D", "", True)
                    ButtonArray(61) = "NotPressed"
                    cmdKeysJoyOK.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Key code 2F reads as 2*16+15 = 47, one above joystick left. Like the other joystick keys, it
    ''' has no QC command.
    ''' </summary>
    Private Sub cmdKeysJoyRight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJoyRight.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysJoyRight.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "2F", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(47) = "NotPressed" Then
                    ' The command is sent before the state flips. If CommP2K throws,
                    ' ButtonArray(47) stays NotPressed and the next click retries the press.
                    CommP2K("KEY_PRESS", AnsP2K, "802F", "", True)
                    ButtonArray(47) = "Pressed"
                    cmdKeysJoyRight.BackColor = ButtonColorGreen
                ElseIf ButtonArray(47) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "002F", "", True)
                    ButtonArray(47) = "NotPressed"
                    cmdKeysJoyRight.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Joystick up is 2C, which is 2*16+12 = 44, the lowest of the four direction indexes.
    ''' </summary>
    Private Sub cmdKeysJoyUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJoyUp.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysJoyUp.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "2C", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(44) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "802C", "", True)
                    ButtonArray(44) = "Pressed"
                    cmdKeysJoyUp.BackColor = ButtonColorGreen
                ElseIf ButtonArray(44) = "Pressed" Then
                    ' Releasing sends 002C and resets both ButtonArray(44) and the colour. This is
                    ' the only path in this handler that returns the entry to NotPressed.
                    CommP2K("KEY_PRESS", AnsP2K, "002C", "", True)
                    ButtonArray(44) = "NotPressed"
                    cmdKeysJoyUp.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The menu key code 14 is hexadecimal, so its index is 1*16+4 = 20, not 14. Reading the code
    ''' as decimal would pick the wrong ButtonArray slot.
    ''' </summary>
    Private Sub cmdKeysMenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysMenu.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysMenu.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "14", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(20) = "NotPressed" Then
                    ' Press-only sends 8014 and marks index 20 Pressed. A later press-and-release
                    ' click clears the green colour but not this stored state.
                    CommP2K("KEY_PRESS", AnsP2K, "8014", "", True)
                    ButtonArray(20) = "Pressed"
                    cmdKeysMenu.BackColor = ButtonColorGreen
                ElseIf ButtonArray(20) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0014", "", True)
                    ButtonArray(20) = "NotPressed"
                    cmdKeysMenu.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Messages uses key code 1B, which is 1*16+11 = 27. This handler tests the Motorola button
    ''' first, so it also sends a QC command.
    ''' </summary>
    Private Sub cmdKeysMessages_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysMessages.Click
        ' Unlike the handlers that test only QC, this one checks each radio button. If neither is
        ' checked, nothing is sent.
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then
                cmdKeysMessages.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "1B", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(27) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "801B", "", True)
                    ButtonArray(27) = "Pressed"
                    cmdKeysMessages.BackColor = ButtonColorGreen
                ElseIf ButtonArray(27) = "Pressed" Then
                    ' The release string 001B keeps the same key code as the press 801B, with only
                    ' the prefix changed.
                    CommP2K("KEY_PRESS", AnsP2K, "001B", "", True)
                    ButtonArray(27) = "NotPressed"
                    cmdKeysMessages.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked = True Then
            ' The QC set is sent as a single KeyPress whatever the press mode, so no highlight or
            ' held state is kept under it. QC codes are four digits and differ from the P2K code
            ' for the same key (messages is 1B under P2K).
            CommQC("KeyPress", AnsQC, "000B", "", True)
        End If
    End Sub

    ''' <summary>
    ''' Pound is 0B under P2K, so its index is 11. When neither command-set button is checked,
    ''' neither branch runs and nothing is sent.
    ''' </summary>
    Private Sub cmdKeysPound_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysPound.Click
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then
                cmdKeysPound.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "0B", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(11) = "NotPressed" Then
                    ' Here the press string is 800B. Because the leading zero of 0B is kept, every
                    ' P2K press or release string is exactly four characters.
                    CommP2K("KEY_PRESS", AnsP2K, "800B", "", True)
                    ButtonArray(11) = "Pressed"
                    cmdKeysPound.BackColor = ButtonColorGreen
                ElseIf ButtonArray(11) = "Pressed" Then
                    ' This release string equals the code the QC messages key sends, but it goes
                    ' through CommP2K, so the two do not collide.
                    CommP2K("KEY_PRESS", AnsP2K, "000B", "", True)
                    ButtonArray(11) = "NotPressed"
                    cmdKeysPound.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked = True Then
            ' Pound is 0023 under QC but 0B under P2K; the two sets share no key numbering.
            CommQC("KeyPress", AnsQC, "0023", "", True)
        End If
    End Sub

    ''' <summary>
    ''' Send is 12 under P2K, read as 1*16+2 = 18 for its ButtonArray index.
    ''' </summary>
    Private Sub cmdKeysSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysSend.Click
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then
                cmdKeysSend.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "12", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(18) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8012", "", True)
                    ButtonArray(18) = "Pressed"
                    cmdKeysSend.BackColor = ButtonColorGreen
                ElseIf ButtonArray(18) = "Pressed" Then
                    ' The release resets index 18 and the colour together. Switching to the QC set
                    ' while Send is Pressed leaves both as they are, because the QC branch below
                    ' changes neither.
                    CommP2K("KEY_PRESS", AnsP2K, "0012", "", True)
                    ButtonArray(18) = "NotPressed"
                    cmdKeysSend.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked = True Then
            ' Send is 0050 under QC against 12 under P2K. Like the other QC keys, it is one
            ' KeyPress with no release step.
            CommQC("KeyPress", AnsQC, "0050", "", True)
        End If
    End Sub

    ''' <summary>
    ''' Smart key 15 sits next to menu key 14, so its index is 21. Like menu, it sends nothing under
    ''' the QC set.
    ''' </summary>
    Private Sub cmdKeysSmart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysSmart.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysSmart.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "15", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(21) = "NotPressed" Then
                    ' The press is 8015, and the Pressed state at index 21 persists until a
                    ' press-only click sends 0015.
                    CommP2K("KEY_PRESS", AnsP2K, "8015", "", True)
                    ButtonArray(21) = "Pressed"
                    cmdKeysSmart.BackColor = ButtonColorGreen
                ElseIf ButtonArray(21) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0015", "", True)
                    ButtonArray(21) = "NotPressed"
                    cmdKeysSmart.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The centre-right softkey 0F maps to index 15, between left softkey 0E (14) and right softkey
    ''' 10 (16). It has no QC branch.
    ''' </summary>
    Private Sub cmdKeysSoftkeyCenterRight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysSoftkeyCenterRight.Click
        If optQCCommands.Checked = True Then
        Else
            If optPressRelease.Checked = True Then
                cmdKeysSoftkeyCenterRight.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "0F", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(15) = "NotPressed" Then
                    ' Pressing sends 800F and turns the button green. The green colour is the only
                    ' on-screen sign that the key is held.
                    CommP2K("KEY_PRESS", AnsP2K, "800F", "", True)
                    ButtonArray(15) = "Pressed"
                    cmdKeysSoftkeyCenterRight.BackColor = ButtonColorGreen
                ElseIf ButtonArray(15) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "000F", "", True)
                    ButtonArray(15) = "NotPressed"
                    cmdKeysSoftkeyCenterRight.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The left softkey is handled under both sets. 0E reads as 14, the index used below.
    ''' </summary>
    Private Sub cmdKeysSoftkeyLeft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysSoftkeyLeft.Click
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then
                cmdKeysSoftkeyLeft.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "0E", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(14) = "NotPressed" Then
                    ' In press-only mode the 800E press is sent only when index 14 reads
                    ' NotPressed. Otherwise the next branch sends 000E instead.
                    CommP2K("KEY_PRESS", AnsP2K, "800E", "", True)
                    ButtonArray(14) = "Pressed"
                    cmdKeysSoftkeyLeft.BackColor = ButtonColorGreen
                ElseIf ButtonArray(14) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "000E", "", True)
                    ButtonArray(14) = "NotPressed"
                    cmdKeysSoftkeyLeft.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked = True Then
            ' QC left softkey is 0009 and right softkey is 000A. These are separate numbers from
            ' P2K 0E and 10.
            CommQC("KeyPress", AnsQC, "0009", "", True)
        End If
    End Sub

    ''' <summary>
    ''' The right softkey code 10 is hexadecimal, so its index is 16, not 10.
    ''' </summary>
    Private Sub cmdKeysSoftkeyRight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysSoftkeyRight.Click
        If optMotorolaCommands.Checked = True Then
            If optPressRelease.Checked = True Then
                cmdKeysSoftkeyRight.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "10", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked = True Then
                If ButtonArray(16) = "NotPressed" Then
                    ' The press string 8010 and release string 0010 carry the code 10 unchanged
                    ' after the two-character prefix.
                    CommP2K("KEY_PRESS", AnsP2K, "8010", "", True)
                    ButtonArray(16) = "Pressed"
                    cmdKeysSoftkeyRight.BackColor = ButtonColorGreen
                ElseIf ButtonArray(16) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0010", "", True)
                    ButtonArray(16) = "NotPressed"
                    cmdKeysSoftkeyRight.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked = True Then
            ' As in every QC branch, no colour or ButtonArray change happens here. A highlight
            ' left from P2K press-only mode stays until the P2K set is chosen again and this key
            ' is clicked.
            CommQC("KeyPress", AnsQC, "000A", "", True)
        End If
    End Sub
End Class
