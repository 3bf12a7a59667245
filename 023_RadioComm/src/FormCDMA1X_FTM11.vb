''' <summary>
''' Sends a set of GSM bit-error-rate test commands, one per button. Each click handler builds a hex
''' parameter string, sends it with CommQC under a named command, and colors its own button green or
''' red from the reply. Every payload starts with the same eight "0" characters. Every handler reads
''' the shared HexOut string and judges success only by characters 9 to 12 being "0000". Handlers
''' that take input first check that each required combo box has a selection. The form enforces no
''' order between clicks, so any sequence such as start, assign, release, stop is left to the user.
''' </summary>
Public Class FormCDMA1X_FTM11

    Private Sub ButtonStartGSMMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartGSMMode.Click
        Try
            ' Resetting to the original color before sending means a green or red left from an
            ' earlier click can't remain after a call that throws; the exception goes to
            ' ErrorHandler and the button stays in its original color.
            ButtonStartGSMMode.BackColor = ButtonColorOrig
            CommQC("FTM_GSM_BER_START_GSM_MODE", AnsQC, "00000000", HexOut, True)

            ' Mid is 1-based, so this tests characters 9 through 12 of the reply; any other value
            ' there, including a reply shorter than 12 characters, gives red.
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonStartGSMMode.BackColor = ButtonColorGreen
            Else
                ButtonStartGSMMode.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSelectSpecificBCCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectSpecificBCCH.Click
        Try
            ' A SelectedIndex of -1 means no list item is chosen; the sub exits before the color
            ' reset, so the button keeps whatever color it had.
            If ComboBoxSelectSpecificBCCH.SelectedIndex = -1 Then IntResponse = MsgBox("Not a Valid Selection for Band", MsgBoxStyle.Critical, "Error") : Exit Sub
            ButtonSelectSpecificBCCH.BackColor = ButtonColorOrig
            ' The payload is the zero prefix, then the channel number converted by Dec2Hex and
            ' passed through ByteSwap, then the first two characters of the chosen band item. Each
            ' band entry must therefore begin with its two-character code. Val returns 0 for empty
            ' or non-numeric text, so a blank channel box sends channel 0 rather than raising an
            ' error.
            CommQC("FTM_GSM_BER_SELECT_SPECIFIC_BCCH", AnsQC, "00000000" & ByteSwap(Dec2Hex(Val(TextBoxSelectSpecificBCCHChannel.Text), 2)) & Mid(ComboBoxSelectSpecificBCCH.Text, 1, 2), HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonSelectSpecificBCCH.BackColor = ButtonColorGreen
            Else
                ButtonSelectSpecificBCCH.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonStartGSMIdleMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartGSMIdleMode.Click
        Try
            ButtonStartGSMIdleMode.BackColor = ButtonColorOrig
            ' Idle mode takes no parameters beyond the zero prefix.
            CommQC("FTM_GSM_BER_START_GSM_IDLE_MODE", AnsQC, "00000000", HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonStartGSMIdleMode.BackColor = ButtonColorGreen
            Else
                ButtonStartGSMIdleMode.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigLoopbackType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigLoopbackType.Click
        Try
            If ComboBoxConfigLoopbackType.SelectedIndex = -1 Then IntResponse = MsgBox("Not a Valid Selection for Loopback Type", MsgBoxStyle.Critical, "Error") : Exit Sub
            ButtonConfigLoopbackType.BackColor = ButtonColorOrig
            ' Only the first two characters of the combo text are sent, so the list items must
            ' begin with the code for the loopback type.
            CommQC("FTM_GSM_BER_CONFIG_LOOPBACK_TYPE", AnsQC, "00000000" & Mid(ComboBoxConfigLoopbackType.Text, 1, 2), HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonConfigLoopbackType.BackColor = ButtonColorGreen
            Else
                ButtonConfigLoopbackType.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonChannelAssign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChannelAssign.Click
        Try
            If ComboBoxChannelAssignSlot.SelectedIndex = -1 Then IntResponse = MsgBox("Not a Valid Selection for Slot", MsgBoxStyle.Critical, "Error") : Exit Sub
            If ComboBoxChannelAssignMode.SelectedIndex = -1 Then IntResponse = MsgBox("Not a Valid Selection for Mode", MsgBoxStyle.Critical, "Error") : Exit Sub
            ButtonChannelAssign.BackColor = ButtonColorOrig
            ' The slot code is placed before the mode code; swapping them changes the payload, not
            ' just the display.
            CommQC("FTM_GSM_BER_CHANNEL_ASSIGN", AnsQC, "00000000" & Mid(ComboBoxChannelAssignSlot.Text, 1, 2) & Mid(ComboBoxChannelAssignMode.Text, 1, 2), HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonChannelAssign.BackColor = ButtonColorGreen
            Else
                ButtonChannelAssign.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonChannelRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChannelRelease.Click
        Try
            ButtonChannelRelease.BackColor = ButtonColorOrig
            CommQC("FTM_GSM_BER_CHANNEL_RELEASE", AnsQC, "00000000", HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonChannelRelease.BackColor = ButtonColorGreen
            Else
                ButtonChannelRelease.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonStopGSMMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStopGSMMode.Click
        Try
            ButtonStopGSMMode.BackColor = ButtonColorOrig
            CommQC("FTM_GSM_BER_STOP_GSM_MODE", AnsQC, "00000000", HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonStopGSMMode.BackColor = ButtonColorGreen
            Else
                ButtonStopGSMMode.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonChannelReconfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChannelReconfigure.Click
        Try
            ' All three selections are checked before anything is sent, so a reconfigure with an
            ' empty selection is never transmitted.
            If ComboBoxChannelReconfigureSlot.SelectedIndex = -1 Then IntResponse = MsgBox("Not a Valid Selection for Slot", MsgBoxStyle.Critical, "Error") : Exit Sub
            If ComboBoxChannelReconfigureMode.SelectedIndex = -1 Then IntResponse = MsgBox("Not a Valid Selection for Mode", MsgBoxStyle.Critical, "Error") : Exit Sub
            If ComboBoxChannelReconfigureBand.SelectedIndex = -1 Then IntResponse = MsgBox("Not a Valid Selection for Band", MsgBoxStyle.Critical, "Error") : Exit Sub
            ButtonChannelReconfigure.BackColor = ButtonColorOrig
            ' After the prefix the fields go in this order: channel (through ByteSwap), band, TSC,
            ' slot, mode, power level. This order differs from the order of the checks above. TSC
            ' and power level pass 1 as the second Dec2Hex argument where the channel passes 2.
            ' Blank TSC or power text becomes 0 through Val.
            CommQC("FTM_GSM_BER_CHANNEL_RECONFIGURE", AnsQC, "00000000" & ByteSwap(Dec2Hex(Val(TextBoxChannelReconfigureChannel.Text), 2)) & Mid(ComboBoxChannelReconfigureBand.Text, 1, 2) & Dec2Hex(Val(TextBoxChannelReconfigureTSC.Text), 1) & Mid(ComboBoxChannelReconfigureSlot.Text, 1, 2) & Mid(ComboBoxChannelReconfigureMode.Text, 1, 2) & Dec2Hex(Val(TextBoxChannelReconfigurePowerLevel.Text), 1), HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonChannelReconfigure.BackColor = ButtonColorGreen
            Else
                ButtonChannelReconfigure.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
