' Drives the WLAN controls of the FTM form. Each handler builds a hex payload from the form's
' controls and sends it with a named FTM command through Comm_QC.CommQC, then reads the reply from
' the shared HexOut field. Replies are parsed by slicing hex text with Mid at two characters per
' byte, and multi-byte values go through ByteSwap. The MAPI Set and Get handlers share
' FTM_WLAN_MAPI_TX_CONFIG and one field layout: Set writes the fields in the same order that Get
' reads them back. The calibration-mode combo box decides which offset boxes are visible, and that
' in turn decides which payload the offset button sends.
Option Strict Off
Option Explicit On
Partial Public Class FormCDMA1X_FTM7
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

#Region "WLAN Forms"

    'UPGRADE_WARNING: Event ButtonWLANMAPITxSet.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub ButtonWLANMAPITxSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANMAPITxSet.Click
        Dim strPacketSend, strDelay, strPreambleType, strFrameLength, strFrameType As String
        Dim strMulticast, strUseDcf, strDest, strDataRate As String
        Dim strUnknown1, strUnknown2, strUnknown3, strChannel, strUnknown4, strUnknown5 As String
        Dim strUnknown6, strUnknown7 As String
        Try
            strDelay = ""
            strPreambleType = ""
            strFrameLength = ""
            strFrameType = ""
            strMulticast = ""
            strUseDcf = ""
            strDest = ""
            strDataRate = ""
            strUnknown1 = ""
            strUnknown2 = ""
            strUnknown3 = ""
            strChannel = ""
            strUnknown4 = ""
            strUnknown5 = ""
            strUnknown6 = ""
            strUnknown7 = ""

            ' Both MAPI buttons go back to their original colour first, so a green or red left by
            ' an earlier Set or Get never outlasts a new attempt that stops at validation or
            ' throws.
            ButtonWLANMAPITxGet.BackColor = ButtonColorOrig
            ButtonWLANMAPITxSet.BackColor = ButtonColorOrig

            'check to make sure selection choosen
            If ComboBoxWLANMAPITxPreambleType.SelectedIndex = -1 Then
                ' Only the five combo boxes are checked here. The delay, frame length and channel
                ' text boxes are read with Val, so empty or non-numeric text goes out as 0 instead
                ' of stopping the send.
                IntResponse = MsgBox("Not a Valid Selection for Preamble Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWLANMAPITxFrameType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Frame Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWLANMAPITxMulticast.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Use Multicast", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWLANMAPITxUseDcf.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Use Dcf", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWLANMAPITxDataRate.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Data Rate", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The two-byte delay goes through ByteSwap, just as Get passes the same two bytes
            ' through ByteSwap before showing them, so a value written here reads back unchanged.
            strDelay = ByteSwap(Dec2Hex(Val(TextBoxWLANMAPITxDelay.Text), 2))             'MAPI param   2byte
            ' Each of these Selects maps list index n to byte 0n. Get writes that same byte back
            ' into SelectedIndex, so the item order of these combo boxes must match the device's
            ' codes.
            Select Case ComboBoxWLANMAPITxPreambleType.SelectedIndex
                Case 0
                    'Optional
                    strPreambleType = "00"              'MAPI param 1byte - Optional
                Case 1
                    'Optional
                    strPreambleType = "01"              'MAPI param 1byte - Optional
            End Select

            strFrameLength = ByteSwap(Dec2Hex(Val(TextBoxWLANMAPITxFrameLength.Text), 2)) 'MAPI param  2byte
            Select Case ComboBoxWLANMAPITxFrameType.SelectedIndex
                Case 0
                    strFrameType = "00"                 'MAPI param  1byte
                Case 1
                    strFrameType = "01"                 'MAPI param  1byte
                Case 2
                    strFrameType = "02"                 'MAPI param  1byte
            End Select
            Select Case ComboBoxWLANMAPITxMulticast.SelectedIndex
                Case 0
                    strMulticast = "00"                 'MAPI param  1BYTE
                Case 1
                    strMulticast = "01"                 'MAPI param  1BYTE
            End Select
            Select Case ComboBoxWLANMAPITxUseDcf.SelectedIndex
                Case 0
                    strUseDcf = "00"                    'MAPI param  1byte - Optional with default = 0
                Case 1
                    strUseDcf = "01"                    'MAPI param  1byte - Optional with default = 0
            End Select

            'Optional - Unknown, no Idea what to use
            strDest = "000000000000"                  'MAPI param  6byte - Optional


            ' The data-rate list index is sent directly as the one-byte rate code, so index 3 goes
            ' out as 3. Adding or reordering rate items changes what the device is told.
            strDataRate = Dec2Hex(ComboBoxWLANMAPITxDataRate.SelectedIndex, 1)                        'MAPI param  1byte
            'Optional
            strUnknown1 = "00"                              'MAPI param TxPowerAmpGain 1 byte - Optional
            'Optional
            strUnknown2 = "00"                              'MAPI param TxPowerAmpBias 1 byte - Optional
            'Optional
            strUnknown3 = "00"                              'MAPI param TxDwellTime 1 byte - Optional

            ' The channel is taken from the text box with Val as one byte; Get fills this same
            ' text box from the byte at this position.
            strChannel = Dec2Hex(Val(TextBoxWLANMAPITxChannel.Text), 1) 'MAPI param band class channel number 1 BYTE - Optional with default
            'Optional
            strUnknown4 = "00"                              'MAPI param PaConfig 1BYTE - Optional - unknown
            'Optional
            strUnknown5 = "00"                              'MAPI param LnaConfig 1BYTE - Optional - unknown
            'Optional
            strUnknown6 = "00"                              'MAPI param PwrMode 1BYTE - Optional - unknown
            'Optional
            strUnknown7 = "00"                              'MAPI param TxPwrConfig 1BYTE - Optional - unknown

            ' After the leading 01, the field order is exactly the order Get parses after its
            ' status byte. At two hex characters per byte the payload is 24 bytes, the same length
            ' as the all-zero payload that Get sends.
            strPacketSend = "01" _
                    & strDelay _
                    & strPreambleType _
                    & strFrameLength _
                    & strFrameType _
                    & strMulticast _
                    & strUseDcf _
                    & strDest _
                    & strDataRate _
                    & strUnknown1 _
                    & strUnknown2 _
                    & strUnknown3 _
                    & strChannel _
                    & strUnknown4 _
                    & strUnknown5 _
                    & strUnknown6 _
                    & strUnknown7

            ' The reply lands in the shared HexOut field, which every handler in this region
            ' overwrites.
            Comm_QC.CommQC("FTM_WLAN_MAPI_TX_CONFIG", AnsQC, strPacketSend, HexOut, True)

            ' A first reply byte of 00 counts as success. Anything else, including an empty reply
            ' for which Mid returns an empty string, turns the button red.
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANMAPITxSet.BackColor = ButtonColorGreen
            Else
                ButtonWLANMAPITxSet.BackColor = ButtonColorRed
            End If

        Catch oExcept As Exception
            ' Because the colours were reset at the start, an exception leaves the Set button in
            ' its original colour.
            ErrorHandler(oExcept, "", Nothing, Nothing)
        End Try
    End Sub
    'UPGRADE_WARNING: Event ButtonWLANQueryCalValues.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub ButtonWLANQueryCalValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANQueryCalValues.Click
        Dim intValue1, intValue2 As Integer
        Try
            ' The payload is empty. Exactly 14 hex characters are expected back: two bytes each
            ' for I, Q and Tx gain, plus one byte for Tx bias. Any other length blanks all four
            ' boxes rather than parsing part of a reply.
            Comm_QC.CommQC("FTM_WLAN_QUERY_CAL_VALUES", AnsQC, "", HexOut, True)
            'return I,Q,TxGain,TxBias
            'I and Q are 4 bytes now low byte first and next High byte

            If Len(HexOut) = 14 Then
                intValue1 = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
                If intValue1 > 32767 Then intValue1 = intValue1 - 65536
                'UPGRADE_WARNING: Couldn't resolve default property of object Hex2Dec(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                intValue2 = Hex2Dec(ByteSwap(Mid(HexOut, 5, 4)), False)
                If intValue2 > 32767 Then intValue2 = intValue2 - 65536
                TextBoxWLANQueryCalIValue.Text = intValue1
                TextBoxWLANQueryCalQValue.Text = intValue2

                ' Tx gain is unsigned and counted in tenths, so a swapped value of 0064 (100)
                ' displays as 10. Tx bias is a single byte and needs no ByteSwap.
                TextBoxWLANQueryCalTxGainValue.Text = Hex2Dec(ByteSwap(Mid(HexOut, 9, 4)), False) / 10
                TextBoxWLANQueryCalTxBiasValue.Text = Hex2Dec(Mid(HexOut, 13, 2), False)
            Else
                ' Blanking the boxes on a bad length keeps values from an earlier query from
                ' passing as a fresh reading.
                TextBoxWLANQueryCalIValue.Text = ""
                TextBoxWLANQueryCalQValue.Text = ""
                TextBoxWLANQueryCalTxGainValue.Text = ""
                TextBoxWLANQueryCalTxBiasValue.Text = ""
            End If

        Catch oExcept As Exception
            ErrorHandler(oExcept, "", Nothing, Nothing)
        End Try
    End Sub
    'UPGRADE_WARNING: Event ButtonWLANSCANALL.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub ButtonWLANSCANALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANSCANALL.Click
        Dim strAPInfo As String
        Dim intBlockLen, intNumBlocks, intSigned, I As Integer
        Try
            ' The previous results are cleared first, so the box shows only this scan's blocks.
            RichTextBoxWLANScan.Clear()
            Comm_QC.CommQC("FTM_WLAN_SCAN_ALL", AnsQC, "", HexOut, True)
            ' The reply starts with a two-byte block count, followed by the blocks back to back.
            ' HexOut is cut from the front as each block is taken.
            intNumBlocks = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)   'Number of Blocks
            HexOut = Mid(HexOut, 5)
            For I = 1 To intNumBlocks
                ' Each block's two-byte length is in bytes and counts the length field itself,
                ' because strAPInfo starts at that field and the BSSID is read from character 5.
                ' For example, a length of 20 takes 40 characters off HexOut.
                intBlockLen = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
                strAPInfo = Mid(HexOut, 1, intBlockLen * 2)
                HexOut = Mid(HexOut, (intBlockLen * 2) + 1)

                RichTextBoxWLANScan.AppendText("AP Info Block # " & I)
                RichTextBoxWLANScan.AppendText(vbNewLine)

                RichTextBoxWLANScan.AppendText("AP Info Block Size: " & intBlockLen & vbNewLine)
                ' The six BSSID bytes sit at characters 5 to 16 and are shown as dotted hex pairs
                ' in the order received.
                RichTextBoxWLANScan.AppendText("BSSID - MAC Addr: " & Mid(strAPInfo, 5, 2) & "." & Mid(strAPInfo, 7, 2) & "." & Mid(strAPInfo, 9, 2) & "." & Mid(strAPInfo, 11, 2) & "." & Mid(strAPInfo, 13, 2) & "." & Mid(strAPInfo, 15, 2) & vbNewLine)
                ' Any BSS type byte other than 01, 02 or 03 is reported as UNKNOWN rather than
                ' raising an error.
                Select Case Mid(strAPInfo, 17, 2)
                    Case "01"
                        'Ad Hoc/Peer-to-Peer network
                        RichTextBoxWLANScan.AppendText("BSS Type - Independent" & vbNewLine)
                    Case "02"
                        'Access Point Network
                        RichTextBoxWLANScan.AppendText("BSS Type - Infrastructure" & vbNewLine)
                    Case "03"
                        'Both
                        RichTextBoxWLANScan.AppendText("BSS Type - Both" & vbNewLine)
                    Case Else
                        RichTextBoxWLANScan.AppendText("BSS Type - UNKNOWN" & vbNewLine)
                End Select
                RichTextBoxWLANScan.AppendText("Channel Number: " & Hex2Dec(Mid(strAPInfo, 19, 2), False) & vbNewLine)
                ' RSSI is a signed byte. For example, C4 (196) is above 127 and becomes 196 - 256
                ' = -60.
                intSigned = Hex2Dec(Mid(strAPInfo, 21, 2), False)
                If intSigned > 127 Then intSigned = intSigned - 256
                RichTextBoxWLANScan.AppendText("RSSI: " & intSigned & " dB" & vbNewLine)
                ' SNR is shown as an unsigned byte with no unit.
                RichTextBoxWLANScan.AppendText("SNR: " & Hex2Dec(Mid(strAPInfo, 23, 2), False) & vbNewLine)
                ' The SSID is everything from character 25 to the end of the block, so its size
                ' follows from the block length. After the 12 header bytes, a 20-byte block leaves
                ' an 8-byte SSID.
                RichTextBoxWLANScan.AppendText("SSID: " & Hex2Ascii(Mid(strAPInfo, 25), True) & vbNewLine) 'SSID in HEX
                RichTextBoxWLANScan.AppendText(vbNewLine)


            Next I

        Catch oExcept As Exception
            ErrorHandler(oExcept, "", Nothing, Nothing)
        End Try
    End Sub
    'UPGRADE_WARNING: Event ComboBoxWLANSetAttributesMode.SelectedIndexChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub ComboBoxWLANSetAttributesMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxWLANSetAttributesMode.SelectedIndexChanged
        Try
            ' Only a selection index of -1 is rejected; every other index is handled by the Select
            ' below.
            If ComboBoxWLANSetAttributesMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Calibration mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The waveform list is rebuilt with exactly four entries. The N/A placeholders keep
            ' each choice at the same index in every mode: Stop Waveform at 0, Start Repeating
            ' Modulated at 1, Start Cont Unmodulated at 2 and Start Cont Modulated at 3.
            ComboBoxWLANSetAttributesWaveform.Items.Clear()
            Select Case ComboBoxWLANSetAttributesMode.SelectedIndex
                Case 0  'Max Pwr-Cal

                    ComboBoxWLANSetAttributesWaveform.Items.Add("Stop Waveform")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Repeating Modulated")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Cont Unmodulated")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Cont Modulated")

                Case 1   'IQ Offset-Cal
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Stop Waveform")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Cont Modulated")
                    ' IQ offset mode shows both offset boxes, with the first labelled I. The
                    ' visible second box is what makes ButtonWLANAdjCalOff_Click send an I/Q pair.
                    LabelWLANAdjCalOff1.Text = "I:"
                    LabelWLANAdjCalOff1.Visible = True
                    TextBoxWLANAdjCalOff1.Visible = True
                    LabelWLANAdjCalOff2.Visible = True
                    TextBoxWLANAdjCalOff2.Visible = True
                Case 2   'Dig Gain-Cal
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Stop Waveform")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("Start Repeating Modulated")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")
                    ComboBoxWLANSetAttributesWaveform.Items.Add("N/A")
                    ' Digital gain mode relabels the first box as Pwr Delta and hides the second,
                    ' so the offset button sends a single power delta instead.
                    LabelWLANAdjCalOff1.Text = "Pwr Delta:"
                    LabelWLANAdjCalOff1.Visible = True
                    TextBoxWLANAdjCalOff1.Visible = True
                    LabelWLANAdjCalOff2.Visible = False
                    TextBoxWLANAdjCalOff2.Visible = False
            End Select
        Catch oExcept As Exception
            ErrorHandler(oExcept, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Both branches send FTM_WLAN_ADJ_CAL_OFFSET_VALUE. The payload is chosen by whether the
    ''' second offset label and box are visible, which only the mode handler sets.
    ''' </summary>
    Private Sub ButtonWLANAdjCalOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANAdjCalOff.Click
        Dim strPacket, strSend As String
        Try
            ButtonWLANAdjCalOff.BackColor = ButtonColorOrig
            If LabelWLANAdjCalOff2.Visible And TextBoxWLANAdjCalOff2.Visible Then
                'I and Q Offset is FTM_WLAN_ADJ_CAL_OFFSET_VALUE
                strPacket = "FTM_WLAN_ADJ_CAL_OFFSET_VALUE"
                strSend = ByteSwap(Dec2Hex(TextBoxWLANAdjCalOff1.Text, 2)) & ByteSwap(Dec2Hex(TextBoxWLANAdjCalOff2.Text, 2))
                Comm_QC.CommQC(strPacket, AnsQC, strSend, HexOut, True)
            Else
                'Power Delta is FTM_WLAN_ADJ_CAL_OFFSET_VALUE
                strSend = "FTM_WLAN_ADJ_CAL_OFFSET_VALUE"
                ' In this branch the variables swap roles: strSend holds the command name and
                ' strPacket holds the payload. The delta is rounded to tenths and scaled, so 3.47
                ' becomes 3.5 and is sent as 35 in a four-byte field.
                strPacket = ByteSwap(Dec2Hex(Math.Round(Val(TextBoxWLANAdjCalOff1.Text), 1) * 10, 4))
                Comm_QC.CommQC(strSend, AnsQC, strPacket, HexOut, True)
            End If
            ' As with the MAPI Set, a first reply byte of 00 turns the button green and anything
            ' else turns it red.
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANAdjCalOff.BackColor = ButtonColorGreen
            Else
                ButtonWLANAdjCalOff.BackColor = ButtonColorRed
            End If
        Catch oExcept As Exception
            ErrorHandler(oExcept, "", Nothing, Nothing)
        End Try
    End Sub
    'UPGRADE_WARNING: Event ButtonWLANMAPITxGet.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub ButtonWLANMAPITxGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANMAPITxGet.Click

        Try
            ButtonWLANMAPITxGet.BackColor = ButtonColorOrig
            ButtonWLANMAPITxSet.BackColor = ButtonColorOrig
            ' Get sends an all-zero 24-byte payload on the same command that Set uses, where Set's
            ' payload begins with 01. The fields are parsed only when the first reply byte is 00.
            Comm_QC.CommQC("FTM_WLAN_MAPI_TX_CONFIG", AnsQC, "000000000000000000000000000000000000000000000000", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANMAPITxGet.BackColor = ButtonColorGreen
                ' Once the status byte is dropped, each field is read from the front of HexOut and
                ' then cut off. The order of these statements must therefore match the Set packet
                ' layout exactly.
                HexOut = Mid(HexOut, 3)
                'UPGRADE_WARNING: Couldn't resolve default property of object Hex2Dec(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                TextBoxWLANMAPITxDelay.Text = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
                HexOut = Mid(HexOut, 5)
                ' The byte value is assigned straight to SelectedIndex. A value beyond the list's
                ' items makes the assignment throw, and the Catch then leaves every later field
                ' unfilled.
                ComboBoxWLANMAPITxPreambleType.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                'UPGRADE_WARNING: Couldn't resolve default property of object Hex2Dec(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                TextBoxWLANMAPITxFrameLength.Text = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
                HexOut = Mid(HexOut, 5)
                ComboBoxWLANMAPITxFrameType.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                'Mactype 2-Bytes Skip all this - fixed = 00
                ComboBoxWLANMAPITxMulticast.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                ComboBoxWLANMAPITxUseDcf.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                ' These six bytes fill the slot that Set always sends as zeros, and they are shown
                ' here as dotted hex pairs.
                TextBoxWLANMAPITxMACAddress.Text = Mid(HexOut, 1, 2) & "." & Mid(HexOut, 3, 2) & "." & Mid(HexOut, 5, 2) & "." & Mid(HexOut, 7, 2) & "." & Mid(HexOut, 9, 2) & "." & Mid(HexOut, 11, 2)
                HexOut = Mid(HexOut, 13)
                ComboBoxWLANMAPITxDataRate.SelectedIndex = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                ' This byte and the ones after it are shown as unsigned decimals. Set sends fixed
                ' 00 bytes in the gain, bias, dwell and four trailing configuration positions
                ' rather than reading these boxes.
                TextBoxWLANMAPITxPowerAmpGain.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                TextBoxWLANMAPITxPowerAmpBias.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                TextBoxWLANMAPITxDwellTime.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                TextBoxWLANMAPITxChannel.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                TextBoxWLANMAPITxPAConfig.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                TextBoxWLANMAPITxLNAConfig.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                TextBoxWLANMAPITxPwrMode.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                HexOut = Mid(HexOut, 3)
                TextBoxWLANMAPITxPwrConfig.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
            Else
                ' On a non-zero status the text boxes and combo boxes keep whatever values they
                ' held before.
                ButtonWLANMAPITxGet.BackColor = ButtonColorRed
            End If
        Catch oExcept As Exception
            ErrorHandler(oExcept, "", Nothing, Nothing)
        End Try

    End Sub
#End Region
End Class
