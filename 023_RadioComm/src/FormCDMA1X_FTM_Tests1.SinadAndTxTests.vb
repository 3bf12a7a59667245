' Button handlers that configure a device in FTM mode for audio tests. Each reads values from the
' form, turns them into hex payload strings and sends a fixed series of named commands through
' CommQC. Two-byte numbers are zero-padded to four hex digits and byte-swapped so the low byte
' comes first, while the frequency sense gain goes out as one byte. After the unconditional
' FTM_SET_MODE, each command is sent only while the shared AnsQC flag is True, so one failed step
' skips the rest of the series. Exceptions go to ErrorHandler, and the full setups copy the chosen
' channel into the form held in FormCDMA1X_HeaderPtr.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_FTM_Tests1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SINAD setup: RX mute payload 00 and TX mute payload 01. It sends a manual track-lo value
    ''' from UpDownTrackLoAdj where the other setups send FTM_PDM_CLOSE_TRK_LO. It takes the
    ''' transmit PDM from txtPDM and sets the receive audio level rather than the transmit one.
    ''' </summary>
    Private Sub cmdSinad_Click(ByVal eventSender As System.Object, _
                          ByVal eventArgs As System.EventArgs) Handles cmdSinad.Click

        Try
            Dim hex_value As String
            Dim channel As Short
            Dim channelstr As String
            Dim TrackLoAdj As Short
            Dim TrackLoStr As String

            ' Val reads up to the first non-numeric character and returns 0 for blank text, so an
            ' empty box selects channel 0. Option Strict Off lets the Double narrow to Short, and
            ' a value outside the Short range throws OverflowException before any command is sent.
            channel = Val(txtAudioChannel.Text)

            ' Sent unconditionally; the AnsQC value left after this call decides whether any later
            ' command goes out.
            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            channelstr = Hex(channel)
            ' Example: channel 283 is 11B in hex, padded to 011B, then swapped to 1B01 so the low
            ' byte leads. A negative Short already gives four digits, such as FFFF for -1, so the
            ' pad count is zero.
            channelstr = New String("0", 4 - Len(channelstr)) & channelstr
            channelstr = Mid(channelstr, 3, 2) & Mid(channelstr, 1, 2)
            ' From here each step runs only while AnsQC is still True, so the first failure stops
            ' the remaining commands but not the code after them.
            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, channelstr, "", True)
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)

            ' The UpDown Value is a Decimal and is rounded as it narrows to Short. The same
            ' pad-and-swap then turns 10 into 0A00.
            TrackLoAdj = UpDownTrackLoAdj.Value
            TrackLoStr = Hex(TrackLoAdj)
            TrackLoStr = New String("0", 4 - Len(TrackLoStr)) & TrackLoStr
            TrackLoStr = Mid(TrackLoStr, 3, 2) & Mid(TrackLoStr, 1, 2)
            ' This PDM call uses the prefix 0400 and the later one uses 0200. Both append the
            ' value low byte first.
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0400" & TrackLoStr, "", True)

            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)
            ' In every full setup FTM_SET_TX_ON comes before the PA range and transmit PDM
            ' commands.
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'TxPDM
            TrackLoAdj = Val(txtPDM.Text)
            ' TrackLoAdj is reused for the transmit PDM read from txtPDM, overwriting the track-lo
            ' value already sent. Blank text becomes 0000.
            TrackLoStr = Hex(TrackLoAdj)
            TrackLoStr = New String("0", 4 - Len(TrackLoStr)) & TrackLoStr
            TrackLoStr = Mid(TrackLoStr, 3, 2) & Mid(TrackLoStr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & TrackLoStr, "", True)

            'TxFrequencySenseGain
            hex_value = Hex(UpDownTxFSG.Value)
            ' The gain is a single byte, so 5 becomes 05. Above 255 Hex gives three digits, the
            ' pad count goes negative and New String throws ArgumentOutOfRangeException, skipping
            ' every later command.
            hex_value = New String("0", 2 - Len(hex_value)) & hex_value
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, hex_value, "", True)

            'RxAudioLevel
            hex_value = Hex(UpDownRxAudLev.Value)
            ' Uses the same four-digit, low-byte-first layout as the channel. Above 65535 the pad
            ' count turns negative and New String throws.
            hex_value = New String("0", 4 - Len(hex_value)) & hex_value
            hex_value = Mid(hex_value, 3, 2) & Mid(hex_value, 1, 2)
            If AnsQC Then CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, hex_value, "", True)

            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            ' Reached whenever no exception occurred, even if AnsQC turned False part way and
            ' later commands were skipped.
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Distortion setup: RX and TX mute payloads are both 00, the track-lo PDM goes through
    ''' FTM_PDM_CLOSE_TRK_LO, compander 01, and the transmit audio level comes from UpDownTxAudLev.
    ''' </summary>
    Private Sub cmdTxDistortion_Click(ByVal eventSender As System.Object, _
                           ByVal eventArgs As System.EventArgs) _
                           Handles cmdTxDistortion.Click

        Try
            Dim hex_value As String
            Dim channel As Short
            Dim channelstr As String
            Dim pdm As Short
            Dim pdmstr As String

            channel = Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            channelstr = Hex(channel)
            channelstr = New String("0", 4 - Len(channelstr)) & channelstr
            channelstr = Mid(channelstr, 3, 2) & Mid(channelstr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, channelstr, "", True)
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'TxPDM
            pdm = UpDownTxPDM.Value
            ' Unlike cmdSinad_Click, the transmit PDM here comes from UpDownTxPDM. For example,
            ' 300 (12C) is sent as 0200 followed by 2C01.
            pdmstr = Hex(pdm)
            pdmstr = New String("0", 4 - Len(pdmstr)) & pdmstr
            pdmstr = Mid(pdmstr, 3, 2) & Mid(pdmstr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & pdmstr, "", True)

            'TxFrequencySenseGain
            hex_value = Hex(UpDownTxFSG.Value)
            hex_value = New String("0", 2 - Len(hex_value)) & hex_value
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, hex_value, "", True)

            'TxAudioLevel
            hex_value = Hex(UpDownTxAudLev.Value)
            ' Same pad-and-swap as the channel. Only FTM_SET_TX_AUDIO_LEVEL is sent; no receive
            ' level command is issued in this setup.
            hex_value = New String("0", 4 - Len(hex_value)) & hex_value
            hex_value = Mid(hex_value, 3, 2) & Mid(hex_value, 1, 2)
            If AnsQC Then CommQC("FTM_SET_TX_AUDIO_LEVEL", AnsQC, hex_value, "", True)

            ' Every full setup ends with FTM_SET_LNA_RANGE and the fixed payload 0000.
            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Hum setup: the same sequence as cmdTxDistortion_Click except for the compander payload.
    ''' </summary>
    Private Sub cmdTxHum_Click(ByVal eventSender As System.Object, _
                           ByVal eventArgs As System.EventArgs) Handles cmdTxHum.Click

        Try
            Dim hex_value As String
            Dim channel As Short
            Dim channelstr As String
            Dim pdm As Short
            Dim pdmstr As String

            channel = Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            channelstr = Hex(channel)
            channelstr = New String("0", 4 - Len(channelstr)) & channelstr
            channelstr = Mid(channelstr, 3, 2) & Mid(channelstr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, channelstr, "", True)
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            ' Compander payload 00 is the only difference from the distortion sequence.
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'TxPDM
            pdm = UpDownTxPDM.Value
            pdmstr = Hex(pdm)
            pdmstr = New String("0", 4 - Len(pdmstr)) & pdmstr
            pdmstr = Mid(pdmstr, 3, 2) & Mid(pdmstr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & pdmstr, "", True)

            'TxFrequencySenseGain
            hex_value = Hex(UpDownTxFSG.Value)
            hex_value = New String("0", 2 - Len(hex_value)) & hex_value
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, hex_value, "", True)

            'TxAudioLevel
            hex_value = Hex(UpDownTxAudLev.Value)
            hex_value = New String("0", 4 - Len(hex_value)) & hex_value
            hex_value = Mid(hex_value, 3, 2) & Mid(hex_value, 1, 2)
            If AnsQC Then CommQC("FTM_SET_TX_AUDIO_LEVEL", AnsQC, hex_value, "", True)

            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Differs from cmdTxDistortion_Click only in the RX mute payload 01.
    ''' </summary>
    Private Sub cmdTxMute1_Click(ByVal eventSender As System.Object, _
                          ByVal eventArgs As System.EventArgs) _
                          Handles cmdTxMute1.Click

        Try
            Dim hex_value As String
            Dim channel As Short
            Dim channelstr As String
            Dim pdm As Short
            Dim pdmstr As String

            channel = Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            channelstr = Hex(channel)
            channelstr = New String("0", 4 - Len(channelstr)) & channelstr
            channelstr = Mid(channelstr, 3, 2) & Mid(channelstr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, channelstr, "", True)
            ' RX mute payload 01 here, where the distortion and hum setups send 00.
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'TxPDM
            pdm = UpDownTxPDM.Value
            pdmstr = Hex(pdm)
            pdmstr = New String("0", 4 - Len(pdmstr)) & pdmstr
            pdmstr = Mid(pdmstr, 3, 2) & Mid(pdmstr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & pdmstr, "", True)

            'TxFrequencySenseGain
            hex_value = Hex(UpDownTxFSG.Value)
            hex_value = New String("0", 2 - Len(hex_value)) & hex_value
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, hex_value, "", True)

            'TxAudioLevel
            hex_value = Hex(UpDownTxAudLev.Value)
            hex_value = New String("0", 4 - Len(hex_value)) & hex_value
            hex_value = Mid(hex_value, 3, 2) & Mid(hex_value, 1, 2)
            If AnsQC Then CommQC("FTM_SET_TX_AUDIO_LEVEL", AnsQC, hex_value, "", True)

            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Sends just TX mute payload 01, with no mode, channel or AnsQC check. It changes only the
    ''' mute of whatever state the device is already in and leaves the header channel alone.
    ''' </summary>
    Private Sub cmdTxMute2_Click(ByVal eventSender As System.Object, _
                          ByVal eventArgs As System.EventArgs) Handles cmdTxMute2.Click

        Try
            ' The payload matches the TX mute sent by cmdSinad_Click.
            CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Response setup: RX mute 01 as in cmdTxMute1_Click and compander 00 as in cmdTxHum_Click; the
    ''' rest matches the other full setups.
    ''' </summary>
    Private Sub cmdTxResponse_Click(ByVal eventSender As System.Object, _
                          ByVal eventArgs As System.EventArgs) Handles cmdTxResponse.Click

        Try
            Dim hex_value As String
            Dim channel As Short
            Dim channelstr As String
            Dim pdm As Short
            Dim pdmstr As String

            channel = Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            channelstr = Hex(channel)
            channelstr = New String("0", 4 - Len(channelstr)) & channelstr
            channelstr = Mid(channelstr, 3, 2) & Mid(channelstr, 1, 2)
            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, channelstr, "", True)
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'TxPDM
            pdm = UpDownTxPDM.Value
            pdmstr = Hex(pdm)
            pdmstr = New String("0", 4 - Len(pdmstr)) & pdmstr
            pdmstr = Mid(pdmstr, 3, 2) & Mid(pdmstr, 1, 2)
            ' Sent only if every earlier command left AnsQC True, including FTM_SET_PA_RANGE just
            ' before.
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & pdmstr, "", True)

            'TxFrequencySenseGain
            hex_value = Hex(UpDownTxFSG.Value)
            hex_value = New String("0", 2 - Len(hex_value)) & hex_value
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, hex_value, "", True)

            'TxAudioLevel
            hex_value = Hex(UpDownTxAudLev.Value)
            hex_value = New String("0", 4 - Len(hex_value)) & hex_value
            hex_value = Mid(hex_value, 3, 2) & Mid(hex_value, 1, 2)
            If AnsQC Then CommQC("FTM_SET_TX_AUDIO_LEVEL", AnsQC, hex_value, "", True)

            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            ' Copies the raw text, not the parsed value, so the header shows exactly what was
            ' typed, for example 283abc even though 283 was sent.
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

End Class
