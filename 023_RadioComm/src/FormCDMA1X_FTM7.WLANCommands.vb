' Drives the phone's WLAN test commands from this form, one button handler per command. Each
' handler builds a hex argument string, sends it through CommQC with a command name, and then
' reads the shared HexOut field as the reply. Action buttons are first reset to ButtonColorOrig,
' then turn ButtonColorGreen when the reply's first two hex characters are "00" and ButtonColorRed
' otherwise. Query buttons instead cut the reply into fixed 8-character fields, pass each through
' ByteSwap and Hex2Dec, and fill text boxes or labels. Every handler sends any exception to
' ErrorHandler, so a failed call leaves the button at its reset color.
Partial Public Class FormCDMA1X_FTM7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WLAN
    ''' </summary>

#Region "WLAN"

    ''' <summary>
    ''' Sends FTM_WLAN_DL_FW with argument "0000"; the normal-firmware handler sends the same
    ''' command with "0100". All four download buttons, including the two Background ones that no
    ''' handler here colors, are reset first, so only the latest download attempt shows a result.
    ''' </summary>
    Private Sub ButtonWLANDLTestFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLTestFW.Click
        Try
            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            CommQC("FTM_WLAN_DL_FW", AnsQC, "0000", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANDLTestFW.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLTestFW.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Same as the test-firmware handler but with argument "0100", and it colors only its own
    ''' button.
    ''' </summary>
    Private Sub ButtonWLANDLNormalFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLNormalFW.Click
        Try
            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            CommQC("FTM_WLAN_DL_FW", AnsQC, "0100", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANDLNormalFW.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLNormalFW.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_WLAN_RESET with argument "0000" and shows the reply's status in this button's
    ''' color.
    ''' </summary>
    Private Sub ButtonWLANReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANReset.Click
        Try
            ButtonWLANReset.BackColor = ButtonColorOrig
            CommQC("FTM_WLAN_RESET", AnsQC, "0000", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANReset.BackColor = ButtonColorGreen
            Else
                ButtonWLANReset.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the MAC address with no argument. The reply goes through ByteSwap, and the first 12
    ''' characters are split into six 2-character pieces for boxes 1 to 6. A reply shorter than 12
    ''' characters leaves the later boxes empty, because Mid returns "" past the end.
    ''' </summary>
    Private Sub ButtonWLANMACAddrRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANMACAddrRead.Click
        Dim DataSwapped As String
        Try
            CommQC("FTM_WLAN_READ_MAC_ADDRESS", AnsQC, "", HexOut, True)
            DataSwapped = ByteSwap(HexOut)
            TextBoxWLANMacAddr1.Text = Mid(DataSwapped, 1, 2)
            TextBoxWLANMacAddr2.Text = Mid(DataSwapped, 3, 2)
            TextBoxWLANMacAddr3.Text = Mid(DataSwapped, 5, 2)
            TextBoxWLANMacAddr4.Text = Mid(DataSwapped, 7, 2)
            TextBoxWLANMacAddr5.Text = Mid(DataSwapped, 9, 2)
            TextBoxWLANMacAddr6.Text = Mid(DataSwapped, 11, 2)
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the read handler: it joins boxes 1 to 6 in the same order and applies ByteSwap
    ''' before sending. The box contents are sent as typed, with no check on length or hex digits.
    ''' </summary>
    Private Sub ButtonWLANMACAddrWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANMACAddrWrite.Click
        Try
            ButtonWLANMACAddrWrite.BackColor = ButtonColorOrig
            CommQC("FTM_WLAN_WRITE_MAC_ADDRESS", AnsQC, ByteSwap(TextBoxWLANMacAddr1.Text & TextBoxWLANMacAddr2.Text & TextBoxWLANMacAddr3.Text & TextBoxWLANMacAddr4.Text & TextBoxWLANMacAddr5.Text & TextBoxWLANMacAddr6.Text), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANMACAddrWrite.BackColor = ButtonColorGreen
            Else
                ButtonWLANMACAddrWrite.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' HexIn is built from the channel text before the color reset, so if the conversion throws,
    ''' the button keeps whatever color it had from the previous click.
    ''' </summary>
    Private Sub ButtonWLANStartPacktCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStartPacktCounter.Click
        Try
            HexIn = ByteSwap(Dec2Hex(TextBoxWLANStartPacketCounterChannel.Text, 4))
            ButtonWLANStartPacktCounter.BackColor = ButtonColorOrig
            CommQC("FTM_WLAN_START_RX_PACKET_COUNTER", AnsQC, HexIn, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStartPacktCounter.BackColor = ButtonColorGreen
            Else
                ButtonWLANStartPacktCounter.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' The reply holds two 8-hex-character counters. Characters 1 to 8 are shown as the good-packet
    ''' count and characters 9 to 16 as the bad-packet count, each through ByteSwap and Hex2Dec.
    ''' </summary>
    Private Sub ButtonWLANGetPacketCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANGetPacketCounter.Click
        Try
            CommQC("FTM_WLAN_GET_RX_PACKET_COUNTER", AnsQC, "", HexOut, True)
            TextBoxWLANGetPacketCounterGood.Text = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)))
            TextBoxWLANGetPacketCounterBad.Text = Hex2Dec(ByteSwap(Mid(HexOut, 9, 8)))
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Converts the channel the same way as the packet-counter start, using Dec2Hex width 4
    ''' followed by ByteSwap, and sends it with FTM_WLAN_START_RSSI.
    ''' </summary>
    Private Sub ButtonWLANStartRSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStartRSSI.Click
        Try
            HexIn = ByteSwap(Dec2Hex(TextBoxWLANStartRSSIChannel.Text, 4))
            ButtonWLANStartRSSI.BackColor = ButtonColorOrig
            CommQC("FTM_WLAN_START_RSSI", AnsQC, HexIn, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStartRSSI.BackColor = ButtonColorGreen
            Else
                ButtonWLANStartRSSI.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_WLAN_POWER_DOWN with an empty argument and reports the status byte by button
    ''' color.
    ''' </summary>
    Private Sub ButtonWLANPowerDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANPowerDown.Click
        Try
            ButtonWLANPowerDown.BackColor = ButtonColorOrig
            CommQC("FTM_WLAN_POWER_DOWN", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANPowerDown.BackColor = ButtonColorGreen
            Else
                ButtonWLANPowerDown.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' The reply is four 8-hex-character fields: sample count, RSSI, average SNR and average noise
    ''' floor. WLANReportNumSam and WLANReportRSSI are declared but not used.
    ''' </summary>
    Private Sub ButtonWLANGetRSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANGetRSSI.Click
        Dim WLANReportNumSam As Integer = 0
        Dim WLANReportRSSI As Integer = 0
        Try
            CommQC("FTM_WLAN_GET_RSSI", AnsQC, "", HexOut, True)
            TextBoxWLANGetRSSINmbrSamples.Text = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)))
            ' Only the RSSI field is read as a signed 32-bit value. Results above 2147483647 are
            ' two's-complement negatives, for example FFFFFFC4 → 4294967236 → (4294967296 −
            ' 4294967236) × −1 = −60. SNR and noise floor are shown unsigned.
            If Hex2Dec(ByteSwap(Mid(HexOut, 9, 8))) > 2147483647 Then
                TextBoxWLANGetRSSICalcRSSI.Text = (4294967296 - Hex2Dec(ByteSwap(Mid(HexOut, 9, 8)))) * -1
            Else
                TextBoxWLANGetRSSICalcRSSI.Text = Hex2Dec(ByteSwap(Mid(HexOut, 9, 8)))
            End If
            TextBoxWLANGetRSSIAvgSNR.Text = Hex2Dec(ByteSwap(Mid(HexOut, 17, 8)))
            TextBoxWLANGetRSSIAvgNF.Text = Hex2Dec(ByteSwap(Mid(HexOut, 25, 8)))
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Sends 32 zero hex characters as the argument. The reply is read as four 8-character fields,
    ''' each passed through ByteSwap: waveform mode, channel, output power and data rate.
    ''' </summary>
    Private Sub ButtonWLANGetAttributes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANGetAttributes.Click
        Dim WaveformMode As String
        Dim GetAttrDataRate As String
        Dim GetAttrChannel As Integer
        Dim GetAttrOutPwr As Integer
        Try
            CommQC("FTM_WLAN_GET_ATTR", AnsQC, "00000000000000000000000000000000", HexOut, True)
            WaveformMode = ByteSwap(Mid(HexOut, 1, 8))
            ' Only codes 0 to 2 are matched. Any other mode code leaves the label showing its
            ' previous text.
            If WaveformMode = "00000000" Then      'Disabled
                LabelWLANGetAttrWaveform.Text = "Disabled"
            ElseIf WaveformMode = "00000001" Then   'Modulated WF
                LabelWLANGetAttrWaveform.Text = "Modulated WF"
            ElseIf WaveformMode = "00000002" Then   'Carrier WF (unmodulated)
                LabelWLANGetAttrWaveform.Text = "Carrier WF (unmodulated)"
            End If
            ' Channel and power are shown as unsigned decimals. Unlike the RSSI handler, there is
            ' no sign conversion.
            GetAttrChannel = Hex2Dec(ByteSwap(Mid(HexOut, 9, 8)))
            LabelWLANGetAttrChannel.Text = "Channel: " & GetAttrChannel
            GetAttrOutPwr = Hex2Dec(ByteSwap(Mid(HexOut, 17, 8)))
            LabelWLANGetAttrOutputPower.Text = "Power: " & GetAttrOutPwr
            GetAttrDataRate = ByteSwap(Mid(HexOut, 25, 8))
            ' Codes 0 to E map in order to the 15 rate names. This is the same order the set
            ' handler relies on when it sends the data-rate combo index directly. Unmatched codes
            ' leave the label unchanged.
            If GetAttrDataRate = "00000000" Then      '1M
                LabelWLANGetAttrDataRate.Text = "1M"
            ElseIf GetAttrDataRate = "00000001" Then   '2M
                LabelWLANGetAttrDataRate.Text = "2M"
            ElseIf GetAttrDataRate = "00000002" Then   '5.5M_CCK
                LabelWLANGetAttrDataRate.Text = "5.5M_CCK"
            ElseIf GetAttrDataRate = "00000003" Then   '5.5M_PBCC
                LabelWLANGetAttrDataRate.Text = "5.5M_PBCC"
            ElseIf GetAttrDataRate = "00000004" Then   '11M_CCK
                LabelWLANGetAttrDataRate.Text = "11M_CCK"
            ElseIf GetAttrDataRate = "00000005" Then   '11M_PBCC
                LabelWLANGetAttrDataRate.Text = "11M_PBCC"
            ElseIf GetAttrDataRate = "00000006" Then   '22M_PBCC
                LabelWLANGetAttrDataRate.Text = "22M_PBCC"
            ElseIf GetAttrDataRate = "00000007" Then   '6M
                LabelWLANGetAttrDataRate.Text = "6M"
            ElseIf GetAttrDataRate = "00000008" Then   '9M
                LabelWLANGetAttrDataRate.Text = "9M"
            ElseIf GetAttrDataRate = "00000009" Then   '12M
                LabelWLANGetAttrDataRate.Text = "12M"
            ElseIf GetAttrDataRate = "0000000A" Then   '18M
                LabelWLANGetAttrDataRate.Text = "18M"
            ElseIf GetAttrDataRate = "0000000B" Then   '24M
                LabelWLANGetAttrDataRate.Text = "24M"
            ElseIf GetAttrDataRate = "0000000C" Then   '36M
                LabelWLANGetAttrDataRate.Text = "36M"
            ElseIf GetAttrDataRate = "0000000D" Then   '48M
                LabelWLANGetAttrDataRate.Text = "48M"
            ElseIf GetAttrDataRate = "0000000E" Then   '54M
                LabelWLANGetAttrDataRate.Text = "54M"
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Builds and sends one FTM_WLAN_SET_ATTR_START_TX command from three combo boxes and three
    ''' text boxes. A missing combo selection stops with a message box before anything is sent.
    ''' </summary>
    Private Sub ButtonWLANSetAttributes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANSetAttributes.Click
        Dim ModeString, WaveformDCI, Channel, Power, DutyCycle, DataRate, Reserved As String
        Try
            ' All parts start as "", so a mode or waveform index outside the cases below adds
            ' nothing to the payload.
            WaveformDCI = "" : Channel = "" : Power = "" : DutyCycle = "" : DataRate = "" : ModeString = "" : Reserved = ""
            ButtonWLANSetAttributes.BackColor = ButtonColorOrig
            If ComboBoxWLANSetAttributesMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxWLANSetAttributesWaveform.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Waveform", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxWLANSetAttributesDataRate.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Data Rate", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Select Case ComboBoxWLANSetAttributesMode.SelectedIndex
                Case 0  'Disabled
                    ModeString = "00"
                Case 1  'Modulated WF
                    ModeString = "01"
                Case 2  'Carrier WF (unmodulated)
                    ModeString = "02"
            End Select
            ' The waveform index n becomes "0n00", so index 2 sends "0200".
            Select Case ComboBoxWLANSetAttributesWaveform.SelectedIndex
                Case 0
                    WaveformDCI = "0000"
                Case 1
                    WaveformDCI = "0100"
                Case 2
                    WaveformDCI = "0200"
                Case 3
                    WaveformDCI = "0300"
            End Select
            ' Mode 0 accepts every waveform. Mode 1 rejects waveform indexes 1 and 2, and mode 2
            ' rejects indexes 2 and 3. A rejected pair shows the same message as a missing
            ' waveform selection and sends nothing.
            If (ModeString = "01" And WaveformDCI = "0100") Or (ModeString = "01" And WaveformDCI = "0200") Then    'Mode 1 cannot be used with WFHI=1 or WFHI=2
                IntResponse = MsgBox("Not a Valid Selection for Waveform", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf (ModeString = "02" And WaveformDCI = "0200") Or (ModeString = "02" And WaveformDCI = "0300") Then    'Mode 2 cannot be used with WFHI=2 or WFHI=3
                IntResponse = MsgBox("Not a Valid Selection for Waveform", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Channel and power use Dec2Hex width 4, while duty cycle and data rate use width 2.
            ' Each part goes through ByteSwap on its own. The text boxes are not validated, so a
            ' conversion failure goes to ErrorHandler with the button at its reset color.
            Channel = ByteSwap(Dec2Hex(TextBoxWLANSetAttrChannel.Text, 4))
            Power = ByteSwap(Dec2Hex(TextBoxWLANSetAttrPower.Text, 4))
            DutyCycle = ByteSwap(Dec2Hex(TextBoxWLANSetAttrDutyCycle.Text, 2))
            DataRate = ByteSwap(Dec2Hex(ComboBoxWLANSetAttributesDataRate.SelectedIndex, 2))    'Range in GUI 0-14
            Reserved = "00000000"
            ' Payload order is mode, a fixed "00", waveform, channel, power, duty cycle, data
            ' rate, then eight reserved zero characters. For example, mode index 1 with waveform
            ' index 3 starts "01000300".
            CommQC("FTM_WLAN_SET_ATTR_START_TX", AnsQC, ModeString & "00" & WaveformDCI & Channel & Power & DutyCycle & DataRate & Reserved, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANSetAttributes.BackColor = ButtonColorGreen
            Else
                ButtonWLANSetAttributes.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Both phasing buttons share FTM_WLAN_STORE_PHASING_PARAM. Argument "00" selects the IQ store
    ''' and "01" the max-power store. Both buttons are reset so only the last store shows a result.
    ''' </summary>
    Private Sub ButtonWLANStorePhasingIQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStorePhasingIQ.Click
        Try
            ButtonWLANStorePhasingIQ.BackColor = ButtonColorOrig
            ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorOrig
            CommQC("FTM_WLAN_STORE_PHASING_PARAM", AnsQC, "00", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStorePhasingIQ.BackColor = ButtonColorGreen
            Else
                ButtonWLANStorePhasingIQ.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Same command as the IQ store, with argument "01".
    ''' </summary>
    Private Sub ButtonWLANStorePhasingMaxPwr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStorePhasingMaxPwr.Click
        Try
            ButtonWLANStorePhasingIQ.BackColor = ButtonColorOrig
            ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorOrig
            CommQC("FTM_WLAN_STORE_PHASING_PARAM", AnsQC, "01", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorGreen
            Else
                ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    Private Sub ButtonWLANSetNumberFrames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANSetNumberFrames.Click
        Try
            ButtonWLANSetNumberFrames.BackColor = ButtonColorOrig
            ' Uses Val, so non-numeric text becomes 0 and leading digits are kept, for example
            ' "12abc" → 12, before Dec2Hex width 2 and ByteSwap. The other handlers pass the text
            ' box contents straight to Dec2Hex.
            HexIn = ByteSwap(Dec2Hex(Val(TextBoxWLANNumberFrames.Text), 2))
            CommQC("FTM_WLAN_SET_NUM_OF_FRAMES", AnsQC, HexIn, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANSetNumberFrames.BackColor = ButtonColorGreen
            Else
                ButtonWLANSetNumberFrames.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

#End Region

End Class
