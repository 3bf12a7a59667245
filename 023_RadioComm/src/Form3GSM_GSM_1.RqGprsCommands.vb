' These handlers turn the form's GPRS controls into hex-string payloads and pass each one to
' CommP2K under a command name: RQ, WRITE_DA, GPRS_SEND or GPRS_LPB. Each button handler checks
' its inputs first. On any failure it shows a MsgBox and exits before anything is sent, and any
' exception goes to ErrorHandler. HexIn, HexOut, AnsP2K, IntResponse and InputAnswer are not
' declared in these methods, so they are shared, and each handler overwrites HexIn before its
' CommP2K call. The radio-button handlers enable or disable the loopback inputs and seed the
' defaults that ButtonGPRS_LPB_Click later checks. Option Strict Off lets the late-bound
' sender.Checked compile, and lets Decimal control values convert to Integer without casts.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Partial Friend Class Form3GSM_GSM_1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonRQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQ.Click

        Try


            ' SelectedIndex is -1 when no list item is chosen, so typed text that matches no item
            ' is rejected before anything is built.
            If ComboBoxRQ.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RQ Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The first two characters of the chosen item are the parameter code; "99" means the
            ' code is typed in by hand.
            Select Case Mid$(ComboBoxRQ.Text, 1, 2)
                Case "99"
