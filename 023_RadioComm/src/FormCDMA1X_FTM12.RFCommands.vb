' Handlers for RF test buttons on a WCDMA factory-test form: each click builds a hex payload from
' combo boxes, text boxes or up-down controls and sends it with CommQC under a named FTM_WCDMA
' command. CommQC is given the command name, the shared AnsQC flag, the payload (HexIn or a
' literal) and HexOut. Handlers that read data check AnsQC, decode HexOut into text boxes, and
' clear those boxes when AnsQC is False. Multi-byte replies are rebuilt by taking two-character
' byte slices of HexOut in reverse order, or through ByteSwap. The up-down and track-bar handlers
' use the shared TrackBarChange flag so that scrolling a bar does not send a command. Every
' exception goes to ErrorHandler.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_FTM12
	Inherits System.Windows.Forms.Form

    Private Sub cmdGetADC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC.Click
        ' A non-numeric entry makes CInt throw, and the Catch sends that to ErrorHandler like any
        ' other exception in these handlers.
        Try

            Dim ADCLen As Integer
            Dim ADCSelection As String

            ' With no combo item selected, nothing is sent.
            If comboGetADCVal.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for ADC Channel", MsgBoxStyle.Critical, "Error")
            Else
                ' The first two characters of the combo text are the channel in hex, and the value
                ' "FF" means the channel is typed in by hand.
                ADCSelection = VB.Mid(comboGetADCVal.Text, 1, 2)

                If ADCSelection = "FF" Then
GetHex:
                    ' This prompt repeats through the GoTo below until it gets exactly two
                    ' characters or an empty answer.
                    InputAnswer = InputBox("Enter the ADC Channel (In Hex, Ex: 01)", "ADC Channel Manual Entry", "00", -1, -1)
                    ' An empty answer, which includes pressing Cancel, jumps to GetOut and nothing
                    ' is sent.
                    If InputAnswer = "" Then
                        GoTo GetOut
                    End If

                    ADCLen = Len(InputAnswer)

                    ' Only the length is checked here, so a three-character answer such as "1A0"
                    ' shows the error and asks again.
                    If ADCLen <> 2 Then
                        IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                        GoTo GetHex
                    Else
                        HexIn = InputAnswer
                    End If
                Else
                    HexIn = VB.Mid(comboGetADCVal.Text, 1, 2)
                End If
                ' The payload is the channel byte followed by three zero bytes, for example
                ' "05000000" for channel 05.
                Call CommQC("FTM_WCDMA_GET_ADC", AnsQC, HexIn & "000000", HexOut, True)
                If AnsQC = True Then
                    ' The result is the fourth response byte followed by the third. For HexOut
                    ' "0000002301", "23" and "01" give "2301", which is 8961 decimal.
                    txtADC.Text = Hex2Dec(VB.Mid(HexOut, 7, 2) & VB.Mid(HexOut, 5, 2), False)
                End If
            End If


