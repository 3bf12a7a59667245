' Click handlers that send WLAN test commands through CommP2K and show the outcome by coloring the
' clicked button green or red, or by filling text boxes with fields cut from the hex reply. Each
' handler builds a hex command string from an opcode prefix and optional parameters, calls CommP2K
' with target "WLAN", and then reads the shared form state that call leaves in AnsP2K and HexOut.
' The three firmware-download handlers each choose one of three paths: a stored LastSubMA setting
' of 17, the port-polling checkbox, or a plain send. The polling and plain paths temporarily
' change CmdTimeout, and the polling path also sets Poll_After_Command. Both are put back at the
' end of those paths and in the Catch, and every exception goes to ErrorHandler.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends firmware-download opcode 00010001 with no parameter. All four download buttons are
    ''' reset to the original color first, so only the latest result stays colored.
    ''' </summary>
    Private Sub ButtonFWDLNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFWDLNormal.Click
        Dim Timeout_save As Single
        ' The incoming CmdTimeout is captured before any branch overrides it, so the same value
        ' can be restored on success and in the Catch.
        Timeout_save = CmdTimeout
        Dim I As Integer
        Dim PollDataTemp As String
        Try
            ButtonFWDLTest.BackColor = ButtonColorOrig
            ButtonFWDLNormal.BackColor = ButtonColorOrig
            ButtonFWDLTestFile.BackColor = ButtonColorOrig
            ButtonFWDLNormalFile.BackColor = ButtonColorOrig

            ' GetSetting's default is an empty string, and Val of that gives 0, so this branch is
            ' taken only when a stored value evaluates to 17. Here the timeout is left alone, and
            ' success needs both TCSuccess_NoDataP2K and a HexOut of exactly "00".
            If Val(GetSetting("RadioComm", "Settings", "LastSubMA", "")) = 17 Then
                CommP2K("WLAN", AnsP2K, "00010001", HexOut, True)
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    If HexOut = "00" Then
                        ButtonFWDLNormal.BackColor = ButtonColorGreen
                    Else
                        ButtonFWDLNormal.BackColor = ButtonColorRed
                    End If
                Else
                    ButtonFWDLNormal.BackColor = ButtonColorRed
                End If
            ElseIf CheckBoxFWDownloadPoll.Checked = True Then
                ' The flag and the timeout of 15 are set before CommP2K, so that call runs with
                ' them in effect.
                Poll_After_Command = True
                CmdTimeout = 15
                CommP2K("WLAN", AnsP2K, "00010001", HexOut, True)

                ' A value already present in PollingHexData is used as is. Otherwise Port_Polling
                ' is tried up to 8 times, stopping at the first non-empty result. If all attempts
                ' return empty, PollingHexData stays empty and the length check below marks the
                ' button red.
                If PollingHexData = "" Then
                    PollDataTemp = ""
                    For I = 1 To 8
                        AnsGeneral = CommP2KPtr.Port_Polling(PollDataTemp)
                        ' Both status lines are printed on every attempt, even when the poll
                        ' returned nothing.
                        PrintStatus("Polling Data: " & PollDataTemp & vbNewLine, 1)
                        PrintStatus("Polling completed..." & vbNewLine, 1)
                        PollingHexData = PollDataTemp
                        If PollingHexData <> "" Then
                            Exit For
                        End If
                    Next I
                End If

                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    ' The result byte is read from hex characters 37–38 (Mid is 1-based), which is
                    ' the 19th byte, so at least 38 characters are required. Example: a
                    ' 38-character reply ending in "00" turns the button green, while a
                    ' 36-character reply is red whatever it contains.
                    If Len(PollingHexData) >= 38 Then
                        If Mid(PollingHexData, 37, 2) = "00" Then
                            ButtonFWDLNormal.BackColor = ButtonColorGreen
                        Else
                            ButtonFWDLNormal.BackColor = ButtonColorRed
                        End If
                    Else
                        ButtonFWDLNormal.BackColor = ButtonColorRed
                    End If
                Else
                    ButtonFWDLNormal.BackColor = ButtonColorRed
                End If
                ' Clearing the flag and restoring the timeout here keeps later commands from other
                ' handlers from inheriting the polling mode or the timeout of 15.
                Poll_After_Command = False
                CmdTimeout = Timeout_save
            Else   'Assume that Port Polling is NOT selected
                ' Without polling, success depends only on AnsP2K. The content of HexOut is not
                ' examined on this path.
                CmdTimeout = 15
                CommP2K("WLAN", AnsP2K, "00010001", HexOut, True)
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    ButtonFWDLNormal.BackColor = ButtonColorGreen
                Else
                    ButtonFWDLNormal.BackColor = ButtonColorRed
                End If
                CmdTimeout = Timeout_save
            End If
        Catch ex As Exception
            ' The Catch repeats the cleanup, so an exception in the middle of a command still
            ' leaves Poll_After_Command False and CmdTimeout at its saved value.
            Call ErrorHandler(ex, "", Nothing, Nothing)
            Poll_After_Command = False
            CmdTimeout = Timeout_save
        End Try
    End Sub

    ''' <summary>
    ''' Same three paths and success rules as the normal download, but the opcode is 00010002
    ''' followed by the filename text converted with Ascii2Hex. An empty text box appends nothing to
    ''' the opcode.
    ''' </summary>
    Private Sub ButtonFWDLTestFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFWDLTestFile.Click
        Dim Timeout_save As Single
        Timeout_save = CmdTimeout
        Dim I As Integer
        Dim PollDataTemp As String
        Try
            ButtonFWDLTest.BackColor = ButtonColorOrig
            ButtonFWDLNormal.BackColor = ButtonColorOrig
            ButtonFWDLTestFile.BackColor = ButtonColorOrig
            ButtonFWDLNormalFile.BackColor = ButtonColorOrig

            If Val(GetSetting("RadioComm", "Settings", "LastSubMA", "")) = 17 Then
                ' The LastSubMA path sends the same command with the filename attached and judges
                ' the result by HexOut being exactly "00".
                CommP2K("WLAN", AnsP2K, "00010002" & Ascii2Hex(TextBoxFWDLFilename.Text), HexOut, True)
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    If HexOut = "00" Then
                        ButtonFWDLTestFile.BackColor = ButtonColorGreen
                    Else
                        ButtonFWDLTestFile.BackColor = ButtonColorRed
                    End If
                Else
                    ButtonFWDLTestFile.BackColor = ButtonColorRed
                End If
            ElseIf CheckBoxFWDownloadPoll.Checked = True Then
                Poll_After_Command = True
                CmdTimeout = 15
                CommP2K("WLAN", AnsP2K, "00010002" & Ascii2Hex(TextBoxFWDLFilename.Text), HexOut, True)

                ' The same polling loop: up to 8 Port_Polling attempts, skipped when
                ' PollingHexData already holds data.
                If PollingHexData = "" Then
                    PollDataTemp = ""
                    For I = 1 To 8
                        AnsGeneral = CommP2KPtr.Port_Polling(PollDataTemp)
                        PrintStatus("Polling Data: " & PollDataTemp & vbNewLine, 1)
                        PrintStatus("Polling completed..." & vbNewLine, 1)
                        PollingHexData = PollDataTemp
                        If PollingHexData <> "" Then
                            Exit For
                        End If
                    Next
                End If

                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    If Len(PollingHexData) >= 38 Then
                        If Mid(PollingHexData, 37, 2) = "00" Then
                            ButtonFWDLTestFile.BackColor = ButtonColorGreen
                        Else
                            ButtonFWDLTestFile.BackColor = ButtonColorRed
                        End If
                    Else
                        ButtonFWDLTestFile.BackColor = ButtonColorRed
                    End If
                Else
                    ButtonFWDLTestFile.BackColor = ButtonColorRed
                End If
                Poll_After_Command = False
                CmdTimeout = Timeout_save
            Else   'Assume that Port Polling is NOT selected
                CmdTimeout = 15
                CommP2K("WLAN", AnsP2K, "00010002" & Ascii2Hex(TextBoxFWDLFilename.Text), HexOut, True)
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    ButtonFWDLTestFile.BackColor = ButtonColorGreen
                Else
                    ButtonFWDLTestFile.BackColor = ButtonColorRed
                End If
                CmdTimeout = Timeout_save
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
            Poll_After_Command = False
            CmdTimeout = Timeout_save
        End Try
    End Sub

    ''' <summary>
    ''' Same structure again, with opcode 00010003 plus the Ascii2Hex-converted filename. Only
    ''' ButtonFWDLNormalFile is colored, after all four download buttons are reset.
    ''' </summary>
    Private Sub ButtonFWDLNormalFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFWDLNormalFile.Click
        Dim Timeout_save As Single
        Timeout_save = CmdTimeout
        Dim I As Integer
        Dim PollDataTemp As String
        Try
            ButtonFWDLTest.BackColor = ButtonColorOrig
            ButtonFWDLNormal.BackColor = ButtonColorOrig
            ButtonFWDLTestFile.BackColor = ButtonColorOrig
            ButtonFWDLNormalFile.BackColor = ButtonColorOrig

            If Val(GetSetting("RadioComm", "Settings", "LastSubMA", "")) = 17 Then
                CommP2K("WLAN", AnsP2K, "00010003" & Ascii2Hex(TextBoxFWDLFilename.Text), HexOut, True)
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    If HexOut = "00" Then
                        ButtonFWDLNormalFile.BackColor = ButtonColorGreen
                    Else
                        ButtonFWDLNormalFile.BackColor = ButtonColorRed
                    End If
                Else
                    ButtonFWDLNormalFile.BackColor = ButtonColorRed
                End If
            ElseIf CheckBoxFWDownloadPoll.Checked = True Then
                Poll_After_Command = True
                CmdTimeout = 15
                CommP2K("WLAN", AnsP2K, "00010003" & Ascii2Hex(TextBoxFWDLFilename.Text), HexOut, True)

                If PollingHexData = "" Then
                    PollDataTemp = ""
                    For I = 1 To 8
                        AnsGeneral = CommP2KPtr.Port_Polling(PollDataTemp)
                        PrintStatus("Polling Data: " & PollDataTemp & vbNewLine, 1)
                        PrintStatus("Polling completed..." & vbNewLine, 1)
                        PollingHexData = PollDataTemp
                        If PollingHexData <> "" Then
                            Exit For
                        End If
                    Next
                End If

                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    ' A reply shorter than 38 hex characters cannot hold the status byte at 37–38,
                    ' so it counts as failure.
                    If Len(PollingHexData) >= 38 Then
                        If Mid(PollingHexData, 37, 2) = "00" Then
                            ButtonFWDLNormalFile.BackColor = ButtonColorGreen
                        Else
                            ButtonFWDLNormalFile.BackColor = ButtonColorRed
                        End If
                    Else
                        ButtonFWDLNormalFile.BackColor = ButtonColorRed
                    End If
                Else
                    ButtonFWDLNormalFile.BackColor = ButtonColorRed
                End If
                Poll_After_Command = False
                CmdTimeout = Timeout_save
            Else   'Assume that Port Polling is NOT selected
                CmdTimeout = 15
                CommP2K("WLAN", AnsP2K, "00010003" & Ascii2Hex(TextBoxFWDLFilename.Text), HexOut, True)
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    ButtonFWDLNormalFile.BackColor = ButtonColorGreen
                Else
                    ButtonFWDLNormalFile.BackColor = ButtonColorRed
                End If
                CmdTimeout = Timeout_save
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
            Poll_After_Command = False
            CmdTimeout = Timeout_save
        End Try
    End Sub

    ''' <summary>
    ''' Hard reset sends opcode 00020000 and clears both reset buttons first. Success is judged only
    ''' by the first two hex characters of HexOut being "00", and AnsP2K is not consulted. An empty
    ''' HexOut makes Mid return an empty string, so the button turns red.
    ''' </summary>
    Private Sub ButtonHardReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHardReset.Click
        Try
            ButtonHardReset.BackColor = ButtonColorOrig
            ButtonSoftReset.BackColor = ButtonColorOrig
            CommP2K("WLAN", AnsP2K, "00020000", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonHardReset.BackColor = ButtonColorGreen
            Else
                ButtonHardReset.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Soft reset uses opcode 00020001 with the same rule: green only when HexOut starts with "00".
    ''' </summary>
    Private Sub ButtonSoftReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSoftReset.Click
        Try
            ButtonHardReset.BackColor = ButtonColorOrig
            ButtonSoftReset.BackColor = ButtonColorOrig
            CommP2K("WLAN", AnsP2K, "00020001", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonSoftReset.BackColor = ButtonColorGreen
            Else
                ButtonSoftReset.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opcode 0003 copies HexOut into the text box unchanged, without checking AnsP2K, so the box
    ''' shows whatever HexOut holds after the call.
    ''' </summary>
    Private Sub ButtonMACAddressRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMACAddressRead.Click
        Try
            CommP2K("WLAN", AnsP2K, "0003", HexOut, True)
            TextBoxMacAddress.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMACAddressWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMACAddressWrite.Click
        Try
            ButtonMACAddressWrite.BackColor = ButtonColorOrig
            ' Only the length is checked: exactly 12 characters, meaning 6 bytes written as hex.
            ' The characters themselves are not validated. Example: "001122334455" passes and is
            ' sent as "0004001122334455".
            If Len(TextBoxMacAddress.Text) <> 12 Then
                IntResponse = MsgBox("Not a Valid entry for MAC address.  Value must be 6 bytes in length.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            CommP2K("WLAN", AnsP2K, "0004" & TextBoxMacAddress.Text, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonMACAddressWrite.BackColor = ButtonColorGreen
            Else
                ButtonMACAddressWrite.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The channel text is converted with CDbl and then Dec2Hex with a width argument of 4, and
    ''' appended to opcode 0007. Non-numeric text makes CDbl throw, which lands in the Catch and
    ''' leaves the button at its original color.
    ''' </summary>
    Private Sub ButtonStartPacktCounter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonStartPacktCounter.Click
        Try
            ButtonStartPacktCounter.BackColor = ButtonColorOrig
            CommP2K("WLAN", AnsP2K, "0007" & Dec2Hex(CDbl(TextBoxStartPacketCounterChannel.Text), 4), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonStartPacktCounter.BackColor = ButtonColorGreen
            Else
                ButtonStartPacktCounter.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opcode 0008 takes no parameter. The reply is read as two consecutive 8-character hex fields.
    ''' </summary>
    Private Sub ButtonGetPacketCounter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetPacketCounter.Click
        Try
            CommP2K("WLAN", AnsP2K, "0008", HexOut, True)
            ' Characters 1–8 hold the good count and 9–16 the bad count, each decoded by Hex2Dec.
            ' Example: for a reply "0000000A00000002", "0000000A" goes to the good box and
            ' "00000002" to the bad box.
            TextBoxGetPacketCounterGood.Text = CStr(Hex2Dec(Mid(HexOut, 1, 8)))
            TextBoxGetPacketCounterBad.Text = CStr(Hex2Dec(Mid(HexOut, 9, 8)))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opcode 0009 followed by the channel converted the same way as for the packet counter.
    ''' Success again means HexOut starts with "00".
    ''' </summary>
    Private Sub ButtonStartRSSI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonStartRSSI.Click
        Try
            ButtonStartRSSI.BackColor = ButtonColorOrig
            CommP2K("WLAN", AnsP2K, "0009" & Dec2Hex(CDbl(TextBoxStartRSSIChannel.Text), 4), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonStartRSSI.BackColor = ButtonColorGreen
            Else
                ButtonStartRSSI.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opcode 000A takes no parameter, and its reply is read as four consecutive 8-character hex
    ''' fields.
    ''' </summary>
    Private Sub ButtonGetRSSI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetRSSI.Click
        Dim SignedInteger1, SignedInteger2 As Integer
        Try
            SignedInteger2 = 0 : SignedInteger1 = 0
            CommP2K("WLAN", AnsP2K, "000A", HexOut, True)
            ' Field layout by character position: 1–8 sample count, 9–16 calculated RSSI, 17–24
            ' average SNR, 25–32 average noise floor. Each field goes through Hex2Dec and CStr.
            ' Mid returns a shorter or empty string when the reply is too short.
            TextBoxGetRSSINmbrSamples.Text = CStr(Hex2Dec(Mid(HexOut, 1, 8)))
            TextBoxGetRSSICalcRSSI.Text = CStr(Hex2Dec(Mid(HexOut, 9, 8)))
            TextBoxGetRSSIAvgSNR.Text = CStr(Hex2Dec(Mid(HexOut, 17, 8)))
            TextBoxGetRSSIAvgNF.Text = CStr(Hex2Dec(Mid(HexOut, 25, 8)))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opcode 000B with parameter byte 00. All three power-down buttons are reset, but only the
    ''' WLAN one is colored, using the same HexOut "00" prefix rule.
    ''' </summary>
    Private Sub ButtonPowerDownWLAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPowerDownWLAN.Click
        Try
            ButtonPowerDownWLAN.BackColor = ButtonColorOrig
            ButtonPowerDownBT.BackColor = ButtonColorOrig
            ButtonPowerDownBoth.BackColor = ButtonColorOrig
            CommP2K("WLAN", AnsP2K, "000B00", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonPowerDownWLAN.BackColor = ButtonColorGreen
            Else
                ButtonPowerDownWLAN.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
