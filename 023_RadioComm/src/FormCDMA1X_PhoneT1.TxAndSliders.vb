Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_PhoneT1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' One flag serves all seven slider and box pairs. While it is True, every up/down ValueChanged
    ''' handler skips its send, whichever slider set it.
    ''' </summary>
    Public TrackBarChange As Boolean ' used to prevent scroll bar event when value from up/down box changes
#End Region
#Region "Commands re Compander"

    Private Sub cmdTxMute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute.Click
        Try
            ' turn on TX mute
            CommQC("PhoneT_SetFM_TXAMute", AnsQC, "01", "", True)
            ' AnsQC is read right after CommQC to learn whether the command succeeded. Only then
            ' is the pressed button turned green and its partner reset.
            If AnsQC Then
                cmdTxMute.BackColor = ButtonColorGreen
                cmdTxUnmute.BackColor = ButtonColorOrig
            Else
                ' On failure both buttons go back to the original colour. This way neither button
                ' shows a state the phone did not confirm, even if one was green before.
                cmdTxMute.BackColor = ButtonColorOrig
                cmdTxUnmute.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTXOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOff.Click
        Try
            ' TX on and off use separate commands with no parameter string. The command name alone
            ' picks the state, unlike the other pairs, which share one command and pass "00" or
            ' "01".
            CommQC("PhoneT_SetTxOff", AnsQC, "", "", True)
            If AnsQC Then
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorGreen
            Else
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTXOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOn.Click
        Try
            CommQC("PhoneT_SetTxOn", AnsQC, "", "", True)
            If AnsQC Then
                cmdTXOn.BackColor = ButtonColorGreen
                cmdTXOff.BackColor = ButtonColorOrig
            Else
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTxRxVoiceOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxRxVoiceOFF.Click
        Try
            ' Set RX and TX Encoder OFF
            CommQC("PhoneT_SetFM_TXRX_Voice", AnsQC, "00", "", True)
            If AnsQC Then
                cmdTxRxVoiceON.BackColor = ButtonColorOrig
                cmdTxRxVoiceOFF.BackColor = ButtonColorGreen
            Else
                cmdTxRxVoiceON.BackColor = ButtonColorOrig
                cmdTxRxVoiceOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTxRxVoiceON_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxRxVoiceON.Click
        Try
            ' Set RX and TX Encoder ON
            CommQC("PhoneT_SetFM_TXRX_Voice", AnsQC, "01", "", True)
            If AnsQC Then
                cmdTxRxVoiceON.BackColor = ButtonColorGreen
                cmdTxRxVoiceOFF.BackColor = ButtonColorOrig
            Else
                cmdTxRxVoiceON.BackColor = ButtonColorOrig
                cmdTxRxVoiceOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxSTOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxSTOFF.Click
        Try
            ' Set TX Stereo OFF
            CommQC("PhoneT_SetFM_TX_ST", AnsQC, "00", "", True)
            If AnsQC Then
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorGreen
            Else
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTxSTON_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxSTON.Click
        Try
            ' set TX Stereo ON
            CommQC("PhoneT_SetFM_TX_ST", AnsQC, "01", "", True)
            If AnsQC Then
                cmdTxSTON.BackColor = ButtonColorGreen
                cmdTxSTOFF.BackColor = ButtonColorOrig
            Else
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxUnmute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxUnmute.Click
        Try
            ' turn off TX mute
            CommQC("PhoneT_SetFM_TXAMute", AnsQC, "00", "", True)
            If AnsQC Then
                cmdTxMute.BackColor = ButtonColorOrig
                cmdTxUnmute.BackColor = ButtonColorGreen
            Else
                cmdTxMute.BackColor = ButtonColorOrig
                cmdTxUnmute.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTxWbdRvcOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxWbdRvcOFF.Click
        Try
            ' Set TX WBD RVC OFF
            CommQC("PhoneT_SetFM_TXWBD_RVC", AnsQC, "00", "", True)
            If AnsQC Then
                cmdTxWbdRvcON.BackColor = ButtonColorOrig
                cmdTxWbdRvcOFF.BackColor = ButtonColorGreen
            Else
                cmdTxWbdRvcON.BackColor = ButtonColorOrig
                cmdTxWbdRvcOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ' Set TX WBD RVC ON
    Private Sub cmdTxWbdRvcON_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxWbdRvcON.Click
        Try
            CommQC("PhoneT_SetFM_TXWBD_RVC", AnsQC, "01", "", True)
            If AnsQC Then
                cmdTxWbdRvcON.BackColor = ButtonColorGreen
                cmdTxWbdRvcOFF.BackColor = ButtonColorOrig
            Else
                cmdTxWbdRvcON.BackColor = ButtonColorOrig
                cmdTxWbdRvcOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region
