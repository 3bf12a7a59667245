' Windows form whose buttons each send one named audio command to the device through
' Comm_QC.CommQC, passing the command's arguments as a single hex string. Numeric fields go
' through Val and Dec2Hex, and multi-digit fields are then passed through ByteSwap. The pieces are
' concatenated in the fixed order each command expects. AudPathParam is the only state kept
' between clicks. The PCM sample request is the only handler that reads data back from the reply.
' Every handler sends any exception to General.ErrorHandler instead of letting it escape the
' click.
Option Explicit On

Imports System.IO
Imports RadioComm.Comm_QC

Public Class FormCDMA1X_FTM20

    ''' <summary>
    ''' Last audio path typed by hand, kept unswapped, and offered as the default the next time the
    ''' manual prompt opens.
    ''' </summary>
    Public AudPathParam As String = "0000"

    Private Sub ButtonAudioPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAudioPath.Click

        Try

            ' With no item chosen the text cannot be trusted as a path code, so nothing is sent.
            If ComboAudioPath.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Audio Path", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Dim strComboAudioPath As String
            ' The first four characters of the selected item are the path code, and "FFFF" marks
            ' the manual-entry item.
            strComboAudioPath = Mid(ComboAudioPath.Text, 1, 4)

            Dim LenAudPath As Integer

            If strComboAudioPath = "FFFF" Then
                ' Keeps prompting until a four-character entry is given. Cancel, or an empty box,
                ' leaves through Exit Sub without sending anything.
                While (True)
                    InputAnswer = InputBox("Enter Audio Path (2 Byte NON BYTES SWAPPED Hex)", "Audio Path Manual Entry", AudPathParam)
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    LenAudPath = Len(InputAnswer)
                    If LenAudPath = 4 Then
                        ' Only the length is checked here. The swapped value goes into HexIn,
                        ' while AudPathParam keeps the entry exactly as typed so that the prompt
                        ' shows it back unswapped.
                        HexIn = ByteSwap(InputAnswer)
                        AudPathParam = InputAnswer
                        Exit While
                    Else
                        IntResponse = MsgBox("Invalid Audio Path Value", MsgBoxStyle.Critical, "Error")
                    End If
                End While
            Else
                HexIn = ByteSwap(Mid(ComboAudioPath.Text, 1, 4))
            End If

            ' HexIn, AnsQC and IntResponse are shared variables rather than locals, so HexIn still
            ' holds this path when the call is made.
            Comm_QC.CommQC("FTM_AUDIO_SET_PATH", AnsQC, HexIn, "", True)


        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSetVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetVolume.Click
        Try
            ' The up-down value is sent as a single hex field without ByteSwap.
            Comm_QC.CommQC("FTM_AUDIO_SET_VOLUME", AnsQC, Dec2Hex(UpDownVolume.Value, 1), "", True)

        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDSPLoopbackOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDSPLoopbackOn.Click
        Try
            ' On and off for each toggle command differ only in the argument, "01" or "00".
            Comm_QC.CommQC("FTM_AUDIO_DSP_LOOPBACK", AnsQC, "01", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDSPLoopbackOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDSPLoopbackOff.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_DSP_LOOPBACK", AnsQC, "00", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPCMLoopbackOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPCMLoopbackOn.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_PCM_LOOPBACK", AnsQC, "01", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPCMLoopbackOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPCMLoopbackOff.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_PCM_LOOPBACK", AnsQC, "00", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPlayTonesStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlayTonesStart.Click
        Try
            If ComboBoxPlayTonesPlayMethod.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Play Method.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The payload is three swapped fields in fixed order: high frequency, low frequency,
            ' then the four-character play-method code from the combo text. Val turns an empty or
            ' non-numeric box into 0, so such a tone is sent as zero instead of raising an error.
            Comm_QC.CommQC("FTM_AUDIO_TONES_PLAY", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxPlayTonesHiFreq.Text), 2)) + ByteSwap(Dec2Hex(Val(TextBoxPlayTonesLoFreq.Text), 2)) + ByteSwap(Mid(ComboBoxPlayTonesPlayMethod.Text, 1, 4)), "", True)

        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPlayTonesStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlayTonesStop.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_TONES_STOP", AnsQC, "", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonNSControlOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNSControlOn.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_NS_CONTROL", AnsQC, "01", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonNSControlOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNSControlOff.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_NS_CONTROL", AnsQC, "00", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPCMEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPCMEnable.Click
        Try
            ' The buffer count goes through Val, so an empty box sends a count of zero.
            Comm_QC.CommQC("FTM_AUDIO_PCM_ENABLE", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxPCMEnableNumPCMBuffers.Text), 2)), "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPCMDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPCMDisable.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_PCM_DISABLE", AnsQC, "", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMicGainOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMicGainOffset.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_MIC_GAIN_OFFSET", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxMicGainOffset.Text), 2)), "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPlayMP3Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlayMP3Start.Click
        Try

            Dim HexOut3 As String
            ' The trailing "00" terminates the filename string and is counted in the length below.
            HexOut3 = Ascii2Hex(TextBoxMP3Filename.Text) + "00"
            ' The length field is half the hex string's length, which is its byte count at two hex
            ' characters per byte. The fixed "0C00" field sits between the length and the name.
            Comm_QC.CommQC("FTM_AUDIO_PLAY_MP3", AnsQC, ByteSwap(Dec2Hex(Len(HexOut3) / 2, 2)) + "0C00" + HexOut3, "", True)

        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPlayMP3Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlayMP3Stop.Click
        Try
            Comm_QC.CommQC("FTM_AUDIO_STOP_MP3", AnsQC, "", "", True)
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetPCMSamples_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetPCMSamples.Click
        Try
            ' The data offset is sent as a wider field than the size, and each field is
            ' byte-swapped separately. HexOut is passed to receive the reply.
            Comm_QC.CommQC("FTM_AUDIO_GET_PCM_SAMPLES", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxGetPCMSamplesDataoffset.Text), 4)) + ByteSwap(Dec2Hex(Val(TextBoxGetPCMSamplesDatasize.Text), 2)), HexOut, True)
            ' AnsQC is read after the call as the success flag, so the box is left unchanged when
            ' the command fails.
            If AnsQC = True Then
                ' Mid is 1-based, so starting at 13 drops the first twelve hex characters of the
                ' reply and shows the rest as the sample data.
                TextBoxGetPCMSamplesData.Text = Mid(HexOut, 13)
            End If
        Catch er As Exception
            General.ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

End Class
