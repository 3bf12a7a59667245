' Button and combo-box handlers that build WLAN command strings from form controls, send them
' through CommP2K and decode the hex reply into labels and a rich text box. Every request is a
' four-character command code followed by fixed-width hex fields, which are either cut from the
' start of a control's text or produced by Dec2Hex. Every reply lands in HexOut, and each handler
' slices it by character position with Mid. HexOut and AnsP2K are not local to these handlers, so
' each CommP2K call overwrites the previous reply and a handler must parse it before another
' command runs. Exceptions go to ErrorHandler, while Set Attributes and Scan and Associate also
' show their result by coloring their button.
Option Strict Off
Option Explicit On

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
#Region "Get Attributes"
    ''' <summary>
    ''' Reads back the current attributes with command 0006 and decodes HexOut by position:
    ''' characters 1-8 are the waveform, 9-16 the channel, 17-24 the power, 25-32 the data rate,
    ''' 33-34 the preamble and 35-36 the band. Each 8-character field starts at 1 + 8 × (field
    ''' number − 1), so the fourth field, data rate, starts at 1 + 24 = 25.
    ''' </summary>
    Private Sub ButtonGetAttributes_Click(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) Handles ButtonGetAttributes.Click
        Dim DataRateStr, PreambleStr, BandStr As String
        Dim ChannelInt, PowerInt As Integer
        Try

            CommP2K("WLAN", AnsP2K, "0006", HexOut, True)

            'Parse the output into the appropriate strings

            'Get the waveform string
            DataRateStr = Mid(HexOut, 1, 8)
            ' A code not listed here leaves the label with whatever text it had before, and the
            ' same holds for the data rate, preamble and band chains below.
            If DataRateStr = "00000000" Then
                Me.LabelGetAttrWaveform.Text = "Disabled"
            ElseIf DataRateStr = "00000001" Then
                Me.LabelGetAttrWaveform.Text = "Modulated WF"
            ElseIf DataRateStr = "00000002" Then
                Me.LabelGetAttrWaveform.Text = "Carrier WF (unmodulated)"
            End If

            'Now get the channel
            ChannelInt = Hex2Dec(Mid(HexOut, 9, 8))
            ' Channel and power are shown as numbers converted from their 8-character fields, not
            ' as the raw hex.
            Me.LabelGetAttrChannel.Text = "Channel: " & CStr(ChannelInt)

            'Now get the power
            PowerInt = Hex2Dec(Mid(HexOut, 17, 8))
            Me.LabelGetAttrOutputPower.Text = "Power: " & CStr(PowerInt)

            'Now get the Data Rate
            DataRateStr = Mid(HexOut, 25, 8)

            ' Codes 00 to 0D are single rates, while 10-17 and 20-27 are MCS0 to MCS7: the last
            ' digit is the MCS index and the first digit picks the 400ns or 800ns variant, so
            ' 00000023 reads as MCS3 800ns. Codes 0E, 0F and 18 to 1F match no branch.
            If DataRateStr = "00000000" Then
                Me.LabelGetAttrDataRate.Text = "1M"
            ElseIf DataRateStr = "00000001" Then
                Me.LabelGetAttrDataRate.Text = "2M"
            ElseIf DataRateStr = "00000002" Then
                Me.LabelGetAttrDataRate.Text = "5.5M"
            ElseIf DataRateStr = "00000003" Then
                Me.LabelGetAttrDataRate.Text = "11M"
            ElseIf DataRateStr = "00000004" Then
                Me.LabelGetAttrDataRate.Text = "22M"
            ElseIf DataRateStr = "00000005" Then
                Me.LabelGetAttrDataRate.Text = "6M"
            ElseIf DataRateStr = "00000006" Then
                Me.LabelGetAttrDataRate.Text = "9M"
            ElseIf DataRateStr = "00000007" Then
                Me.LabelGetAttrDataRate.Text = "12M"
            ElseIf DataRateStr = "00000008" Then
                Me.LabelGetAttrDataRate.Text = "18M"
            ElseIf DataRateStr = "00000009" Then
                Me.LabelGetAttrDataRate.Text = "24M"
            ElseIf DataRateStr = "0000000A" Then
                Me.LabelGetAttrDataRate.Text = "36M"
            ElseIf DataRateStr = "0000000B" Then
                Me.LabelGetAttrDataRate.Text = "48M"
            ElseIf DataRateStr = "0000000C" Then
                Me.LabelGetAttrDataRate.Text = "54M"
            ElseIf DataRateStr = "0000000D" Then
                Me.LabelGetAttrDataRate.Text = "72M"
            ElseIf DataRateStr = "00000010" Then
                Me.LabelGetAttrDataRate.Text = "MCS0 400ns (7.22M)"
            ElseIf DataRateStr = "00000011" Then
                Me.LabelGetAttrDataRate.Text = "MCS1 400ns (14.44M)"
            ElseIf DataRateStr = "00000012" Then
                Me.LabelGetAttrDataRate.Text = "MCS2 400ns (21.67M)"
            ElseIf DataRateStr = "00000013" Then
                Me.LabelGetAttrDataRate.Text = "MCS3 400ns (28.89M)"
            ElseIf DataRateStr = "00000014" Then
                Me.LabelGetAttrDataRate.Text = "MCS4 400ns (43.33M)"
            ElseIf DataRateStr = "00000015" Then
                Me.LabelGetAttrDataRate.Text = "MCS5 400ns (57.78M)"
            ElseIf DataRateStr = "00000016" Then
                Me.LabelGetAttrDataRate.Text = "MCS6 400ns (65M)"
            ElseIf DataRateStr = "00000017" Then
                Me.LabelGetAttrDataRate.Text = "MCS7 400ns (72.22M)"
            ElseIf DataRateStr = "00000020" Then
                Me.LabelGetAttrDataRate.Text = "MCS0 800ns (6.5M)"
            ElseIf DataRateStr = "00000021" Then
                Me.LabelGetAttrDataRate.Text = "MCS1 800ns (13M)"
            ElseIf DataRateStr = "00000022" Then
                Me.LabelGetAttrDataRate.Text = "MCS2 800ns (19.5M)"
            ElseIf DataRateStr = "00000023" Then
                Me.LabelGetAttrDataRate.Text = "MCS3 800ns (26M)"
            ElseIf DataRateStr = "00000024" Then
                Me.LabelGetAttrDataRate.Text = "MCS4 800ns (39M)"
            ElseIf DataRateStr = "00000025" Then
                Me.LabelGetAttrDataRate.Text = "MCS5 800ns (52M)"
            ElseIf DataRateStr = "00000026" Then
                Me.LabelGetAttrDataRate.Text = "MCS6 800ns (58.5M)"
            ElseIf DataRateStr = "00000027" Then
                Me.LabelGetAttrDataRate.Text = "MCS7 800ns (65M)"
            End If

            'Get preamble type
            Try
                ' Preamble and band are two-character fields after the four 8-character ones. A
                ' reply that ends early gives Mid an empty string, which matches no branch.
                PreambleStr = Mid(HexOut, 33, 2)
                If PreambleStr = "00" Then
                    Me.LabelGetAttrPreamble.Text = "Long Preamble"
                ElseIf PreambleStr = "01" Then
                    Me.LabelGetAttrPreamble.Text = "Short Preamble"
                ElseIf PreambleStr = "02" Then
                    Me.LabelGetAttrPreamble.Text = "OFDM Preamble"
                ElseIf PreambleStr = "03" Then
                    Me.LabelGetAttrPreamble.Text = "N Mixed Preamble"
                ElseIf PreambleStr = "04" Then
                    Me.LabelGetAttrPreamble.Text = "Greenfield Preamble"
                ElseIf PreambleStr = "FF" Then
                    Me.LabelGetAttrPreamble.Text = "No Preamble"
                End If
            Catch ex As Exception
                'If it wasn't defined then don't error out, just assume there is no preamble
                Me.LabelGetAttrPreamble.Text = "No Preamble"
            End Try

            'Get band
            Try
                ' Only 00 and 01 are recognised; any other two characters, including an empty
                ' string from a short reply, leave the band label unchanged.
                BandStr = Mid(HexOut, 35, 2)
                If BandStr = "00" Then
                    Me.LabelGetAttrBand.Text = "2.4 GHz"
                ElseIf BandStr = "01" Then
                    Me.LabelGetAttrBand.Text = "5 GHz"
                End If
            Catch ex As Exception
                Me.LabelGetAttrBand.Text = "Default Band"
            End Try

        Catch ex As Exception
            ' An exception from CommP2K or the parsing stops decoding there, so labels filled
            ' before the failure keep their new text and the rest keep their old text.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

#End Region

#Region "Set Attributes"

    ''' <summary>
    ''' Enables the duty-cycle input only when the selected waveform item begins with 00000001, the
    ''' modulated code that Get Attributes also reads back; any other waveform greys it out.
    ''' </summary>
    Private Sub ComboBoxSetAttributesWaveform_SelectedIndexChanged(ByVal sender As Object, _
                                                               ByVal e As System.EventArgs) Handles ComboBoxSetAttributesWaveform.SelectedIndexChanged
        Dim WaveformStr As String

        ' SelectedIndex is -1 while no item is selected, and in that case the enabled state is
        ' left as it is.
        If Me.ComboBoxSetAttributesWaveform.SelectedIndex = -1 Then
            Exit Sub
        End If

        WaveformStr = Mid(Me.ComboBoxSetAttributesWaveform.Text, 1, 8)

        'disable label and textbox if modulated waveform is not selected
        If WaveformStr = "00000001" Then
            Me.LabelSetAttributesDutyCycle.Enabled = True
            Me.TextBoxSetAttributesDutyCycle.Enabled = True
        Else
            Me.LabelSetAttributesDutyCycle.Enabled = False
            ' Disabling only stops editing; ButtonSetAttributes_Click still reads this box and
            ' sends its value.
            Me.TextBoxSetAttributesDutyCycle.Enabled = False
        End If
    End Sub
    
    ''' <summary>
    ''' Sends command 0005 built from the form and colors the button by the status in the first two
    ''' reply characters. The three mandatory selections are checked first; an unselected one shows
    ''' an error and returns before anything is sent, leaving the button at its original color.
    ''' </summary>
    Private Sub ButtonSetAttributes_Click(ByVal sender As Object, _
                                           ByVal e As System.EventArgs) Handles ButtonSetAttributes.Click
        Dim BandStr, PreambleStr As String
        Try

            'Set button color to default
            Me.ButtonSetAttributes.BackColor = ButtonColorOrig

            'Check the values for validity and return if not proper
            If Me.ComboBoxSetAttributesWaveform.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Waveform.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If Me.ComboBoxSetAttributesDataRate.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Data Rate.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If Me.ComboBoxSetAttributesFramePattern.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Frame Pattern.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'If no value for preamble is selected then dont set the preamble value at all P2K will default automatically.
            'if the user selects No Preamble then the preamble value is not set either
            PreambleStr = ""
            ' Preamble and band are optional trailing fields, each 2 hex characters. An empty
            ' string leaves the field out of the command entirely. "FF" (No Preamble) is also left
            ' out rather than sent, unless a band follows and needs the preamble position filled.
            If Me.ComboBoxSetAttributesPreambleType.SelectedIndex = -1 Then
                PreambleStr = ""
            ElseIf Mid(Me.ComboBoxSetAttributesPreambleType.Text, 1, 2) = "FF" Then
                PreambleStr = ""
            Else
                PreambleStr = Mid(Me.ComboBoxSetAttributesPreambleType.Text, 1, 2)
            End If

            'If no value for band is selected then dont set the band value at all P2K will default automatically.
            BandStr = ""
            If ComboBoxSetAttributesBand.SelectedIndex = -1 Then
                BandStr = ""
            Else
                ' Combo items carry their code as the first two characters of their text, and only
                ' that prefix is sent.
                BandStr = Mid(ComboBoxSetAttributesBand.Text, 1, 2)
            End If
            ' Example: band 01 with no preamble ends the command with FF01, preamble 02 with no
            ' band ends it with 02, and neither ends it right after the frame pattern.
            If BandStr <> "" And PreambleStr = "" Then
                PreambleStr = "FF"
            End If

            ' Fields in order: the waveform code (first 8 characters of its item), channel and
            ' power through Dec2Hex with width 4, duty cycle with width 2, the first 4 characters
            ' of the data-rate item, the first 8 of the frame-pattern item, then the optional
            ' preamble and band. Val turns empty or non-numeric text into 0, so these boxes raise
            ' no error here and send zero instead.
            CommP2K("WLAN", AnsP2K, "0005" & Mid(Me.ComboBoxSetAttributesWaveform.Text, 1, 8) & _
                                         Dec2Hex(Val(Me.TextBoxSetAttributesChannel.Text), 4) & _
                                         Dec2Hex(Val(Me.TextBoxSetAttributesOutputPower.Text), 4) & _
                                         Dec2Hex(Val(Me.TextBoxSetAttributesDutyCycle.Text), 2) & _
                                         Mid(Me.ComboBoxSetAttributesDataRate.Text, 1, 4) & _
                                         Mid(Me.ComboBoxSetAttributesFramePattern.Text, 1, 8) & _
                                         PreambleStr & _
                                         BandStr, HexOut, True)

            ' A status of 00 in the first two reply characters means success; any other status
            ' turns the button red, and an exception leaves it at the original color set above.
            If Mid(HexOut, 1, 2) = "00" Then
                'Successful
                'Set button to green
                Me.ButtonSetAttributes.BackColor = ButtonColorGreen
            Else
                'Command failed.  Some value outside of its defined range or some other error.
                'Set button to red
                Me.ButtonSetAttributes.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Raw Data"

    ''' <summary>
    ''' Sends command 0000 followed by the text box contents exactly as typed, and shows the whole
    ''' reply string without parsing it.
    ''' </summary>
    Private Sub ButtonRawData_Click(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles ButtonRawData.Click
        Try
            CommP2K("WLAN", AnsP2K, "0000" & Me.TextBoxRawDataToRadioData.Text, HexOut, True)
            Me.TextBoxRawDataFromRadioData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "Scan and Associate"

    ''' <summary>
    ''' Scans with command 000C, sending a 12-character MAC entry, the BSS type, three timing values
    ''' and a 14-entry channel list. It then walks the variable-length AP info blocks in the reply
    ''' and prints each one to RichTextBoxScan. The box is cleared first, so an early exit leaves it
    ''' empty.
    ''' </summary>
    Private Sub ButtonScan_Click(ByVal sender As Object, _
                                 ByVal e As System.EventArgs) Handles ButtonScan.Click
        Dim APInfoStr As String
        Dim APInfoSize As Integer
        Dim BSSTypeStr, ChanListStr, UserEntryStr, MaxChanTimeStr, MinChanTimeStr As String
        Dim NumAPs As Integer
        Dim ProbeDelayStr As String
        Dim Index As Integer
        Try
            ProbeDelayStr = ""
            MinChanTimeStr = ""
            MaxChanTimeStr = ""
            ChanListStr = ""
            APInfoStr = ""
            BSSTypeStr = ""
            UserEntryStr = ""

            Me.RichTextBoxScan.Clear()

            'Ask for a MAC address if none was entered
            If Me.TextBoxScanMacAddrorSSID.Text = "" Then
                ' The entry is written back to the text box, so later Scan or Scan and Associate
                ' clicks reuse it without asking; Cancel or an empty entry returns before any
                ' command is sent.
                UserEntryStr = InputBox("Enter the Mac Address you would like to use to scan with.", "User Entry", "", -1, -1)
                If UserEntryStr = "" Then
                    Exit Sub
                End If
                Me.TextBoxScanMacAddrorSSID.Text = UserEntryStr
            End If

            ' Twelve characters means six bytes at two hex characters each, and only the length is
            ' checked. An SSID typed into the same box for Scan and Associate is rejected here
            ' unless it is exactly 12 characters long.
            If Len(Me.TextBoxScanMacAddrorSSID.Text) <> 12 Then
                IntResponse = MsgBox("Not a Valid entry for MAC address.  Value must be 6 bytes in length.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            BSSTypeStr = Mid(Me.ComboBoxScanBSSType.Text, 1, 8)
            ' CDbl throws on empty or non-numeric text, unlike Val in Set Attributes, so a blank
            ' timing or channel box jumps to the outer Catch and no scan is sent.
            ProbeDelayStr = Dec2Hex(CDbl(Me.TextBoxScanProbeDelay.Text), 4)
            MinChanTimeStr = Dec2Hex(CDbl(Me.TextBoxScanMinChanTime.Text), 4)
            MaxChanTimeStr = Dec2Hex(CDbl(Me.TextBoxScanMaxChanTime.Text), 4)

            'Build the channel list
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList1.Text), 1)
            ' The 14 channel boxes are each converted with width 1 and appended in order from 1 to
            ' 14, so every box must hold a number.
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList2.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList3.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList4.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList5.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList6.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList7.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList8.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList9.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList10.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList11.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList12.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList13.Text), 1)
            ChanListStr &= Dec2Hex(CDbl(Me.TextBoxScanChanList14.Text), 1)

            ' The entry text goes in unchanged after 000C, followed by the first 8 characters of
            ' the BSS-type item and the converted fields.
            CommP2K("WLAN", AnsP2K, "000C" & Me.TextBoxScanMacAddrorSSID.Text & _
                                     BSSTypeStr & _
                                     ProbeDelayStr & _
                                     MinChanTimeStr & _
                                     MaxChanTimeStr & _
                                     ChanListStr, HexOut, True)

            ' Success here is judged by the AnsP2K status from CommP2K, not by the reply's first
            ' characters as in the other handlers.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                'Number of AP info blocks returned
                NumAPs = Hex2Dec(Mid(HexOut, 1, 4))
                ' The first 4 characters give the block count. Dropping them leaves HexOut
                ' starting at the first block, and each loop pass then cuts one more block off the
                ' front; a count of 0 skips the loop and prints nothing.
                HexOut = Mid(HexOut, 5)

                For Index = 1 To NumAPs
                    ' Each block's size is in bytes at two characters each and includes its own
                    ' 4-character size field. Example: size 20 makes characters 1-40 the block,
                    ' and the next block begins at character 41, which becomes character 1 after
                    ' the cut. A size of 0 cuts nothing, so the next pass reads the same position
                    ' again.
                    APInfoSize = Hex2Dec(Mid(HexOut, 1, 4))
                    APInfoStr = Mid(HexOut, 1, APInfoSize * 2)
                    HexOut = Mid(HexOut, APInfoSize * 2 + 1)

                    Me.RichTextBoxScan.AppendText("AP Info Block # " & CStr(Index))
                    Me.RichTextBoxScan.AppendText(vbCrLf)
                    Me.RichTextBoxScan.AppendText("AP Info Block Size: " & CStr(APInfoSize) & vbCrLf)
                    ' Block layout: characters 5-16 are the six BSSID bytes, printed
                    ' dot-separated, 17-18 the BSS type, 19-20 the channel, and everything from 21
                    ' to the end of the block is the SSID.
                    Me.RichTextBoxScan.AppendText("BSSID - MAC Addr: " & Mid(APInfoStr, 5, 2) & "." & _
                                                  Mid(APInfoStr, 7, 2) & "." & _
                                                  Mid(APInfoStr, 9, 2) & "." & _
                                                  Mid(APInfoStr, 11, 2) & "." & _
                                                  Mid(APInfoStr, 13, 2) & "." & _
                                                  Mid(APInfoStr, 15, 2) & vbCrLf)

                    Select Case Mid(APInfoStr, 17, 2)
                        Case "01"
                            Me.RichTextBoxScan.AppendText("BSS Type - Independent" & vbCrLf)
                        Case "02"
                            Me.RichTextBoxScan.AppendText("BSS Type - Infrastructure" & vbCrLf)
                        Case "03"
                            Me.RichTextBoxScan.AppendText("BSS Type - Both" & vbCrLf)
                        Case Else
                            Me.RichTextBoxScan.AppendText("BSS Type - UNKNOWN" & vbCrLf)
                    End Select

                    ' The channel is converted to a number, while the BSSID bytes above are
                    ' printed as raw hex pairs.
                    Me.RichTextBoxScan.AppendText("Channel Number: " & CStr(Hex2Dec(Mid(APInfoStr, 19, 2))) & vbCrLf)
                    Me.RichTextBoxScan.AppendText("SSID: " & Hex2Ascii(Mid(APInfoStr, 21), True) & vbCrLf)
                    Me.RichTextBoxScan.AppendText(vbCrLf)
                Next
            Else
                Me.RichTextBoxScan.AppendText("Scan failed...")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 000D with whatever is in the shared MAC/SSID box, with no length check. On
    ''' status 00 it prints the associated network from fixed reply positions: 3-14 BSSID, 15-16 BSS
    ''' type, 17-18 channel, 19-20 RSSI, 21-22 SNR, and the SSID from 23 onward.
    ''' </summary>
    Private Sub ButtonScanandAssociate_Click(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) Handles ButtonScanandAssociate.Click
        Dim UserEntryStr As String
        Try
            UserEntryStr = ""

            'Ask for a MAC address or SSID if none was entered
            If Me.TextBoxScanMacAddrorSSID.Text = "" Then
                ' Cancelling returns before the button color is reset, so the button keeps the
                ' color of the previous attempt.
                UserEntryStr = InputBox("Enter the Mac Address or SSID you would like to use to scan and associate with.", "User Entry", "", -1, -1)
                If UserEntryStr = "" Then
                    Exit Sub
                End If
                Me.TextBoxScanMacAddrorSSID.Text = UserEntryStr
            End If

            'Set button color to default
            Me.ButtonScanandAssociate.BackColor = ButtonColorOrig

            CommP2K("WLAN", AnsP2K, "000D" & Me.TextBoxScanMacAddrorSSID.Text, HexOut, True)

            If Mid(HexOut, 1, 2) = "00" Then
                'Successful
                Me.ButtonScanandAssociate.BackColor = ButtonColorGreen
                ' The box is cleared only on success, so a failed attempt leaves the previous
                ' listing visible. BSSID, type, channel, RSSI and SNR are shown as raw hex, and
                ' only the SSID is converted to text.
                Me.RichTextBoxScan.Clear()
                Me.RichTextBoxScan.AppendText("Association successful:" & vbCrLf)
                Me.RichTextBoxScan.AppendText("BSSID: " & Mid(HexOut, 3, 12) & vbCrLf)
                Me.RichTextBoxScan.AppendText("BSS Type: " & Mid(HexOut, 15, 2) & vbCrLf)
                Me.RichTextBoxScan.AppendText("Channel: " & Mid(HexOut, 17, 2) & vbCrLf)
                Me.RichTextBoxScan.AppendText("RSSI: " & Mid(HexOut, 19, 2) & vbCrLf)
                Me.RichTextBoxScan.AppendText("SNR: " & Mid(HexOut, 21, 2) & vbCrLf)
                Me.RichTextBoxScan.AppendText("SSID: " & Hex2Ascii(Mid(HexOut, 23), False) & vbCrLf)
            Else
                'Command failed
                Me.ButtonScanandAssociate.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "RX Calibration"

#End Region

#Region "Private Functions"
    ''' <summary>
    ''' Sends command 0016 with expected RSSI, interval and channel at width 4 and sample count at
    ''' width 2, and Val turns blank boxes into 0. The reply is not read and nothing on the form
    ''' changes, so only an exception, through ErrorHandler, reaches the user.
    ''' </summary>
    Private Sub ButtonRXCalibration_Click(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) Handles ButtonRXCalibration.Click
        Try

            CommP2K("WLAN", AnsP2K, "0016" & Dec2Hex(Val(Me.TextBoxRXCalibrationExpectedRSSI.Text), 4) & _
                                     Dec2Hex(Val(Me.TextBoxRXCalibrationInterval.Text), 4) & _
                                     Dec2Hex(Val(Me.TextBoxRXCalibrationChannel.Text), 4) & _
                                     Dec2Hex(Val(Me.TextBoxRXCalibrationNumSamples.Text), 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
