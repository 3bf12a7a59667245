' Click handlers for the on-screen keypad buttons: digits, star and pound, plus the smart, side,
' joystick, scroll and messages keys. Each handler turns a click into a key command and sends it
' through CommP2K when optMotorolaCommands is checked, or through CommQC when optQCCommands is
' checked. In P2K mode the handler also checks whether optPressRelease or optPressOnlyReleaseOnly
' is checked. Press-only/release-only mode keeps each key's latched state in the shared
' ButtonArray, using the strings "Pressed" and "NotPressed". It also shows that state by switching
' the button between ButtonColorGreen and ButtonColorOrig, so two clicks are needed to press and
' then release a key.
Option Explicit On
Imports Microsoft.Win32

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends key 7. The P2K key code is the key's number as two hex digits, and the same number, in
    ''' decimal, indexes ButtonArray.
    ''' </summary>
    Private Sub cmdKeys7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys7.Click
        If optMotorolaCommands.Checked Then
            ' A single KEYS command is sent with no latched state. Only the button color is reset
            ' here, so ButtonArray(7) keeps whatever the press-only mode last left in it.
            If optPressRelease.Checked Then
                cmdKeys7.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "07", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                ' The key toggles between two states. From "NotPressed", the handler sends the
                ' code with an "80" prefix ("8007"), marks the key "Pressed" and turns it green.
                ' The next click sends the code with a "00" prefix ("0007"), marks it "NotPressed"
                ' and restores the color. If ButtonArray(7) holds neither string, the click sends
                ' nothing.
                If ButtonArray(7) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8007", "", True)
                    ButtonArray(7) = "Pressed"
                    cmdKeys7.BackColor = ButtonColorGreen
                ElseIf ButtonArray(7) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0007", "", True)
                    ButtonArray(7) = "NotPressed"
                    cmdKeys7.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked Then
            ' QC mode sends a four-digit code under the KeyPress command. It keeps no pressed
            ' state and leaves the button color unchanged.
            CommQC("KeyPress", AnsQC, "0037", "", True)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as key 7, for key 8: code "08", latched codes "8008" and "0008", state in
    ''' ButtonArray(8).
    ''' </summary>
    Private Sub cmdKeys8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys8.Click
        If optMotorolaCommands.Checked Then
            If optPressRelease.Checked Then
                cmdKeys8.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "08", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                If ButtonArray(8) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8008", "", True)
                    ButtonArray(8) = "Pressed"
                    cmdKeys8.BackColor = ButtonColorGreen
                ElseIf ButtonArray(8) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0008", "", True)
                    ButtonArray(8) = "NotPressed"
                    cmdKeys8.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked Then
            CommQC("KeyPress", AnsQC, "0038", "", True)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for key 9, with code "09" and state in ButtonArray(9).
    ''' </summary>
    Private Sub cmdKeys9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys9.Click
        If optMotorolaCommands.Checked Then
            If optPressRelease.Checked Then
                cmdKeys9.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "09", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                If ButtonArray(9) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8009", "", True)
                    ButtonArray(9) = "Pressed"
                    cmdKeys9.BackColor = ButtonColorGreen
                ElseIf ButtonArray(9) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0009", "", True)
                    ButtonArray(9) = "NotPressed"
                    cmdKeys9.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked Then
            CommQC("KeyPress", AnsQC, "0039", "", True)
        End If
    End Sub

    ''' <summary>
    ''' The star key uses code "0A", which is 10 in decimal, so its state lives in ButtonArray(10).
    ''' The latched codes are "800A" and "000A".
    ''' </summary>
    Private Sub cmdKeysAsterik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysAsterik.Click
        If optMotorolaCommands.Checked Then
            If optPressRelease.Checked Then
                cmdKeysAsterik.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "0A", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                If ButtonArray(10) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "800A", "", True)
                    ButtonArray(10) = "Pressed"
                    cmdKeysAsterik.BackColor = ButtonColorGreen
                ElseIf ButtonArray(10) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "000A", "", True)
                    ButtonArray(10) = "NotPressed"
                    cmdKeysAsterik.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked Then
            ' The QC code for star does not follow the "00" plus P2K-code form; it is taken as
            ' written.
            CommQC("KeyPress", AnsQC, "002A", "", True)
        End If
    End Sub

    ''' <summary>
    ''' Key 0 sends code "00" and uses ButtonArray(0). In press-only mode it sends "8000" to press
    ''' and "0000" to release.
    ''' </summary>
    Private Sub cmdKeys0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeys0.Click
        If optMotorolaCommands.Checked Then
            If optPressRelease.Checked Then
                cmdKeys0.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "00", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                If ButtonArray(0) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8000", "", True)
                    ButtonArray(0) = "Pressed"
                    cmdKeys0.BackColor = ButtonColorGreen
                ElseIf ButtonArray(0) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0000", "", True)
                    ButtonArray(0) = "NotPressed"
                    cmdKeys0.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked Then
            CommQC("KeyPress", AnsQC, "0030", "", True)
        End If
    End Sub

    ''' <summary>
    ''' The pound key uses code "0B", which is 11 in decimal, so its state lives in ButtonArray(11).
    ''' </summary>
    Private Sub cmdKeysPound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysPound.Click
        If optMotorolaCommands.Checked Then
            If optPressRelease.Checked Then
                cmdKeysPound.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "0B", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                If ButtonArray(11) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "800B", "", True)
                    ButtonArray(11) = "Pressed"
                    cmdKeysPound.BackColor = ButtonColorGreen
                ElseIf ButtonArray(11) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "000B", "", True)
                    ButtonArray(11) = "NotPressed"
                    cmdKeysPound.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked Then
            CommQC("KeyPress", AnsQC, "0023", "", True)
        End If
    End Sub

    ''' <summary>
    ''' The smart key has no QC code, so the handler leaves at once in QC mode. Code "15" is 21 in
    ''' decimal, matching ButtonArray(21).
    ''' </summary>
    Private Sub cmdKeysSmart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysSmart.Click
        ' After this guard the handler does not test optMotorolaCommands. P2K commands therefore
        ' go out whenever QC is not selected.
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysSmart.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "15", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(21) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "8015", "", True)
                ButtonArray(21) = "Pressed"
                cmdKeysSmart.BackColor = ButtonColorGreen
            ElseIf ButtonArray(21) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "0015", "", True)
                ButtonArray(21) = "NotPressed"
                cmdKeysSmart.BackColor = ButtonColorOrig
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same P2K-only pattern, with code "31", which is 49 in decimal, so state is kept in
    ''' ButtonArray(49).
    ''' </summary>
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

    ''' <summary>
    ''' Joystick up uses code "2C", which is 44 in decimal, so state is kept in ButtonArray(44). QC
    ''' mode sends nothing.
    ''' </summary>
    Private Sub cmdKeysJoyUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysJoyUp.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysJoyUp.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "2C", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(44) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "802C", "", True)
                ButtonArray(44) = "Pressed"
                cmdKeysJoyUp.BackColor = ButtonColorGreen
            ElseIf ButtonArray(44) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "002C", "", True)
                ButtonArray(44) = "NotPressed"
                cmdKeysJoyUp.BackColor = ButtonColorOrig
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scroll up uses code "0C", which is 12 in decimal, so state is kept in ButtonArray(12). QC
    ''' mode sends nothing.
    ''' </summary>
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

    ''' <summary>
    ''' Joystick left uses code "2E", which is 46 in decimal, so state is kept in ButtonArray(46).
    ''' QC mode sends nothing.
    ''' </summary>
    Private Sub cmdKeysJoyLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysJoyLeft.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysJoyLeft.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "2E", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(46) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "802E", "", True)
                ButtonArray(46) = "Pressed"
                cmdKeysJoyLeft.BackColor = ButtonColorGreen
            ElseIf ButtonArray(46) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "002E", "", True)
                ButtonArray(46) = "NotPressed"
                cmdKeysJoyLeft.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    ''' <summary>
    ''' Joystick OK sends one of two key codes, chosen by the MA phone type. It is the only handler
    ''' here that writes shared state other than ButtonArray and button colors.
    ''' </summary>
    Private Sub cmdKeysJoyOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysJoyOK.Click
        If optQCCommands.Checked Then Exit Sub
        ' Unless RunAs is "RADIOCOMM", MA is set from RadioButtonKEYS3G, and the new value stays
        ' in MA after this click. When RunAs is "RADIOCOMM", MA keeps whatever value it already
        ' had.
        If RunAs <> "RADIOCOMM" Then
            If RadioButtonKEYS3G.Checked Then
                MA = MAType.i3G
            Else
                MA = MAType.GSM
            End If
        End If
        ' With MAType.i3G the key code is "3F", which is 63 in decimal, so the latched state is
        ' ButtonArray(63). Any other MA value uses code "3D" and ButtonArray(61).
        If MA = MAType.i3G Then
            If optPressRelease.Checked Then
                cmdKeysJoyOK.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "3F", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                If ButtonArray(63) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "803F", "", True)
                    ButtonArray(63) = "Pressed"
                    cmdKeysJoyOK.BackColor = ButtonColorGreen
                ElseIf ButtonArray(63) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "003F", "", True)
                    ButtonArray(63) = "NotPressed"
                    cmdKeysJoyOK.BackColor = ButtonColorOrig
                End If
            End If

        Else
            ' In this branch the two codes keep separate pressed states. A press latched under one
            ' MA type is not seen as pressed after MA switches to the other type.
            If optPressRelease.Checked Then
                cmdKeysJoyOK.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "3D", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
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
    ''' Joystick right uses code "2F", which is 47 in decimal, so state is kept in ButtonArray(47).
    ''' QC mode sends nothing.
    ''' </summary>
    Private Sub cmdKeysJoyRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysJoyRight.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysJoyRight.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "2F", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(47) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "802F", "", True)
                ButtonArray(47) = "Pressed"
                cmdKeysJoyRight.BackColor = ButtonColorGreen
            ElseIf ButtonArray(47) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "002F", "", True)
                ButtonArray(47) = "NotPressed"
                cmdKeysJoyRight.BackColor = ButtonColorOrig
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scroll down uses code "0D", which is 13 in decimal, so state is kept in ButtonArray(13). QC
    ''' mode sends nothing.
    ''' </summary>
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

    ''' <summary>
    ''' Joystick down uses code "2D", which is 45 in decimal, so state is kept in ButtonArray(45).
    ''' QC mode sends nothing.
    ''' </summary>
    Private Sub cmdKeysJoyDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysJoyDown.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysJoyDown.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "2D", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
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
    End Sub

    ''' <summary>
    ''' The messages key supports both command sets. Its P2K code "1B" is 27 in decimal, so state is
    ''' kept in ButtonArray(27).
    ''' </summary>
    Private Sub cmdKeysMessages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeysMessages.Click
        If optMotorolaCommands.Checked Then
            If optPressRelease.Checked Then
                cmdKeysMessages.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "1B", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                If ButtonArray(27) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "801B", "", True)
                    ButtonArray(27) = "Pressed"
                    cmdKeysMessages.BackColor = ButtonColorGreen
                ElseIf ButtonArray(27) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "001B", "", True)
                    ButtonArray(27) = "NotPressed"
                    cmdKeysMessages.BackColor = ButtonColorOrig
                End If
            End If
        ElseIf optQCCommands.Checked Then
            ' The QC code "000B" has no relation to the P2K code "1B". QC mode also keeps no
            ' pressed state for this key.
            CommQC("KeyPress", AnsQC, "000B", "", True)
        End If
    End Sub

#Region " Command Buttons KEYS"
#End Region
End Class
