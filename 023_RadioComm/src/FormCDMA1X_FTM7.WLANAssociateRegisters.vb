' Event handlers for the form's WLAN controls, covering scan and associate, ELP mode, firmware
' download, register access and NVS file data. Each handler builds a hex-string payload from the
' text boxes and sends it through CommQC under a command name, then reads the hex reply left in
' the shared HexOut. Most handlers reset their buttons to ButtonColorOrig, validate input with a
' MsgBox and early exit, send the command, and color the button green or red from the reply's
' leading status. The scan handler instead decodes an access-point info block into
' RichTextBoxWLANScan. Any exception, including failed numeric conversion of a text box, goes to
' ErrorHandler.
Partial Public Class FormCDMA1X_FTM7
    Inherits System.Windows.Forms.Form


    Private Sub ButtonWLANScanandAssociate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANScanandAssociate.Click
        Try
            Dim ValueConcatenated As String
            Dim maxChanTime As String
            Dim minChanTime As String
            Dim probeDelay As String
            Dim chanList As String
            Dim bssid As String
            Dim bssidInfoSizeInBytes As Integer
            Dim ssid As String
            Dim scanMode As String
            Dim startChannel As String
            Dim rssi As Integer

            ValueConcatenated = ""
            probeDelay = ""
            minChanTime = ""
            maxChanTime = ""
            chanList = ""
            bssid = ""
            ssid = ""
            scanMode = ""
            startChannel = ""

            ' The output box is cleared before validation, so a rejected entry leaves it empty
            ' rather than showing the previous scan.
            RichTextBoxWLANScan.Clear()

            ' All six MAC boxes must hold exactly two characters even in SSID mode, where their
            ' contents are not sent. Only length is checked, not whether the characters are hex
            ' digits.
            If ((Len(TextBoxWLANScanMacAddr1.Text) <> 2) Or (Len(TextBoxWLANScanMacAddr2.Text) <> 2) Or (Len(TextBoxWLANScanMacAddr3.Text) <> 2) Or _
                (Len(TextBoxWLANScanMacAddr4.Text) <> 2) Or (Len(TextBoxWLANScanMacAddr5.Text) <> 2) Or (Len(TextBoxWLANScanMacAddr6.Text) <> 2)) Then
                IntResponse = MsgBox("Not a Valid entry for MAC address.  Must enter 6 seperate 2 byte Hex values.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' If neither radio button is checked, ValueConcatenated, scanMode and startChannel all
            ' stay empty, and the payload goes out without those fields.
            If (RadioButtonWLANScanMAC.Checked = True) Then
                ' A non-empty full-address box takes priority over the six split boxes.
                If (TextBoxFullMACAddr.Text = "") Then
                    ValueConcatenated = ByteSwap(TextBoxWLANScanMacAddr1.Text & TextBoxWLANScanMacAddr2.Text & TextBoxWLANScanMacAddr3.Text & TextBoxWLANScanMacAddr4.Text & TextBoxWLANScanMacAddr5.Text & TextBoxWLANScanMacAddr6.Text)
                Else
                    ValueConcatenated = ByteSwap(TextBoxFullMACAddr.Text)
                End If
                scanMode = "00"
                startChannel = "00"
            ElseIf (RadioButtonWLANScanSSID.Checked = True) Then
                ' In SSID mode the address field is filled with six zero bytes so later fields
                ' keep their offsets. The SSID text itself travels in startChannel.
                ValueConcatenated = "000000000000"
                scanMode = "01"
                ' The full-address box is reused as the SSID entry here, converted to hex with a
                ' trailing 00 appended.
                startChannel = Ascii2Hex(TextBoxFullMACAddr.Text) & "00"
            End If

            ssid = "02000000"

            ' CDbl throws on blank or non-numeric text, which lands in the Catch and aborts the
            ' scan. This differs from the NVS handlers, which use Val.
            probeDelay = ByteSwap(Dec2Hex(CDbl(TextBoxWLANScanProbeDelay.Text), 4))
            minChanTime = ByteSwap(Dec2Hex(CDbl(TextBoxWLANScanMinChanTime.Text), 4))
            maxChanTime = ByteSwap(Dec2Hex(CDbl(TextBoxWLANScanMaxChanTime.Text), 4))
            ' The fourteen channel entries are appended in box order 1 to 14. Each entry is
            ' converted with width 1 and, unlike the timing fields, is not passed through
            ' ByteSwap.
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList1.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList2.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList3.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList4.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList5.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList6.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList7.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList8.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList9.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList10.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList11.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList12.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList13.Text), 1)
            chanList = chanList & Dec2Hex(CDbl(TextBoxWLANScanChanList14.Text), 1)

            ' Payload order is fixed: address field, ssid constant, probe delay, min and max
            ' channel times, channel list, scan mode, start channel.
            Call CommQC("FTM_WLAN_SCAN_AND_ASSOCIATE", AnsQC, ValueConcatenated & ssid & probeDelay & minChanTime & maxChanTime & chanList & scanMode & startChannel, HexOut, True)

            ' The first four hex characters of the reply are treated as the status, and only 0000
            ' counts as success.
            If (Mid(HexOut, 1, 4) = "0000") Then

                'parse AP Info block
                HexOut = Mid(HexOut, 5)


                ' The first two bytes after the status give the block size, read via ByteSwap. The
                ' bssid slice is taken from that same position, so it includes the size field
                ' itself. All offsets below count from the start of that field.
                bssidInfoSizeInBytes = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
                bssid = Mid(HexOut, 1, bssidInfoSizeInBytes * 2)
                ' The parsed block is cut off HexOut, but nothing after it is read in this
                ' handler.
                HexOut = Mid(HexOut, (bssidInfoSizeInBytes * 2) + 1)

                RichTextBoxWLANScan.AppendText("AP Info Block Size: " & bssidInfoSizeInBytes & vbNewLine)
                ' The MAC address occupies hex characters 5 to 16 (bytes 2 to 7 of the block) and
                ' is printed byte by byte with dots, in received order.
                RichTextBoxWLANScan.AppendText("BSSID - MAC Addr: " & _
                                               Mid(bssid, 5, 2) & "." & _
                                               Mid(bssid, 7, 2) & "." & _
                                               Mid(bssid, 9, 2) & "." & _
                                               Mid(bssid, 11, 2) & "." & _
                                               Mid(bssid, 13, 2) & "." & _
                                               Mid(bssid, 15, 2) & _
                                               vbNewLine)

                ' The byte after the MAC, characters 17 to 18, selects the BSS type text. Values
                ' other than 01 to 03 print UNKNOWN.
                Select Case Mid(bssid, 17, 2)
                    Case "01"
                        RichTextBoxWLANScan.AppendText("BSS Type - Independent" & vbNewLine)
                    Case "02"
                        RichTextBoxWLANScan.AppendText("BSS Type - Infrastructure" & vbNewLine)
                    Case "03"
                        RichTextBoxWLANScan.AppendText("BSS Type - Both" & vbNewLine)
                    Case Else
                        RichTextBoxWLANScan.AppendText("BSS Type - UNKNOWN" & vbNewLine)
                End Select
                RichTextBoxWLANScan.AppendText("Channel Number: " & Hex2Dec(Mid(bssid, 19, 2), False) & vbNewLine)

                ' RSSI is one byte read as unsigned and then converted to signed two's complement.
                ' For example, C4 gives 196, which is over 127, so it becomes 196 - 256 = -60.
                rssi = Hex2Dec(Mid(bssid, 21, 2), False)
                If (rssi > 127) Then
                    rssi = rssi - 256
                End If
                RichTextBoxWLANScan.AppendText("RSSI: " & rssi & " dB" & vbNewLine)

                RichTextBoxWLANScan.AppendText("SNR: " & Hex2Dec(Mid(bssid, 23, 2), False) & vbNewLine)
                ' Everything from character 25 to the end of the block is treated as SSID text.
                RichTextBoxWLANScan.AppendText("SSID: " & Hex2Ascii(Mid(bssid, 25), True) & vbNewLine)

                RichTextBoxWLANScan.AppendText(vbNewLine)
            Else
                ' A failed status leaves HexOut untouched and prints only this message.
                RichTextBoxWLANScan.AppendText("WLAN_SCAN_AND_ASSOCIATE failed...")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANSetELPMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANSetELPMode.Click
        Dim ModeData As String
        Try
            'Check for valid entry
            If (ComboBoxWLANELPMode.SelectedIndex = -1) Then
                IntResponse = MsgBox("Not a Valid Selection for Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The color is reset only after validation, so an invalid selection keeps the previous
            ' green or red.
            ButtonWLANSetELPMode.BackColor = ButtonColorOrig

            ' Only the first two characters of the selected item's text are sent, so each item
            ' must begin with its two-digit code.
            ModeData = Mid(ComboBoxWLANELPMode.Text, 1, 2)

            Call CommQC("FTM_WLAN_SET_ELP_MODE", AnsQC, ModeData, HexOut, True)

            ' Success is judged by the first reply byte, 00.
            If (Mid(HexOut, 1, 2) = "00") Then
                ButtonWLANSetELPMode.BackColor = ButtonColorGreen
            Else
                ButtonWLANSetELPMode.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANDLTestFWBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLTestFWBackground.Click
        Try
            ' All four firmware-download buttons are reset so that only the most recently clicked
            ' one shows a result color. The handler below does the same and differs only in its
            ' payload.
            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            ' The fixed payload 0400 is what distinguishes this request from the 0500 request sent
            ' by the handler below.
            Call CommQC("FTM_WLAN_DL_FW", AnsQC, "0400", HexOut, True)

            If (Mid(HexOut, 1, 2) = "00") Then
                ButtonWLANDLTestFWBackground.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLTestFWBackground.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANDLNormalFWBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLNormalFWBackground.Click
        Try
            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            Call CommQC("FTM_WLAN_DL_FW", AnsQC, "0500", HexOut, True)

            If (Mid(HexOut, 1, 2) = "00") Then
                ButtonWLANDLNormalFWBackground.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLNormalFWBackground.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTM_WLAN_WRITE_TI_REGISTER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFTM_WLAN_WRITE_TI_REGISTER.Click
        Try
            ' Write and query share one address box and one value box, so both buttons are reset
            ' together.
            ButtonFTM_WLAN_WRITE_TI_REGISTER.BackColor = ButtonColorOrig
            ButtonFTM_WLAN_QUERY_TI_REGISTER.BackColor = ButtonColorOrig

            ' The address must be exactly eight characters, and the value box below must be as
            ' well. Only length is checked, not hex content.
            If (Len(TextBoxFTM_WLAN_TI_REGISTER_CONTROLAddress.Text) <> 8) Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 4 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If (Len(TextBoxFTM_WLAN_TI_REGISTER_CONTROLValue.Text) <> 8) Then
                IntResponse = MsgBox("Not a Valid Selection for Value.  Must specify a 4 byte hex value.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Address and value are each passed through ByteSwap separately and then sent address
            ' first.
            Call CommQC("FTM_WLAN_WRITE_TI_REGISTER", AnsQC, ByteSwap(TextBoxFTM_WLAN_TI_REGISTER_CONTROLAddress.Text) & ByteSwap(TextBoxFTM_WLAN_TI_REGISTER_CONTROLValue.Text), HexOut, True)

            If (Mid(HexOut, 1, 2) = "00") Then
                ButtonFTM_WLAN_WRITE_TI_REGISTER.BackColor = ButtonColorGreen
            Else
                ButtonFTM_WLAN_WRITE_TI_REGISTER.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTM_WLAN_QUERY_TI_REGISTER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFTM_WLAN_QUERY_TI_REGISTER.Click
        Try
            ButtonFTM_WLAN_WRITE_TI_REGISTER.BackColor = ButtonColorOrig
            ButtonFTM_WLAN_QUERY_TI_REGISTER.BackColor = ButtonColorOrig

            ' The query checks only the address. The value box is filled from the reply instead.
            If (Len(TextBoxFTM_WLAN_TI_REGISTER_CONTROLAddress.Text) <> 8) Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 4 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Call CommQC("FTM_WLAN_QUERY_TI_REGISTER", AnsQC, ByteSwap(TextBoxFTM_WLAN_TI_REGISTER_CONTROLAddress.Text), HexOut, True)

            If (Mid(HexOut, 1, 2) = "00") Then
                ButtonFTM_WLAN_QUERY_TI_REGISTER.BackColor = ButtonColorGreen
                ' The register value is the four bytes after the status byte, characters 3 to 10,
                ' passed through ByteSwap and written into the shared value box. It can then be
                ' edited and written back with the write button.
                TextBoxFTM_WLAN_TI_REGISTER_CONTROLValue.Text = ByteSwap(Mid(HexOut, 3, 8))
            Else
                ButtonFTM_WLAN_QUERY_TI_REGISTER.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTM_WLAN_QUERY_NVS_FILE_DATA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFTM_WLAN_QUERY_NVS_FILE_DATA.Click
        Dim sizeinhex As String
        Try
            ButtonFTM_WLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorOrig
            ButtonFTM_WLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorOrig

            ' The NVS address must be exactly four characters, the same rule the write handler
            ' applies.
            If (Len(TextBoxFTM_WLAN_NVS_FILE_DATAAddress.Text) <> 4) Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 2 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Val returns 0 for non-numeric text instead of throwing, so a blank size box sends a
            ' size of zero.
            sizeinhex = Dec2Hex(Val(TextBoxFTM_WLAN_NVS_FILE_DATASize.Text), 2)
            Call CommQC("FTM_WLAN_QUERY_NVS_FILE_DATA", AnsQC, ByteSwap(TextBoxFTM_WLAN_NVS_FILE_DATAAddress.Text) & ByteSwap(sizeinhex), HexOut, True)

            If (Mid(HexOut, 1, 2) = "00") Then
                ButtonFTM_WLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorGreen
                ' The reply is read as a status byte, then a two-byte size, then the data. The
                ' reported size overwrites the size box, and the remaining characters go to the
                ' value box through ByteSwap.
                TextBoxFTM_WLAN_NVS_FILE_DATASize.Text = Hex2Dec(ByteSwap(Mid(HexOut, 3, 4)), False)
                TextBoxFTM_WLAN_NVS_FILE_DATAValue.Text = ByteSwap(Mid(HexOut, 7))
            Else
                ButtonFTM_WLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTM_WLAN_WRITE_NVS_FILE_DATA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFTM_WLAN_WRITE_NVS_FILE_DATA.Click
        Dim sizeinhex As String
        Try
            ButtonFTM_WLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorOrig
            ButtonFTM_WLAN_QUERY_NVS_FILE_DATA.BackColor = ButtonColorOrig

            If (Len(TextBoxFTM_WLAN_NVS_FILE_DATAAddress.Text) <> 4) Then
                IntResponse = MsgBox("Not a Valid Selection for Address.  Must specify a 2 byte hex address.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Accepted lengths are even counts from 2 to 20 characters, meaning 1 to 10 bytes. An
            ' empty box or an odd length is rejected.
            Select Case Len(TextBoxFTM_WLAN_NVS_FILE_DATAValue.Text)
                Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20
                    ' these are OK
                Case Else
                    IntResponse = MsgBox("Not a Valid Selection for Values.  Must enter an even number of bytes, up to 10 total in hex.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
            End Select

            ' The size is taken from its own box and is not checked against the length of the
            ' value data.
            sizeinhex = Dec2Hex(Val(TextBoxFTM_WLAN_NVS_FILE_DATASize.Text), 2)
            ' Address, size and data are each passed through ByteSwap separately and then sent in
            ' that order.
            Call CommQC("FTM_WLAN_WRITE_NVS_FILE_DATA", AnsQC, ByteSwap(TextBoxFTM_WLAN_NVS_FILE_DATAAddress.Text) & ByteSwap(sizeinhex) & ByteSwap(TextBoxFTM_WLAN_NVS_FILE_DATAValue.Text), HexOut, True)

            If (Mid(HexOut, 1, 2) = "00") Then
                ButtonFTM_WLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorGreen
            Else
                ButtonFTM_WLAN_WRITE_NVS_FILE_DATA.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonWLANGetELPMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANGetELPMode.Click
        Try
            ' The command carries no payload. The first reply byte is read directly as the mode
            ' code and is not checked as a status.
            Call CommQC("FTM_WLAN_GET_ELP_MODE", AnsQC, "", HexOut, True)

            ' Codes 00, 01 and 02 map to Auto, Active and Short Doze. Any other first byte shows
            ' Unknown.
            If (Mid(HexOut, 1, 2) = "00") Then
                LabelWLANGetELPMode.Text = "Auto"
            ElseIf (Mid(HexOut, 1, 2) = "01") Then
                LabelWLANGetELPMode.Text = "Active"
            ElseIf (Mid(HexOut, 1, 2) = "02") Then
                LabelWLANGetELPMode.Text = "Short Doze"
            Else
                LabelWLANGetELPMode.Text = "Unknown"
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
