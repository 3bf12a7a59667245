' Handles buttons that send test commands to a radio through CommP2K and show or store the replies
' on this form. Requests and replies pass through the shared HexIn, HexOut and AnsP2K variables,
' and each call overwrites them, so a handler must take what it needs from HexOut before its next
' CommP2K call. The dual-port read and write pair decodes and rebuilds five packed bytes for the
' band chosen by the option buttons; each byte holds a 6-bit gain and a 2-bit delay. The write
' first reads the current block so that bytes it does not change are sent back as they were. The
' EGPM and SCMP pairs mark the last-pressed button green, and all handlers except the phase-data
' clear send exceptions to ErrorHandler.
Partial Friend Class FormGSM_1
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdEGPMDisable As System.Windows.Forms.Button
    Public WithEvents cmdEGPMEnable As System.Windows.Forms.Button
    Public WithEvents LblEGPMStatus As System.Windows.Forms.Label
    Public WithEvents txtSCMPChannel As System.Windows.Forms.TextBox
    Public WithEvents cmdSCMPStop As System.Windows.Forms.Button
    Public WithEvents cmdSCMPInit As System.Windows.Forms.Button
    Public WithEvents txtPhaseData As System.Windows.Forms.TextBox

    Private Sub cmdClearPhaseData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearPhaseData.Click
        txtPhaseData.Text = ""
    End Sub

    Private Sub cmdDualPortRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDualPortRead.Click
        Try
            Dim DP1 As String
            Dim DP2 As String
            Dim DP3 As String
            Dim DP4 As String
            Dim DP5 As String
            Dim i As Integer
            Dim BitString As String

            'Check Data Response Length for P2K05 Radio
            i = 8
            ' AnsP2K must be 6 for the P2K05 format and 8 otherwise before the reply is decoded;
            ' any other value ends the handler and leaves the gain and delay controls unchanged.
            If CmdFormat = "P2K05" Then
                i = 6
            End If

            ' Each band option maps to its own three-byte read request, and the write handler
            ' below reuses these same four prefixes.
            If optDualPortGSM900.Checked = True Then
                HexIn = "005B48"
            End If

            If optDualPortDCS1800.Checked = True Then
                HexIn = "005B50"
            End If

            If optDualPortPCS1900.Checked = True Then
                HexIn = "005B58"
            End If

            If optDualPortGSM850.Checked = True Then
                HexIn = "005B60"
            End If

            HexOut = ""

            Call CommP2K("PHASE", AnsP2K, HexIn, HexOut, True)

            'Check Data length against correct response
            If AnsP2K <> i Then Exit Sub

            ' The five packed bytes are the last ten hex characters of the reply. DP1 starts ten
            ' characters from the end and DP5 is the final pair, so the decode does not depend on
            ' how long the front of the reply is.
            DP1 = Mid(HexOut, Len(HexOut) - 9, 2)
            ' Taking Mid from character 9 keeps the low eight bits, which relies on Dec2Bin
            ' returning a 16-character string; the write handler's slicing relies on the same
            ' thing. The first six bits are the gain and the last two are the delay, so DP1 = "B7"
            ' (10110111) gives gain 45 and delay 3.
            BitString = Dec2Bin(Hex2Dec(DP1, False))
            BitString = Mid(BitString, 9)
            UpDownDPGain1.Value = Bin2Dec(Mid(BitString, 1, 6)) 'Set DPGain Value
            UpDownDPDelay1.Value = Bin2Dec(Mid(BitString, 7, 2)) 'Set DPDelay Value

            DP2 = Mid(HexOut, Len(HexOut) - 7, 2)
            BitString = Dec2Bin(Hex2Dec(DP2, False))
            BitString = Mid(BitString, 9)
            UpDownDPGain2.Value = Bin2Dec(Mid(BitString, 1, 6)) 'Set DPGain Value
            UpDownDPDelay2.Value = Bin2Dec(Mid(BitString, 7, 2)) 'Set DPDelay Value

            DP3 = Mid(HexOut, Len(HexOut) - 5, 2)
            BitString = Dec2Bin(Hex2Dec(DP3, False))
            BitString = Mid(BitString, 9)
            UpDownDPGain3.Value = Bin2Dec(Mid(BitString, 1, 6)) 'Set DPGain Value
            UpDownDPDelay3.Value = Bin2Dec(Mid(BitString, 7, 2)) 'Set DPDelay Value

            DP4 = Mid(HexOut, Len(HexOut) - 3, 2)
            BitString = Dec2Bin(Hex2Dec(DP4, False))
            BitString = Mid(BitString, 9)
            UpDownDPGain4.Value = Bin2Dec(Mid(BitString, 1, 6)) 'Set DPGain Value
            UpDownDPDelay4.Value = Bin2Dec(Mid(BitString, 7, 2)) 'Set DPDelay Value

            DP5 = Mid(HexOut, Len(HexOut) - 1, 2)
            BitString = Dec2Bin(Hex2Dec(DP5, False))
            BitString = Mid(BitString, 9)
            UpDownDPGain5.Value = Bin2Dec(Mid(BitString, 1, 6)) 'Set DPGain Value
            UpDownDPDelay5.Value = Bin2Dec(Mid(BitString, 7, 2)) 'Set DPDelay Value

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdDualPortWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDualPortWrite.Click
        Try
            Dim DP1 As String
            Dim DP2 As String
            Dim DP3 As String
            Dim DP4 As String
            Dim DP5 As String
            Dim SplitBitString1 As String
            Dim SplitBitString2 As String
            Dim TempHexIn As String
            Dim TempHexIn2 As String
            Dim i As Integer

            DP1 = ""
            DP2 = ""
            DP3 = ""
            DP4 = ""
            DP5 = ""
            SplitBitString1 = ""
            SplitBitString2 = ""
            TempHexIn = ""
            TempHexIn2 = ""

            'Check Data Response Length for P2K05 Radio
            i = 8
            If CmdFormat = "P2K05" Then
                i = 6
            End If

            ' Each band has a read prefix, which fetches the current block, and a paired write
            ' prefix, which starts the write request for the same band.
            If optDualPortGSM900.Checked = True Then
                TempHexIn = "005B48"
                TempHexIn2 = "005B08"
            End If

            If optDualPortDCS1800.Checked = True Then
                TempHexIn = "005B50"
                TempHexIn2 = "005B10"
            End If

            If optDualPortPCS1900.Checked = True Then
                TempHexIn = "005B58"
                TempHexIn2 = "005B18"
            End If

            If optDualPortGSM850.Checked = True Then
                TempHexIn = "005B60"
                TempHexIn2 = "005B20"
            End If

            REM Get current settings
            HexIn = TempHexIn
            HexOut = ""
            Call CommP2K("PHASE", AnsP2K, HexIn, HexOut, True)

            ' This is the same length check as in the read handler. After it, the reply's first
            ' byte and its last five bytes are cut away, leaving the middle bytes that are sent
            ' back unchanged ahead of the new packed bytes. For example, a 20-character reply
            ' becomes Mid(HexOut, 3, 8), which keeps characters 3 to 10.
            If AnsP2K <> i Then Exit Sub

            REM Splice DPGain and DPDelay bytes from HexOut.
            HexOut = Mid(HexOut, 3, Len(HexOut) - 12)

            REM Format DPGain Binary Value for DPGain 1
            SplitBitString1 = Mid(Dec2Bin(CLng(UpDownDPGain1.Value)), 11, 6)
            REM Format DPDelay Binary Value for DPDelay 1
            SplitBitString2 = Mid(Dec2Bin(CLng(UpDownDPDelay1.Value)), 15, 2)

            REM Convert Binary Value to Hex for DP1
            DP1 = Hex(Bin2Dec(SplitBitString1 & SplitBitString2))
            ' Mid(..., 11, 6) keeps only the low six bits of the gain, and Mid(..., 15, 2) keeps
            ' only the low two bits of the delay, so larger control values wrap instead of
            ' spilling into the other field. Gain 45 with delay 3 gives 101101 & 11 = 183 = "B7".
            ' Gain 0 with delay 2 gives "2", which is padded here to "02" so that each byte stays
            ' two characters.
            DP1 = New String("0"c, 2 - Len(DP1)) & DP1

            REM FORMAT DPGain Binary Value for DPGain 2
            SplitBitString1 = Mid(Dec2Bin(CLng(UpDownDPGain2.Value)), 11, 6)
            REM Format DPDelay Binary Value for DPDelay 2
            SplitBitString2 = Mid(Dec2Bin(CLng(UpDownDPDelay2.Value)), 15, 2)

            REM Convert Binary Value to Hex for DP2
            DP2 = Hex(Bin2Dec(SplitBitString1 & SplitBitString2))
            DP2 = New String("0"c, 2 - Len(DP2)) & DP2

            REM FORMAT DPGain Binary Value for DPGain3
            SplitBitString1 = Mid(Dec2Bin(CLng(UpDownDPGain3.Value)), 11, 6)
            REM Format DPDelay Binary Value for DPDelay3
            SplitBitString2 = Mid(Dec2Bin(CLng(UpDownDPDelay3.Value)), 15, 2)

            REM Convert Binary Value to Hex for DP3
            DP3 = Hex(Bin2Dec(SplitBitString1 & SplitBitString2))
            DP3 = New String("0"c, 2 - Len(DP3)) & DP3

            REM FORMAT DPGain Binary Value for DPGain 4
            SplitBitString1 = Mid(Dec2Bin(CLng(UpDownDPGain4.Value)), 11, 6)
            REM Format DPDelay Binary Value for DPDelay 4
            SplitBitString2 = Mid(Dec2Bin(CLng(UpDownDPDelay4.Value)), 15, 2)

            REM Convert Binary Value to Hex for DP4
            DP4 = Hex(Bin2Dec(SplitBitString1 & SplitBitString2))
            DP4 = New String("0"c, 2 - Len(DP4)) & DP4

            REM FORMAT DPGain Binary Value for DPGain 5
            SplitBitString1 = Mid(Dec2Bin(CLng(UpDownDPGain5.Value)), 11, 6)
            REM Format DPDelay Binary Value for DPDelay 5
            SplitBitString2 = Mid(Dec2Bin(CLng(UpDownDPDelay5.Value)), 15, 2)

            REM Convert Binary Value to Hex for DP5
            DP5 = Hex(Bin2Dec(SplitBitString1 & SplitBitString2))
            ' The write request is built from the band's write prefix, the untouched middle bytes,
            ' and DP1 to DP5 in that order. Its reply length is not checked.
            DP5 = New String("0"c, 2 - Len(DP5)) & DP5

            Rem Write the HexIn string for the 5 Digital Gain Words
            HexIn = TempHexIn2 & HexOut & DP1 & DP2 & DP3 & DP4 & DP5

            REM Write the new settings
            Call CommP2K("PHASE", AnsP2K, HexIn, HexOut, True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdEGPMDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEGPMDisable.Click
        Try
            ' Parameter 00 turns EGPM off and the label shows the raw reply. The button colors
            ' only record which button was pressed last; they are not a state read back from the
            ' radio.
            Call CommP2K("EGPM", AnsP2K, "00", HexOut, True)
            cmdEGPMEnable.BackColor = ButtonColorOrig
            cmdEGPMDisable.BackColor = ButtonColorGreen
            LblEGPMStatus.Text = "Status: " & HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdEGPMEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEGPMEnable.Click
        Try
            ' This mirrors the disable handler, using parameter 01 and swapping the colors.
            Call CommP2K("EGPM", AnsP2K, "01", HexOut, True)
            cmdEGPMEnable.BackColor = ButtonColorGreen
            cmdEGPMDisable.BackColor = ButtonColorOrig
            LblEGPMStatus.Text = "Status: " & HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPhaseExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPhaseExecute.Click
        Try
            ' The work is done by PHASE_Command, which is given FormGSM_1Ptr; this handler only
            ' adds error reporting.
            PHASE_Command(FormGSM_1Ptr)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdRQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQ.Click
        Try
            Dim Check As String

            ' The first two characters of the combo text are the RQ parameter code, and that code
            ' decides which data, if any, follows it. With nothing selected, the handler stops
            ' before sending.
            If ComboRQ.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RQ Parameter", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            Else
                Check = Mid(ComboRQ.Text, 1, 2)
            End If

            ' Code 99 asks for the parameter byte by hand. Blank input cancels. More than two
            ' characters shows an error and jumps back to Input_Err to ask again. A single
            ' character is padded, so "A" becomes "0A". Then txtRQ is appended as data without any
            ' length check.
            If Check = "99" Then
Input_Err:
                InputAnswer = InputBox("Enter RQ Parameter (1 Byte Hex)", "RQ Parameter Manual Entry", "")
                If InputAnswer = "" Then Exit Sub
                Select Case Len(InputAnswer)
                    Case 0 To 2
                        HexIn = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
                    Case Else
                        IntResponse = MsgBox("Invalid RQ Parameter Value", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                        GoTo Input_Err
                End Select
                HexIn = HexIn & txtRQ.Text
            ElseIf Check = "01" Then
                HexIn = Mid(ComboRQ.Text, 1, 2)
                ' Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
                HexIn = New String("0"c, 2 - Len(HexIn)) & HexIn
                HexIn = HexIn & txtRQ.Text
                ' The request must be two code characters plus ten data characters, which is
                ' exactly five data bytes; for example, "01" & "0011223344" passes.
                If Len(HexIn) <> 12 Then
                    IntResponse = MsgBox("Invalid RQ Data.  Data must be 5 bytes, in Hex format.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
            ElseIf Check = "11" Then
                HexIn = Mid(ComboRQ.Text, 1, 2)
                ' Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
                HexIn = New String("0"c, 2 - Len(HexIn)) & HexIn
                ' Code 11 accepts data of any length, including none.
                HexIn = HexIn & txtRQ.Text
            ElseIf Check = "13" Then
                HexIn = Mid(ComboRQ.Text, 1, 2)
                ' Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
                HexIn = New String("0"c, 2 - Len(HexIn)) & HexIn
                HexIn = HexIn & txtRQ.Text
                If Len(HexIn) <> 10 Then
                    IntResponse = MsgBox("Invalid RQ Data.  Data must be 4 bytes, in Hex format.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
            ElseIf Check = "14" Then
                HexIn = Mid(ComboRQ.Text, 1, 2)
                ' Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
                HexIn = New String("0"c, 2 - Len(HexIn)) & HexIn
                HexIn = HexIn & txtRQ.Text
                If Len(HexIn) <> 4 Then
                    IntResponse = MsgBox("Invalid RQ Data.  Data must be 1 byte, in Hex format.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
            ElseIf Check = "16" Then
                HexIn = Mid(ComboRQ.Text, 1, 2)
                ' Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
                HexIn = New String("0"c, 2 - Len(HexIn)) & HexIn
                HexIn = HexIn & txtRQ.Text
                If Len(HexIn) <> 10 Then
                    IntResponse = MsgBox("Invalid RQ Data.  Data must be 4 bytes, in Hex format.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
            Else
                ' Any other code is sent alone, and txtRQ is ignored.
                HexIn = Mid(ComboRQ.Text, 1, 2)
                ' Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
                HexIn = New String("0"c, 2 - Len(HexIn)) & HexIn
            End If

            ' The reply replaces the text in txtRQ, so the data typed for the request is gone
            ' after each send.
            Call CommP2K("RQ", AnsP2K, HexIn, HexOut, True)
            txtRQ.Text = HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdRQEP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQEP.Click
        Try
            Dim EPChan As String
            Dim EP As Double
            Dim EPOut As String
            Dim TempVal As Integer
            Dim TempVal1 As Integer
            Dim TempLen As Short
            Dim Q As Double
            Dim I As Double
            Dim A As Double
            Dim B As Double
            Dim D As Double
            Dim C As Double
            Dim J As Integer

            ' With LCA checked, RQ 10 is read once and its last two bytes form a 16-bit value. The
            ' code always subtracts 65536 from that value before dividing by 256, so the result
            ' runs from -256 up to just below 0. For example, bytes FF 80 give (65408 - 65536) /
            ' 256 = -0.5. A reply shorter than two bytes clears the box.
            If chkLCA.Checked Then
                'new code for LCA window during CAL time slot
                Call CommP2K("RQ", AnsP2K, "10", HexOut, True)
                TempLen = Len(HexOut)
                If TempLen >= 4 Then        'just an error check
                    TempVal = Hex2Dec(Mid(HexOut, TempLen - 3, 2), False)
                    TempVal1 = Hex2Dec(Mid(HexOut, TempLen - 1, 2), False)
                    txtRQEP.Text = (TempVal * 256 + TempVal1 - 65536) / 256
                Else
                    txtRQEP.Text = ""
                End If
            Else
                ' Otherwise, the first RQ 00 reply supplies only the channel, taken from its third
                ' and fourth bytes. The ten RQ 00 reads in the loop then supply the sixth byte
                ' that is averaged.
                Call CommP2K("RQ", AnsP2K, "00", HexOut, True)

                REM Get EP Channel assignment (Not permanently assigned)
                EPChan = Mid(HexOut, 5, 4)
                EP = 0
                For J = 1 To 10
                    REM get EQ and EI
                    Call CommP2K("RQ", AnsP2K, "00", HexOut, True)
                    EP = EP + Hex2Dec(Mid(HexOut, 11, 2), False)
                Next J   'get next value for averaging
                ' The averaged byte is sent as two hex digits; for example, a sum of 1000 averages
                ' to 100 and is written as "64".
                EP = EP / 10
                EPOut = Hex(EP)
                EPOut = New String("0"c, 2 - Len(EPOut)) & EPOut

                ' The follow-up request is 01, the channel's two bytes, 00, the averaged byte, and
                ' 00. Mid(EPChan, 1, 2) & Mid(EPChan, 3, 2) simply joins EPChan back together.
                HexIn = "01" & Mid(EPChan, 1, 2) & Mid(EPChan, 3, 2) & "00" & EPOut & "00"
                Call CommP2K("RQ", AnsP2K, HexIn, HexOut, True)

                I = Hex2Dec(Mid(HexOut, 1, 2), False)  'EI
                Q = Hex2Dec(Mid(HexOut, 3, 2), False)  'EQ

                A = Hex2Dec(Mid(HexOut, 5, 2), False)
                B = Hex2Dec(Mid(HexOut, 7, 2), False)

                D = 4 * (A * 256 + B) / 65535
                C = 4 * (I * 256 + Q) / 65535

                txtRQEP.Text = Math.Sqrt(D * D + C * C)
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSCMPInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSCMPInit.Click
        Try
            Dim SCMPChan As String

            ' The channel is typed in decimal, and Val turns empty or non-numeric text into 0. For
            ' example, 124 becomes "7C" and is padded to "007C". Channels above 65535 produce more
            ' than four digits and are sent at that length.
            SCMPChan = Hex(Val(txtSCMPChannel.Text))
            ' Pad Hex value with 4 "0"s
            If Len(SCMPChan) < 4 Then SCMPChan = New String("0"c, 4 - Len(SCMPChan)) & SCMPChan

            ' The Init request is 00 plus the channel, while the stop handler sends 01 with a zero
            ' channel. Both pass an empty output, so neither handler reads a reply.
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
            Call CommP2K("SCMP", AnsP2K, "010000", "", True)

            cmdSCMPInit.BackColor = ButtonColorOrig
            cmdSCMPStop.BackColor = ButtonColorGreen

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetRFPower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetRFPower.Click
        Try
            'Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
            Dim SetRFPwr As Short
            Dim tempSetRFPwr As String

            ' The UpDown value is narrowed to Short and sent as one hex byte, so 20 becomes "14".
            ' A value over 255 yields three hex digits and a negative pad count; that throws, and
            ' the exception is reported through ErrorHandler.
            SetRFPwr = UpDownSetRFPower.Value
            tempSetRFPwr = Hex(SetRFPwr)
            HexIn = New String("0"c, 2 - Len(tempSetRFPwr)) & tempSetRFPwr
            Call CommP2K("SET_RF_PWR", AnsP2K, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
