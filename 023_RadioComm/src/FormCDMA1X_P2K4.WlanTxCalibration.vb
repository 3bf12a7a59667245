' Drives the wireless LAN tab of the form: each handler sends a hex request string through CommP2K
' on the "WLAN" channel, reads the reply from the shared HexOut field, and maps it to or from the
' tab's controls. Replies are parsed by consuming HexOut from the left with Mid, two hex digits
' per byte, so the order of statements is the byte layout of the reply. The Get and Set handlers
' walk the same field order and colour their buttons green or red by the reply's leading status
' byte. The calibration query and access-point scan decode fixed offsets and signed values, and
' the mode combo only rebuilds the waveform list and offset inputs without talking to the device.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_P2K4
	Inherits System.Windows.Forms.Form

#Region "Wireless LAN Tab"

    Private Sub ComboBoxWLANSetAttributesMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxWLANSetAttributesMode.SelectedIndexChanged
        Try
            ' A deselected mode (index -1) shows an error and leaves the waveform list and offset
            ' fields as they were.
            If ComboBoxWLANSetAttributesMode.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Calibration mode", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' Clearing first stops entries from piling up on each mode change, and also drops
            ' whatever waveform was selected before.
            ComboBoxWLANSetAttributesWaveform.Items.Clear()

            Select Case ComboBoxWLANSetAttributesMode.SelectedIndex
                ' This branch hides the offset fields, since Normal mode uses no offsets.
                Case 0 'Normal
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Stop Waveform")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Repeating Modulated")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Cont Unmodulated")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Cont Modulated")

                    LabelWLANAdjCalOff1.Visible = False
                    TextBoxWLANAdjCalOff1.Visible = False
                    LabelWLANAdjCalOff2.Visible = False
                    TextBoxWLANAdjCalOff2.Visible = False
                Case 1 'Conformance
                    ' The "N/A" placeholders keep "Stop Waveform" at index 0 and "Start Cont
                    ' Modulated" at index 3, the same positions they hold in Normal mode.
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Stop Waveform")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Cont Modulated")

                    ' Conformance shows both offset inputs and relabels the first one "I:";
                    ' Retransmission reuses the first one as "Pwr Delta:" and hides the second.
                    LabelWLANAdjCalOff1.Text = "I:"
                    LabelWLANAdjCalOff1.Visible = True
                    TextBoxWLANAdjCalOff1.Visible = True
                    LabelWLANAdjCalOff2.Visible = True
                    TextBoxWLANAdjCalOff2.Visible = True

                Case 2 'Retransmission
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Stop Waveform")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Repeating Modulated")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")

                    LabelWLANAdjCalOff1.Text = "Pwr Delta:"
                    LabelWLANAdjCalOff1.Visible = True
                    TextBoxWLANAdjCalOff1.Visible = True
                    LabelWLANAdjCalOff2.Visible = False
                    TextBoxWLANAdjCalOff2.Visible = False
            End Select

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANMAPITxGet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWLANMAPITxGet.Click
        Try
            ' Both buttons go back to the original colour so a green or red left by an earlier Get
            ' or Set cannot be mistaken for this result.
            ButtonWLANMAPITxGet.BackColor = ButtonColorOrig
            ButtonWLANMAPITxSet.BackColor = ButtonColorOrig

            Call CommP2K("WLAN", AnsP2K, "0010000000000000000000000000000000000000000000000000", HexOut, True)
            ' The first byte of the reply is a status; only "00" lets the fields be decoded,
            ' anything else just turns the button red.
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANMAPITxGet.BackColor = ButtonColorGreen

                'chop the response
                HexOut = Mid(HexOut, 3)

                'TxDelay
                TextBoxWLANMAPITxDelay.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Each field is read from the front and then cut off, so HexOut always begins at
                ' the next field; for example a TxDelay of "01F4" shows as 500.
                HexOut = Mid(HexOut, 5)

                'PreambleType
                ComboBoxWLANMAPITxPreambleType.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'FrameLength
                TextBoxWLANMAPITxFrameLength.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                HexOut = Mid(HexOut, 5)

                'FrameType
                ComboBoxWLANMAPITxFrameType.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'Use Mulicast
                ComboBoxWLANMAPITxMulticast.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'Use DCF
                ComboBoxWLANMAPITxUseDcf.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'MAC Address
                TextBoxWLANMAPITxMACAddress.Text = Mid(HexOut, 1, 2) & "." & Mid(HexOut, 3, 2) & "." & Mid(HexOut, 5, 2) & "." & Mid(HexOut, 7, 2) & "." & Mid(HexOut, 9, 2) & "." & Mid(HexOut, 11, 2)
                HexOut = Mid(HexOut, 13)

                'Data Rate
                ComboBoxWLANMAPITxDataRate.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'PA Gain
                TextBoxWLANMAPITxPowerAmpGain.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'PA Bias
                TextBoxWLANMAPITxPowerAmpBias.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'Dwell Time
                TextBoxWLANMAPITxDwellTime.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'Channel
                TextBoxWLANMAPITxChannel.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'PAConfig
                TextBoxWLANMAPITxPAConfig.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'LNAConfig
                TextBoxWLANMAPITxLNAConfig.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'PwrMode
                TextBoxWLANMAPITxPwrMode.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)

                'PwrConfig
                TextBoxWLANMAPITxPwrConfig.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
            Else
                ButtonWLANMAPITxGet.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANMAPITxSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWLANMAPITxSet.Click
        Try
            ' Every field starts empty and is filled below in the order the device expects, the
            ' same order the Get handler parses.
            Dim TxDelay As String = ""
            Dim PreambleType As String = ""
            Dim FrameLength As String = ""
            Dim FrameType As String = ""
            Dim UseMulticast As String = ""
            Dim UseDCF As String = ""
            Dim MacAddress As String = ""
            Dim DataRate As String = ""
            Dim PAGain As String = ""
            Dim PABias As String = ""
            Dim DwellTime As String = ""
            Dim Channel As String = ""
            Dim PAConfig As String = ""
            Dim LNAConfig As String = ""
            Dim PWRMode As String = ""
            Dim PWRConfig As String = ""

            ButtonWLANMAPITxGet.BackColor = ButtonColorOrig
            ButtonWLANMAPITxSet.BackColor = ButtonColorOrig

            ' The five combo boxes must all have a selection; the first one missing stops the
            ' handler before anything is sent.
            If ComboBoxWLANMAPITxPreambleType.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Preamble Type", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If ComboBoxWLANMAPITxFrameType.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Frame Type", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If ComboBoxWLANMAPITxMulticast.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Use Multicast", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If ComboBoxWLANMAPITxUseDcf.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Use Dcf", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If ComboBoxWLANMAPITxDataRate.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Data Rate", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'TxDelay
            TxDelay = Dec2Hex(Val(TextBoxWLANMAPITxDelay.Text), 2)

            'PreambleType
            Select Case ComboBoxWLANMAPITxPreambleType.SelectedIndex
                Case 0
                    PreambleType = "00"
                Case 1
                    PreambleType = "01"
            End Select

            'FrameLength
            FrameLength = Dec2Hex(Val(TextBoxWLANMAPITxFrameLength.Text), 2)

            'FrameType
            Select Case ComboBoxWLANMAPITxFrameType.SelectedIndex
                Case 0
                    FrameType = "00"
                Case 1
                    FrameType = "01"
                Case 2
                    FrameType = "02"
            End Select

            'UseMulticast
            Select Case ComboBoxWLANMAPITxMulticast.SelectedIndex
                Case 0
                    UseMulticast = "00"
                Case 1
                    UseMulticast = "01"
            End Select

            'UseDCF
            Select Case ComboBoxWLANMAPITxUseDcf.SelectedIndex
                Case 0
                    UseDCF = "00"
                Case 1
                    UseDCF = "01"
            End Select

            'MacAddress
            MacAddress = "000000000000"

            'Data Rate
            DataRate = Dec2Hex(ComboBoxWLANMAPITxDataRate.SelectedIndex, 1)

            'PAGain
            PAGain = "00" 'Don't send this parameter

            'PABias
            PABias = "00" 'Don't send this parameter

            'DwellTime
            DwellTime = "00"

            'Channel
            Channel = Dec2Hex(Val(TextBoxWLANMAPITxChannel.Text), 1)

            'PAConfig
            PAConfig = "00"

            'LNAConfig
            LNAConfig = "00"

            'PWRMode
            PWRMode = "00"

            'PWRConfig
            PWRConfig = "00"

            ' The request begins "001001", where the Get request begins "0010" followed by zeros;
            ' the reply's first byte decides the button colour as in Get.
            Call CommP2K("WLAN", AnsP2K, "001001" _
                                        & TxDelay _
                                        & PreambleType _
                                        & FrameLength _
                                        & FrameType _
                                        & UseMulticast _
                                        & UseDCF _
                                        & MacAddress _
                                        & DataRate _
                                        & PAGain _
                                        & PABias _
                                        & DwellTime _
                                        & Channel _
                                        & PAConfig _
                                        & LNAConfig _
                                        & PWRMode _
                                        & PWRConfig, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANMAPITxSet.BackColor = ButtonColorGreen
            Else
                ButtonWLANMAPITxSet.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANQueryCalValues_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWLANQueryCalValues.Click
        Try
            Dim IValueSigned As Integer
            Dim QValueSigned As Integer

            ' This reply carries no status byte; it is accepted only when it is exactly 14 hex
            ' digits: I (4), Q (4), Tx gain (4), Tx bias (2).
            Call CommP2K("WLAN", AnsP2K, "0011", HexOut, True)
            If Len(HexOut) = 14 Then
                'calculate signed values
                IValueSigned = CInt(Hex2Dec(Mid(HexOut, 1, 4), False))
                If IValueSigned > 32767 Then
                    IValueSigned = IValueSigned - 65536
                End If
                QValueSigned = CInt(Hex2Dec(Mid(HexOut, 5, 4), False))
                If QValueSigned > 32767 Then
                    QValueSigned = QValueSigned - 65536
                End If
                TextBoxWLANQueryCalIValue.Text = CStr(IValueSigned)
                TextBoxWLANQueryCalQValue.Text = CStr(QValueSigned)
                ' Tx gain is reported in tenths, so "00FA" (250) is shown as 25.
                TextBoxWLANQueryCalTxGainValue.Text = CStr(Hex2Dec(Mid(HexOut, 9, 4), False) / 10)
                TextBoxWLANQueryCalTxBiasValue.Text = CStr(Hex2Dec(Mid(HexOut, 13, 2), False))
            Else
                ' Any other length clears all four boxes so no stale values stay on screen.
                TextBoxWLANQueryCalIValue.Text = ""
                TextBoxWLANQueryCalQValue.Text = ""
                TextBoxWLANQueryCalTxGainValue.Text = ""
                TextBoxWLANQueryCalTxBiasValue.Text = ""
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANSCANALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWLANSCANALL.Click
        Try
            Dim AccessPointInfoBlockNumber As Integer
            Dim AccessPointInfoBlockSize As Integer
            Dim AccessPointInfoBlock As Integer
            Dim AccessPointInfoString As String
            Dim AccessPointRSSI As Integer

            RichTextBoxWLANScan.Clear()
            ' The scan reply is parsed without a status check: the first 2 bytes are the number of
            ' access-point blocks, then the blocks follow back to back.
            Call CommP2K("WLAN", AnsP2K, "0012", HexOut, True)

            AccessPointInfoBlockNumber = CInt(Hex2Dec(Mid(HexOut, 1, 4), False))
            HexOut = Mid(HexOut, 5)
            For AccessPointInfoBlock = 1 To AccessPointInfoBlockNumber
                ' Each block's first 2 bytes give its size in bytes, counting those 2 bytes, so
                ' the whole block is size*2 hex digits taken from the current position.
                AccessPointInfoBlockSize = CInt(Hex2Dec(Mid(HexOut, 1, 4), False))
                AccessPointInfoString = Mid(HexOut, 1, AccessPointInfoBlockSize * 2)
                ' Dropping the block from HexOut puts the next block's size field at position 1
                ' for the next pass.
                HexOut = Mid(HexOut, (AccessPointInfoBlockSize * 2) + 1)
                RichTextBoxWLANScan.AppendText("AP Info Block # " & CStr(AccessPointInfoBlock))
                RichTextBoxWLANScan.AppendText(vbCr & vbLf)
                RichTextBoxWLANScan.AppendText("AP Info Block Size: " & CStr(AccessPointInfoBlockSize) + vbCr & vbLf)
                ' Offsets inside the block are in hex digits, 1-based: BSSID at 5 to 16, BSS type
                ' at 17, channel at 19, RSSI at 21, SNR at 23, SSID from 25 to the end of the
                ' block.
                RichTextBoxWLANScan.AppendText("BSSID - MAC Addr: " & Mid(AccessPointInfoString, 5, 2) & "." & Mid(AccessPointInfoString, 7, 2) & "." & Mid(AccessPointInfoString, 9, 2) _
                                                                                & "." & Mid(AccessPointInfoString, 11, 2) & "." & Mid(AccessPointInfoString, 13, 2) & "." & Mid(AccessPointInfoString, 15, 2) & vbCr & vbLf)

                Select Case Mid(AccessPointInfoString, 17, 2)
                    Case "01"
                        RichTextBoxWLANScan.AppendText("BSS Type - Independent" & vbCr & vbLf)
                    Case "02"
                        RichTextBoxWLANScan.AppendText("BSS Type - Infrastructure" & vbCr & vbLf)
                    Case "03"
                        RichTextBoxWLANScan.AppendText("BSS Type - Both" & vbCr & vbLf)
                    Case Else
                        RichTextBoxWLANScan.AppendText("BSS Type - UNKNOWN" & vbCr & vbLf)
                End Select
                RichTextBoxWLANScan.AppendText("Channel Number: " & CStr(Hex2Dec(Mid(AccessPointInfoString, 19, 2), False)) + vbCr & vbLf)
                AccessPointRSSI = CInt(Hex2Dec(Mid(AccessPointInfoString, 21, 2), False))
                ' RSSI is a signed byte, so "C4" (196) becomes 196 - 256 = -60.
                If AccessPointRSSI > 127 Then
                    AccessPointRSSI = AccessPointRSSI - 256
                End If
                RichTextBoxWLANScan.AppendText("RSSI: " & CStr(AccessPointRSSI) + " dB" & vbCr & vbLf)
                RichTextBoxWLANScan.AppendText("SNR: " & CStr(Hex2Dec(Mid(AccessPointInfoString, 23, 2), False)) + vbCr & vbLf)
                ' The SSID length is not stored on its own; it is whatever remains of the block,
                ' e.g. a size of 18 bytes leaves 36 - 24 = 12 hex digits, or 6 characters.
                RichTextBoxWLANScan.AppendText("SSID: " & Hex2Ascii((Mid(AccessPointInfoString, 25)), True) + vbCr & vbLf)
                RichTextBoxWLANScan.AppendText(vbCr & vbLf)
            Next
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