GetOut:
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdGetCAGCRX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetCAGCRX.Click
        Try
            ' DiversityString is appended to the command name here and in several other handlers,
            ' so the same button can address a different command variant.
            Call CommQC("FTM_WCDMA_GET_RX_AGC" & DiversityString, AnsQC, "0000", HexOut, True)
            If AnsQC = True Then
                ' Two-byte reading, high byte second in the response. For HexOut "E803" the code
                ' builds "03E8", which is 1000.
                txtCAGCRX.Text = Hex2Dec(VB.Mid(HexOut, 3, 2) & VB.Mid(HexOut, 1, 2), False)

                'Calculate 2's compliment
                If Val(txtCAGCRX.Text) > 511 Then
                    ' Values above 511 are treated as negative 10-bit numbers. For example, 1000
                    ' becomes 1000 - 1024 = -24, and 300 stays 300.
                    txtRxAGC2sCompliment.Text = Val(txtCAGCRX.Text) - 1024
                Else
                    txtRxAGC2sCompliment.Text = txtCAGCRX.Text
                End If

                'Calculate Normalized
                If Val(txtCAGCRX.Text) >= 0 And Val(txtCAGCRX.Text) <= 511 Then
                    ' Normalization moves the value by 512 in either direction. 100 becomes 612
                    ' and 1000 becomes 488.
                    txtRxAGCNrmlzd.Text = Val(txtCAGCRX.Text) + 512
                Else
                    txtRxAGCNrmlzd.Text = Val(txtCAGCRX.Text) - 512
                End If
            Else
                txtCAGCRX.Text = ""
                txtRxAGC2sCompliment.Text = ""
                txtRxAGCNrmlzd.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdGetSynthLockState_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetSynthLockState.Click
        Try
            ' One zero byte is sent, and the first response byte holds the lock state.
            Call CommQC("FTM_WCDMA_GET_SYNTH_LOCK", AnsQC, "00", HexOut, True)
            If AnsQC = True Then
                txtGetSynthLockState.Text = Hex2Dec(VB.Mid(HexOut, 1, 2), False)
            Else
                txtGetSynthLockState.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSetLNARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNARange.Click
        Try
            If comboLNARange.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LNA Range", MsgBoxStyle.Critical, "Error")
            Else
                ' Each index n becomes "0n00", with the range in the first byte and a zero second
                ' byte. Five ranges are supported, 0 to 4.
                Select Case comboLNARange.SelectedIndex
                    Case 0 : HexIn = "0000"
                    Case 1 : HexIn = "0100"
                    Case 2 : HexIn = "0200"
                    Case 3 : HexIn = "0300"
                    Case 4 : HexIn = "0400"
                End Select
                ' No response is decoded, so HexOut is not passed.
                Call CommQC("FTM_WCDMA_SET_LNA_RANGE" & DiversityString, AnsQC, HexIn, "", True)
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSetPARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetPARange.Click
        Try
            If comboPARange.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PA Range", MsgBoxStyle.Critical, "Error")
            Else
                ' Same encoding as the LNA range, but only indexes 0 to 3. This command does not
                ' take DiversityString.
                Select Case comboPARange.SelectedIndex
                    Case 0 : HexIn = "0000"
                    Case 1 : HexIn = "0100"
                    Case 2 : HexIn = "0200"
                    Case 3 : HexIn = "0300"
                End Select
                Call CommQC("FTM_WCDMA_SET_PA_RANGE", AnsQC, HexIn, "", True)
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSetTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTRKLo.Click
        Try
            ' The track bar is moved to match the up-down value before sending, so both controls
            ' show what was sent.
            TrackBarTRKLo.Value = UpDownSetTRKLo.Value
            ' Both PDM handlers use the same command, and the first byte of the payload picks the
            ' target: 04 here and 02 for Tx AGC. The up-down value follows as a two-byte value
            ' passed through ByteSwap.
            HexIn = "0400" & ByteSwap(Dec2Hex(UpDownSetTRKLo.Value, 2))
            Call CommQC("FTM_WCDMA_SET_PDM", AnsQC, HexIn, "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSetTxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxAGC.Click
        Try
            TrackBarTxAGC.Value = UpDownSetTxAGC.Value
            ' Same FTM_WCDMA_SET_PDM command as the TRK Lo handler, with "0200" as the prefix.
            HexIn = "0200" & ByteSwap(Dec2Hex(UpDownSetTxAGC.Value, 2))
            Call CommQC("FTM_WCDMA_SET_PDM", AnsQC, HexIn, "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTestGetCDMAIM2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetCDMAIM2.Click
        Try
            Call CommQC("FTM_WCDMA_GET_IM2" & DiversityString, AnsQC, "000000", HexOut, True)
            If AnsQC = True Then
                txtTestGetCDMAIM2I.Text = Hex2Dec(VB.Mid(HexOut, 3, 2), False)
                txtTestGetCDMAIM2Q.Text = Hex2Dec(VB.Mid(HexOut, 1, 2), False)
                txtTestGetCDMAIM2G.Text = Hex2Dec(VB.Mid(HexOut, 5, 2), False)
                txtTestGetCDMAIM2S.Text = ""
            Else
                txtTestGetCDMAIM2I.Text = ""
                txtTestGetCDMAIM2Q.Text = ""
                txtTestGetCDMAIM2G.Text = ""
                txtTestGetCDMAIM2S.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTestGetDVGAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetDVGAOffset.Click
        Dim IN1 As Integer
        Try
            ' Converts the RF level typed in by the user into the integer sent to the device. For
            ' -60 the result is (-60+106)*12-512 = 40, and for -106 it is -512. Fix cuts off any
            ' fraction toward zero, and non-numeric text becomes 0 through Val.
            IN1 = CInt(Fix((Val(txtDVGARFLevel.Text) + 106) * 12 - 512))
            HexIn = ByteSwap(Dec2Hex(IN1, 2))
            Call CommQC("FTM_WCDMA_GET_DVGA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                ' The whole reply goes through ByteSwap before it is converted to decimal.
                txtTestGetDVGAOffset.Text = Hex2Dec(ByteSwap(HexOut), False)
            Else
                txtTestGetDVGAOffset.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTestGetLNAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetLNAOffset.Click
        Dim IN1 As Double
        Try
            ' The payload is the offset index as two bytes, followed by the RF level as two bytes,
            ' using the same level formula as the DVGA handler.
            HexIn = ByteSwap(Dec2Hex(CInt(txtTestGetLNAOffsetIndex.Text), 2))
            IN1 = Fix((Val(txtLNARFLevel.Text) + 106) * 12 - 512)
            HexIn = HexIn & ByteSwap(Dec2Hex(IN1, 2))
            Call CommQC("FTM_WCDMA_GET_LNA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                ' The value is read from the fourth and third response bytes, in the same way as
                ' the ADC reading.
                txtTestGetLNAOffsetValue.Text = Hex2Dec(VB.Mid(HexOut, 7, 2) & VB.Mid(HexOut, 5, 2), False)
            Else
                txtTestGetLNAOffsetValue.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTestSetDVGAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestSetDVGAOffset.Click
        Try
            ' Val turns non-numeric text into 0, so an entry like "abc" sends a zero offset and
            ' does not raise an error.
            HexIn = ByteSwap(Dec2Hex(Val(txtTestSetDVGAOffset.Text), 2))
            Call CommQC("FTM_WCDMA_SET_DVGA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTestSetLNAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestSetLNAOffset.Click
        Try
            ' Index and value are each sent as two bytes. CInt throws on text that is not numeric,
            ' and ErrorHandler then reports it.
            Call CommQC("FTM_WCDMA_SET_LNA_OFFSET" & DiversityString, AnsQC, ByteSwap(Dec2Hex(CInt(txtTestSetLNAOffsetIndex.Text), 2)) & ByteSwap(Dec2Hex(CInt(txtTestSetLNAOffsetValue.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTXOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOff.Click
        Try
            ' Sent with an empty payload. Only the button colours show the result.
            Call CommQC("FTM_WCDMA_SET_TX_OFF", AnsQC, "", "", True)
            If AnsQC = True Then
                ' On success, only the button just pressed turns green. On failure, both buttons
                ' go back to the original colour, so neither state is shown as active.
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
            Call CommQC("FTM_WCDMA_SET_TX_ON", AnsQC, "", "", True)
            If AnsQC = True Then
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
    Private Sub cmdWaveformCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWaveformCDMA.Click
        Try
            ' Both waveform buttons send the same _CW command and differ only in the argument
            ' byte: "00" for the CDMA button and "01" for the CW button.
            Call CommQC("FTM_WCDMA_SETUP_UPLINK_WAVEFORM_CW", AnsQC, "00", "", True)
            If AnsQC = True Then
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
            Call CommQC("FTM_WCDMA_SETUP_UPLINK_WAVEFORM_CW", AnsQC, "01", "", True)
            If AnsQC = True Then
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
    Private Sub UpDownSetTxAGC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTxAGC.ValueChanged
        Try
            ' Value changes are ignored while FormCDMA1X_FTM12Ptr is Nothing, so no command goes
            ' out then.
            If FormCDMA1X_FTM12Ptr Is Nothing Then Exit Sub
            ' TrackBarChange is True only while a track-bar Scroll handler is copying its value
            ' into this control. In that case the change is not sent.
            If TrackBarChange = False Then
                cmdSetTxAGC_Click(cmdSetTxAGC, New System.EventArgs())
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub UpDownSetTRKLo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTRKLo.ValueChanged
        Try
            If FormCDMA1X_FTM12Ptr Is Nothing Then Exit Sub
            If TrackBarChange = False Then
                cmdSetTRKLo_Click(cmdSetTRKLo, New System.EventArgs())
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarTxAGC_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTxAGC.Scroll
        Try
            ' Setting the up-down value below raises its ValueChanged event inside this handler.
            ' The flag makes that event skip the send, and it is reset right after. As a result,
            ' moving the bar only updates the up-down control.
            TrackBarChange = True
            UpDownSetTxAGC.Value = TrackBarTxAGC.Value
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TrackBarTRKLo_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTRKLo.Scroll
        Try
            TrackBarChange = True
            UpDownSetTRKLo.Value = TrackBarTRKLo.Value
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdGetCTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetCTON.Click
        Try
            ' Four zero bytes are sent, and the reply is a four-byte value read in reverse byte
            ' order.
            Call CommQC("FTM_WCDMA_GET_CTON" & DiversityString, AnsQC, "00000000", HexOut, True)
            If AnsQC = True Then
                ' The result is the reversed bytes divided by 10. HexOut "2C010000" becomes
                ' "0000012C", which is 300, and the box shows 30.
                txtGetCTON.Text = Hex2Dec((Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2)), False) / 10
            Else
                txtGetCTON.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTxSweepCalUserInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSweepCalUserInput.Click
        Try
            ' Step interval and HDET count are each sent as two bytes. Val turns empty or
            ' non-numeric boxes into 0.
            Call CommQC("FTM_WCDMA_CONFIG_TX_CAL_SWEEP", AnsQC, ByteSwap(Dec2Hex(Val(txtStepInterval.Text), 2)) & ByteSwap(Dec2Hex(Val(txtNumberHDET.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTxSweepCalOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSweepCalOn.Click
        Try
            ' The argument "01" is the only value this form sends for the sweep.
            Call CommQC("FTM_WCDMA_TX_CAL_SWEEP", AnsQC, "01", HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSetHDETTracking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetHDETTracking.Click
        Try
            ' The enable form of the command is "0100" followed by the two-byte setpoint. The
            ' disable handler below sends four zero bytes to the same command.
            Call CommQC("FTM_WCDMA_SET_HDET_TRACKING", AnsQC, "0100" & ByteSwap(Dec2Hex(CDbl(txtHDETTracking.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdDisableHDETTracking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisableHDETTracking.Click
        Try
            Call CommQC("FTM_WCDMA_SET_HDET_TRACKING", AnsQC, "00000000", HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdGetHDETFromSweep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetHDETFromSweep.Click
        Try
            ' The sweep index is sent as two bytes, followed by two zero bytes.
            Call CommQC("FTM_WCDMA_GET_HDET_FROM_TX_CAL_SWEEP", AnsQC, ByteSwap(Dec2Hex(CDbl(txtHDETIndex.Text), 2)) & "0000", HexOut, True)
            If AnsQC = True Then
                ' Only characters 5 to 8 of the reply, which are the third and fourth bytes, are
                ' passed through ByteSwap and converted. The echoed index in the first two bytes
                ' is skipped.
                txtHDETValue.Text = Hex2Dec(ByteSwap(Mid(HexOut, 5, 4)), False)
            Else
                txtHDETValue.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
