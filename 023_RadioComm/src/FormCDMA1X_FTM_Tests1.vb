' Each button handler sets up the connected device for one audio measurement by sending a fixed
' series of FTM_ commands through CommQC. The parameters come from the form's text boxes and
' up-down controls. Numbers are turned into upper-case hex strings and zero-padded, and two-byte
' fields are byte-swapped so the low byte comes first. The shared AnsQC flag chains the steps: the
' mode command always goes out, and each later command is sent only while AnsQC is still True, so
' the first failure skips the rest. Exceptions go to ErrorHandler, and most handlers end by
' copying the audio channel text into the header form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_FTM_Tests1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses mode "0400", then sends a PDM value, the RX and TX mutes, the audio path, the compander
    ''' and the receive audio level. Unlike the other setup handlers, it sends no channel, TX_ON, PA
    ''' range or LNA command and leaves the header form alone.
    ''' </summary>
    Private Sub cmdGPSSINAD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSSINAD.Click
        Try
            Dim hex_data As String
            Dim channel As Short
            Dim AudLev As String
            Dim TrackLoAdj As String
            Dim PDM As Short

            hex_data = ""
            AudLev = ""
            TrackLoAdj = ""
            ' Val reads only leading digits, so empty or non-numeric text gives 0, which is sent
            ' as "0000". A result above 32767 overflows the Short on assignment and lands in the
            ' Catch.
            channel = VB.Val(txtAudioChannel.Text)

            ' This call is not gated by AnsQC, so it is sent on every click, and its outcome
            ' decides whether any later command is sent.
            CommQC("FTM_SET_MODE", AnsQC, "0400", "", True)

            hex_data = Hex(channel)
            hex_data = StrDup(4 - Len(hex_data), "0") & hex_data
            hex_data = Mid(hex_data, 3, 2) & Mid(hex_data, 1, 2)

            ' CShort converts the control's value to a 16-bit integer, which then gets the
            ' pad-and-swap treatment. For example, 300 = &H12C becomes "012C" and then "2C01".
            PDM = CShort(UpDownTrackLoAdj.Value)
            TrackLoAdj = Hex(PDM)
            TrackLoAdj = StrDup(4 - Len(TrackLoAdj), "0") & TrackLoAdj
            TrackLoAdj = Mid(TrackLoAdj, 3, 2) & Mid(TrackLoAdj, 1, 2)

            If AnsQC = True Then
                ' The payload is the fixed "0400" prefix followed by the swapped value, for
                ' example "04002C01".
                CommQC("FTM_SET_PDM", AnsQC, "0400" & TrackLoAdj, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)
            End If

            ' If the value is above &HFFFF, Hex returns more than four digits and the StrDup count
            ' turns negative. StrDup then throws, and the Catch ends the handler before the audio
            ' level is sent.
            AudLev = Hex(UpDownRxAudLev.Value)
            AudLev = StrDup(4 - Len(AudLev), "0") & AudLev
            AudLev = Mid(AudLev, 3, 2) & Mid(AudLev, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, AudLev, "", True)
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the full setup in this order: mode "0100", channel, RX and TX mutes,
    ''' FTM_PDM_CLOSE_TRK_LO, audio path, compander, TX on, PA range, PDM, frequency sense gain,
    ''' receive audio level and LNA range. cmdRxMute1 sends the identical sequence, while cmdRxHum
    ''' and cmdRxResponse change only the TX mute and compander bytes.
    ''' </summary>
    Private Sub cmdRxDistortion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxDistortion.Click
        Try
            Dim hex_data As String
            Dim channel As Short
            Dim AudLev As String
            Dim FSG As String
            Dim PDM As String
            Dim PDMShort As Short

            channel = VB.Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            ' Traced for channel 384: Hex gives "180", padding makes "0180", and the swap below
            ' yields "8001", with the low byte first as the command expects.
            hex_data = Hex(channel)
            hex_data = StrDup(4 - Len(hex_data), "0") & hex_data
            hex_data = Mid(hex_data, 3, 2) & Mid(hex_data, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_CHAN", AnsQC, hex_data, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)
            End If
            If AnsQC = True Then
                ' This command and FTM_SET_TX_ON are sent with an empty payload, so only the
                ' command name goes out.
                CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)
            End If
            ' Follows the same Val and Short rules as the channel. For example, 1000 = &H3E8
            ' becomes "03E8", is swapped to "E803" and is sent as "0200E803".
            PDMShort = VB.Val(txtPDM.Text)
            PDM = Hex(PDMShort)
            PDM = StrDup(4 - Len(PDM), "0") & PDM
            PDM = Mid(PDM, 3, 2) & Mid(PDM, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_PDM", AnsQC, "0200" & PDM, "", True)
            End If
            ' This value is a single byte, so it is padded to two digits and not swapped (5
            ' becomes "05"). From 256 upward, Hex gives three digits, the StrDup count goes
            ' negative, and the Catch stops the sequence.
            FSG = Hex(UpDownTxFSG.Value)
            FSG = StrDup(2 - Len(FSG), "0") & FSG
            If AnsQC = True Then
                CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSG, "", True)
            End If
            AudLev = Hex(UpDownRxAudLev.Value)
            AudLev = StrDup(4 - Len(AudLev), "0") & AudLev
            AudLev = Mid(AudLev, 3, 2) & Mid(AudLev, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, AudLev, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            End If
            ' This line is not gated by AnsQC, so the header form shows the channel even when a
            ' command partway through failed. It copies the raw text, not the parsed number.
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
	
	''' <summary>
	''' Matches the cmdRxDistortion sequence except that FTM_SET_TX_MUTE and FTM_SET_COMPANDER both
	''' get "00" instead of "01".
	''' </summary>
	Private Sub cmdRxHum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxHum.Click
        Try
            Dim hex_data As String
            Dim channel As Short
            Dim AudLev As String
            Dim FSG As String
            Dim PDM As String
            Dim PDMShort As Short

            channel = VB.Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            ' Uses the same little-endian encoding as the other handlers; an empty channel box
            ' sends "0000".
            hex_data = Hex(channel)
            hex_data = StrDup(4 - Len(hex_data), "0") & hex_data
            hex_data = Mid(hex_data, 3, 2) & Mid(hex_data, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_CHAN", AnsQC, hex_data, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                ' The compander byte "00" here and the TX mute "00" above are what set this
                ' handler apart from cmdRxDistortion.
                CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)
            End If
            PDMShort = VB.Val(txtPDM.Text)
            PDM = Hex(PDMShort)
            PDM = StrDup(4 - Len(PDM), "0") & PDM
            PDM = Mid(PDM, 3, 2) & Mid(PDM, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_PDM", AnsQC, "0200" & PDM, "", True)
            End If
            FSG = Hex(UpDownTxFSG.Value)
            FSG = StrDup(2 - Len(FSG), "0") & FSG
            If AnsQC = True Then
                CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSG, "", True)
            End If
            AudLev = Hex(UpDownRxAudLev.Value)
            AudLev = StrDup(4 - Len(AudLev), "0") & AudLev
            AudLev = Mid(AudLev, 3, 2) & Mid(AudLev, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, AudLev, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            End If
            ' Runs even when AnsQC went False earlier, as in the other full-setup handlers.
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
	
    ''' <summary>
    ''' Sends exactly the cmdRxDistortion sequence, which leaves RX mute at "00". cmdRxMute2 then
    ''' switches only that setting to "01".
    ''' </summary>
    Private Sub cmdRxMute1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxMute1.Click
        Try
            Dim hex_data As String
            Dim channel As Short
            Dim AudLev As String
            Dim FSG As String
            Dim PDM As String
            Dim PDMShort As Short

            channel = VB.Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            hex_data = Hex(channel)
            hex_data = StrDup(4 - Len(hex_data), "0") & hex_data
            hex_data = Mid(hex_data, 3, 2) & Mid(hex_data, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_CHAN", AnsQC, hex_data, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)
            End If
            PDMShort = VB.Val(txtPDM.Text)
            PDM = Hex(PDMShort)
            PDM = StrDup(4 - Len(PDM), "0") & PDM
            PDM = Mid(PDM, 3, 2) & Mid(PDM, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_PDM", AnsQC, "0200" & PDM, "", True)
            End If
            FSG = Hex(UpDownTxFSG.Value)
            FSG = StrDup(2 - Len(FSG), "0") & FSG
            If AnsQC = True Then
                CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSG, "", True)
            End If
            AudLev = Hex(UpDownRxAudLev.Value)
            AudLev = StrDup(4 - Len(AudLev), "0") & AudLev
            AudLev = Mid(AudLev, 3, 2) & Mid(AudLev, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, AudLev, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            End If
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
	
	''' <summary>
	''' Sends one command and nothing else. It sets neither mode nor channel, so it acts on whatever
	''' state the earlier commands left.
	''' </summary>
	Private Sub cmdRxMute2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxMute2.Click
        Try
            ' This command is sent whatever value AnsQC currently holds, since no check precedes
            ' it.
            CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
	
    ''' <summary>
    ''' Matches the cmdRxDistortion sequence except that the compander byte is "00"; the TX mute
    ''' stays at "01".
    ''' </summary>
    Private Sub cmdRxResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxResponse.Click
        Try
            Dim hex_data As String
            Dim channel As Short
            Dim AudLev As String
            Dim FSG As String
            Dim PDM As String
            Dim PDMShort As Short

            channel = VB.Val(txtAudioChannel.Text)

            CommQC("FTM_SET_MODE", AnsQC, "0100", "", True)

            hex_data = Hex(channel)
            hex_data = StrDup(4 - Len(hex_data), "0") & hex_data
            hex_data = Mid(hex_data, 3, 2) & Mid(hex_data, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_CHAN", AnsQC, hex_data, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_AUD_PATH", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_PA_RANGE", AnsQC, "0100", "", True)
            End If
            ' This PDM value reaches FTM_SET_PDM only if every command from the mode setting
            ' through the PA range left AnsQC True.
            PDMShort = VB.Val(txtPDM.Text)
            PDM = Hex(PDMShort)
            PDM = StrDup(4 - Len(PDM), "0") & PDM
            PDM = Mid(PDM, 3, 2) & Mid(PDM, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_PDM", AnsQC, "0200" & PDM, "", True)
            End If
            FSG = Hex(UpDownTxFSG.Value)
            FSG = StrDup(2 - Len(FSG), "0") & FSG
            If AnsQC = True Then
                CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, FSG, "", True)
            End If
            AudLev = Hex(UpDownRxAudLev.Value)
            AudLev = StrDup(4 - Len(AudLev), "0") & AudLev
            AudLev = Mid(AudLev, 3, 2) & Mid(AudLev, 1, 2)
            If AnsQC = True Then
                CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, AudLev, "", True)
            End If
            If AnsQC = True Then
                CommQC("FTM_SET_LNA_RANGE", AnsQC, "0000", "", True)
            End If
            ' Runs regardless of AnsQC, so a partial setup still updates the header form's channel
            ' box.
            FormCDMA1X_HeaderPtr.txtSetChannel.Text = txtAudioChannel.Text
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