' The GoTo in the Case Else below jumps back to this label, so the prompt repeats until the answer
' is exactly two characters or empty. Cancel returns an empty string, which leaves without
' sending.
OptionGPRS_RQ99:

                    InputAnswer = InputBox("Enter RQ Parameter (1 Byte Hex)", "RQ Parameter Manual Entry")
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    ' The manual code is accepted on its length alone, exactly two characters.
                    Select Case Len(InputAnswer)
                        Case 2
                            HexIn = InputAnswer
                        Case Else
                            IntResponse = MsgBox("Invalid RQ Parameter Value", MsgBoxStyle.Critical, "Error")
                            GoTo OptionGPRS_RQ99
                    End Select

                    ' The data box text is appended as it stands for a manual code, with no length
                    ' rule.
                    HexIn = HexIn & TextBoxRQData.Text

                Case "11"
                    HexIn = "11" & TextBoxRQData.Text

                Case "14"
                    HexIn = "14" & TextBoxRQData.Text
                    ' With the two-character code in front, a total of 4 means the data must be
                    ' exactly two characters. For example, data "A" gives "14A", length 3, which
                    ' is rejected.
                    If Len(HexIn) <> 4 Then
                        IntResponse = MsgBox("Invalid RQ Data.  Data must be 1 byte, in Hex format.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If

                Case Else
                    ' Any other code is sent alone, and whatever is in the data box is ignored.
                    HexIn = Mid$(ComboBoxRQ.Text, 1, 2)
            End Select


            CommP2K("RQ", AnsP2K, HexIn, HexOut, True)

            ' The data box is replaced with HexOut only when the status equals
            ' TCSuccess_NoDataP2K; any other status leaves the box as it was.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                TextBoxRQData.Text = HexOut
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonWRITE_DA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWRITE_DA.Click

        Try


            Dim TempString As String
            Dim WriteLen As Integer
            Dim MaxWriteLen As Integer


            If ComboBoxWRITE_DA.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WRITE_DA Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The code comes from the list, or from a two-character manual entry with the same
            ' re-prompt loop as RQ. A manual "10" or "11" therefore gets the same length rule as
            ' the list items.
            Select Case Mid$(ComboBoxWRITE_DA.Text, 1, 2)
                Case "99"
OptionGPRS_WRITEDA99:

                    InputAnswer = InputBox("Enter WRITE_DA Parameter (1 Byte Hex)", "WRITE_DA Parameter Manual Entry")
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    Select Case Len(InputAnswer)
                        Case 2
                            TempString = InputAnswer
                        Case Else
                            IntResponse = MsgBox("Invalid WRITE_DA Parameter Value", MsgBoxStyle.Critical, "Error")
                            GoTo OptionGPRS_WRITEDA99
                    End Select

                Case Else
                    TempString = Mid$(ComboBoxWRITE_DA.Text, 1, 2)
            End Select

            ' The limits count characters, not bytes. Codes "10" and "11" need exactly four
            ' characters, and every other code takes two to sixteen.
            Select Case TempString
                Case "10", "11"
                    WriteLen = 4
                    MaxWriteLen = 4
                Case Else
                    WriteLen = 2
                    MaxWriteLen = 16
            End Select

            ' A count outside the limits stops the send. For example, code "10" with data "12AB"
            ' passes and becomes HexIn "1012AB", while "12A" is refused.
            If (Len(TextBoxWRITE_DAData.Text) < WriteLen) Or (Len(TextBoxWRITE_DAData.Text) > MaxWriteLen) Then
                IntResponse = MsgBox("Incorrect Number of Data Bytes for WRITE_DA Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            HexIn = TempString & TextBoxWRITE_DAData.Text

            ' The reply argument is empty, so nothing from the radio is shown after WRITE_DA.
            CommP2K("WRITE_DA", AnsP2K, HexIn, "", True)


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonGPRS_SEND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGPRS_SEND.Click

        Try


            Dim FrameTypeHex As String
            Dim LLCPDULenHex As String
            Dim LLCRLCLenHex As String
            Dim PriorityHex As String
            Dim PeakHex As String

            FrameTypeHex = ""
            LLCPDULenHex = ""
            LLCRLCLenHex = ""
            PriorityHex = ""
            PeakHex = ""

            If ComboBoxGPRSSendLLCFrameType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LLC Frame Type Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The frame type is the first two characters of the chosen item; the four numeric
            ' fields are converted with Dec2Hex.
            FrameTypeHex = Mid$(ComboBoxGPRSSendLLCFrameType.Text, 1, 2)
            LLCPDULenHex = Dec2Hex(NumericUpDownGPRS_SENDLLCPDU.Value, 1)
            ' The RLC length is the only field here passed 2 as Dec2Hex's second argument; the
            ' other three pass 1.
            LLCRLCLenHex = Dec2Hex(NumericUpDownGPRS_SENDRLC.Value, 2)
            PriorityHex = Dec2Hex(NumericUpDownGPRS_SENDPriority.Value, 1)
            PeakHex = Dec2Hex(NumericUpDownGPRS_SENDPeak.Value, 1)

            ' The payload is the plain concatenation frame type, LLC PDU length, RLC length,
            ' priority, peak, so the field order here fixes each value's position.
            CommP2K("GPRS_SEND", AnsP2K, FrameTypeHex & LLCPDULenHex & LLCRLCLenHex & PriorityHex & PeakHex, "", True)


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub RadioButtonGPRS_LPBUplinkAccessOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonGPRS_LPBUplinkAccessOff.CheckedChanged
        Try

            ' CheckedChanged can fire before Form3GSM_GSM_1Ptr is set; until then the handler
            ' changes nothing.
            If Form3GSM_GSM_1Ptr Is Nothing Then Exit Sub

            ' Only the button becoming checked acts. The event raised when its partner is
            ' unchecked falls through, so each On/Off pair runs exactly one branch.
            If sender.Checked = True Then

                LabelGPRS_LPBUplinkType.Enabled = False
                LabelGPRS_LPBAccessType.Enabled = False

                TextBoxGPRS_LPBUplinkType.Enabled = False
                TextBoxGPRS_LPBAccessType.Enabled = False

                ' Clearing the masks leaves nothing stale in the boxes, since ButtonGPRS_LPB_Click
                ' reads them only when the On button is checked.
                TextBoxGPRS_LPBUplinkType.Text = ""
                TextBoxGPRS_LPBAccessType.Text = ""
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonGPRS_LPBUplinkAccessOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonGPRS_LPBUplinkAccessOn.CheckedChanged
        Try

            If Form3GSM_GSM_1Ptr Is Nothing Then Exit Sub

            If sender.Checked = True Then

                LabelGPRS_LPBUplinkType.Enabled = True
                LabelGPRS_LPBAccessType.Enabled = True

                TextBoxGPRS_LPBUplinkType.Enabled = True
                TextBoxGPRS_LPBAccessType.Enabled = True

                ' Eight zeros is the default because ButtonGPRS_LPB_Click rejects any mask that is
                ' not exactly eight characters.
                TextBoxGPRS_LPBUplinkType.Text = "00000000"
                TextBoxGPRS_LPBAccessType.Text = "00000000"
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonGPRS_LPBUplinkMultislotOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonGPRS_LPBUplinkMultislotOff.CheckedChanged
        Try

            If Form3GSM_GSM_1Ptr Is Nothing Then Exit Sub

            If sender.Checked = True Then

                ' The per-timeslot coding controls are only disabled, and their values are kept.
                ' ButtonGPRS_LPB_Click reads them only while the On button is checked.
                LabelGPRS_LPBCodingSchemeList.Enabled = False
                LabelGPRS_LPBCodingSchemeTN0.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN0.Enabled = False
                LabelGPRS_LPBCodingSchemeTN1.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN1.Enabled = False
                LabelGPRS_LPBCodingSchemeTN2.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN2.Enabled = False
                LabelGPRS_LPBCodingSchemeTN3.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN3.Enabled = False
                LabelGPRS_LPBCodingSchemeTN4.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN4.Enabled = False
                LabelGPRS_LPBCodingSchemeTN5.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN5.Enabled = False
                LabelGPRS_LPBCodingSchemeTN6.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN6.Enabled = False
                LabelGPRS_LPBCodingSchemeTN7.Enabled = False
                NumericUpDownGPRS_LPBCodingSchemeTN7.Enabled = False


            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonGPRS_LPBUplinkMultislotOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonGPRS_LPBUplinkMultislotOn.CheckedChanged
        Try

            If Form3GSM_GSM_1Ptr Is Nothing Then Exit Sub

            If sender.Checked = True Then

                ' Enabling the controls restores the values they held before Off was chosen;
                ' nothing is reset here.
                LabelGPRS_LPBCodingSchemeList.Enabled = True
                LabelGPRS_LPBCodingSchemeTN0.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN0.Enabled = True
                LabelGPRS_LPBCodingSchemeTN1.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN1.Enabled = True
                LabelGPRS_LPBCodingSchemeTN2.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN2.Enabled = True
                LabelGPRS_LPBCodingSchemeTN3.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN3.Enabled = True
                LabelGPRS_LPBCodingSchemeTN4.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN4.Enabled = True
                LabelGPRS_LPBCodingSchemeTN5.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN5.Enabled = True
                LabelGPRS_LPBCodingSchemeTN6.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN6.Enabled = True
                LabelGPRS_LPBCodingSchemeTN7.Enabled = True
                NumericUpDownGPRS_LPBCodingSchemeTN7.Enabled = True


            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGPRS_LPB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGPRS_LPB.Click

        Try


            Dim TempString As String
            Dim TempLong As Integer
            Dim TempString2 As String

            Dim AlphaHex As String
            Dim GammaTN0 As String
            Dim GammaTN0Hex As String
            Dim GammaTN1 As String
            Dim GammaTN1Hex As String
            Dim GammaTN2 As String
            Dim GammaTN2Hex As String
            Dim GammaTN3 As String
            Dim GammaTN3Hex As String
            Dim GammaTN4 As String
            Dim GammaTN4Hex As String
            Dim GammaTN5 As String
            Dim GammaTN5Hex As String
            Dim GammaTN6 As String
            Dim GammaTN6Hex As String
            Dim GammaTN7 As String
            Dim GammaTN7Hex As String
            Dim TavgHex As String
            Dim ChanMeasHex As String
            Dim UplinkHex As String

            Dim ChanHex As String
            Dim TSCHex As String
            Dim TAHex As String
            Dim CodingHex As String

            Dim CodingSchemeTN0 As String
            Dim CodingSchemeTN0Hex As String
            Dim CodingSchemeTN1 As String
            Dim CodingSchemeTN1Hex As String
            Dim CodingSchemeTN2 As String
            Dim CodingSchemeTN2Hex As String
            Dim CodingSchemeTN3 As String
            Dim CodingSchemeTN3Hex As String
            Dim CodingSchemeTN4 As String
            Dim CodingSchemeTN5 As String
            Dim CodingSchemeTN6 As String
            Dim CodingSchemeTN7 As String
            Dim UplinkMultislot As String
            Dim DownlinkTime As String
            Dim DownlinkHex As String
            Dim DownlinkDec As Integer
            Dim UplinkTime As String
            Dim UplinkDec As Integer
            Dim ModeHex As String
            Dim AccessTypeTemp As String
            Dim UplinkTypeTemp As String
            Dim ErrorFlag As Integer
            Dim CheckCounter As Integer

            ' These four stay empty unless uplink multislot is on. In that case they add nothing
            ' to the end of the payload, which then stops after the channel measurement or access
            ' type fields.
            CodingSchemeTN0Hex = ""
            CodingSchemeTN1Hex = ""
            CodingSchemeTN2Hex = ""
            CodingSchemeTN3Hex = ""

            TempLong = Val(TextBoxGPRS_LPBChannel.Text)

            ' Val returns 0 for text with no leading number, so a blank or non-numeric channel box
            ' passes this check as channel 0.
            If (TempLong < 0) Or (TempLong > 1023) Then 'chech for valid channel
                IntResponse = MsgBox("Not a Valid Channel Number", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The channel is left-padded with zeros to four hex characters. For example, 1023
            ' gives "3FF", which becomes "03FF".
            TempString = Hex(TempLong) 'Create hexstring
            If Len(TempString) < 4 Then
                TempString = New String("0", 4 - Len(TempString)) & TempString
            End If

            ChanHex = TempString

            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBTSC.Value 'set TSC
            ' TSC and TA each become one Dec2Hex field, directly from their numeric controls.
            TSCHex = Dec2Hex(TempLong, 1)

            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBTimingAdvance.Value 'set TA
            TAHex = Dec2Hex(TempLong, 1)

            ' -------------------------------------------------------------------

            If ComboBoxGPRS_LPBCodingScheme.SelectedIndex = -1 Then
                ' The coding scheme comes from the first two characters of the chosen item, read
                ' as hex and then turned into a bit string.
                IntResponse = MsgBox("Not a Valid Selection for Coding Scheme Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            TempLong = Hex2Dec(Mid$(ComboBoxGPRS_LPBCodingScheme.Text, 1, 2), False) 'set Coding
            TempString = Dec2Bin(TempLong)

            If RadioButtonGPRS_LPBModeEGPRS.Checked = True Then 'first 5 bits determined by mode
                ModeHex = "1"
            Else
                ModeHex = "0"
            End If

            ' Each timeslot's coding scheme keeps only its lowest four bits, and the eight values
            ' are packed two per byte.
            If RadioButtonGPRS_LPBUplinkMultislotOn.Checked = True Then

                UplinkMultislot = "1"

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN0.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN0 = VB.Right(TempString2, 4)

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN1.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN1 = VB.Right(TempString2, 4)

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN2.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN2 = VB.Right(TempString2, 4)

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN3.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN3 = VB.Right(TempString2, 4)

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN4.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN4 = VB.Right(TempString2, 4)

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN5.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN5 = VB.Right(TempString2, 4)

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN6.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN6 = VB.Right(TempString2, 4)

                TempLong = NumericUpDownGPRS_LPBCodingSchemeTN7.Value
                TempString2 = Dec2Bin(TempLong)
                CodingSchemeTN7 = VB.Right(TempString2, 4)

                ' The even timeslot supplies the high nibble and the odd one the low nibble. For
                ' example, TN0 = 2 and TN1 = 5 give "00100101", which is 37 and is passed on as
                ' one Dec2Hex field.
                CodingSchemeTN0Hex = Dec2Hex(Bin2Dec(CodingSchemeTN0 & CodingSchemeTN1), 1)
                CodingSchemeTN1Hex = Dec2Hex(Bin2Dec(CodingSchemeTN2 & CodingSchemeTN3), 1)
                CodingSchemeTN2Hex = Dec2Hex(Bin2Dec(CodingSchemeTN4 & CodingSchemeTN5), 1)
                CodingSchemeTN3Hex = Dec2Hex(Bin2Dec(CodingSchemeTN6 & CodingSchemeTN7), 1)

            Else
                UplinkMultislot = "0"
            End If

            ' The coding byte is built from bits: two zeros, the multislot bit, the mode bit (1
            ' for EGPRS), then the last four characters of the coding scheme's bit string. For
            ' example, coding "03" with EGPRS and multislot on gives "00110011".
            TempString = "00" & UplinkMultislot & ModeHex & Mid$(TempString, Len(TempString) - 3)

            ' Hex of that bit string, padded to two characters, makes the coding field; the
            ' example above gives "33".
            CodingHex = Hex(Bin2Dec(TempString))

            If Len(CodingHex) < 2 Then 'set Coding
                CodingHex = New String("0", 2 - Len(CodingHex)) & CodingHex
            End If

            ' -------------------------------------------------------------------

            DownlinkTime = TextBoxGPRS_LPBDownlinkTimeslot.Text
            ErrorFlag = 0
            ' Each character must be found in "01", so any other character sets ErrorFlag. The
            ' length test below rejects anything but eight characters.
            For CheckCounter = 1 To Len(DownlinkTime)
                If InStr("01", Mid$(DownlinkTime, CheckCounter, 1)) = 0 Then ErrorFlag = 1
            Next
            If (Len(DownlinkTime) <> 8) Or ErrorFlag = 1 Then
                IntResponse = MsgBox("Not a Valid Downlink Timeslot Assignment.  Must be 8 bits, either '1' or '0'", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The eight bits are read as one byte and padded to two hex characters. For example,
            ' "10000001" gives 129, which is "81", and "00000001" gives "1", padded to "01".
            DownlinkDec = Bin2Dec(DownlinkTime)
            DownlinkHex = Hex(DownlinkDec)
            If Len(DownlinkHex) < 2 Then
                DownlinkHex = New String("0", 2 - Len(DownlinkHex)) & DownlinkHex
            End If

            ' -------------------------------------------------------------------

            UplinkTime = TextBoxGPRS_LPBUplinkTimeslot.Text
            ErrorFlag = 0
            For CheckCounter = 1 To Len(UplinkTime)
                If InStr("01", Mid$(UplinkTime, CheckCounter, 1)) = 0 Then ErrorFlag = 1
            Next
            ' The uplink timeslot mask follows the same rules and encoding as the downlink one.
            If (Len(UplinkTime) <> 8) Or ErrorFlag = 1 Then
                IntResponse = MsgBox("Not a Valid Uplink Timeslot Assignment.  Must be 8 bits, either '1' or '0'", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            UplinkDec = Bin2Dec(UplinkTime)
            UplinkHex = Hex(UplinkDec)
            If Len(UplinkHex) < 2 Then
                UplinkHex = New String("0", 2 - Len(UplinkHex)) & UplinkHex

            End If


            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBAlpha.Value 'set Alpha
            ' Alpha is sent as a single Dec2Hex field taken straight from its control.
            AlphaHex = Dec2Hex(TempLong, 1)

            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN0.Value 'set Gamma TN0
            TempString = Dec2Bin(TempLong)

            GammaTN0 = TempString
            ' Five characters starting at the eleventh of the Dec2Bin text are kept and prefixed
            ' with three zeros to make an eight-bit string. Which bits of gamma survive therefore
            ' depends on how wide Dec2Bin's output is.
            GammaTN0 = "000" & Mid$(GammaTN0, 11, 5)
            TempLong = Bin2Dec(GammaTN0)
            ' The trimmed gamma goes back through Bin2Dec and is sent as one Dec2Hex field. TN1
            ' through TN7 below repeat these steps with their own controls.
            GammaTN0Hex = Dec2Hex(TempLong, 1)


            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN1.Value 'set Gamma TN1
            TempString = Dec2Bin(TempLong)

            GammaTN1 = TempString
            GammaTN1 = "000" & Mid$(GammaTN1, 11, 5)
            TempLong = Bin2Dec(GammaTN1)
            GammaTN1Hex = Dec2Hex(TempLong, 1)


            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN2.Value 'set Gamma TN2
            TempString = Dec2Bin(TempLong)

            GammaTN2 = TempString
            GammaTN2 = "000" & Mid$(GammaTN2, 11, 5)
            TempLong = Bin2Dec(GammaTN2)
            GammaTN2Hex = Dec2Hex(TempLong, 1)


            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN3.Value 'set Gamma TN3
            TempString = Dec2Bin(TempLong)

            GammaTN3 = TempString
            GammaTN3 = "000" & Mid$(GammaTN3, 11, 5)
            TempLong = Bin2Dec(GammaTN3)
            GammaTN3Hex = Dec2Hex(TempLong, 1)

            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN4.Value 'set Gamma TN4
            TempString = Dec2Bin(TempLong)

            GammaTN4 = TempString
            GammaTN4 = "000" & Mid$(GammaTN4, 11, 5)
            TempLong = Bin2Dec(GammaTN4)
            GammaTN4Hex = Dec2Hex(TempLong, 1)

            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN5.Value 'set Gamma TN5
            TempString = Dec2Bin(TempLong)

            GammaTN5 = TempString
            GammaTN5 = "000" & Mid$(GammaTN5, 11, 5)
            TempLong = Bin2Dec(GammaTN5)
            GammaTN5Hex = Dec2Hex(TempLong, 1)


            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN6.Value 'set Gamma TN6
            TempString = Dec2Bin(TempLong)

            GammaTN6 = TempString
            GammaTN6 = "000" & Mid$(GammaTN6, 11, 5)
            TempLong = Bin2Dec(GammaTN6)
            GammaTN6Hex = Dec2Hex(TempLong, 1)


            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBGammaTN7.Value 'set Gamma TN7
            TempString = Dec2Bin(TempLong)

            GammaTN7 = TempString
            GammaTN7 = "000" & Mid$(GammaTN7, 11, 5)
            TempLong = Bin2Dec(GammaTN7)
            GammaTN7Hex = Dec2Hex(TempLong, 1)

            ' -------------------------------------------------------------------

            TempLong = NumericUpDownGPRS_LPBTavg.Value 'set Tavg
            ' Tavg becomes one Dec2Hex field, and the channel measurement is the first two
            ' characters of its list item.
            TavgHex = Dec2Hex(TempLong, 1)

            ' -------------------------------------------------------------------

            If ComboBoxGPRS_LPBChanMeas.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Channel Measurement Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ChanMeasHex = Mid$(ComboBoxGPRS_LPBChanMeas.Text, 1, 2)

            ' -------------------------------------------------------------------

            If RadioButtonGPRS_LPBUplinkAccessOn.Checked = True Then
                ' The uplink type and access type masks are read only while uplink access is on.
                ' Otherwise the text boxes are cleared and disabled, and these fields are left out
                ' of the payload.
                UplinkTypeTemp = TextBoxGPRS_LPBUplinkType.Text

                ' Only the length is checked for these masks; unlike the timeslot fields, there is
                ' no per-character test for '0' or '1'.
                If Len(UplinkTypeTemp) <> 8 Then
                    IntResponse = MsgBox("Not a Valid Uplink Type bitmask", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If

                ' Each eight-bit mask is converted through Bin2Dec and sent as one Dec2Hex field.
                ' Access type follows the same steps just below.
                UplinkTypeTemp = Dec2Hex(Bin2Dec(UplinkTypeTemp), 1)

                AccessTypeTemp = TextBoxGPRS_LPBAccessType.Text

                If Len(AccessTypeTemp) <> 8 Then
                    IntResponse = MsgBox("Not a Valid Access Type bitmask", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If

                AccessTypeTemp = Dec2Hex(Bin2Dec(AccessTypeTemp), 1)

                ' Field order fixes each value's position in the GPRS_LPB payload. Only with
                ' uplink access on are the uplink type and access type masks placed between the
                ' channel measurement and the coding schemes.
                HexIn = ChanHex & TSCHex & TAHex & CodingHex & DownlinkHex & UplinkHex & AlphaHex & GammaTN0Hex & GammaTN1Hex & GammaTN2Hex & GammaTN3Hex & GammaTN4Hex & GammaTN5Hex & GammaTN6Hex & GammaTN7Hex & TavgHex & ChanMeasHex & UplinkTypeTemp & AccessTypeTemp & CodingSchemeTN0Hex & CodingSchemeTN1Hex & CodingSchemeTN2Hex & CodingSchemeTN3Hex
            Else
                ' With both radio pairs, four payload layouts are possible: the access masks and
                ' the packed coding schemes are each present or absent on their own.
                HexIn = ChanHex & TSCHex & TAHex & CodingHex & DownlinkHex & UplinkHex & AlphaHex & GammaTN0Hex & GammaTN1Hex & GammaTN2Hex & GammaTN3Hex & GammaTN4Hex & GammaTN5Hex & GammaTN6Hex & GammaTN7Hex & TavgHex & ChanMeasHex & CodingSchemeTN0Hex & CodingSchemeTN1Hex & CodingSchemeTN2Hex & CodingSchemeTN3Hex

            End If

            ' No reply argument is given, so the form shows nothing from the radio after GPRS_LPB.
            CommP2K("GPRS_LPB", AnsP2K, HexIn, "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
