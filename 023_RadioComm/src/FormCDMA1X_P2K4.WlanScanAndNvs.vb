' Event handlers on this form that send WLAN test commands through CommP2K: a scan-and-associate
' request whose first returned access-point record is decoded into a text box, ELP mode selection,
' two background firmware-download triggers, register read and write, and NVS data read and write.
' Each handler checks its text boxes, builds a hex command string that starts with a two-byte
' opcode, and sends it to the "WLAN" target. It then inspects the shared HexOut field that the
' call fills. A leading status of zero counts as success and turns the button green, otherwise
' red. Exceptions go to ErrorHandler. Query and write handlers for the same resource reset each
' other's button colour first, so only the latest result is highlighted.
Partial Public Class FormCDMA1X_P2K4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sends opcode 000C with the target MAC, a fixed BSS type, three timing fields and fourteen
    ''' channel numbers, then decodes only the first access-point record of the reply. Any box that
    ''' CDbl cannot convert, such as an empty one, raises an exception before anything is sent, and
    ''' ErrorHandler reports it.
    ''' </summary>
    Private Sub ButtonWLANScanandAssociate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANScanandAssociate.Click
        Try
            Dim StrTemp As String = ""
            Dim StrTemp2 As String = ""
            Dim StrTempChanList As String = ""
            Dim StrTempProbeDelay As String = ""
            Dim StrTempMinChanTime As String = ""
            Dim StrTempMaxChanTime As String = ""
            Dim MsgLength As Integer
            Dim APInfoBlock As String = ""
            Dim Strtemp3 As String = ""
            Dim RSSI As Integer

            ' Cleared first so the panel shows only this run's record or failure text.
            RichTextBoxWLANScan.Clear()

            'Check MAC Address entries
            If TextBoxFullMACAddr.Text = "" Then
                ' The full-address box takes priority whenever it holds any text and is used as
                ' typed. Otherwise each of the six byte boxes must hold exactly two characters,
                ' and they are joined in order into twelve hex digits.
                If Len(TextBoxWLANScanMacAddr1.Text) <> 2 Or Len(TextBoxWLANScanMacAddr2.Text) <> 2 Or Len(TextBoxWLANScanMacAddr3.Text) <> 2 Or Len(TextBoxWLANScanMacAddr4.Text) <> 2 Or Len(TextBoxWLANScanMacAddr5.Text) <> 2 Or Len(TextBoxWLANScanMacAddr6.Text) <> 2 Then
                    IntResponse = MsgBox("Not a Valid entry for MAC address.  Must enter 6 seperate 2 byte Hex values.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                StrTemp = TextBoxWLANScanMacAddr1.Text & TextBoxWLANScanMacAddr2.Text & TextBoxWLANScanMacAddr3.Text & TextBoxWLANScanMacAddr4.Text & TextBoxWLANScanMacAddr5.Text & TextBoxWLANScanMacAddr6.Text
            Else
                StrTemp = TextBoxFullMACAddr.Text
            End If

            'Set Bss Type
            StrTemp2 = "00000002"

            'Probe Delay
            StrTempProbeDelay = Dec2Hex(CDbl(TextBoxWLANScanProbeDelay.Text), 4)

            'MinChanTime
            StrTempMinChanTime = Dec2Hex(CDbl(TextBoxWLANScanMinChanTime.Text), 4)

            'MaxChanTime
            StrTempMaxChanTime = Dec2Hex(CDbl(TextBoxWLANScanMaxChanTime.Text), 4)

            'ChanList
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList1.Text), 1)
            ' Each channel box adds one Dec2Hex field in box order, so all fourteen boxes must be
            ' filled. The list follows the three timing fields and the fixed BSS type value 2,
            ' which the decoder below labels Infrastructure.
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList2.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList3.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList4.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList5.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList6.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList7.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList8.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList9.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList10.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList11.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList12.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList13.Text), 1)
            StrTempChanList = StrTempChanList & Dec2Hex(CDbl(TextBoxWLANScanChanList14.Text), 1)
            'Send command and receive response
            CommP2K("WLAN", AnsP2K, "000C" & StrTemp & StrTemp2 & StrTempProbeDelay & StrTempMinChanTime & StrTempMaxChanTime & StrTempChanList, HexOut, True)
            ' The reply starts with a two-byte status, and 0000 means success; any other value
            ' prints the failure line instead.
            If Mid(HexOut, 1, 4) = "0000" Then
                HexOut = Mid(HexOut, 5)
                ' After the status is removed, the record begins with its own two-byte length.
                ' That length counts bytes and includes the length field itself, so MsgLength*2
                ' hex characters are taken. Example: length 0010 takes 32 characters: 4 for the
                ' length, 12 for the BSSID, 2 each for BSS type, channel, RSSI and SNR, and 8 for
                ' the SSID.
                MsgLength = Hex2Dec(Mid(HexOut, 1, 4), False)
                APInfoBlock = Mid(HexOut, 1, MsgLength * 2)
                ' The first record is cut from the reply, leaving any further data in HexOut.
                HexOut = Mid(HexOut, MsgLength * 2 + 1)
                RichTextBoxWLANScan.AppendText("AP Info Block Size: " & MsgLength & vbNewLine)
                ' Characters 5 to 16 hold the six BSSID bytes, printed dot-separated.
                RichTextBoxWLANScan.AppendText("BSSID - MAC Addr: " & Mid(APInfoBlock, 5, 2) & "." & Mid(APInfoBlock, 7, 2) & "." & Mid(APInfoBlock, 9, 2) & "." & Mid(APInfoBlock, 11, 2) & "." & Mid(APInfoBlock, 13, 2) & "." & Mid(APInfoBlock, 15, 2) & vbNewLine)
                Strtemp3 = Mid(APInfoBlock, 17, 2)
                If Strtemp3 = "01" Then
                    RichTextBoxWLANScan.AppendText("BSS Type - Independent" & vbNewLine)
                ElseIf Strtemp3 = "02" Then
                    RichTextBoxWLANScan.AppendText("BSS Type - Infrastructure" & vbNewLine)
                ElseIf Strtemp3 = "03" Then
                    RichTextBoxWLANScan.AppendText("BSS Type - Both" & vbNewLine)
                Else
                    RichTextBoxWLANScan.AppendText("BSS Type - UNKNOWN" & vbNewLine)
                End If
                RichTextBoxWLANScan.AppendText("Channel Number: " & Hex2Dec(Mid(APInfoBlock, 19, 2), False) & vbNewLine)
                ' RSSI is one byte read as signed: values above 127 wrap to negative, so C4 (196)
                ' becomes 196 - 256 = -60.
                RSSI = Hex2Dec(Mid(APInfoBlock, 21, 2), False)
                If RSSI > 127 Then
                    RSSI = RSSI - 256
                End If
                RichTextBoxWLANScan.AppendText("RSSI: " & RSSI & " dB" & vbNewLine)
                RichTextBoxWLANScan.AppendText("SNR: " & Hex2Dec(Mid(APInfoBlock, 23, 2), False) & vbNewLine)
                ' Everything after character 24 of the record is treated as the SSID and converted
                ' from hex to text.
                RichTextBoxWLANScan.AppendText("SSID: " & Hex2Ascii(Mid(APInfoBlock, 25), True) & vbNewLine)
                RichTextBoxWLANScan.AppendText(vbNewLine)
            Else
                RichTextBoxWLANScan.AppendText("WLAN_SCAN_AND_ASSOCIATE failed...")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends opcode 0013 followed by the first two characters of the selected item, so each list
    ''' entry must begin with the two hex digits of its mode. Nothing is sent when no item is
    ''' selected.
    ''' </summary>
    Private Sub ButtonWLANSetELPMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANSetELPMode.Click
        Try
            Dim StrTemp As String

            If ComboBoxWLANELPMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Mode", MsgBoxStyle.Critical, "Error")

                Exit Sub
            End If
            ' Reset before sending so an earlier green or red does not remain if the call throws.
            ButtonWLANSetELPMode.BackColor = ButtonColorOrig

            StrTemp = Mid(ComboBoxWLANELPMode.Text, 1, 2)

            CommP2K("WLAN", AnsP2K, "0013" & StrTemp, HexOut, True)

            ' Only the first status byte is tested here and in the handlers below, whereas the
            ' scan handler checks two bytes.
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANSetELPMode.BackColor = ButtonColorGreen
            Else
                ButtonWLANSetELPMode.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends opcode 0001 with argument 0004, while the normal-firmware handler uses 0005. All four
    ''' firmware-download buttons are reset so that only this attempt's outcome is coloured.
    ''' </summary>
    Private Sub ButtonWLANDLTestFWBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLTestFWBackground.Click
        Try
            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            CommP2K("WLAN", AnsP2K, "00010004", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANDLTestFWBackground.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLTestFWBackground.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the test-firmware background handler, but with argument 0005.
    ''' </summary>
    Private Sub ButtonWLANDLNormalFWBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLNormalFWBackground.Click
        Try
            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            CommP2K("WLAN", AnsP2K, "00010005", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANDLNormalFWBackground.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLNormalFWBackground.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a register using opcode 0015 plus an eight-character address. On success the four
    ''' value bytes follow the status byte at characters 3 to 10. They are copied into the value
    ''' box, where the write handler reads its value from.
    ''' </summary>
    Private Sub ButtonWLAN_QUERY_TI_REGISTER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLAN_QUERY_TI_REGISTER.Click
        Try

            ButtonWLAN_WRITE_TI_REGISTER.BackColor = ButtonColorOrig
            ButtonWLAN_QUERY_TI_REGISTER.BackColor = ButtonColorOrig

            ' The check counts characters only; a four-byte address is eight hex digits.
            If Len(TextBoxWLAN_TI_REGISTER_CONTROLAddress.Text) <> 8 Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 4 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            CommP2K("WLAN", AnsP2K, "0015" & TextBoxWLAN_TI_REGISTER_CONTROLAddress.Text, HexOut, True)

            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLAN_QUERY_TI_REGISTER.BackColor = ButtonColorGreen
                TextBoxWLAN_TI_REGISTER_CONTROLValue.Text = Mid(HexOut, 3, 8)
            Else
                ButtonWLAN_QUERY_TI_REGISTER.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a register using opcode 0014, then the eight-character address and the
    ''' eight-character value, in that order.
    ''' </summary>
    Private Sub ButtonWLAN_WRITE_TI_REGISTER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLAN_WRITE_TI_REGISTER.Click
        Try

            ButtonWLAN_WRITE_TI_REGISTER.BackColor = ButtonColorOrig
            ButtonWLAN_QUERY_TI_REGISTER.BackColor = ButtonColorOrig

            If Len(TextBoxWLAN_TI_REGISTER_CONTROLAddress.Text) <> 8 Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 4 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If Len(TextBoxWLAN_TI_REGISTER_CONTROLValue.Text) <> 8 Then
                IntResponse = MsgBox("Not a Valid Selection for Value.  Must specify a 4 byte hex value.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            CommP2K("WLAN", AnsP2K, "0014" & TextBoxWLAN_TI_REGISTER_CONTROLAddress.Text & TextBoxWLAN_TI_REGISTER_CONTROLValue.Text, HexOut, True)

            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLAN_WRITE_TI_REGISTER.BackColor = ButtonColorGreen
            Else
                ButtonWLAN_WRITE_TI_REGISTER.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads NVS data using opcode 0017, a four-character address, and the requested size converted
    ''' with Dec2Hex. Val yields 0 for non-numeric size text rather than throwing.
    ''' </summary>
    Private Sub ButtonWLAN_QUERY_NVS_FILE_DATA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLAN_QUERY_NVS_FILE_DATA.Click
        Try

            Dim StrTemp As String

            ButtonWLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorOrig
            ButtonWLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorOrig

            If Len(TextBoxWLAN_NVS_FILE_DATAAddress.Text) <> 4 Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 2 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            StrTemp = Dec2Hex(Val(TextBoxWLAN_NVS_FILE_DATASize.Text), 2)
            CommP2K("WLAN", AnsP2K, "0017" & TextBoxWLAN_NVS_FILE_DATAAddress.Text & StrTemp, HexOut, True)

            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorGreen

                ' The reply carries a two-byte length after the status byte, which is written back
                ' to the size box in decimal; for example, 000A gives 10. The data bytes start at
                ' character 7 and fill the value box.
                TextBoxWLAN_NVS_FILE_DATASize.Text = Hex2Dec(Mid(HexOut, 3, 4), False)
                TextBoxWLAN_NVS_FILE_DATAValue.Text = Mid(HexOut, 7)
            Else
                ButtonWLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes NVS data using opcode 0016, the address, the size from the size box, and then the
    ''' value hex. The size is sent as typed and is not derived from the value's length.
    ''' </summary>
    Private Sub ButtonWLAN_WRITE_NVS_FILE_DATA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLAN_WRITE_NVS_FILE_DATA.Click
        Try

            Dim StrTemp As String

            ButtonWLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorOrig
            ButtonWLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorOrig

            If Len(TextBoxWLAN_NVS_FILE_DATAAddress.Text) <> 4 Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 2 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Accepts 2 to 20 characters in even counts, that is 1 to 10 whole bytes. An empty box
            ' or an odd count is rejected before anything is sent.
            Select Case Len(TextBoxWLAN_NVS_FILE_DATAValue.Text)
                Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20
                Case Else
                    IntResponse = MsgBox("Not a Valid Selection for Values.  Must enter an even number of bytes, up to 10 total in hex.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
            End Select

            StrTemp = Dec2Hex(Val(TextBoxWLAN_NVS_FILE_DATASize.Text), 2)
            CommP2K("WLAN", AnsP2K, "0016" & TextBoxWLAN_NVS_FILE_DATAAddress.Text & StrTemp & TextBoxWLAN_NVS_FILE_DATAValue.Text, HexOut, True)

            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorGreen
            Else
                ButtonWLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
