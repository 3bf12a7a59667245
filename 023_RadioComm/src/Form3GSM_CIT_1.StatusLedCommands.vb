' Sends test commands to a connected phone through CommP2K and shows the answers on the form. Each
' handler builds a hex request, passes it with a command name such as "FLIP", "RTCC", "VERSION" or
' "LEDS", and then reads the status in AnsP2K and any reply data in HexOut. It then decodes that
' reply into labels or text boxes, or colours a button. The fields HexIn, HexOut, AnsP2K and
' IntResponse are shared by all handlers, so each handler relies on the values set by its own
' latest call. The LED checkbox handlers send nothing while Form3GSM_CIT_1Ptr is Nothing, and the
' fun-light checkboxes behave as a group where checking one clears the rest.
Partial Friend Class Form3GSM_CIT_1
    Inherits System.Windows.Forms.Form

    ''Menu Items   ************************************************* TAB PAGE MEMACS *************************************************************

    Private Sub ButtonPhoneStatus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonPhoneStatus.Click
        Try
            ' The reply is compared as a whole string against two known values; any other reply,
            ' including an empty one, is reported as an unknown status.
            Call CommP2K("MEMACS", AnsP2K, "248500000002", HexOut, True)

            Call PrintStatus("NEW", 0)
            If HexOut = "00F002" Then
                Call PrintStatus("Secure Production Phone.", 0)
            ElseIf HexOut = "00F001" Then
                Call PrintStatus("Unsecure Engineering Phone.", 0)
            Else
                Call PrintStatus("Unknown Status.", 0)
            End If

        Catch ex As Exception
            ' Exceptions from the exchange or the decoding go to ErrorHandler, so they never
            ' escape the click event; every handler below follows the same pattern.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'This stuff related to Flip Control
    Private Sub ButtonFLIPGet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFLIPGet.Click
        Try
            Dim buttonstr As String

            ' Query "80" asks for the flip position, and the reply is matched by exact text, so a
            ' reply of any other length, such as "0001", shows UNKNOWN.
            Call CommP2K("FLIP", AnsP2K, "80", HexOut, True)

            Select Case HexOut
                Case "00"
                    buttonstr = "CLOSED"
                Case "01"
                    buttonstr = "OPEN"
                Case "02"
                    buttonstr = "Half Open"
                Case Else
                    buttonstr = "UNKNOWN"
            End Select

            LabelFLIPState.Text = "Flip State: " & buttonstr

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonFLIPOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFLIPOpen.Click
        Try
            ' Both flip buttons are reset to the original colour first, so only the button for the
            ' latest command shows green or red.
            ButtonFLIPOpen.BackColor = ButtonColorOrig
            ButtonFLIPClosed.BackColor = ButtonColorOrig

            ' "40" requests open and "00" requests closed, with no output string because no data
            ' is expected back; success means only that AnsP2K came back as TCSuccess_NoDataP2K.
            Call CommP2K("FLIP", AnsP2K, "40", "", True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then       'Command Popul ACK
                ButtonFLIPOpen.BackColor = ButtonColorGreen
            Else
                ButtonFLIPOpen.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonFLIPClosed_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFLIPClosed.Click
        Try
            ButtonFLIPOpen.BackColor = ButtonColorOrig
            ButtonFLIPClosed.BackColor = ButtonColorOrig

            Call CommP2K("FLIP", AnsP2K, "00", "", True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then       'Command Popul ACK
                ButtonFLIPClosed.BackColor = ButtonColorGreen
            Else
                ButtonFLIPClosed.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'This stuff related to RTCC Control
    Private Sub ButtonRTCC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRTCC.Click
        Try
            ' Setting sends "00" followed by the day and time; getting sends "01" and decodes the
            ' reply below.
            If RadioButtonRTCCSet.Checked Then
                ' Val returns 0 for text that is not numeric, so an empty or non-numeric box
                ' passes these range checks and is sent as zero.
                If Val(TextBoxRTCCDay.Text) < 0 Or Val(TextBoxRTCCDay.Text) > 32767 Then
                    IntResponse = MsgBox("Incorrect Day entry.  Must be between 0 and 32767.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' 86399 is 24 × 3600 − 1, the largest value allowed in the time box.
                If Val(TextBoxRTCCTime.Text) < 0 Or Val(TextBoxRTCCTime.Text) > 86399 Then
                    IntResponse = MsgBox("Incorrect Time entry.  Must be between 0 and 86399.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' The request starts with "00" and is followed by the hex day and then the hex
                ' time produced by Dec2Hex at the widths given.
                HexIn = "00" & Dec2Hex(Val(TextBoxRTCCDay.Text), 2) & Dec2Hex(Val(TextBoxRTCCTime.Text), 4)
            End If

            If RadioButtonRTCCGet.Checked Then
                HexIn = "01"
            End If

            Call CommP2K("RTCC", AnsP2K, HexIn, HexOut, True)

            ' A reply is parsed only after a get ("01") request. The day is taken from the first 4
            ' hex characters and the time from the next 8, and each is read only if the reply is
            ' long enough, so a short reply leaves the matching box unchanged. For example,
            ' "000A00000E10" splits into "000A" for the day and "00000E10" for the time.
            If Mid(HexIn, 1, 2) = "01" And AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then       'Command Popul ACK
                If Len(HexOut) >= 4 Then
                    TextBoxRTCCDay.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                End If
                If Len(HexOut) >= 12 Then
                    TextBoxRTCCTime.Text = Hex2Dec(Mid(HexOut, 5, 8), False)
                End If
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'This stuff related to VERSION Control
    Private Sub ButtonVERSION_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonVERSION.Click
        Try
            Dim Length As Integer

            ' A SelectedIndex of -1 means no entry is chosen, so nothing is sent.
            If ComboBoxVERSION.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for VERSION Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' An entry starting with "9999" asks for the parameter by hand. The loop repeats until
            ' exactly four characters are typed, or until the box is left empty or cancelled
            ' (InputBox then returns ""), which aborts. Only the length is checked, not whether
            ' the text is hex.
            If Mid(ComboBoxVERSION.Text, 1, 4) = "9999" Then        'M7110 Manual Entry
TryAgain:
                InputAnswer = InputBox("Enter Version Parameter (2 Bytes Hex)", "Version Parameter Manual Entry", "", -1, -1)
                If InputAnswer = "" Then Exit Sub
                Length = Len(InputAnswer)
                If Length <> 4 Then
                    IntResponse = MsgBox("Invalid Version Parameter Value", MsgBoxStyle.Critical, "Error")
                    GoTo TryAgain
                Else
                    HexIn = InputAnswer
                End If
            Else
                ' For every other entry, the first four characters of the combo text are sent as
                ' the parameter.
                HexIn = Mid(ComboBoxVERSION.Text, 1, 4)
            End If

            ' The box is cleared before the request, so a failed request leaves it empty instead
            ' of showing an old version.
            TextBoxVERSION.Text = ""        'Clean out text window

            Call CommP2K("VERSION", AnsP2K, HexIn, HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then       'Command Popul ACK
                ' Decoding is chosen from the combo text, not from HexIn, so a manual "9999" entry
                ' always falls to Case Else and shows raw hex, even when the typed code matches
                ' one listed here.
                Select Case Mid(ComboBoxVERSION.Text, 1, 4)
                    Case "0001"  'RF Firmware
                        ' Mid from position 3 drops the first two hex characters, one byte, before
                        ' display.
                        HexOut = Mid(HexOut, 3)
                        TextBoxVERSION.Text = HexOut
                    Case "0003", "0007", "0008", "0009", "000B", "000C", "FFFF" 'RF Hardware = POP_RF_PROD_ID_NUM, POP_RF_DEFAULT_CFG_NUM, eNAM_VERSION, DSP1_VERSION, DSP2_VERSION, TPU2_IMAGE
                        HexOut = Mid(HexOut, 3) 'Strip off 1st 2 characters
                        TextBoxVERSION.Text = Hex2Ascii(HexOut, False)
                    Case "110F"  'M7100 production ID, convert to user friendly
                        ' The whole reply is converted to ASCII without stripping any leading
                        ' byte.
                        TextBoxVERSION.Text = Hex2Ascii(HexOut, False)
                    Case Else
                        TextBoxVERSION.Text = HexOut
                End Select
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''Menu Items     ************************************************* TAB PAGE ADC_AUDIO *************************************************************

    'LEDS Stuff
    Private Sub CheckBoxLEDSKeypad_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSKeypad.CheckedChanged
        Try
            ' While Form3GSM_CIT_1Ptr is Nothing, checkbox changes send nothing to the phone.
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            ' sender.checked is resolved late-bound at run time. Across the keypad and display
            ' handlers, the first byte differs per checkbox and the second byte is 01 when checked
            ' and 00 when cleared.
            If sender.checked = True Then
                Call CommP2K("LEDS", AnsP2K, "0001", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0000", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSExtKeypad_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSExtKeypad.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If sender.checked = True Then
                Call CommP2K("LEDS", AnsP2K, "0501", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0500", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSMainDisplay_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSMainDisplay.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If sender.checked = True Then
                Call CommP2K("LEDS", AnsP2K, "0101", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0100", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSCLIDisplay_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSCLIDisplay.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If sender.checked = True Then
                Call CommP2K("LEDS", AnsP2K, "0201", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0200", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSRedLED_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSRedLED.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If sender.checked = True Then
                ' When switched on, red and green send three extra bytes after "06", but when
                ' cleared they send only the bare "00".
                Call CommP2K("LEDS", AnsP2K, "0306030C00", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0300", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSGreenLED_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSGreenLED.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If sender.checked = True Then
                Call CommP2K("LEDS", AnsP2K, "0406030C00", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0400", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSCameraTorch_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSCameraTorch.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If sender.checked = True Then
                ' Torch and flash share the leading byte 07, and both send "0700" when cleared, so
                ' clearing either box sends the same command whatever the other box shows.
                Call CommP2K("LEDS", AnsP2K, "070808", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0700", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSCameraFlash_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSCameraFlash.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If sender.checked = True Then
                Call CommP2K("LEDS", AnsP2K, "070901", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0700", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSFunLightsBlack_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSFunLightsBlack.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            ' Each fun-light box sends "0607" plus its own colour byte (00 black, 01 red, 02
            ' green, 03 yellow) only when it becomes checked. Clearing a box sends nothing, so the
            ' last colour stays on the phone.
            If CheckBoxLEDSFunLightsBlack.CheckState = CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "060700", "", True)
                ' Unchecking the other boxes raises their CheckedChanged handlers. Those handlers
                ' send nothing because their state is not Checked, which keeps at most one box
                ' checked and gives exactly one command per click.
                CheckBoxLEDSFunLightsRed.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsGreen.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsYellow.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsBlue.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsMagenta.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsCyan.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsWhite.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSFunLightsRed_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSFunLightsRed.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If CheckBoxLEDSFunLightsRed.CheckState = CheckState.Checked Then
                ' Same group rule as the black box, with colour byte 01.
                Call CommP2K("LEDS", AnsP2K, "060701", "", True)
                CheckBoxLEDSFunLightsBlack.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsGreen.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsYellow.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsBlue.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsMagenta.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsCyan.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsWhite.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSFunLightsGreen_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSFunLightsGreen.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If CheckBoxLEDSFunLightsGreen.CheckState = CheckState.Checked Then
                ' Same group rule, with colour byte 02; the other boxes are cleared after the
                ' command is sent.
                Call CommP2K("LEDS", AnsP2K, "060702", "", True)
                CheckBoxLEDSFunLightsRed.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsBlack.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsYellow.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsBlue.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsMagenta.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsCyan.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsWhite.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSFunLightsYellow_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxLEDSFunLightsYellow.CheckedChanged
        Try
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub
            If CheckBoxLEDSFunLightsYellow.CheckState = CheckState.Checked Then
                ' Same group rule, with colour byte 03. If CommP2K throws, the other boxes are
                ' never cleared, and more than one box can stay checked.
                Call CommP2K("LEDS", AnsP2K, "060703", "", True)
                CheckBoxLEDSFunLightsRed.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsGreen.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsBlack.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsBlue.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsMagenta.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsCyan.CheckState = CheckState.Unchecked
                CheckBoxLEDSFunLightsWhite.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