#Region "CDMA & CW commands"
    Private Sub cmdWaveformCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWaveformCDMA.Click
        Try
            ' CDMA and CW share one command. "00" selects the CDMA waveform and "01" selects CW,
            ' so the parameter rather than the name chooses the mode.
            CommQC("PhoneT_SetCDMAWaveCW", AnsQC, "00", "", True)
            If AnsQC Then
                cmdWaveformCDMA.BackColor = ButtonColorGreen
                cmdWaveformCW.BackColor = ButtonColorOrig
            Else
                cmdWaveformCDMA.BackColor = ButtonColorOrig
                cmdWaveformCW.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdWaveformCW_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWaveformCW.Click
        Try
            ' "01" selects CW. The CDMA button is reset only after a confirmed answer, so a failed
            ' switch leaves neither button green.
            CommQC("PhoneT_SetCDMAWaveCW", AnsQC, "01", "", True)
            If AnsQC Then
                cmdWaveformCDMA.BackColor = ButtonColorOrig
                cmdWaveformCW.BackColor = ButtonColorGreen
            Else
                cmdWaveformCDMA.BackColor = ButtonColorOrig
                cmdWaveformCW.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region
#Region "UpDowns and track bars"
    ' NOTE the track bar changes effect the up/down numbers, so the command
    '  button must always be applied after clicking on the track bar.
    '  UpDown values get directly applied as the value changes - no need for
    '  the user to click the command button.
    Private Sub UpDownSetIOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownSetIOffset.ValueChanged
        ' ValueChanged fires on any change to Value, whether from typing, the arrows or code. This
        ' handler is the path by which a box edit reaches the phone without the Set button. It
        ' calls the button handler directly so both routes send through the same code.
        Try
            ' do not send changes unless the main Test Phone form is loaded
            If FormCDMA1X_PhoneT1Ptr Is Nothing Then Exit Sub
            ' do not send changes  if the value results from a change in the track bar
            If Not TrackBarChange Then Call cmdSetIOffset_Click(cmdSetIOffset, New System.EventArgs())
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub UpDownSetQOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownSetQOffset.ValueChanged
        Try
            ' do not send changes unless the main Test Phone form is loaded
            If FormCDMA1X_PhoneT1Ptr Is Nothing Then Exit Sub
            ' do not send changes  if the value results from a change in the track bar
            If Not TrackBarChange Then Call cmdSetQOffset_Click(cmdSetQOffset, New System.EventArgs())
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub UpDownSetTxAGC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownSetTxAGC.ValueChanged
        Try
            ' do not send changes unless the main Test Phone form is loaded
            If FormCDMA1X_PhoneT1Ptr Is Nothing Then Exit Sub
            ' do not send changes  if the value results from a change in the track bar
            If Not TrackBarChange Then Call cmdSetTxAGC_Click(cmdSetTxAGC, New System.EventArgs())
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub UpDownSetRxAGC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownSetRxAGC.ValueChanged
        Try
            ' do not send changes unless the main Test Phone form is loaded
            If FormCDMA1X_PhoneT1Ptr Is Nothing Then Exit Sub
            ' do not send changes  if the value results from a change in the track bar
            If Not TrackBarChange Then Call cmdSetRxAGC_Click(cmdSetRxAGC, New System.EventArgs())
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub UpDownSetTRKLo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownSetTRKLo.ValueChanged
        Try
            ' do not send changes unless the main Test Phone form is loaded
            If FormCDMA1X_PhoneT1Ptr Is Nothing Then Exit Sub
            ' do not send changes  if the value results from a change in the track bar
            If Not TrackBarChange Then Call cmdSetTRKLo_Click(cmdSetTRKLo, New System.EventArgs())
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub UpDownSetTxComp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownSetTxComp.ValueChanged
        Try
            ' do not send changes unless the main Test Phone form is loaded
            If FormCDMA1X_PhoneT1Ptr Is Nothing Then Exit Sub
            ' do not send changes  if the value results from a change in the track bar
            If Not TrackBarChange Then Call cmdSetTxComp_Click(cmdSetTxComp, New System.EventArgs())
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub UpDownSetRxComp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownSetRxComp.ValueChanged
        Try
            ' do not send changes unless the main Test Phone form is loaded
            If FormCDMA1X_PhoneT1Ptr Is Nothing Then Exit Sub
            ' do not send changes  if the value results from a change in the track bar
            If Not TrackBarChange Then Call cmdSetRxComp_Click(cmdSetRxComp, New System.EventArgs())
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Scroll is raised only by the user moving the slider, not when code sets TrackBar.Value, so
    ''' this handler cannot loop. The box-change handlers never move the slider, so after typing
    ''' into a box the two can show different values.
    ''' </summary>
    Private Sub TrackBarIOffset_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarIOffset.Scroll
        Try
            ' disable processing of the changes in the up/down box from this track bar move
            TrackBarChange = True
            ' Setting Value raises ValueChanged synchronously, before this line returns. So the
            ' flag must be set before it and cleared after it, or each scroll tick would send the
            ' value to the phone. If the new value equals the old one, no event is raised at all.
            UpDownSetIOffset.Value = TrackBarIOffset.Value
            ' re-enable processing in the up/down box
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarQOffset_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarQOffset.Scroll
        Try
            ' disable processing of the changes in the up/down box from this track bar move
            TrackBarChange = True
            UpDownSetQOffset.Value = TrackBarQOffset.Value
            ' re-enable processing in the up/down box
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarTxAGC_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTxAGC.Scroll
        Try
            ' disable processing of the changes in the up/down box from this track bar move
            TrackBarChange = True
            UpDownSetTxAGC.Value = TrackBarTxAGC.Value
            ' re-enable processing in the up/down box
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarRxAGC_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRxAGC.Scroll
        Try
            ' disable processing of the changes in the up/down box from this track bar move
            TrackBarChange = True
            UpDownSetRxAGC.Value = TrackBarRxAGC.Value
            ' re-enable processing in the up/down box
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarTRKLo_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTRKLo.Scroll
        Try
            ' disable processing of the changes in the up/down box from this track bar move
            TrackBarChange = True
            UpDownSetTRKLo.Value = TrackBarTRKLo.Value
            ' re-enable processing in the up/down box
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarTxComp_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTxComp.Scroll
        Try
            ' disable processing of the changes in the up/down box from this track bar move
            TrackBarChange = True
            UpDownSetTxComp.Value = TrackBarTxComp.Value
            ' re-enable processing in the up/down box
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarRxComp_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRxComp.Scroll
        Try
            ' disable processing of the changes in the up/down box from this track bar move
            TrackBarChange = True
            UpDownSetRxComp.Value = TrackBarRxComp.Value
            ' re-enable processing in the up/down box
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub frmCompander_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmCompander.Enter

    End Sub
#End Region
End Class
