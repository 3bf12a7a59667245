' Click handlers here turn form buttons into phone key commands sent through CommP2K, and option
' handlers pick a USB setup string for SetupUSBMode. Each key has a two-digit hex code. In
' press-and-release mode the code is sent once with "KEYS". In press-only/release-only mode,
' clicks alternate between a "KEY_PRESS" with an 80 prefix (press) and one with a 00 prefix
' (release). ButtonArray records which half comes next, using the key code's decimal value as the
' index, and the button turns green while the key is held. The cmdKeys handlers and cmdKeyCode do
' nothing while optQCCommands is checked, but the Button3GSM handlers and ButtonBrowser send
' regardless.
Option Strict Off
Option Explicit On

Partial Public Class FormMain
	Inherits System.Windows.Forms.Form
#Region "Variables"
#End Region
#Region "Form Control Events"
    ''' <summary>
    ''' The code sent depends on MA: 3E with slot 62 for i3G, and 42 with slot 66 otherwise
    ''' (&amp;H3E = 62, &amp;H42 = 66). Unless RunAs is "RADIOCOMM", MA is first overwritten from
    ''' RadioButtonKEYS3G, so that radio button decides. Under RADIOCOMM, whatever MA already holds
    ''' is used unchanged.
    ''' </summary>
    Private Sub cmdKeysCarrier1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysCarrier1.Click
        ' Exiting here, before MA is touched, means a click in Qualcomm command mode changes
        ' neither MA nor any key state.
        If optQCCommands.Checked Then Exit Sub
        '
        'check to see if commands set to GSM mode
        If RunAs <> "RADIOCOMM" Then 'one commander only
            If RadioButtonKEYS3G.Checked = True Then
                MA = MAType.i3G
            Else
                MA = MAType.GSM
            End If
        End If
        '
        If MA = MAType.i3G Then
            ' A single KEYS command covers both press and release. The colour is reset first in
            ' case an earlier press-only click left the button green. ButtonArray is not touched
            ' here, so a Pressed state recorded in press-only mode still stands afterwards.
            If optPressRelease.Checked Then
                cmdKeysCarrier1.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "3E", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                ' Slot 62 is &H3E in decimal. The first click sends 803E and marks the slot
                ' Pressed, and the next sends 003E and marks it NotPressed. If the slot holds
                ' neither string, nothing is sent and the colour stays as it is.
                If ButtonArray(62) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "803E", "", True)
                    ButtonArray(62) = "Pressed"
                    cmdKeysCarrier1.BackColor = ButtonColorGreen
                ElseIf ButtonArray(62) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "003E", "", True)
                    ButtonArray(62) = "NotPressed"
                    cmdKeysCarrier1.BackColor = ButtonColorOrig
                End If
            End If
        Else 'GSM 
            If optPressRelease.Checked Then
                cmdKeysCarrier1.BackColor = ButtonColorOrig
                CommP2K("KEYS", AnsP2K, "42", "", True)
            ElseIf optPressOnlyReleaseOnly.Checked Then
                ' cmdKeysJogdialLeft uses the same code 42 and slot 66. In this branch, a press
                ' started from either button is released by the next press-only click on either
                ' one.
                If ButtonArray(66) = "NotPressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "8042", "", True)
                    ButtonArray(66) = "Pressed"
                    cmdKeysCarrier1.BackColor = ButtonColorGreen
                ElseIf ButtonArray(66) = "Pressed" Then
                    CommP2K("KEY_PRESS", AnsP2K, "0042", "", True)
                    ButtonArray(66) = "NotPressed"
                    cmdKeysCarrier1.BackColor = ButtonColorOrig
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same press/release scheme as the first carrier key, but always with code 3F and slot 63
    ''' (&amp;H3F = 3×16 + 15), with no MA check.
    ''' </summary>
    Private Sub cmdKeysCarrier2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysCarrier2.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysCarrier2.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "3F", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(63) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "803F", "", True)
                ButtonArray(63) = "Pressed"
                cmdKeysCarrier2.BackColor = ButtonColorGreen
            ElseIf ButtonArray(63) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "003F", "", True)
                ButtonArray(63) = "NotPressed"
                cmdKeysCarrier2.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    ''' <summary>
    ''' Code 32 maps to slot 50 (3×16 + 2). This slot, like each fixed key's, only ever holds the
    ''' pair of states for this one code.
    ''' </summary>
    Private Sub cmdKeysHeadsetSP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysHeadsetSP.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysHeadsetSP.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "32", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(50) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "8032", "", True)
                ButtonArray(50) = "Pressed"
                cmdKeysHeadsetSP.BackColor = ButtonColorGreen
            ElseIf ButtonArray(50) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "0032", "", True)
                ButtonArray(50) = "NotPressed"
                cmdKeysHeadsetSP.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    ''' <summary>
    ''' Code 33 maps to slot 51 (3×16 + 3). Apart from the code, it behaves like the single-press
    ''' headset handler.
    ''' </summary>
    Private Sub cmdKeysHeadsetDP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysHeadsetDP.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeysHeadsetDP.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "33", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(51) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "8033", "", True)
                ButtonArray(51) = "Pressed"
                cmdKeysHeadsetDP.BackColor = ButtonColorGreen
            ElseIf ButtonArray(51) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "0033", "", True)
                ButtonArray(51) = "NotPressed"
                cmdKeysHeadsetDP.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shares code 42 and slot 66 with the GSM branch of cmdKeysCarrier1, so a click on either
    ''' button reads and flips the same press state. Only the clicked button's colour changes,
    ''' though.
    ''' </summary>
    Private Sub cmdKeysJogdialLeft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJogdialLeft.Click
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
    ''' <summary>
    ''' Code 41 maps to slot 65 (4×16 + 1), one below the slot used by the left jog dial.
    ''' </summary>
    Private Sub cmdKeysJogdialRight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysJogdialRight.Click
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
    ''' <summary>
    ''' The code comes from free text in txtKeyCode, so it cannot serve as the index. Whatever code
    ''' is typed, its press state lives in slot 255.
    ''' </summary>
    Private Sub cmdKeyCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeyCode.Click
        If optQCCommands.Checked Then Exit Sub
        If optPressRelease.Checked Then
            cmdKeyCode.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, txtKeyCode.Text, "", True)
            ' Unlike the fixed keys, press-and-release mode here ends with the button green once
            ' the command has gone out.
            cmdKeyCode.BackColor = ButtonColorGreen
        ElseIf optPressOnlyReleaseOnly.Checked Then
            If ButtonArray(255) = "NotPressed" Then
                ' The 80 or 00 prefix is joined to the typed text, so typing 3E sends 803E on the
                ' first click and 003E on the next. If the text changes between the two clicks,
                ' the release carries the new code, not the one that was pressed.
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
    '
    Private Sub optMotorolaCommands_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMotorolaCommands.CheckedChanged
        ' Returns while FormMainPtr is Nothing, so a CheckedChanged raised before it is set
        ' triggers no USB setup. The event also fires when the option is unchecked, but only the
        ' checked case acts below.
        If FormMainPtr Is Nothing Then Exit Sub
        '
        '----------------------------------------
        'handle Motorola USB commands
        '----------------------------------------
        If optMotorolaCommands.Checked Then
            ' Each CommMode maps to its own Motorola-command setup string. A mode outside these
            ' six cases makes no SetupUSBMode call, and the current setup stays as it was.
            Select Case CommMode
                Case CommModeType.GNPOUSB
                    SetupUSBMode("USB")
                Case CommModeType.MLINKUSB
                    SetupUSBMode("MLINKUSB")
                Case CommModeType.PSTUSB
                    SetupUSBMode("PSTUSB")
                Case CommModeType.MLINKTCPIPUSB
                    SetupUSBMode("MLINKTCPIPUSB")
                Case CommModeType.PSTTCPIPUSB
                    SetupUSBMode("PSTTCPIPUSB")
                Case CommModeType.TCPIPUSB
                    SetupUSBMode("TCPIPUSB")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Counterpart of the Motorola handler for Qualcomm modem commands. Only three USB modes have a
    ''' modem setup string, so checking this option under MLINKTCPIPUSB, PSTTCPIPUSB or TCPIPUSB
    ''' makes no SetupUSBMode call. The key handlers still see optQCCommands as checked and stay
    ''' silent.
    ''' </summary>
    Private Sub optQCCommands_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQCCommands.CheckedChanged
        If FormMainPtr Is Nothing Then Exit Sub
        '
        '----------------------------------------
        'handle Qualcomm modem commands
        '----------------------------------------
        If optQCCommands.Checked Then
            ' Each string here is the matching Motorola-mode string with MODEM appended; for
            ' example, GNPOUSB goes from "USB" to "USBMODEM".
            Select Case CommMode
                Case CommModeType.GNPOUSB
                    SetupUSBMode("USBMODEM")
                Case CommModeType.MLINKUSB
                    SetupUSBMode("MLINKUSBMODEM")
                Case CommModeType.PSTUSB
                    SetupUSBMode("PSTUSBMODEM")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Sends a fixed hex payload through CommQC under the AT_MODE command, passing HexOut as the
    ''' fourth argument. Neither command option is checked first, so it sends whichever one is
    ''' selected.
    ''' </summary>
    Private Sub ButtonDiagMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDiagMode.Click
        'to change mode from QC modem mode to QC diag mode
        CommQC("AT_MODE", AnsQC, "4154245143444D470D0A", HexOut, True)
    End Sub
    ''' <summary>
    ''' Each Button3GSM handler sends one fixed code with "KEYS". There is no press-only variant, no
    ''' ButtonArray state, no colour change and no optQCCommands check, so every click is a complete
    ''' key press.
    ''' </summary>
    Private Sub Button3GSMLeft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMLeft.Click
        CommP2K("KEYS", AnsP2K, "12", "", True)
    End Sub
    Private Sub Button3GSMVAVR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMVAVR.Click
        CommP2K("KEYS", AnsP2K, "20", "", True)
    End Sub
    Private Sub Button3GSMRight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMRight.Click
        CommP2K("KEYS", AnsP2K, "13", "", True)
    End Sub
    Private Sub Button3GSMEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMEnd.Click
        CommP2K("KEYS", AnsP2K, "1D", "", True)
    End Sub
    Private Sub Button3GSMClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMClear.Click
        CommP2K("KEYS", AnsP2K, "16", "", True)
    End Sub
    Private Sub Button3GSMSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMSend.Click
        CommP2K("KEYS", AnsP2K, "1C", "", True)
    End Sub
    Private Sub Button3GSMSideUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMSideUp.Click
        CommP2K("KEYS", AnsP2K, "25", "", True)
    End Sub
    Private Sub Button3GSMSideDown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMSideDown.Click
        CommP2K("KEYS", AnsP2K, "26", "", True)
    End Sub
    ''' <summary>
    ''' The digit keys 1 to 9 and 0 send their own digit as a two-character code (7 sends 07), while
    ''' star and pound use 0B and 0A.
    ''' </summary>
    Private Sub Button3GSM1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM1.Click
        CommP2K("KEYS", AnsP2K, "01", "", True)
    End Sub
    Private Sub Button3GSM2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM2.Click
        CommP2K("KEYS", AnsP2K, "02", "", True)
    End Sub
    Private Sub Button3GSM3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM3.Click
        CommP2K("KEYS", AnsP2K, "03", "", True)
    End Sub
    Private Sub Button3GSM4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM4.Click
        CommP2K("KEYS", AnsP2K, "04", "", True)
    End Sub
    Private Sub Button3GSM5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM5.Click
        CommP2K("KEYS", AnsP2K, "05", "", True)
    End Sub
    Private Sub Button3GSM6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM6.Click
        CommP2K("KEYS", AnsP2K, "06", "", True)
    End Sub
    Private Sub Button3GSM7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM7.Click
        CommP2K("KEYS", AnsP2K, "07", "", True)
    End Sub
    Private Sub Button3GSM8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM8.Click
        CommP2K("KEYS", AnsP2K, "08", "", True)
    End Sub
    Private Sub Button3GSM9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM9.Click
        CommP2K("KEYS", AnsP2K, "09", "", True)
    End Sub
    Private Sub Button3GSMStar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMStar.Click
        CommP2K("KEYS", AnsP2K, "0B", "", True)
    End Sub
    Private Sub Button3GSM0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSM0.Click
        CommP2K("KEYS", AnsP2K, "00", "", True)
    End Sub
    Private Sub Button3GSMPound_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMPound.Click
        CommP2K("KEYS", AnsP2K, "0A", "", True)
    End Sub
    ''' <summary>
    ''' The navigation pad codes run 0C to 10 in the order up, down, left, center, right, which
    ''' differs from the order of the handlers here.
    ''' </summary>
    Private Sub Button3GSMNavUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMNavUp.Click
        CommP2K("KEYS", AnsP2K, "0C", "", True)
    End Sub
    Private Sub Button3GSMNavLeft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMNavLeft.Click
        CommP2K("KEYS", AnsP2K, "0E", "", True)
    End Sub
    Private Sub Button3GSMNavCenter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMNavCenter.Click
        CommP2K("KEYS", AnsP2K, "0F", "", True)
    End Sub
    Private Sub Button3GSMNavRight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMNavRight.Click
        CommP2K("KEYS", AnsP2K, "10", "", True)
    End Sub
    Private Sub Button3GSMNavDown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMNavDown.Click
        CommP2K("KEYS", AnsP2K, "0D", "", True)
    End Sub
    Private Sub Button3GSMCarrier_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMCarrier.Click
        CommP2K("KEYS", AnsP2K, "17", "", True)
    End Sub
    Private Sub Button3GSMCamera_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMCamera.Click
        CommP2K("KEYS", AnsP2K, "19", "", True)
    End Sub
    Private Sub Button3GSMPTT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMPTT.Click
        CommP2K("KEYS", AnsP2K, "21", "", True)
    End Sub
    ''' <summary>
    ''' The text box content is passed unchanged as the code, with no prefix and no press-only
    ''' variant. Whatever is typed goes straight after KEYS.
    ''' </summary>
    Private Sub Button3GSMKeyCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMKeyCode.Click
        CommP2K("KEYS", AnsP2K, TextBox3GSMKeyCode.Text, "", True)
    End Sub
    Private Sub Button3GSMSideSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMSideSelect.Click
        CommP2K("KEYS", AnsP2K, "27", "", True)
    End Sub
    Private Sub Button3GSMMenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMMenu.Click
        CommP2K("KEYS", AnsP2K, "11", "", True)
    End Sub
    ''' <summary>
    ''' The method name does not match its control. The Handles clause wires it to
    ''' Button3GSMMessaging, so that clause, not the name, decides which button sends code 18.
    ''' </summary>
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMMessaging.Click
        CommP2K("KEYS", AnsP2K, "18", "", True)
    End Sub
    Private Sub Button3GSMOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMOK.Click
        CommP2K("KEYS", AnsP2K, "14", "", True)
    End Sub
    Private Sub Button3GSMCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMCancel.Click
        CommP2K("KEYS", AnsP2K, "15", "", True)
    End Sub
    Private Sub Button3GSMHangup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMHangup.Click
        CommP2K("KEYS", AnsP2K, "1E", "", True)
    End Sub
    Private Sub Button3GSMHome_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMHome.Click
        CommP2K("KEYS", AnsP2K, "1F", "", True)
    End Sub
    Private Sub Button3GSMActivate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMActivate.Click
        CommP2K("KEYS", AnsP2K, "1A", "", True)
    End Sub
    ''' <summary>
    ''' The three jog rocker positions use consecutive codes: up 22, center 23, down 24.
    ''' </summary>
    Private Sub Button3GSMJogRockerUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMJogRockerUp.Click
        CommP2K("KEYS", AnsP2K, "22", "", True)
    End Sub
    Private Sub Button3GSMJogRockerCenter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMJogRockerCenter.Click
        CommP2K("KEYS", AnsP2K, "23", "", True)
    End Sub
    Private Sub Button3GSMJogRockerDown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3GSMJogRockerDown.Click
        CommP2K("KEYS", AnsP2K, "24", "", True)
    End Sub
    ''' <summary>
    ''' Follows the cmdKeys press/release pattern with code 3D and slot 61 (&amp;H3D = 3×16 + 13).
    ''' It has no optQCCommands check, so it also sends while Qualcomm commands are selected.
    ''' </summary>
    Private Sub ButtonBrowser_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBrowser.Click
        If optPressRelease.Checked Then
            ButtonBrowser.BackColor = ButtonColorOrig
            CommP2K("KEYS", AnsP2K, "3D", "", True)
        ElseIf optPressOnlyReleaseOnly.Checked Then
            ' As with the other press-only keys, slot 61 must hold "NotPressed" or "Pressed" for a
            ' click here to send anything. The first click holds the key and the second releases
            ' it.
            If ButtonArray(61) = "NotPressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "803D", "", True)
                ButtonArray(61) = "Pressed"
                ButtonBrowser.BackColor = ButtonColorGreen
            ElseIf ButtonArray(61) = "Pressed" Then
                CommP2K("KEY_PRESS", AnsP2K, "003D", "", True)
                ButtonArray(61) = "NotPressed"
                ButtonBrowser.BackColor = ButtonColorOrig
            End If
        End If
    End Sub
#End Region
End Class
