#Region "Imports"

Imports VB = Microsoft.VisualBasic
#End Region

Partial Friend Class FormCDMA1X_FTM_Tests1
    Inherits System.Windows.Forms.Form

#Region "Events"

    ''' <summary>
    ''' DTMF setup: compander off, no audio path command, and the mic level forced to "0000". The
    ''' tone duration and DTMF tone are sent last, after the LNA range.
    ''' </summary>
    Private Sub cmdSetupDTMFDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupDTMFDev.Click

        Dim TXAudioLevel, Channel, FSensGain, Answer As String
        Dim PDM_Val As Short
        Dim ChanVal As Short

        Try

            ' Val returns 0 for blank or non-numeric text, so an empty box sends channel 0.
            ' Storing the result in a Short throws OverflowException above 32767 or below -32768.
            ' That happens before the mode command, so nothing reaches the handset.
            ChanVal = Val(txtAudioChannel.Text)

            'Put the Tx Mode In EVDO
            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            'Set up channel
            Channel = Hex(ChanVal)
            ' Hex of a Short is at most four digits, so the pad count never goes negative.
            ' Negative values come out as 16-bit two's complement. Example: 300 gives "12C",
            ' padded to "012C", then swapped to "2C01", low byte first.
            Channel = New String("0", 4 - Len(Channel)) & Channel

            'reverse the byte order
            Channel = Mid(Channel, 3, 2) & Mid(Channel, 1, 2)

            ' From here on, each step runs only while AnsQC is True. Once it is False, the rest
            ' are skipped without an exception, and the header channel is still updated.
            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, Channel, "", True)


            'Set RX MUTE to ON
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)

            'Set Tx to MUTE
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)

            'Close the PDM track and access
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)

            'Des PA COMPANDER OFF
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)

            'Des Turn ON Tx
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            'Set PA Range
            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'Set TX PDM value
            PDM_Val = Val(txtPDM.Text)

            ' Same two-byte, low-byte-first encoding, placed after the fixed "0200". Example: -5
            ' gives "FFFB", sent as "0200FBFF".
            FSensGain = Hex(PDM_Val)
            FSensGain = New String("0", 4 - Len(FSensGain)) & FSensGain

            FSensGain = Mid(FSensGain, 3, 2) & Mid(FSensGain, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & FSensGain, "", True)

            'set Freq sense gain
            FSensGain = Hex(UpDownFSG.Value)
            ' Frequency sense gain goes out as a single byte with no swap. Values above 255 make
            ' the pad count negative, so New String throws and the sequence ends in the Catch.
            FSensGain = New String("0", 2 - Len(FSensGain)) & FSensGain
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSensGain, "", True)

            'Set DTMF Deviation Ratio
            TXAudioLevel = Hex(UpDownDTMFDevLev.Value)

            ' Values above 65535 make the pad count negative and throw. Example: 1000 gives "3E8",
            ' then "03E8", sent as "E803".
            TXAudioLevel = New String("0", 4 - Len(TXAudioLevel)) & TXAudioLevel
            TXAudioLevel = Mid(TXAudioLevel, 3, 2) & Mid(TXAudioLevel, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_TX_DTMF_LEVEL", AnsQC, TXAudioLevel, "", True)

            'Send mic level
            If AnsQC Then CommQC("FTM_SET_TX_AUDIO_LEVEL", AnsQC, "0000", "", True)

            'set LNA range
            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)

            'set Tx DTMF Tone Duration
            If AnsQC Then CommQC("FTM_SET_TX_DTMF_TONE_DURATION", AnsQC, "D007", "", True)

            'Send DTMF #
            If AnsQC Then CommQC("FTM_SET_DTMF", AnsQC, "3500", "", True)


            ' This copies the raw text, not the parsed channel, and it runs even when an earlier
            ' command was skipped.
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text

        Catch ex As Exception
            ' Overflow and padding errors land here. Commands already sent before the error stay
            ' in effect on the handset.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Mic setup: audio path "00" and compander on, then the level from UpDownMicDevAudLev. No DTMF
    ''' or SAT command is sent.
    ''' </summary>
    Private Sub cmdSetupMicDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupMicDev.Click

        Dim TXAudioLevel, Channel, FSensGain, Answer As String
        Dim PDM_Val As Short
        Dim ChanVal As Short

        Try

            ChanVal = Val(txtAudioChannel.Text)

            'Put the Tx Mode In EVDO
            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            'Set up channel
            Channel = Hex(ChanVal)
            ' A Short always fits four hex digits, so this padding cannot throw.
            Channel = New String("0", 4 - Len(Channel)) & Channel

            'reverse the byte order
            Channel = Mid(Channel, 3, 2) & Mid(Channel, 1, 2)

            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, Channel, "", True)


            'Set RX MUTE to ON
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)

            'Set Tx to MUTE
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)

            'Close the PDM track and access
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)

            'Setup Audio path
            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)

            'Des PA COMPANDER ON
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)

            'Des Turn ON Tx
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            'Set PA Range
            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'Set TX PDM value
            PDM_Val = Val(txtPDM.Text)

            FSensGain = Hex(PDM_Val)
            FSensGain = New String("0", 4 - Len(FSensGain)) & FSensGain

            FSensGain = Mid(FSensGain, 3, 2) & Mid(FSensGain, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & FSensGain, "", True)

            'set Freq sense gain
            FSensGain = Hex(UpDownFSG.Value)
            FSensGain = New String("0", 2 - Len(FSensGain)) & FSensGain
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSensGain, "", True)

            'Set Mic Deviation Level
            TXAudioLevel = Hex(UpDownMicDevAudLev.Value)

            TXAudioLevel = New String("0", 4 - Len(TXAudioLevel)) & TXAudioLevel
            TXAudioLevel = Mid(TXAudioLevel, 3, 2) & Mid(TXAudioLevel, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_TX_AUDIO_LEVEL", AnsQC, TXAudioLevel, "", True)

            'set LNA range
            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)

            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rx audio setup: Rx mute "00" and Tx mute "01", the reverse of the other buttons. The level
    ''' goes to FTM_SET_RX_AUDIO_LEVEL, and no frequency sense gain is sent.
    ''' </summary>
    Private Sub cmdSetupRXAudio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupRXAudio.Click

        Dim TXAudioLevel, Channel, Answer As String
        Dim PDM_Val As Short
        Dim ChanVal As Short

        Try

            TXAudioLevel = ""
            Channel = ""
            Answer = ""

            ChanVal = Val(txtAudioChannel.Text)

            'Put the Tx Mode In EVDO
            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            'Set up channel
            Channel = Hex(ChanVal)
            ' A Short always fits four hex digits, so this padding cannot throw.
            Channel = New String("0", 4 - Len(Channel)) & Channel

            'reverse the byte order
            Channel = Mid(Channel, 3, 2) & Mid(Channel, 1, 2)

            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, Channel, "", True)

            'Set RX MUTE to OFF
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)

            'Set Tx to MUTE
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)

            'Close the PDM track and access
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)

            'Setup Audio path
            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)

            'Des PA COMPANDER ON
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)

            'Des Turn ON Tx
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            'Set PA Range
            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'Set TX PDM value
            PDM_Val = Val(txtPDM.Text)

            ' TXAudioLevel first holds the PDM bytes and is overwritten with the Rx level only
            ' after FTM_SET_PDM is sent, so these two steps must stay in this order.
            TXAudioLevel = Hex(PDM_Val)
            TXAudioLevel = New String("0", 4 - Len(TXAudioLevel)) & TXAudioLevel
            TXAudioLevel = Mid(TXAudioLevel, 3, 2) & Mid(TXAudioLevel, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & TXAudioLevel, "", True)

            'Send Audio Level
            TXAudioLevel = Hex(UpDownRxAudioLev.Value)

            TXAudioLevel = New String("0", 4 - Len(TXAudioLevel)) & TXAudioLevel
            TXAudioLevel = Mid(TXAudioLevel, 3, 2) & Mid(TXAudioLevel, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, TXAudioLevel, "", True)

            'Send LNA range
            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)

            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' SAT setup: both mutes "01", audio path "00" and compander off, then the level from
    ''' UpDownSATDevLev.
    ''' </summary>
    Private Sub cmdSetupSATDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupSATDev.Click

        Dim TXAudioLevel, Channel, FSensGain, Answer As String
        Dim PDM_Val As Short
        Dim ChanVal As Short

        Try

            ChanVal = Val(txtAudioChannel.Text)

            'Put the Tx Mode In EVDO
            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            'Set up channel
            Channel = Hex(ChanVal)
            Channel = New String("0", 4 - Len(Channel)) & Channel

            'reverse the byte order
            Channel = Mid(Channel, 3, 2) & Mid(Channel, 1, 2)

            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, Channel, "", True)


            'Set RX MUTE to ON
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)

            'Set Tx to MUTE
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)

            'Close the PDM track and access
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)

            'Setup Audio path
            If AnsQC Then CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)

            'Des PA COMPANDER OFF
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)

            'Des Turn ON Tx
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            'Set PA Range
            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'Set TX PDM value
            PDM_Val = Val(txtPDM.Text)

            FSensGain = Hex(PDM_Val)
            FSensGain = New String("0", 4 - Len(FSensGain)) & FSensGain

            FSensGain = Mid(FSensGain, 3, 2) & Mid(FSensGain, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & FSensGain, "", True)

            'Set Freq sense gain
            FSensGain = Hex(UpDownFSG.Value)
            FSensGain = New String("0", 2 - Len(FSensGain)) & FSensGain
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSensGain, "", True)

            'Set SAT Level
            TXAudioLevel = Hex(UpDownSATDevLev.Value)

            TXAudioLevel = New String("0", 4 - Len(TXAudioLevel)) & TXAudioLevel
            TXAudioLevel = Mid(TXAudioLevel, 3, 2) & Mid(TXAudioLevel, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_SAT_LEVEL", AnsQC, TXAudioLevel, "", True)

            'set LNA range
            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)

            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' ST setup: FTM_FM_TX_ST is sent before FTM_SET_TX_ON. Apart from PDM and frequency sense
    ''' gain, no level is sent.
    ''' </summary>
    Private Sub cmdSetupSTDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupSTDev.Click

        Dim Answer, Channel, FSensGain As String
        Dim PDM_Val As Short
        Dim ChanVal As Short

        Try

            ChanVal = Val(txtAudioChannel.Text)

            'Put the Tx Mode In EVDO
            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            'Set up channel
            Channel = Hex(ChanVal)
            Channel = New String("0", 4 - Len(Channel)) & Channel

            'reverse the byte order
            Channel = Mid(Channel, 3, 2) & Mid(Channel, 1, 2)

            If AnsQC Then CommQC("FTM_SET_CHAN", AnsQC, Channel, "", True)


            'Set RX MUTE to ON
            If AnsQC Then CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)

            'Set Tx to MUTE
            If AnsQC Then CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)

            'Close the PDM track and access
            If AnsQC Then CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)

            'Des PA COMPANDER OFF
            If AnsQC Then CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)

            'Turn ON Tx ST
            If AnsQC Then CommQC("FTM_FM_TX_ST", AnsQC, "01", "", True)

            'Des Turn ON Tx
            If AnsQC Then CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)

            'Set PA Range
            If AnsQC Then CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)

            'Set TX PDM value
            PDM_Val = Val(txtPDM.Text)

            FSensGain = Hex(PDM_Val)
            FSensGain = New String("0", 4 - Len(FSensGain)) & FSensGain

            FSensGain = Mid(FSensGain, 3, 2) & Mid(FSensGain, 1, 2)  'reverse the byte order
            If AnsQC Then CommQC("FTM_SET_PDM", AnsQC, "0200" & FSensGain, "", True)

            'Set Freq sense gain
            FSensGain = Hex(UpDownFSG.Value)
            FSensGain = New String("0", 2 - Len(FSensGain)) & FSensGain
            If AnsQC Then CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSensGain, "", True)

            'set LNA range
            If AnsQC Then CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)

            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

End Class
