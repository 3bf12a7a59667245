' The MSM 6050 "FTM CDMA" page's handlers: FTM Common 1's Raw Data and NV access, FTM Audio's
' frequency sense gain and Tx ST, and the rest as the WCDMA page (FormCDMA1X_FTM12) has them, in the
' CDMA FTM commands that the other families' FTM CDMA page (FormCDMA1X_FTM1) sends.
Partial Friend Class FormCDMA1X_FTM1_6050
    Inherits System.Windows.Forms.Form

    Private Sub cmdSendData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSendData.Click
        Try
            HexIn = txtToRadio.Text
            Call CommQC("RawData", AnsQC, HexIn, HexOut, True)
            txtFromRadio.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdReadNVData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReadNVData.Click
        Dim I As Integer
        Dim intLen As Short
        Dim strNVNum As String
        Dim II As Short
        Try
            cmdReadNVData.BackColor = ButtonColorOrig

            If comboNVAccess.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for the NV item you wish to work with.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            I = InStr(1, comboNVAccess.Text, ",")

            Select Case Mid(comboNVAccess.Text, 1, I - 1)
                Case "FFFF"
                    InputAnswer = InputBox("Enter Decimal value of NV location desired to Read.", "NV Read Location Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    strNVNum = Hex(InputAnswer)
                    strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                    strNVNum = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2)
                    InputAnswer = InputBox("Enter the number of bytes for this location. (128 bytes Max)", "NV Read Number of Bytes Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    intLen = Val(InputAnswer) : If intLen > 128 Then intLen = 128
                Case Else
                    strNVNum = Hex(Mid(comboNVAccess.Text, 1, I - 1))
                    strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                    strNVNum = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2)
                    intLen = 128
            End Select

            ' The item, 128 data bytes and a trailing "0000"; intLen only limits what is shown.
            HexIn = strNVNum
            For II = 1 To 128
                HexIn = HexIn & "00"
            Next II
            HexIn = HexIn & "0000"

            Call CommQC("NVRead", AnsQC, HexIn, HexOut, True)
            If Not AnsQC Then Exit Sub

            HexOut = Mid(HexOut, 5)
            txtNVData.Text = ""
            For II = 1 To intLen
                txtNVData.Text = txtNVData.Text & Mid(HexOut, (II * 2) - 1, 2)
            Next II

            If HexOut.EndsWith("0000") Then
                cmdReadNVData.BackColor = ButtonColorGreen
            Else
                cmdReadNVData.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes txtNVData (hex) to the NV item chosen, padded to the 128 data bytes NVWrite carries;
    ''' with its box ticked the phone is first put offline digital, with the restart box it is
    ''' restarted (mode 0200) after a write that went through.
    ''' </summary>
    Private Sub cmdWriteNVData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteNVData.Click
        Dim I As Integer
        Dim strNVNum, strData As String
        Try
            cmdWriteNVData.BackColor = ButtonColorOrig

            If comboNVAccess.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for the NV item you wish to work with.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            strData = Trim(txtNVData.Text)
            I = InStr(1, comboNVAccess.Text, ",")

            If Mid(comboNVAccess.Text, 1, I - 1) = "FFFF" Then
                InputAnswer = InputBox("Enter Decimal value of NV location desired to Write.", "NV Write Location Manual Entry")
                If InputAnswer = "" Then Exit Sub
                strNVNum = Hex(InputAnswer)
                InputAnswer = InputBox("Enter the number of bytes for this location. (128 bytes Max)", "NV Write Number of Bytes Manual Entry")
                If InputAnswer = "" Then Exit Sub
                If Len(strData) / 2 <> Val(InputAnswer) Then
                    IntResponse = MsgBox("Incorrect amount of data entered to perform the desired command.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            Else
                strNVNum = Hex(Mid(comboNVAccess.Text, 1, I - 1))
            End If

            If Len(strData) > 256 Or Len(strData) Mod 2 <> 0 Then
                IntResponse = MsgBox("Incorrect amount of data entered to perform the desired command.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
            HexIn = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2) & strData & New String("0", 256 - Len(strData)) & "0000"

            If chkNVWriteOfflineDigital.Checked Then
                Call CommQC("ChangeMode", AnsQC, "0100", "", True)
                If Not AnsQC Then Exit Sub
            End If

            Call CommQC("NVWrite", AnsQC, HexIn, HexOut, True)
            If AnsQC And chkNVWriteRestart.Checked Then Call CommQC("ChangeMode", AnsQC, "0200", "", True)

            If AnsQC Then
                cmdWriteNVData.BackColor = ButtonColorGreen
            Else
                cmdWriteNVData.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetSynthLockState_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetSynthLockState.Click
        Try
            Call CommQC("FTM_GET_SYNTH_LOCK", AnsQC, "00", HexOut, True)
            If AnsQC = True Then
                txtGetSynthLockState.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
            Else
                txtGetSynthLockState.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetFMIQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetFMIQ.Click
        Try
            Call CommQC("FTM_GET_FM_IQ", AnsQC, "00000000", HexOut, True)
            If AnsQC = True Then
                txtFMIQA.Text = Hex2Dec(Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2), False)
                txtFMIQB.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtFMIQA.Text = ""
                txtFMIQB.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetCAGCRX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetCAGCRX.Click
        Try
            Call CommQC("FTM_GET_RX_AGC" & DiversityString, AnsQC, "0000", HexOut, True)
            If AnsQC = True Then
                ' The first two response bytes hold the value low byte first.
                txtCAGCRX.Text = Hex2Dec(Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2), False)

                'Calculate Normalized: the signed 10-bit value plus 512
                If Val(txtCAGCRX.Text) >= 0 And Val(txtCAGCRX.Text) <= 511 Then
                    txtRxAGCNrmlzd.Text = Val(txtCAGCRX.Text) + 512
                Else
                    txtRxAGCNrmlzd.Text = Val(txtCAGCRX.Text) - 512
                End If
            Else
                txtCAGCRX.Text = ""
                txtRxAGCNrmlzd.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetDVGAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetDVGAOffset.Click
        Try
            ' This page has no RF level box: the converted level goes as 0.
            HexIn = "0000"
            Call CommQC("FTM_GET_DVGA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                txtTestGetDVGAOffset.Text = Hex2Dec(ByteSwap(HexOut), False)
            Else
                txtTestGetDVGAOffset.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestSetDVGAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestSetDVGAOffset.Click
        Try
            HexIn = ByteSwap(Dec2Hex(Val(txtTestSetDVGAOffset.Text), 2))
            Call CommQC("FTM_SET_DVGA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetCDMAIM2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetCDMAIM2.Click
        Try
            Call CommQC("FTM_GET_IM2" & DiversityString, AnsQC, "000000", HexOut, True)
            If AnsQC = True Then
                txtTestGetCDMAIM2I.Text = Hex2Dec(Mid(HexOut, 3, 2), False)
                txtTestGetCDMAIM2Q.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                txtTestGetCDMAIM2G.Text = Hex2Dec(Mid(HexOut, 5, 2), False)
            Else
                txtTestGetCDMAIM2I.Text = ""
                txtTestGetCDMAIM2Q.Text = ""
                txtTestGetCDMAIM2G.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetLNAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetLNAOffset.Click
        Try
            ' The index, then the converted RF level (0: this page has no RF level box), two bytes
            ' each, low byte first.
            HexIn = ByteSwap(Dec2Hex(CInt(txtTestGetLNAOffsetIndex.Text), 2)) & "0000"
            Call CommQC("FTM_GET_LNA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                txtTestGetLNAOffsetValue.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtTestGetLNAOffsetValue.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestSetLNAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestSetLNAOffset.Click
        Try
            Call CommQC("FTM_SET_LNA_OFFSET" & DiversityString, AnsQC, ByteSwap(Dec2Hex(CInt(txtTestSetLNAOffsetIndex.Text), 2)) & ByteSwap(Dec2Hex(CInt(txtTestSetLNAOffsetValue.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxAGC.Click
        Try
            TrackBarTxAGC.Value = UpDownSetTxAGC.Value
            ' The leading word picks the PDM: 0200 Tx AGC, 0400 TRK_LO; the value low byte first.
            HexIn = "0200" & ByteSwap(Dec2Hex(UpDownSetTxAGC.Value, 2))
            Call CommQC("FTM_SET_PDM", AnsQC, HexIn, "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTRKLo.Click
        Try
            TrackBarTRKLo.Value = UpDownSetTRKLo.Value
            HexIn = "0400" & ByteSwap(Dec2Hex(UpDownSetTRKLo.Value, 2))
            Call CommQC("FTM_SET_PDM", AnsQC, HexIn, "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ' True only while a Scroll handler copies the bar's position, so scrolling sends nothing.
    Public TrackBarChange As Boolean

    Private Sub UpDownSetTxAGC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTxAGC.ValueChanged
        Try
            If FormCDMA1X_FTM1_6050Ptr Is Nothing Then Exit Sub
            If TrackBarChange = False Then
                cmdSetTxAGC_Click(cmdSetTxAGC, New System.EventArgs())
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub UpDownSetTRKLo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTRKLo.ValueChanged
        Try
            If FormCDMA1X_FTM1_6050Ptr Is Nothing Then Exit Sub
            If TrackBarChange = False Then
                cmdSetTRKLo_Click(cmdSetTRKLo, New System.EventArgs())
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub TrackBarTxAGC_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTxAGC.Scroll
        Try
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

    Private Sub cmdSetLNARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNARange.Click
        Try
            If comboLNARange.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LNA Range", MsgBoxStyle.Critical, "Error")
            Else
                Select Case comboLNARange.SelectedIndex
                    Case 0 : HexIn = "0000"
                    Case 1 : HexIn = "0100"
                    Case 2 : HexIn = "0200"
                    Case 3 : HexIn = "0300"
                    Case 4 : HexIn = "0400"
                End Select
                Call CommQC("FTM_SET_LNA_RANGE" & DiversityString, AnsQC, HexIn, "", True)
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
                Select Case comboPARange.SelectedIndex
                    Case 0 : HexIn = "0000"
                    Case 1 : HexIn = "0100"
                    Case 2 : HexIn = "0200"
                    Case 3 : HexIn = "0300"
                End Select
                Call CommQC("FTM_SET_PA_RANGE", AnsQC, HexIn, "", True)
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTXOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOff.Click
        Try
            Call CommQC("FTM_SET_TX_OFF", AnsQC, "", "", True)
            If AnsQC = True Then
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
            Call CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)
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

    Private Sub cmdWaveformCW_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWaveformCW.Click
        Try
            ' One command selects both waveforms: 01 CW, 00 CDMA.
            Call CommQC("FTM_SETUP_UPLINK_WAVEFORM_CW", AnsQC, "01", "", True)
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

    Private Sub cmdWaveformCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWaveformCDMA.Click
        Try
            Call CommQC("FTM_SETUP_UPLINK_WAVEFORM_CW", AnsQC, "00", "", True)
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

    Private Sub cmdFreqSenseGain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFreqSenseGain.Click
        Try
            ' One byte: a value above 255 or below 0 makes the pad count negative, and nothing is sent.
            HexIn = Hex(CInt(txtFreqSenseGain.Text))
            HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, HexIn, HexOut, True)
        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxSTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSTON.Click
        Try
            CommQC("FTM_FM_TX_ST", AnsQC, "01", "", True)
            If AnsQC Then
                cmdTxSTON.BackColor = ButtonColorGreen
                cmdTxSTOFF.BackColor = ButtonColorOrig
            Else
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxSTOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSTOFF.Click
        Try
            CommQC("FTM_FM_TX_ST", AnsQC, "00", "", True)
            If AnsQC Then
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorGreen
            Else
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetADC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetADC.Click
        Try
            Dim ADCLen As Integer

            If comboGetADCVal.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for ADC Channel", MsgBoxStyle.Critical, "Error")
            Else
                ' The entry's first two characters are the channel in hex; FF asks for it.
                If Mid(comboGetADCVal.Text, 1, 2) = "FF" Then
GetHex:
                    InputAnswer = InputBox("Enter the ADC Channel (In Hex, Ex: 01)", "ADC Channel Manual Entry", "00", -1, -1)
                    If InputAnswer = "" Then
                        GoTo GetOut
                    End If

                    ADCLen = Len(InputAnswer)

                    If ADCLen <> 2 Then
                        IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                        GoTo GetHex
                    Else
                        HexIn = InputAnswer
                    End If
                Else
                    HexIn = Mid(comboGetADCVal.Text, 1, 2)
                End If
                ' The channel byte is followed by three zero bytes; the reading is the third and
                ' fourth response bytes, low byte first.
                Call CommQC("FTM_GET_ADC_VAL", AnsQC, HexIn & "000000", HexOut, True)
                If AnsQC = True Then
                    txtADC.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
                End If
            End If

GetOut:
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
