' Handles clicks on a form's buttons by sending one named test command per click through CommQC
' and showing the outcome as button colours and text box values. Every handler follows one
' pattern: reset the affected buttons to ButtonColorOrig, build a hex payload (a fixed zero
' string, or an integer passed through Dec2Hex and ByteSwap), call CommQC, then read the AnsQC
' flag and the HexOut reply text that the call leaves behind. AnsQC and HexOut are not declared in
' the handlers, so each handler must read them only after its own CommQC call. Set handlers send a
' fixed number for each button, and query handlers slice HexOut into fields and decode them. Any
' exception goes to ErrorHandler.
Imports System.IO.Ports

Partial Public Class FormCDMA1X_FTM9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the fixed value 30 as the mode argument. The button turns green when AnsQC is True
    ''' afterwards and red otherwise.
    ''' </summary>
    Private Sub ButtonSetModeMediaFlo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetModeMediaFlo.Click
        Try
            ButtonSetModeMediaFlo.BackColor = ButtonColorOrig

            CommQC("FTM_MF_SET_MODE_RBRMBD", AnsQC, ByteSwap(Dec2Hex(30, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonSetModeMediaFlo.BackColor = ButtonColorGreen
            Else
                ButtonSetModeMediaFlo.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ' Exceptions from CommQC or the conversions end up here. Because the colour was reset
            ' before the call, a failed click leaves the button at ButtonColorOrig rather than at
            ' a stale green.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' LNA1 and LNA2 act as a pair. Both are reset first, so only the button clicked last shows a
    ''' result colour. This handler sends 1, and the LNA2 handler sends 2.
    ''' </summary>
    Private Sub ButtonLNASelectLNA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLNASelectLNA1.Click
        Try
            ButtonLNASelectLNA1.BackColor = ButtonColorOrig
            ButtonLNASelectLNA2.BackColor = ButtonColorOrig

            CommQC("FTM_MF_LNA_SELECT_RBRMBD", AnsQC, ByteSwap(Dec2Hex(1, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonLNASelectLNA1.BackColor = ButtonColorGreen
            Else
                ButtonLNASelectLNA1.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the LNA1 handler. Only the value sent (2) and the button coloured differ.
    ''' </summary>
    Private Sub ButtonLNASelectLNA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLNASelectLNA2.Click
        Try
            ButtonLNASelectLNA1.BackColor = ButtonColorOrig
            ButtonLNASelectLNA2.BackColor = ButtonColorOrig

            CommQC("FTM_MF_LNA_SELECT_RBRMBD", AnsQC, ByteSwap(Dec2Hex(2, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonLNASelectLNA2.BackColor = ButtonColorGreen
            Else
                ButtonLNASelectLNA2.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The four RF switch handlers share one command and one four-button reset. They differ only in
    ''' the value sent: 0, 1, 2 and 3, in the order the handlers appear here. The group therefore
    ''' shows a single result at a time.
    ''' </summary>
    Private Sub ButtonRFSwitchConfigCTL1LowCTL2Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRFSwitchConfigCTL1LowCTL2Low.Click
        Try
            ButtonRFSwitchConfigCTL1LowCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1LowCTL2High.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2High.BackColor = ButtonColorOrig

            CommQC("FTM_MF_RF_SWITCH_CONFIG_RBRMBD", AnsQC, ByteSwap(Dec2Hex(0, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonRFSwitchConfigCTL1LowCTL2Low.BackColor = ButtonColorGreen
            Else
                ButtonRFSwitchConfigCTL1LowCTL2Low.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends 1 for this switch combination, using the same reset and colouring as its three
    ''' siblings.
    ''' </summary>
    Private Sub ButtonRFSwitchConfigCTL1LowCTL2High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRFSwitchConfigCTL1LowCTL2High.Click
        Try
            ButtonRFSwitchConfigCTL1LowCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1LowCTL2High.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2High.BackColor = ButtonColorOrig

            CommQC("FTM_MF_RF_SWITCH_CONFIG_RBRMBD", AnsQC, ByteSwap(Dec2Hex(1, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonRFSwitchConfigCTL1LowCTL2High.BackColor = ButtonColorGreen
            Else
                ButtonRFSwitchConfigCTL1LowCTL2High.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends 2 for this switch combination.
    ''' </summary>
    Private Sub ButtonRFSwitchConfigCTL1HighCTL2Low_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRFSwitchConfigCTL1HighCTL2Low.Click
        Try
            ButtonRFSwitchConfigCTL1LowCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1LowCTL2High.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2High.BackColor = ButtonColorOrig

            CommQC("FTM_MF_RF_SWITCH_CONFIG_RBRMBD", AnsQC, ByteSwap(Dec2Hex(2, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonRFSwitchConfigCTL1HighCTL2Low.BackColor = ButtonColorGreen
            Else
                ButtonRFSwitchConfigCTL1HighCTL2Low.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends 3, the last of the four switch values.
    ''' </summary>
    Private Sub ButtonRFSwitchConfigCTL1HighCTL2High_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRFSwitchConfigCTL1HighCTL2High.Click
        Try
            ButtonRFSwitchConfigCTL1LowCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1LowCTL2High.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2Low.BackColor = ButtonColorOrig
            ButtonRFSwitchConfigCTL1HighCTL2High.BackColor = ButtonColorOrig

            CommQC("FTM_MF_RF_SWITCH_CONFIG_RBRMBD", AnsQC, ByteSwap(Dec2Hex(3, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonRFSwitchConfigCTL1HighCTL2High.BackColor = ButtonColorGreen
            Else
                ButtonRFSwitchConfigCTL1HighCTL2High.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' ButtonSetChannel and ButtonTunePLL share a reset, so only the one used last carries a result
    ''' colour.
    ''' </summary>
    Private Sub ButtonSetChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetChannel.Click
        Try
            ButtonSetChannel.BackColor = ButtonColorOrig
            ButtonTunePLL.BackColor = ButtonColorOrig

            ' Val returns 0 for text that doesn't start with a number, so blank or non-numeric
            ' input passes this check and sends channel 0. Val("12abc") gives 12 and is accepted.
            If Val(TextBoxSetChannelChannel.Text) < 0 Or Val(TextBoxSetChannelChannel.Text) > 8191 Then
                MsgBox("Not a valid channel selection.  Must be between 0 and 8191.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            CommQC("FTM_MF_SET_CHANNEL_RBRMBD", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxSetChannelChannel.Text), 2)), HexOut, True)
            ' The displayed frequency is computed locally, not read from the reply. For example,
            ' channel 100 gives 100 × 0.05 + 470 = 475, and 8191 gives 879.55. It is written
            ' before AnsQC is checked, so it appears even when the command fails.
            TextBoxSetChannelFreq.Text = Val(TextBoxSetChannelChannel.Text) * 0.05 + 470

            If AnsQC = True Then
                ButtonSetChannel.BackColor = ButtonColorGreen
            Else
                ButtonSetChannel.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same range check and frequency display as ButtonSetChannel_Click but sends the tune
    ''' command with the channel as its argument.
    ''' </summary>
    Private Sub ButtonTunePLL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTunePLL.Click
        Try
            ButtonSetChannel.BackColor = ButtonColorOrig
            ButtonTunePLL.BackColor = ButtonColorOrig

            If Val(TextBoxSetChannelChannel.Text) < 0 Or Val(TextBoxSetChannelChannel.Text) > 8191 Then
                MsgBox("Not a valid channel selection.  Must be between 0 and 8191.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            CommQC("FTM_MF_TUNE_PLL_RBRMBD", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxSetChannelChannel.Text), 2)), HexOut, True)
            TextBoxSetChannelFreq.Text = Val(TextBoxSetChannelChannel.Text) * 0.05 + 470

            If AnsQC = True Then
                ButtonTunePLL.BackColor = ButtonColorGreen
            Else
                ButtonTunePLL.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSynthLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSynthLock.Click
        Try
            ButtonSynthLock.BackColor = ButtonColorOrig

            ' The request payload is the single byte "00". The reply in HexOut is then compared as
            ' text.
            CommQC("FTM_MF_SYNTH_LOCK_RBRMBD", AnsQC, "00", HexOut, True)

            If AnsQC = True Then
                ' Green marks a recognised reply, whether it reports locked or unlocked. Any reply
                ' other than exactly "00" or "01" shows Unknown and turns the button red.
                If HexOut = "00" Then
                    TextBoxSynthLock.Text = "Unlocked"
                    ButtonSynthLock.BackColor = ButtonColorGreen
                ElseIf HexOut = "01" Then
                    TextBoxSynthLock.Text = "Locked"
                    ButtonSynthLock.BackColor = ButtonColorGreen
                Else
                    TextBoxSynthLock.Text = "Unknown"
                    ButtonSynthLock.BackColor = ButtonColorRed
                End If
            Else
                ButtonSynthLock.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetAGCState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetAGCState.Click
        Try
            ButtonGetAGCState.BackColor = ButtonColorOrig

            ' The eight-character zero payload matches the two four-character fields read back
            ' from HexOut below.
            CommQC("FTM_MF_GET_AGC_STATE_RBRMBD", AnsQC, "00000000", HexOut, True)

            If AnsQC = True Then
                ' Characters 1–4 hold the gain state. After ByteSwap the value is compared as
                ' text, so "0002" matches but a differently padded value would not. A value
                ' outside 0000–0003 leaves the text box showing its previous content, while the
                ' button still turns green.
                Dim StrGainState As String = ByteSwap(Mid(HexOut, 1, 4))
                If StrGainState = "0000" Then
                    TextBoxGetAGCStateGS.Text = "LNA 0 (highest)"
                ElseIf StrGainState = "0001" Then
                    TextBoxGetAGCStateGS.Text = "LNA 1"
                ElseIf StrGainState = "0002" Then
                    TextBoxGetAGCStateGS.Text = "LNA 2"
                ElseIf StrGainState = "0003" Then
                    TextBoxGetAGCStateGS.Text = "LNA 3 (lowest)"
                End If

                ' Characters 5–8 form the second field, which is byte-swapped and then converted
                ' with Hex2Dec.
                TextBoxGetAGCStateDVGA.Text = Hex2Dec(ByteSwap(Mid(HexOut, 5, 4)), False)
                ButtonGetAGCState.BackColor = ButtonColorGreen
            Else
                TextBoxGetAGCStateGS.Text = "Fail"
                TextBoxGetAGCStateDVGA.Text = "Fail"
                ButtonGetAGCState.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The four gain-state handlers share one command and a four-button reset. They send 0, 1, 2
    ''' and 3 respectively, matching the LNA numbering decoded in ButtonGetAGCState_Click.
    ''' </summary>
    Private Sub ButtonSetGainStateLNA0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetGainStateLNA0.Click
        Try
            ButtonSetGainStateLNA0.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA1.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA2.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA3.BackColor = ButtonColorOrig

            CommQC("FTM_MF_SET_GAIN_STATE_RBRMBD", AnsQC, ByteSwap(Dec2Hex(0, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonSetGainStateLNA0.BackColor = ButtonColorGreen
            Else
                ButtonSetGainStateLNA0.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends gain state 1.
    ''' </summary>
    Private Sub ButtonSetGainStateLNA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetGainStateLNA1.Click
        Try
            ButtonSetGainStateLNA0.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA1.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA2.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA3.BackColor = ButtonColorOrig

            CommQC("FTM_MF_SET_GAIN_STATE_RBRMBD", AnsQC, ByteSwap(Dec2Hex(1, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonSetGainStateLNA1.BackColor = ButtonColorGreen
            Else
                ButtonSetGainStateLNA1.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends gain state 2.
    ''' </summary>
    Private Sub ButtonSetGainStateLNA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetGainStateLNA2.Click
        Try
            ButtonSetGainStateLNA0.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA1.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA2.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA3.BackColor = ButtonColorOrig

            CommQC("FTM_MF_SET_GAIN_STATE_RBRMBD", AnsQC, ByteSwap(Dec2Hex(2, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonSetGainStateLNA2.BackColor = ButtonColorGreen
            Else
                ButtonSetGainStateLNA2.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends gain state 3.
    ''' </summary>
    Private Sub ButtonSetGainStateLNA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetGainStateLNA3.Click
        Try
            ButtonSetGainStateLNA0.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA1.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA2.BackColor = ButtonColorOrig
            ButtonSetGainStateLNA3.BackColor = ButtonColorOrig

            CommQC("FTM_MF_SET_GAIN_STATE_RBRMBD", AnsQC, ByteSwap(Dec2Hex(3, 2)), HexOut, True)
            If AnsQC = True Then
                ButtonSetGainStateLNA3.BackColor = ButtonColorGreen
            Else
                ButtonSetGainStateLNA3.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetRxRSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetRxRSSI.Click
        ' LocalFloat is a Double so that the scaled reading below can keep its fractional part.
        Dim LocalFloat As Double

        Try
            ButtonGetRxRSSI.BackColor = ButtonColorOrig

            CommQC("FTM_MF_GET_RX_RSSI_RBRMBD", AnsQC, "0000", HexOut, True)

            If AnsQC = True Then
                ' The reply is byte-swapped, converted as an unsigned number, and then folded into
                ' signed 16-bit range. Raw 65036 exceeds 32767 and becomes 65036 − 65536 = −500,
                ' which the division by 100 shows as −5. Raw 1250 stays positive and shows 12.5.
                LocalFloat = Hex2Dec(ByteSwap(HexOut), False)
                If LocalFloat > 32767 Then LocalFloat = LocalFloat - 65536
                LocalFloat = LocalFloat / 100
                TextBoxGetRxRSSI.Text = LocalFloat
                ButtonGetRxRSSI.BackColor = ButtonColorGreen
            Else
                TextBoxGetRxRSSI.Text = "Fail"
                ButtonGetRxRSSI.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetIM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetIM2.Click
        Try
            ButtonGetIM2.BackColor = ButtonColorOrig

            ' The ten-character payload matches the reply layout read below: one two-byte field
            ' followed by three one-byte fields.
            CommQC("FTM_MF_GET_IM2_RBRMBD", AnsQC, "0000000000", HexOut, True)

            If AnsQC = True Then
                ' The first field spans characters 1–4 and is byte-swapped before conversion.
                TextBoxGetIM2Suppression.Text = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
                ' The three single-byte fields at characters 5, 7 and 9 are converted without
                ' ByteSwap, since a one-byte value has no order to reverse.
                TextBoxGetIM2I.Text = Hex2Dec(Mid(HexOut, 5, 2), False)
                TextBoxGetIM2Q.Text = Hex2Dec(Mid(HexOut, 7, 2), False)
                TextBoxGetIM2Trans.Text = Hex2Dec(Mid(HexOut, 9, 2), False)
                ButtonGetIM2.BackColor = ButtonColorGreen
            Else
                ' All four boxes show Fail together, so no box keeps a value from an earlier
                ' successful read.
                TextBoxGetIM2Suppression.Text = "Fail"
                TextBoxGetIM2I.Text = "Fail"
                TextBoxGetIM2Q.Text = "Fail"
                TextBoxGetIM2Trans.Text = "Fail"
                ButtonGetIM2.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWriteCalData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWriteCalData.Click
        Try
            ButtonWriteCalData.BackColor = ButtonColorOrig

            ' The payload is a fixed four-character zero string.
            CommQC("FTM_MF_WRITE_CAL_DATA_RBRMBD", AnsQC, "0000", HexOut, True)

            ' Success is judged only by the reply text, not by AnsQC. Exactly "0100" turns the
            ' button green, and any other reply, including an empty one, turns it red.
            If HexOut = "0100" Then
                ButtonWriteCalData.BackColor = ButtonColorGreen
            Else
                ButtonWriteCalData.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
