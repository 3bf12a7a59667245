' Click handlers that drive a WLAN test interface on the connected unit through Comm_P2K.CommP2K.
' Each sends the "WLAN" target with a hex payload whose first four digits select the operation and
' whose rest carries parameters built from the form's controls. The reply lands in the shared
' HexOut field: action handlers treat a leading "00" as success and color their button green or
' red, while read handlers slice fixed-width hex fields out of HexOut into text boxes and labels.
' HexIn, HexOut, AnsP2K and IntResponse are form-level fields reused by every handler, so each
' click overwrites what the previous one left. Any exception is passed to ErrorHandler, and the
' button keeps the original color it was reset to.
#Region "Imports"
Imports System
Imports System.IO.Ports
Imports Gigasoft.ProEssentials


#End Region


Partial Public Class FormCDMA1X_P2K4
    Inherits System.Windows.Forms.Form


#Region "Wifi Min-P2K"
    
    ''' <summary>
    ''' Sends operation 0001 with argument 0000. All four download buttons are reset first, so only
    ''' the button of the latest attempt carries a green or red result.
    ''' </summary>
    Private Sub ButtonWLANDLTestFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLTestFW.Click

        Try

            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            Comm_P2K.CommP2K("WLAN", AnsP2K, "00010000", HexOut, True)
            ' Mid is one-based and returns a shorter or empty string when HexOut is short, so an
            ' empty reply never equals "00" and turns the button red; every status check below
            ' works the same way.
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANDLTestFW.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLTestFW.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Same as the test firmware handler but with argument 0001; resetting all four buttons keeps
    ''' the two download results from showing at once.
    ''' </summary>
    Private Sub ButtonWLANDLNormalFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANDLNormalFW.Click

        Try

            ButtonWLANDLTestFW.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFW.BackColor = ButtonColorOrig
            ButtonWLANDLTestFWBackground.BackColor = ButtonColorOrig
            ButtonWLANDLNormalFWBackground.BackColor = ButtonColorOrig

            Comm_P2K.CommP2K("WLAN", AnsP2K, "00010001", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANDLNormalFW.BackColor = ButtonColorGreen
            Else
                ButtonWLANDLNormalFW.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Operation 0002 with argument 0000; only the first two digits of the reply are checked.
    ''' </summary>
    Private Sub ButtonWLANReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANReset.Click

        Try

            ButtonWLANReset.BackColor = ButtonColorOrig

            Comm_P2K.CommP2K("WLAN", AnsP2K, "00020000", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANReset.BackColor = ButtonColorGreen
            Else
                ButtonWLANReset.BackColor = ButtonColorRed
            End If


        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Operation 0003 returns the address as twelve hex digits; each text box takes one two-digit
    ''' pair in order, from positions 1, 3, 5, 7, 9 and 11. A reply shorter than twelve digits
    ''' leaves the trailing boxes empty, because Mid returns an empty string past the end.
    ''' </summary>
    Private Sub ButtonWLANMACAddrRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANMACAddrRead.Click

        Try

            Comm_P2K.CommP2K("WLAN", AnsP2K, "0003", HexOut, True)
            TextBoxWLANMacAddr1.Text = Mid(HexOut, 1, 2)
            TextBoxWLANMacAddr2.Text = Mid(HexOut, 3, 2)
            TextBoxWLANMacAddr3.Text = Mid(HexOut, 5, 2)
            TextBoxWLANMacAddr4.Text = Mid(HexOut, 7, 2)
            TextBoxWLANMacAddr5.Text = Mid(HexOut, 9, 2)
            TextBoxWLANMacAddr6.Text = Mid(HexOut, 11, 2)

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonWLANMACAddrWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANMACAddrWrite.Click

        Try

            ButtonWLANMACAddrWrite.BackColor = ButtonColorOrig

            ' The six boxes are concatenated as typed after operation 0004, so the payload is only
            ' as long as the text entered; pairs filled by the read handler can be written
            ' straight back.
            Comm_P2K.CommP2K("WLAN", AnsP2K, "0004" + TextBoxWLANMacAddr1.Text + TextBoxWLANMacAddr2.Text + TextBoxWLANMacAddr3.Text + TextBoxWLANMacAddr4.Text + TextBoxWLANMacAddr5.Text + TextBoxWLANMacAddr6.Text, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANMACAddrWrite.BackColor = ButtonColorGreen
            Else
                ButtonWLANMACAddrWrite.BackColor = ButtonColorRed
            End If


        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Starts packet counting on the channel typed in the text box, using opcode 0007.
    ''' </summary>
    Private Sub ButtonWLANStartPacktCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStartPacktCounter.Click

        Try

            ' The decimal channel is converted to hex with a width of 4 before being appended;
            ' HexIn is shared with other handlers, so it is rebuilt on every click.
            HexIn = Dec2Hex(TextBoxWLANStartPacketCounterChannel.Text, 4)
            ButtonWLANStartPacktCounter.BackColor = ButtonColorOrig


            Comm_P2K.CommP2K("WLAN", AnsP2K, "0007" + HexIn, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStartPacktCounter.BackColor = ButtonColorGreen
            Else
                ButtonWLANStartPacktCounter.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the counters started by the 0007 command: opcode 0008 returns two 8-digit hex fields,
    ''' with good packets at position 1 and bad packets at position 9, each converted to decimal.
    ''' </summary>
    Private Sub ButtonWLANGetPacketCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANGetPacketCounter.Click

        Try

            Comm_P2K.CommP2K("WLAN", AnsP2K, "0008", HexOut, True)
            TextBoxWLANGetPacketCounterGood.Text = Hex2Dec(Mid(HexOut, 1, 8), False)
            TextBoxWLANGetPacketCounterBad.Text = Hex2Dec(Mid(HexOut, 9, 8), False)

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Starts RSSI sampling on the given channel with opcode 0009, using the same 4-digit channel
    ''' field as the packet counter.
    ''' </summary>
    Private Sub ButtonWLANStartRSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStartRSSI.Click

        Try

            HexIn = Dec2Hex(TextBoxWLANStartRSSIChannel.Text, 4)
            ButtonWLANStartRSSI.BackColor = ButtonColorOrig


            Comm_P2K.CommP2K("WLAN", AnsP2K, "0009" + HexIn, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStartRSSI.BackColor = ButtonColorGreen
            Else
                ButtonWLANStartRSSI.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Opcode 000B takes no argument; only the status digits of the reply are checked.
    ''' </summary>
    Private Sub ButtonWLANPowerDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANPowerDown.Click

        Try

            ButtonWLANPowerDown.BackColor = ButtonColorOrig

            Comm_P2K.CommP2K("WLAN", AnsP2K, "000B", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANPowerDown.BackColor = ButtonColorGreen
            Else
                ButtonWLANPowerDown.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Opcode 000A returns four consecutive 8-digit hex fields: sample count at 1, calculated RSSI
    ''' at 9, average SNR at 17 and average noise floor at 25; each is converted to decimal for
    ''' display.
    ''' </summary>
    Private Sub ButtonWLANGetRSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANGetRSSI.Click

        Try

            Comm_P2K.CommP2K("WLAN", AnsP2K, "000A", HexOut, True)
            TextBoxWLANGetRSSINmbrSamples.Text = Hex2Dec(Mid(HexOut, 1, 8), False)
            TextBoxWLANGetRSSICalcRSSI.Text = Hex2Dec(Mid(HexOut, 9, 8), False)
            TextBoxWLANGetRSSIAvgSNR.Text = Hex2Dec(Mid(HexOut, 17, 8), False)
            TextBoxWLANGetRSSIAvgNF.Text = Hex2Dec(Mid(HexOut, 25, 8), False)

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Opcode 0006 returns 8-digit fields for waveform, channel, output power and data rate at
    ''' positions 1, 9, 17 and 25.
    ''' </summary>
    Private Sub ButtonWLANGetAttributes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANGetAttributes.Click

        Dim Channel As Integer, Power As Double
        Try

            Comm_P2K.CommP2K("WLAN", AnsP2K, "0006", HexOut, True)
            ' Only the three listed codes update the label; any other value leaves the previous
            ' text in place.
            Select Case Mid(HexOut, 1, 8)
                Case "00000000"
                    LabelWLANGetAttrWaveform.Text = "Disabled"
                Case "00000001"
                    LabelWLANGetAttrWaveform.Text = "Modulated WF"
                Case "00000002"
                    LabelWLANGetAttrWaveform.Text = "Carrier WF (unmodulated)"
            End Select
            Channel = Hex2Dec(Mid(HexOut, 9, 8), False)
            LabelWLANGetAttrChannel.Text = "Channel: " & Channel
            ' Division gives a Double, so the tenths are kept. A raw value of 123 tenths shows as
            ' "Power: 12.3".
            Power = Hex2Dec(Mid(HexOut, 17, 8), False) / 10
            LabelWLANGetAttrOutputPower.Text = "Power: " & Power
            ' The data rate code indexes a fixed table, where 0 to 6 map to the first seven listed
            ' rates and 7 to 0E map to the rest; for example, 0000000B shows 24M. An unlisted code
            ' leaves the label unchanged.
            Select Case Mid(HexOut, 25, 8)
                'Legacy Rates
                Case "00000000"
                    LabelWLANGetAttrDataRate.Text = "1M"
                Case "00000001"
                    LabelWLANGetAttrDataRate.Text = "2M"
                Case "00000002"
                    LabelWLANGetAttrDataRate.Text = "5.5M_CCK"
                Case "00000003"
                    LabelWLANGetAttrDataRate.Text = "5.5M_PBCC"
                Case "00000004"
                    LabelWLANGetAttrDataRate.Text = "11M_CCK"
                Case "00000005"
                    LabelWLANGetAttrDataRate.Text = "11M_PBCC"
                Case "00000006"
                    LabelWLANGetAttrDataRate.Text = "22M_PBCC"
                Case "00000007"
                    LabelWLANGetAttrDataRate.Text = "6M"
                Case "00000008"
                    LabelWLANGetAttrDataRate.Text = "9M"
                Case "00000009"
                    LabelWLANGetAttrDataRate.Text = "12M"
                Case "0000000A"
                    LabelWLANGetAttrDataRate.Text = "18M"
                Case "0000000B"
                    LabelWLANGetAttrDataRate.Text = "24M"
                Case "0000000C"
                    LabelWLANGetAttrDataRate.Text = "36M"
                Case "0000000D"
                    LabelWLANGetAttrDataRate.Text = "48M"
                Case "0000000E"
                    LabelWLANGetAttrDataRate.Text = "54M"
            End Select

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Builds and sends the opcode 0005 attribute block from the mode, waveform and data rate combo
    ''' boxes and the channel text box. Empty selections and disallowed mode and waveform pairs are
    ''' rejected first.
    ''' </summary>
    Private Sub ButtonWLANSetAttributes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANSetAttributes.Click

        Dim ParamChannel, ParamOutputPower, ParamLegacyDataRate, ParamMcsDataRate As String
        Dim ParamNGreenfield, ParamWaveform, ParamMode As String
        Try

            ' Every parameter starts as an empty string, so a Select Case that matches no index
            ' leaves an empty field in the payload.
            ParamWaveform = ""
            ParamChannel = ""
            ParamOutputPower = ""
            ParamLegacyDataRate = ""
            ParamMcsDataRate = ""
            ParamMode = ""
            ParamNGreenfield = ""

            ButtonWLANSetAttributes.BackColor = ButtonColorOrig


            'Check for valid entries.
            If ComboBoxWLANSetAttributesMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' A SelectedIndex of -1 means nothing is chosen. Checks run on mode, then waveform,
            ' then data rate, and the first failure shows a message and exits before anything is
            ' sent.
            If ComboBoxWLANSetAttributesWaveform.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Waveform", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf ComboBoxWLANSetAttributesDataRate.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Data Rate", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Mode indexes 0 to 2 become the two-digit codes 00 to 02, and waveform indexes 0 to 3
            ' become the four-digit codes 0000 to 0003.
            Select Case ComboBoxWLANSetAttributesMode.SelectedIndex
                Case 0
                    ParamMode = "00"
                Case 1
                    ParamMode = "01"
                Case 2
                    ParamMode = "02"
            End Select
            Select Case ComboBoxWLANSetAttributesWaveform.SelectedIndex
                Case 0
                    ParamWaveform = "0000"
                Case 1
                    ParamWaveform = "0001"
                Case 2
                    ParamWaveform = "0002"
                Case 3
                    ParamWaveform = "0003"
            End Select

            'Check for invalid combinations.
            If ParamMode = "01" And ParamWaveform = "0001" Or ParamMode = "01" And ParamWaveform = "0002" Then
                IntResponse = MsgBox("Not a Valid Selection for Waveform", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf ParamMode = "02" And ParamWaveform = "0002" Or ParamMode = "02" And ParamWaveform = "0003" Then
                IntResponse = MsgBox("Not a Valid Selection for Waveform", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If


            ' Only the channel and the data rate come from the form; output power, legacy rate and
            ' the greenfield field are always sent as zeros.
            ParamChannel = Dec2Hex(TextBoxWLANSetAttrChannel.Text, 4)
            ParamOutputPower = "00000000"
            ParamLegacyDataRate = "0000"
            ' The data rate combo box index itself is sent as the two-digit MCS value, so the
            ' order of items in the box decides the rate requested.
            ParamMcsDataRate = Dec2Hex(ComboBoxWLANSetAttributesDataRate.SelectedIndex, 2)
            ParamNGreenfield = "00000000"

            ' Field order after opcode 0005 is mode (2 digits), a fixed 00, waveform (4), channel,
            ' power (8), legacy rate (4), MCS rate (2) and greenfield (8). For mode index 0 and
            ' waveform index 1, the payload begins 000500000001, followed by the channel field.
            Comm_P2K.CommP2K("WLAN", AnsP2K, "0005" + ParamMode + "00" + ParamWaveform + ParamChannel + ParamOutputPower + ParamLegacyDataRate + ParamMcsDataRate + ParamNGreenfield, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANSetAttributes.BackColor = ButtonColorGreen
            Else
                ButtonWLANSetAttributes.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Opcode 000D with argument 00; both phasing buttons are reset, so only the most recent store
    ''' shows its result.
    ''' </summary>
    Private Sub ButtonWLANStorePhasingIQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStorePhasingIQ.Click

        Try

            ButtonWLANStorePhasingIQ.BackColor = ButtonColorOrig
            ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorOrig


            Comm_P2K.CommP2K("WLAN", AnsP2K, "000D00", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStorePhasingIQ.BackColor = ButtonColorGreen
            Else
                ButtonWLANStorePhasingIQ.BackColor = ButtonColorRed
            End If


        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Differs from the IQ handler only in the argument 01 after opcode 000D.
    ''' </summary>
    Private Sub ButtonWLANStorePhasingMaxPwr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANStorePhasingMaxPwr.Click

        Try

            ButtonWLANStorePhasingIQ.BackColor = ButtonColorOrig
            ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorOrig


            Comm_P2K.CommP2K("WLAN", AnsP2K, "000D01", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorGreen
            Else
                ButtonWLANStorePhasingMaxPwr.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonWLANSetNumberFrames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANSetNumberFrames.Click

        Try

            ButtonWLANSetNumberFrames.BackColor = ButtonColorOrig

            ' Val reads the leading number of the text and gives 0 for text that does not start
            ' with one, so a blank box sends a zero count; the value is converted to hex with
            ' width 2 after opcode 000E.
            HexIn = Dec2Hex(Val(TextBoxWLANNumberFrames.Text), 2)
            Comm_P2K.CommP2K("WLAN", AnsP2K, "000E" + HexIn, HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANSetNumberFrames.BackColor = ButtonColorGreen
            Else
                ButtonWLANSetNumberFrames.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

   
    ''' <summary>
    ''' Opcode 000F sends either two separate values or one value in tenths, depending on whether
    ''' the second input is shown.
    ''' </summary>
    Private Sub ButtonWLANAdjCalOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLANAdjCalOff.Click

        Try

            ButtonWLANAdjCalOff.BackColor = ButtonColorOrig

            ' When the second label and text box are both visible, each box is converted with
            ' width 2 and the two are appended in order.
            If LabelWLANAdjCalOff2.Visible And TextBoxWLANAdjCalOff2.Visible Then
                Comm_P2K.CommP2K("WLAN", AnsP2K, "000F" + Dec2Hex(TextBoxWLANAdjCalOff1.Text, 2) + Dec2Hex(TextBoxWLANAdjCalOff2.Text, 2), HexOut, True)
            Else
                ' Otherwise the single entry is rounded to one decimal and scaled to tenths, so
                ' 2.54 rounds to 2.5 and is sent as 25 with width 4. Val turns non-numeric text
                ' into 0.
                Comm_P2K.CommP2K("WLAN", AnsP2K, "000F" + Dec2Hex(Math.Round(Val(TextBoxWLANAdjCalOff1.Text), 1) * 10, 4), HexOut, True)
            End If

            If Mid(HexOut, 1, 2) = "00" Then
                ButtonWLANAdjCalOff.BackColor = ButtonColorGreen
            Else
                ButtonWLANAdjCalOff.BackColor = ButtonColorRed
            End If

        Catch ex As Exception : ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
