' Event handlers on this form drive a radio through the shared CommP2K routine. Each handler
' builds a hex payload from form controls, usually in the module-level HexIn, and passes it with a
' command name; replies come back through AnsP2K and HexOut. The test-command and AT-command radio
' buttons re-run SetupUSBMode with a mode name matching the current USB CommMode.
' Poll_After_Command is raised before a send and lowered afterwards so that polled data can be
' read from PollingHexData. TrackBarChange stops the up-down boxes from resending while a track
' bar drives them, and every handler passes exceptions to ErrorHandler.
Option Strict Off
Option Explicit On

Imports RadioComm.Comm_P2K
Imports RadioComm.Comm
Imports RadioComm.General
Imports RadioComm.ModuleGlobalVariables
Imports Microsoft.Win32

Partial Public Class FormCDMA1X_P2K3
    Inherits System.Windows.Forms.Form

#Region "Object Events"

    Private Sub RadioButtonTestCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTestCommand.CheckedChanged
        Try
            ' Returns early while FormCDMA1X_P2K3Ptr is Nothing, so no USB reconfiguration runs
            ' until that reference is set.
            If FormCDMA1X_P2K3Ptr Is Nothing Then Exit Sub
            ' Only the three USB comm modes are reconfigured. Unchecking, or any other CommMode,
            ' leaves the port setup untouched.
            If RadioButtonTestCommand.Checked = True And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then
                If CommMode = CommModeType.GNPOUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("USB")  'fixes AT Modem test commad if previously set to "AT Modem" command
                ElseIf CommMode = CommModeType.PSTUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("PSTUSB")  'fixes AT Modem test commad if previously set to "AT Modem" command
                ElseIf CommMode = CommModeType.MLINKUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("MLINKUSB")  'fixes AT Modem test commad if previously set to "AT Modem" command
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub RadioButtonATCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonATCommand.CheckedChanged
        Try
            ' Same guard as the test-command handler: nothing is sent to the radio while
            ' FormCDMA1X_P2K3Ptr is Nothing.
            If FormCDMA1X_P2K3Ptr Is Nothing Then Exit Sub
            If RadioButtonATCommand.Checked = True And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then 'Use AT Modem Ports for USB communication
                ' Result display is suppressed and the command timeout is cut to 1 so the RESTART
                ' goes out quickly before the port is switched to its modem mode name. The timeout
                ' is put back to CmdTimeout and the display re-enabled once the mode switch is
                ' done.
                DisableResultsDisplay = True
                AnsGeneral = CommP2KPtr.SetCmdTimeout(1)
                Call CommP2K("RESTART", AnsP2K)
                If CommMode = CommModeType.GNPOUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("USBMODEM")  'for "AT Modem" command
                ElseIf CommMode = CommModeType.PSTUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("PSTUSBMODEM")  'for "AT Modem" command
                ElseIf CommMode = CommModeType.MLINKUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("MLINKUSBMODEM")  'for "AT Modem" command
                End If
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                DisableResultsDisplay = False
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdExecuteRawCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExecuteRawCommand.Click
        Try
            'Set polling to true if user selected polling check box.
            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The flag is only raised here; it is cleared further down, after the polled data
                ' has been printed.
                Poll_After_Command = True
            End If

            If RadioButtonATCommand.Checked = True Then
                HexIn = txtRawOut.Text
                ' Text typed as plain ASCII starting with "AT" is converted to hex and given a CR
                ' LF ("0D0A") terminator. The match is case-sensitive, so lowercase "at" falls
                ' through and is sent exactly as typed.
                If Mid(HexIn, 1, 2) = "AT" Then
                    HexIn = Ascii2Hex(HexIn) & "0D0A"
                ElseIf Mid(HexIn, 1, 4) = "4154" Then    'check for "AT"
                    'Check for T-Mobile 2000 Problem of Not Needing <CR> after "AT" to get RSSI
                    'AT-3500 Series of radios return RSSI On "ATS32" command only with the <CR>  Don't add <CR> if it already had one sent with it
                    If HexIn.EndsWith("0D0A") = False Then HexIn = HexIn & "0D0A"    'add <CR>
                End If
                ' Text matching neither prefix is sent unchanged as raw data.
                Call CommP2K("RAW_DATA", AnsP2K, HexIn)
            Else
                HexIn = txtRawOut.Text
                'Check for "AT"  Some AT commands won't work from the Debug window like "ATS32" and need the proper <CR><LF> added
                If Mid(HexIn, 1, 4) = "4102" Then  'Assume this is an AT command like "ATS32" and needs to be treated like a RAW_DATA message
                    Call CommP2K("RAW_DATA", AnsP2K, HexIn)
                Else
                    ' Otherwise the first four hex characters are the opcode and the rest is the
                    ' payload. For example, "00AB1234" is sent as "OPCODE=00AB" with payload
                    ' "1234".
                    Call CommP2K("OPCODE=" & Mid(HexIn, 1, 4), AnsP2K, Mid(HexIn, 5))
                End If
            End If
            'Send Output of Polling to Status Box
            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Polled data is printed only when the box is still checked after the send. The
                ' flag is cleared in the same branch, so unchecking mid-command leaves
                ' Poll_After_Command set.
                PrintStatus("Polling Data: " & PollingHexData & vbCrLf, 1)
                Poll_After_Command = False
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdFMTXChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMTXChannel.Click
        Try
            ' The typed frequency is scaled by 10 before hex conversion, so "88.5" becomes 885.
            ' Val returns 0 for non-numeric text. The "0000" prefix selects the frequency
            ' sub-command of FMTX.
            HexIn = Dec2Hex(Val(txtFMTXFreq.Text) * 10, 2)
            Call CommP2K("FMTX", AnsP2K, "0000" & HexIn, HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdFMTXMute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMTXMute.Click
        Try
            ' FMTX payloads are a four-hex-digit sub-command followed by a four-hex-digit setting.
            ' 0001 is mute, 0002 is stereo/mono and 0003 is transmit, each with setting 0000 or
            ' 0001. Mute sends setting 0001.
            Call CommP2K("FMTX", AnsP2K, "00010001", HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdFMTXUnmute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMTXUnmute.Click
        Try
            ' Unmute is sub-command 0001 with setting 0000.
            Call CommP2K("FMTX", AnsP2K, "00010000", HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdFMTXStereo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMTXStereo.Click
        Try

            ' Stereo is sub-command 0002 with setting 0000.
            Call CommP2K("FMTX", AnsP2K, "00020000", HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdFMTXMono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMTXMono.Click
        Try
            ' Mono is sub-command 0002 with setting 0001.
            Call CommP2K("FMTX", AnsP2K, "00020001", HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdFMTXTxOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMTXTxOff.Click
        Try
            ' Transmitter off is sub-command 0003 with setting 0000.
            Call CommP2K("FMTX", AnsP2K, "00030000", HexOut)

        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdFMTXTxOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMTXTxOn.Click
        Try
            ' Transmitter on is sub-command 0003 with setting 0001.
            Call CommP2K("FMTX", AnsP2K, "00030001", HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdWLANExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWLANExecute.Click
        Try
            ' Output is cleared first, so a rejected selection or failed send never leaves an
            ' earlier reply on screen.
            txtWLANOut.Text = ""
            If ComboWLAN.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WLAN Command", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Each combo index maps to a four-hex-digit WLAN sub-command. Indices 1 to 4 share
            ' 0001 with a second word from 0000 to 0003. From index 5 onward the sub-command is
            ' index minus 3 in hex, so index 16 gives 000D and index 26 gives 0017.
            Select Case ComboWLAN.SelectedIndex
                Case 0
                    ' Index 0 appends whatever hex is typed, with no length check.
                    HexIn = "0000" & txtWLANIn.Text
                Case 1
                    HexIn = "00010000"
                Case 2
                    HexIn = "00010001"
                Case 3
                    ' Indices 3 and 4 take ASCII text and convert it to hex. The label handler
                    ' below marks these two as ASCII input.
                    HexIn = "00010002" & Ascii2Hex(txtWLANIn.Text)
                Case 4
                    HexIn = "00010003" & Ascii2Hex(txtWLANIn.Text)
                Case 5
                    HexIn = "00020000"
                Case 6
                    HexIn = "0003"
                Case 7
                    ' Fixed-length sub-commands check the character count at twice the byte count,
                    ' because each byte is two hex characters. Six bytes means exactly 12
                    ' characters. A mismatch shows an error and sends nothing.
                    If Len(txtWLANIn.Text) <> 12 Then
                        IntResponse = MsgBox("Must have 6 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0004" & txtWLANIn.Text
                Case 8
                    If Len(txtWLANIn.Text) <> 40 Then
                        IntResponse = MsgBox("Must have 20 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0005" & txtWLANIn.Text
                Case 9
                    HexIn = "0006"
                Case 10
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0007" & txtWLANIn.Text
                Case 11
                    HexIn = "0008"
                Case 12
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0009" & txtWLANIn.Text
                Case 13
                    HexIn = "000A"
                Case 14
                    HexIn = "000B"
                Case 15
                    If Len(txtWLANIn.Text) <> 72 Then
                        IntResponse = MsgBox("Must have 36 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000C" & txtWLANIn.Text
                Case 16
                    If Len(txtWLANIn.Text) <> 2 Then
                        IntResponse = MsgBox("Must have 1 data byte for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000D" & txtWLANIn.Text
                Case 17
                    If Len(txtWLANIn.Text) <> 4 Then
                        IntResponse = MsgBox("Must have 2 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000E" & txtWLANIn.Text
                Case 18
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "000F" & txtWLANIn.Text
                Case 19
                    If Len(txtWLANIn.Text) <> 48 Then
                        IntResponse = MsgBox("Must have 24 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0010" & txtWLANIn.Text
                Case 20
                    HexIn = "0011"
                Case 21
                    HexIn = "0012"
                Case 22
                    If Len(txtWLANIn.Text) <> 2 Then
                        IntResponse = MsgBox("Must have 1 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0013" & txtWLANIn.Text
                Case 23
                    If Len(txtWLANIn.Text) <> 16 Then
                        IntResponse = MsgBox("Must have 8 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0014" & txtWLANIn.Text
                Case 24
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0015" & txtWLANIn.Text
                Case 25
                    If Len(txtWLANIn.Text) <> 28 Then
                        IntResponse = MsgBox("Must have 14 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0016" & txtWLANIn.Text
                Case 26
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    HexIn = "0017" & txtWLANIn.Text
            End Select

            'Set polling to true if user selected polling check box.
            If chkWLAN.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Polling is only turned on after validation has passed, so an early Exit Sub
                ' never leaves the flag raised.
                Poll_After_Command = True
            End If

            ' The reply payload comes back in HexOut and is shown as-is.
            Call CommP2K("WLAN", AnsP2K, HexIn, HexOut)
            txtWLANOut.Text = HexOut

            'Send Output of Polling to Status Box
            If chkWLAN.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Polled data goes to its own WLAN text box rather than the status box used by the
                ' raw command.
                txtWLANPollData.Text = PollingHexData
                Poll_After_Command = False
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub ComboWLAN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboWLAN.SelectedIndexChanged
        Try
            ' SelectedIndex is -1 when nothing is selected, for example after the list is cleared.
            ' The label is then left as it was.
            If ComboWLAN.SelectedIndex = -1 Then Exit Sub
            Select Case ComboWLAN.SelectedIndex
                ' These two indices are the ones whose input goes through Ascii2Hex in
                ' cmdWLANExecute_Click.
                Case 3, 4
                    lblWLANIn.Text = "Data TO Radio(ASCII):"
                Case Else
                    lblWLANIn.Text = "Data TO Radio:"
            End Select
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdGetRxAgc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetRxAgc.Click
        Try
            Call CommP2K("GET_RX_AGC", AnsP2K, "", HexOut)
            ' Only a two-byte reply is decoded; any other length blanks all three fields.
            If Len(HexOut) = 4 Then
                ' The reply is little-endian, so the two bytes are swapped before conversion. For
                ' example, "FF03" becomes "03FF", which is 1023.
                txtCAGCRX.Text = Hex2Dec(Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2))
                ' The value is treated as 10-bit two's complement: anything above 511 has 1024
                ' subtracted. So 1023 becomes -1, while 256 stays 256.
                If Val(txtCAGCRX.Text) > 511 Then
                    txtRxAGC2sCompliment.Text = CStr(Val(txtCAGCRX.Text) - 1024)
                Else
                    txtRxAGC2sCompliment.Text = txtCAGCRX.Text
                End If
                ' The normalized value moves the reading to an offset range by adding 512 to
                ' 0..511 and subtracting 512 otherwise. So 256 becomes 768 and 1023 becomes 511.
                If Val(txtCAGCRX.Text) >= 0 And Val(txtCAGCRX.Text) <= 511 Then
                    txtRxAGCNrmlzd.Text = CStr(Val(txtCAGCRX.Text) + 512)
                Else
                    txtRxAGCNrmlzd.Text = CStr(Val(txtCAGCRX.Text) - 512)
                End If
            Else
                txtCAGCRX.Text = ""
                txtRxAGC2sCompliment.Text = ""
                txtRxAGCNrmlzd.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdSetTxAGC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTxAGC.Click
        Try
            Dim TrkLo As Short
            ' The track bar is kept in step with the up-down box. Setting TrackBar.Value from code
            ' does not raise Scroll, so this does not loop back.
            TrackBarTxAGC.Value = System.Convert.ToInt32(UpDownSetTxAGC.Value)
            TrkLo = System.Convert.ToInt16(UpDownSetTxAGC.Value)
            Dim strPDM As String = Dec2Hex(TrkLo, 2)
            ' The first payload byte picks which PDM to set: 00 here for Tx AGC, 01 in the TRK Lo
            ' handler. The second part is the up-down value in hex.
            HexIn = "00" & strPDM
            Call CommP2K("SET_PDM", AnsP2K, HexIn, HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdSetTRKLo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTRKLo.Click
        Try
            Dim TrkLo As Short
            TrackBarTRKLo.Value = System.Convert.ToInt32(UpDownSetTRKLo.Value)
            TrkLo = System.Convert.ToInt16(UpDownSetTRKLo.Value)
            Dim strPDM As String = Dec2Hex(TrkLo, 2)
            ' Same SET_PDM layout as the Tx AGC handler, with selector byte 01.
            HexIn = "01" & strPDM
            Call CommP2K("SET_PDM", AnsP2K, HexIn, HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub TrackBarTxAGC_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTxAGC.Scroll
        Try
            ' TrackBarChange is held True while the up-down value is copied. The ValueChanged
            ' handler sees it and does not send, so dragging the track bar only updates the
            ' display; the value is sent by the Set button.
            TrackBarChange = True
            UpDownSetTxAGC.Value = TrackBarTxAGC.Value
            TrackBarChange = False
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub TrackBarTRKLo_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTRKLo.Scroll
        Try
            ' Same suppression as the Tx AGC track bar: scrolling updates the up-down box without
            ' sending SET_PDM.
            TrackBarChange = True
            UpDownSetTRKLo.Value = TrackBarTRKLo.Value
            TrackBarChange = False
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub UpDownSetTxAGC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTxAGC.ValueChanged
        Try
            If FormCDMA1X_P2K3Ptr Is Nothing Then Exit Sub
            ' A value changed directly in the up-down box, by arrows or typing, immediately
            ' resends SET_PDM through the click handler. Each step sends one command.
            If TrackBarChange = False Then
                cmdSetTxAGC_Click(cmdSetTxAGC, New System.EventArgs())
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub UpDownSetTRKLo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTRKLo.ValueChanged
        Try
            If FormCDMA1X_P2K3Ptr Is Nothing Then Exit Sub
            ' Same immediate resend as the Tx AGC box, using the TRK Lo selector byte.
            If TrackBarChange = False Then
                cmdSetTRKLo_Click(cmdSetTRKLo, New System.EventArgs())
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdGPS_CHECK_AGC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPS_CHECK_AGC.Click
        '***************************************NEW OPCODE*************************************************
        Try
            ' GPS_GET_CN is sent with an empty payload, and the whole reply is shown as one
            ' decimal number with no byte swapping, unlike the Rx AGC reply.
            Call CommP2K("GPS_GET_CN", AnsP2K, "", HexOut)
            txtGET_GPS_CN.Text = Hex2Dec(HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
        '***************************************end NEW OPCODE*************************************************
    End Sub
#End Region

End Class
