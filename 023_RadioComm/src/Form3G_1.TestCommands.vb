Imports VB = Microsoft.VisualBasic
Partial Class Form3G_1
    Inherits System.Windows.Forms.Form

    Private Sub cmdEGPMDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEGPMDisable.Click
        Try
            Call CommP2K("EGPM", AnsP2K, "00", HexOut, True)
            ' The button colours mark the last command sent whatever the radio answered. Only the
            ' raw status in the label shows the reply.
            cmdEGPMEnable.BackColor = ButtonColorOrig
            cmdEGPMDisable.BackColor = ButtonColorGreen
            txtEGPM.Text = "Status: " & HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdEGPMEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEGPMEnable.Click
        Try
            Call CommP2K("EGPM", AnsP2K, "01", HexOut, True)
            cmdEGPMEnable.BackColor = ButtonColorGreen
            cmdEGPMDisable.BackColor = ButtonColorOrig
            txtEGPM.Text = "Status: " & HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSetRFPower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetRFPower.Click
        Try
            'Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
            Dim SetRFPwr As Short
            Dim tempSetRFPwr As String

            SetRFPwr = UpDownSET_RF_PWR.Value
            tempSetRFPwr = Hex(SetRFPwr)
            ' A power above 255 gives more than two hex digits, and the negative pad count then
            ' throws an exception, which ErrorHandler receives. Nothing is sent in that case.
            HexIn = New String("0"c, 2 - Len(tempSetRFPwr)) & tempSetRFPwr
            Call CommP2K("SET_RF_PWR", AnsP2K, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdRTCCExecute_Click(sender As Object, e As EventArgs) Handles cmdRTCCExecute.Click
        Try


            ' RTCC Write (Set Time)
            '             FORMAT
            ' Send: 00 dddd tttttttt <CR><LF>
            ' Receive:<CR><LF>
            ' <CR><LF>
            ' Command: 00 Write to RTCC
            ' dddd 2 byte day counter from 1980
            ' tttttttt 4 byte time of day counter
            ' RTCC Read (Get Time)
            ' Send: 01 <CR><LF>
            ' Command: 01 Read from RTCC
            ' Receive: OK<CR><LF>
            ' <CR><LF>
            ' <CR><LF>
            ' dddd 2 byte day counter from 1980
            ' tttttttt 4 byte time of day counter
            If OptRTCCGet.Checked Then HexIn = "01"
            If OptRTCCSet.Checked Then HexIn = "00"


            Select Case HexIn
                Case "00"
                    ' The day counter is 2 bytes, so it must be 4 hex digits. The time counter is
                    ' 4 bytes, so 8 hex digits.
                    If Len(txtRTCCDay.Text) <> 4 Then
                        IntResponse = VB.MsgBox("Incorrect Day Counter.  Must be 2 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    If Len(txtRTCCTime.Text) <> 8 Then
                        IntResponse = VB.MsgBox("Incorrect Time.  Must be 4 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    ' For example, "00" & "1234" & "00ABCDEF" sends 14 digits.
                    HexIn = HexIn & txtRTCCDay.Text & txtRTCCTime.Text
                    ' A write expects no data back, so no output buffer is passed.
                    CommP2K("RTCC", AnsP2K, HexIn, "", True)
                Case "01"
                    CommP2K("RTCC", AnsP2K, HexIn, HexOut, True)
                    ' A valid reply is exactly 12 digits: 4 for the day, then 8 for the time. Any
                    ' other length shows "Unknown" in both boxes.
                    If Len(HexOut) = 12 Then
                        txtRTCCDay.Text = VB.Mid(HexOut, 1, 4)
                        txtRTCCTime.Text = VB.Mid(HexOut, 5, 8)
                        Exit Select
                    End If
                    txtRTCCDay.Text = "Unknown"
                    txtRTCCTime.Text = "Unknown"
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdRSSI_RSCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRSSI_RSCP.Click
        Try
            If ComboRSSI_RSCP.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RSSI_RSCP", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Call CommP2K("RSSI_RSCP", AnsP2K, Mid(ComboRSSI_RSCP.Text, 1, 2), HexOut, True)

            ' The reply is shown whatever AnsP2K returns.
            txtRSSI_RSCP.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdClearPhaseData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearPhaseData.Click
        txtPhaseData.Text = ""
    End Sub
    Private Sub cmdPhaseExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPhaseExecute.Click
        Try
            PHASE_Command(Form3G_1Ptr)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
    Private Sub cmdSCMPInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSCMPInit.Click
        Try
            Dim SCMPChan As String

            ' Val turns non-numeric text into 0. The channel is sent as 4 hex digits after a 00
            ' byte. For example 512 gives "0200", so HexIn is "000200".
            SCMPChan = Hex(Val(txtSCMPChannel.Text))
            ' Pad Hex value with 4 "0"s
            If Len(SCMPChan) < 4 Then SCMPChan = New String("0"c, 4 - Len(SCMPChan)) & SCMPChan

            HexIn = "00" & SCMPChan

            Call CommP2K("SCMP", AnsP2K, HexIn, "", True)

            cmdSCMPInit.BackColor = ButtonColorGreen
            cmdSCMPStop.BackColor = ButtonColorOrig

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSCMPStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSCMPStop.Click
        Try
            ' 01 followed by a zero channel ends the mode started by cmdSCMPInit_Click.
            Call CommP2K("SCMP", AnsP2K, "010000", "", True)

            cmdSCMPInit.BackColor = ButtonColorOrig
            cmdSCMPStop.BackColor = ButtonColorGreen

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
    Private Sub cmdTLPBStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTLPBStart.Click
        Try
            Call CommP2K("TLPB", AnsP2K, "40" & Dec2Hex(Val(txtTLPBChannel.Text), 2) & Dec2Hex(Val(UpDownTLPB.Value), 1), "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then cmdTLPBStart.BackColor = ButtonColorGreen Else cmdTLPBStart.BackColor = ButtonColorRed
            cmdTLPBStop.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTLPBStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTLPBStop.Click
        Try
            Call CommP2K("TLPB", AnsP2K, "00000000", "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then cmdTLPBStop.BackColor = ButtonColorGreen Else cmdTLPBStop.BackColor = ButtonColorRed
            cmdTLPBStart.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGPRS_SEND_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPRS_SEND.Click
        Try
            CommP2K("GPRS_SEND", AnsP2K, IIf(optLLCFrameAck.Checked, "00", "01") & Dec2Hex(UpDownLLCPDU.Value, 1) & Dec2Hex(UpDownRLC.Value, 2) & Dec2Hex(UpDownPriority.Value, 1) & Dec2Hex(UpDownPeak.Value, 1), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGPRSExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPRSExecute.Click
        Try
            If ComboGPRSChanMeas.SelectedIndex = -1 Or ComboGPRSCodingScheme.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Channel Measurement or Coding Scheme", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            HexIn = Dec2Hex(Val(txtGPRSChannel.Text), 2) & Dec2Hex(UpDownGPRSTSC.Value, 1) & Dec2Hex(UpDownGPRSTiming.Value, 1) & Mid(ComboGPRSCodingScheme.Text, 1, 2) & txtGPRSDownlink.Text & txtGPRSUplink.Text & Dec2Hex(UpDownGPRSAlpha.Value, 1)
            HexIn = HexIn & Dec2Hex(UpDownGPRSTN0.Value, 1) & Dec2Hex(UpDownGPRSTN1.Value, 1) & Dec2Hex(UpDownGPRSTN2.Value, 1) & Dec2Hex(UpDownGPRSTN3.Value, 1) & Dec2Hex(UpDownGPRSTN4.Value, 1) & Dec2Hex(UpDownGPRSTN5.Value, 1) & Dec2Hex(UpDownGPRSTN6.Value, 1) & Dec2Hex(UpDownGPRSTN7.Value, 1)
            HexIn = HexIn & Dec2Hex(UpDownGPRSTavg.Value, 1) & Mid(ComboGPRSChanMeas.Text, 1, 2)
            CommP2K("GPRS_LPB", AnsP2K, HexIn, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRQEP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQEP.Click
        Try
            Dim EPChan As String
            Dim EP As Double
            Dim J As Integer
            Call CommP2K("RQ", AnsP2K, "00", HexOut, True)
            EPChan = Mid(HexOut, 5, 4)
            EP = 0
            For J = 1 To 10
                Call CommP2K("RQ", AnsP2K, "00", HexOut, True)
                EP = EP + Hex2Dec(Mid(HexOut, 11, 2), False)
            Next J
            HexIn = "01" & EPChan & "00" & Microsoft.VisualBasic.Right("0" & Hex(EP / 10), 2) & "00"
            Call CommP2K("RQ", AnsP2K, HexIn, HexOut, True)
            txtRQEP.Text = Math.Sqrt((4 * (Hex2Dec(Mid(HexOut, 5, 2), False) * 256 + Hex2Dec(Mid(HexOut, 7, 2), False)) / 65535) ^ 2 + (4 * (Hex2Dec(Mid(HexOut, 1, 2), False) * 256 + Hex2Dec(Mid(HexOut, 3, 2), False)) / 65535) ^ 2)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSmartExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSmartExecute.Click
        Try
            CommP2K("SMARTCARD", AnsP2K, IIf(optSmartRead.Checked, "00", "01") & txtSmartID.Text & txtSmartFile.Text & txtSmartRecNum.Text & txtSmartRecOffset.Text & txtSmartLength.Text & IIf(optSmartWrite.Checked, txtSmartData.Text, ""), HexOut, True)
            If optSmartRead.Checked Then txtSmartData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdAD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAD.Click
        Try
            CommP2K("AD_CONV", AnsP2K, Mid(ComboAD.Text, 1, 2), HexOut, True)
            txtADData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdWriteDA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWriteDA.Click
        Try
            CommP2K("WRITE_DA", AnsP2K, Mid(comboWriteDA.Text, 1, 2) & txtWriteDAData.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TCCTGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TCCTGSM.Click
        Try
            CommP2K("L1T_TCCT", AnsP2K, "00" & Mid(ComboL1T_TCCT.Text, 1, 2) & txtL1T_TCCT.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TCCTWCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TCCTWCDMA.Click
        Try
            CommP2K("L1T_TCCT", AnsP2K, "01" & Mid(ComboL1T_TCCT.Text, 1, 2) & txtL1T_TCCT.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_THEGGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_THEGGSM.Click
        Try
            CommP2K("L1T_THEG", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_THEGWCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_THEGWCDMA.Click
        Try
            CommP2K("L1T_THEG", AnsP2K, "01", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TOLSGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TOLSGSM.Click
        Try
            CommP2K("L1T_TOLS", AnsP2K, "00" & txtL1T_TOLSSelect.Text, HexOut, True)
            txtL1T_TOLSState.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TOLSWCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TOLSWCDMA.Click
        Try
            CommP2K("L1T_TOLS", AnsP2K, "01" & txtL1T_TOLSSelect.Text, HexOut, True)
            txtL1T_TOLSState.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TRRCGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TRRCGSM.Click
        Try
            CommP2K("L1T_TRRC", AnsP2K, "00" & Dec2Hex(Val(txtL1T_TRRCOffset.Text), 2), HexOut, True)
            txtL1T_TRRCResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TRRCWCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TRRCWCDMA.Click
        Try
            CommP2K("L1T_TRRC", AnsP2K, "01" & Dec2Hex(Val(txtL1T_TRRCOffset.Text), 2), HexOut, True)
            txtL1T_TRRCResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TWRCGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TWRCGSM.Click
        Try
            CommP2K("L1T_TWRC", AnsP2K, "00" & Mid(ComboL1T_TWRC.Text, 1, 2) & Dec2Hex(Val(txtL1T_TWRCOffset.Text), 2) & txtL1T_TWRCData.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TWRCWCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TWRCWCDMA.Click
        Try
            CommP2K("L1T_TWRC", AnsP2K, "01" & Mid(ComboL1T_TWRC.Text, 1, 2) & Dec2Hex(Val(txtL1T_TWRCOffset.Text), 2) & txtL1T_TWRCData.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TFTSGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TFTSGSM.Click
        Try
            CommP2K("L1T_TFTS", AnsP2K, "00" & IIf(optL1T_TFTSFrameManual.Checked, txtL1T_TFTSFrameData.Text, txtL1T_TFTSFrameID.Text) & Dec2Hex(Val(txtL1T_TFTSLength.Text), 2), HexOut, True)
            txtL1T_TFTSResult.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdL1T_TFTSWCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdL1T_TFTSWCDMA.Click
        Try
            CommP2K("L1T_TFTS", AnsP2K, "01" & IIf(optL1T_TFTSFrameManual.Checked, txtL1T_TFTSFrameData.Text, txtL1T_TFTSFrameID.Text) & Dec2Hex(Val(txtL1T_TFTSLength.Text), 2), HexOut, True)
            txtL1T_TFTSResult.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optL1T_TFTSFrameManual_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optL1T_TFTSFrameManual.CheckedChanged
        Try
            txtL1T_TFTSFrameData.Enabled = optL1T_TFTSFrameManual.Checked
            txtL1T_TFTSFrameID.Enabled = optL1T_TFTSFrameIDPre.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optL1T_TFTSFrameIDPre_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optL1T_TFTSFrameIDPre.CheckedChanged
        Try
            txtL1T_TFTSFrameData.Enabled = optL1T_TFTSFrameManual.Checked
            txtL1T_TFTSFrameID.Enabled = optL1T_TFTSFrameIDPre.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
