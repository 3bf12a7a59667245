' Handlers on this form read its controls, build hex command payloads and send them through
' Comm_P2K.CommP2K under the ACCEL, AUDIO and BACKUP_RESTORE opcodes, reading any reply back from
' the shared HexOut string. Each payload starts with a four-character sub-command ("0000", "0001",
' ...) followed by fields written as two hex characters per byte. The tone-count radio buttons
' only enable or disable the frequency and level boxes that the tone generator reads later. The
' mute check boxes, path combo boxes and volume box are shared by the play, loopback and tone
' commands. Every handler sends its exceptions to General.ErrorHandler.
#Region "Imports"
Option Explicit On

Imports System.IO.Ports
Imports RadioComm.P2KSTRUCT
Imports System.IO
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums
#End Region

Partial Friend Class FormCommon_P2K_5
    Inherits System.Windows.Forms.Form

#Region "ACCEL"

    ''' <summary>
    ''' Sends sub-command 0000 and reads the reply as three four-character fields: X from characters
    ''' 1-4, Y from 5-8 and Z from 9-12. Each field is passed to Conversions.Hex2Dec with False as
    ''' its second argument. A shorter reply makes Mid return an empty or partial field rather than
    ''' raise an error.
    ''' </summary>
    Private Sub ButtonAccelAccelerationNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAccelAccelerationNormal.Click
        Try
            Comm_P2K.CommP2K("ACCEL", AnsP2K, "0000", HexOut, True)

            TextBoxAccelAccelerationX.Text = "X: " & Conversions.Hex2Dec(Mid(HexOut, 1, 4), False)
            TextBoxAccelAccelerationY.Text = "Y: " & Conversions.Hex2Dec(Mid(HexOut, 5, 4), False)
            TextBoxAccelAccelerationZ.Text = "Z: " & Conversions.Hex2Dec(Mid(HexOut, 9, 4), False)

        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same reply layout as the normal reading. Only the sub-command differs (0001), so the two
    ''' handlers must stay in step if the field offsets change.
    ''' </summary>
    Private Sub ButtonAccelAccelerationSelfTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAccelAccelerationSelfTest.Click
        Try
            Comm_P2K.CommP2K("ACCEL", AnsP2K, "0001", HexOut, True)

            TextBoxAccelAccelerationX.Text = "X: " & Conversions.Hex2Dec(Mid(HexOut, 1, 4), False)
            TextBoxAccelAccelerationY.Text = "Y: " & Conversions.Hex2Dec(Mid(HexOut, 5, 4), False)
            TextBoxAccelAccelerationZ.Text = "Z: " & Conversions.Hex2Dec(Mid(HexOut, 9, 4), False)

        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
#End Region

#Region "AUDIO"

    ''' <summary>
    ''' CheckedChanged fires both for the button losing its check and the one gaining it. Acting
    ''' only when sender is checked means the newly selected count alone decides which rows are
    ''' enabled. Nothing is touched while FormCommon_P2K_5Ptr is Nothing.
    ''' </summary>
    Private Sub RadioButtonAUDIO1Freq_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonAUDIO1Freq.CheckedChanged
        Try
            ' sender is typed Object, so sender.Checked is a late-bound call resolved at run time.
            If FormCommon_P2K_5Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                TextBoxAUDIOFreq2.Enabled() = False
                LabelAUDIOFrequency2.Enabled() = False
                TextBoxAUDIOLevel2.Enabled() = False
                LabelAUDIOLevel2.Enabled() = False

                TextBoxAUDIOFreq3.Enabled() = False
                LabelAUDIOFrequency3.Enabled() = False
                TextBoxAUDIOLevel3.Enabled() = False
                LabelAUDIOLevel3.Enabled() = False

                TextBoxAUDIOFreq4.Enabled() = False
                LabelAUDIOFrequency4.Enabled() = False
                TextBoxAUDIOLevel4.Enabled() = False
                LabelAUDIOLevel4.Enabled() = False
            End If
        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Two tones: row 2 is enabled and rows 3 and 4 are disabled, matching the slots
    ''' ButtonAUDIOStartToneGen_Click reads when the count is "02".
    ''' </summary>
    Private Sub RadioButtonAUDIO2Freqs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonAUDIO2Freqs.CheckedChanged
        Try
            If FormCommon_P2K_5Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                TextBoxAUDIOFreq2.Enabled() = True
                LabelAUDIOFrequency2.Enabled() = True
                TextBoxAUDIOLevel2.Enabled() = True
                LabelAUDIOLevel2.Enabled() = True

                TextBoxAUDIOFreq3.Enabled() = False
                LabelAUDIOFrequency3.Enabled() = False
                TextBoxAUDIOLevel3.Enabled() = False
                LabelAUDIOLevel3.Enabled() = False

                TextBoxAUDIOFreq4.Enabled() = False
                LabelAUDIOFrequency4.Enabled() = False
                TextBoxAUDIOLevel4.Enabled() = False
                LabelAUDIOLevel4.Enabled() = False
            End If
        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Three tones: rows 2 and 3 are enabled and row 4 is disabled.
    ''' </summary>
    Private Sub RadioButtonAUDIO3Freqs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonAUDIO3Freqs.CheckedChanged
        Try
            If FormCommon_P2K_5Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                TextBoxAUDIOFreq2.Enabled() = True
                LabelAUDIOFrequency2.Enabled() = True
                TextBoxAUDIOLevel2.Enabled() = True
                LabelAUDIOLevel2.Enabled() = True

                TextBoxAUDIOFreq3.Enabled() = True
                LabelAUDIOFrequency3.Enabled() = True
                TextBoxAUDIOLevel3.Enabled() = True
                LabelAUDIOLevel3.Enabled() = True

                TextBoxAUDIOFreq4.Enabled() = False
                LabelAUDIOFrequency4.Enabled() = False
                TextBoxAUDIOLevel4.Enabled() = False
                LabelAUDIOLevel4.Enabled() = False
            End If
        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Four tones: all rows are enabled, so every frequency and level box is read when the tone
    ''' generator starts.
    ''' </summary>
    Private Sub RadioButtonAUDIO4Freqs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonAUDIO4Freqs.CheckedChanged
        Try
            If FormCommon_P2K_5Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                TextBoxAUDIOFreq2.Enabled() = True
                LabelAUDIOFrequency2.Enabled() = True
                TextBoxAUDIOLevel2.Enabled() = True
                LabelAUDIOLevel2.Enabled() = True

                TextBoxAUDIOFreq3.Enabled() = True
                LabelAUDIOFrequency3.Enabled() = True
                TextBoxAUDIOLevel3.Enabled() = True
                LabelAUDIOLevel3.Enabled() = True

                TextBoxAUDIOFreq4.Enabled() = True
                LabelAUDIOFrequency4.Enabled() = True
                TextBoxAUDIOLevel4.Enabled() = True
                LabelAUDIOLevel4.Enabled() = True
            End If
        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sub-command 0000 is sent with no parameters, and an empty string is passed where the other
    ''' handlers pass HexOut, so no reply is kept.
    ''' </summary>
    Private Sub ButtonStopActiveAudio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonStopActiveAudio.Click
        Try
            Comm_P2K.CommP2K("AUDIO", AnsP2K, "0000", "", True)
        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Payload order is "0002", output path, left mute, right mute, volume, file name, then a "00"
    ''' terminator. The mute flags are "01" when checked and "00" otherwise.
    ''' </summary>
    Private Sub ButtonAUDIOPlayMediaFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAUDIOPlayMediaFile.Click
        Dim LeftChanMute, RightChanMute, OutPathHex As String
        Try
            LeftChanMute = ""
            RightChanMute = ""
            OutPathHex = ""

            If CheckBoxAUDIOLeftChanMute.Checked = True Then
                LeftChanMute = "01"
            Else
                LeftChanMute = "00"
            End If

            If CheckBoxAUDIORightChanMute.Checked = True Then
                RightChanMute = "01"
            Else
                RightChanMute = "00"
            End If

            ' SelectedIndex is -1 when no list item is selected, so the command is refused before
            ' any prompt or send.
            If ComboBoxAUDIOOutput.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Output Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' The first two characters of the combo item are used as the path byte. The code "99"
            ' instead asks the user to type the byte.
            Select Case Mid(ComboBoxAUDIOOutput.Text, 1, 2)
                Case "99"
                    Do
                        ' Cancel or an empty answer aborts the whole command. Any two-character
                        ' answer is accepted as typed without a hex check. Any other length shows
                        ' an error and asks again.
                        InputAnswer = InputBox("Enter Output Path (1 Byte Hex)", "Output Path Manual Entry")
                        If InputAnswer = "" Then Exit Sub
                        Dim InputLen As Integer = Len(InputAnswer)
                        If InputLen = 2 Then
                            OutPathHex = InputAnswer
                            Exit Do
                        Else
                            IntResponse = CShort(MsgBox("Invalid Output Path Value", MsgBoxStyle.Critical, "Error"))
                        End If
                    Loop

                Case Else
                    OutPathHex = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
            End Select

            ' Val turns non-numeric volume text into 0. The volume goes through Dec2Hex with width
            ' 1 and the file name through Ascii2UnicodeHex, so the name field's length follows the
            ' text length. The trailing "00" closes the name.
            Comm_P2K.CommP2K("AUDIO", AnsP2K, "0002" & OutPathHex & LeftChanMute & RightChanMute & Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOVolume.Text)), 1) & Conversions.Ascii2UnicodeHex(TextBoxAUDIOMediaFile.Text) & "00", HexOut, True)

        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' All three selections are checked before any manual-entry prompt, so a missing one stops the
    ''' command before the user is asked for a hex path.
    ''' </summary>
    Private Sub ButtonAUDIOStartLoopback_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAUDIOStartLoopback.Click
        Dim LeftChanMute, RightChanMute, OutPathHex, InPathHex As String
        Try
            LeftChanMute = ""
            RightChanMute = ""
            OutPathHex = ""
            InPathHex = ""

            If CheckBoxAUDIOLeftChanMute.Checked = True Then
                LeftChanMute = "01"
            Else
                LeftChanMute = "00"
            End If

            If CheckBoxAUDIORightChanMute.Checked = True Then
                RightChanMute = "01"
            Else
                RightChanMute = "00"
            End If

            If ComboBoxAUDIOOutput.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Output Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            If ComboBoxAUDIOInput.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Input Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            If ComboBoxAUDIOLoopbackType.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Loopback Type", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            Select Case Mid(ComboBoxAUDIOOutput.Text, 1, 2)
                Case "99"
                    Do
                        InputAnswer = InputBox("Enter Output Path (1 Byte Hex)", "Output Path Manual Entry")
                        If InputAnswer = "" Then Exit Sub
                        Dim InputLen As Integer = Len(InputAnswer)
                        If InputLen = 2 Then
                            OutPathHex = InputAnswer
                            Exit Do
                        Else
                            IntResponse = CShort(MsgBox("Invalid Output Path Value", MsgBoxStyle.Critical, "Error"))
                        End If
                    Loop

                Case Else
                    OutPathHex = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
            End Select

            ' The input path uses the same "99" manual-entry rule as the output path. Cancelling
            ' here discards the output path already entered.
            Select Case Mid(ComboBoxAUDIOInput.Text, 1, 2)
                Case "99"
                    Do
                        InputAnswer = InputBox("Enter Input Path (1 Byte Hex)", "Input Path Manual Entry")
                        If InputAnswer = "" Then Exit Sub
                        Dim InputLen As Integer = Len(InputAnswer)
                        If InputLen = 2 Then
                            InPathHex = InputAnswer
                            Exit Do
                        Else
                            IntResponse = CShort(MsgBox("Invalid Input Path Value", MsgBoxStyle.Critical, "Error"))
                        End If
                    Loop

                Case Else
                    InPathHex = Mid(ComboBoxAUDIOInput.Text, 1, 2)
            End Select

            ' Loopback payload order is "0003", input path, output path, left mute, right mute,
            ' volume byte, then the first two characters of the loopback type item. Input comes
            ' before output here, unlike the play and tone commands.
            Comm_P2K.CommP2K("AUDIO", AnsP2K, "0003" & InPathHex & OutPathHex & LeftChanMute & RightChanMute & Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOVolume.Text)), 1) & Mid(ComboBoxAUDIOLoopbackType.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a tone payload with one to four frequency/level pairs. A slot beyond the selected
    ''' count stays an empty string, so it adds nothing to the concatenated payload.
    ''' </summary>
    Private Sub ButtonAUDIOStartToneGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAUDIOStartToneGen.Click
        Dim FreqNumHex, Freq1Hex, Level1Hex, Freq2Hex, Level2Hex, Freq3Hex, Level3Hex, Freq4Hex, Level4Hex, OutPathHex, LeftChanMute, RightChanMute As String
        Try
            FreqNumHex = ""
            Freq1Hex = ""
            Level1Hex = ""
            Freq2Hex = ""
            Level2Hex = ""
            Freq3Hex = ""
            Level3Hex = ""
            Freq4Hex = ""
            Level4Hex = ""
            OutPathHex = ""

            LeftChanMute = ""
            RightChanMute = ""

            If CheckBoxAUDIOLeftChanMute.Checked = True Then
                LeftChanMute = "01"
            Else
                LeftChanMute = "00"
            End If

            If CheckBoxAUDIORightChanMute.Checked = True Then
                RightChanMute = "01"
            Else
                RightChanMute = "00"
            End If

            ' The checked radio button sets the count byte FreqNumHex. The If/ElseIf chain also
            ' clears the slots above that count.
            If RadioButtonAUDIO1Freq.Checked = True Then
                FreqNumHex = "01"
                Freq2Hex = ""
                Level2Hex = ""
                Freq3Hex = ""
                Level3Hex = ""
                Freq4Hex = ""
                Level4Hex = ""
            ElseIf RadioButtonAUDIO2Freqs.Checked = True Then
                FreqNumHex = "02"
                Freq3Hex = ""
                Level3Hex = ""
                Freq4Hex = ""
                Level4Hex = ""
            ElseIf RadioButtonAUDIO3Freqs.Checked = True Then
                FreqNumHex = "03"
                Freq4Hex = ""
                Level4Hex = ""
            ElseIf RadioButtonAUDIO4Freqs.Checked = True Then
                FreqNumHex = "04"
            End If

            ' Each frequency is written by Dec2Hex with width 2. Each level is taken verbatim and
            ' must be exactly four characters; it is not checked for hex digits.
            Freq1Hex = Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOFreq1.Text)), 2)
            If Len(TextBoxAUDIOLevel1.Text) <> 4 Then
                IntResponse = CShort(MsgBox("Not a valid Level for Freq. 1.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            Else
                Level1Hex = TextBoxAUDIOLevel1.Text
            End If
            ' A slot is read and validated only when the count reaches it. The first bad level
            ' stops the command before anything is sent or any output prompt appears.
            If FreqNumHex = "02" Or FreqNumHex = "03" Or FreqNumHex = "04" Then
                Freq2Hex = Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOFreq2.Text)), 2)
                If Len(TextBoxAUDIOLevel2.Text) <> 4 Then
                    IntResponse = CShort(MsgBox("Not a valid Level for Freq. 2.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                Else
                    Level2Hex = TextBoxAUDIOLevel2.Text
                End If
            End If
            If FreqNumHex = "03" Or FreqNumHex = "04" Then
                Freq3Hex = Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOFreq3.Text)), 2)
                If Len(TextBoxAUDIOLevel3.Text) <> 4 Then
                    IntResponse = CShort(MsgBox("Not a valid Level for Freq. 3.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                Else
                    Level3Hex = TextBoxAUDIOLevel3.Text
                End If
            End If
            If FreqNumHex = "04" Then
                Freq4Hex = Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOFreq4.Text)), 2)
                If Len(TextBoxAUDIOLevel4.Text) <> 4 Then
                    IntResponse = CShort(MsgBox("Not a valid Level for Freq. 4.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                Else
                    Level4Hex = TextBoxAUDIOLevel4.Text
                End If
            End If
            ' The output path is checked after the levels, so a level error is reported before a
            ' missing output selection.
            If ComboBoxAUDIOOutput.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Output Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            Select Case Mid(ComboBoxAUDIOOutput.Text, 1, 2)
                Case "99"
                    Do
                        InputAnswer = InputBox("Enter Output Path (1 Byte Hex)", "Output Path Manual Entry")
                        If InputAnswer = "" Then Exit Sub
                        Dim InputLen As Integer = Len(InputAnswer)
                        If InputLen = 2 Then
                            OutPathHex = InputAnswer
                            Exit Do
                        Else
                            IntResponse = CShort(MsgBox("Invalid Output Path Value", MsgBoxStyle.Critical, "Error"))
                        End If
                    Loop

                Case Else
                    OutPathHex = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
            End Select

            ' Payload order is "0001", output path, left mute, right mute, volume, count, then the
            ' pairs. For a count of "02" the part after the count is Freq1 (4) + Level1 (4) +
            ' Freq2 (4) + Level2 (4), 16 characters, for a 30-character payload.
            Comm_P2K.CommP2K("AUDIO", AnsP2K, "0001" & OutPathHex & LeftChanMute & RightChanMute & Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOVolume.Text)), 1) & FreqNumHex & Freq1Hex & Level1Hex & Freq2Hex & Level2Hex & Freq3Hex & Level3Hex & Freq4Hex & Level4Hex, "", True)

        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Requests audio samples from an input path. It then shows the sample count and joins the
    ''' first reply with any data gathered by polling.
    ''' </summary>
    Private Sub ButtonAUDIOSampleAudio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAUDIOSampleAudio.Click
        Dim InPathHex As String
        Dim ArrayIndex As Integer
        Dim SampleProcMode As String
        Dim SplitArray() As String
        Try
            InPathHex = ""
            SampleProcMode = ""
            SplitArray = Nothing

            ' "00" or "01" depending on the processor radio button. If neither is checked the mode
            ' field stays empty.
            If RadioButtonAUDIOSampleProcessorBP.Checked = True Then
                SampleProcMode = "00"
            ElseIf RadioButtonAUDIOSampleProcessorAP.Checked = True Then
                SampleProcMode = "01"
            End If

            If ComboBoxAUDIOInput.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Input Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            ' The segment count is sent as a single byte, so it is limited to 1-255. Val of empty
            ' or non-numeric text gives 0, which fails this check.
            If Val(TextBoxAUDIOSampleAudioNumSegments.Text) < 1 Or Val(TextBoxAUDIOSampleAudioNumSegments.Text) > 255 Then
                IntResponse = CShort(MsgBox("Not a Valid entry for number of segments.  Must be 1-255.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            Select Case Mid(ComboBoxAUDIOInput.Text, 1, 2)
                Case "99"
                    Do
                        InputAnswer = InputBox("Enter Input Path (1 Byte Hex)", "Input Path Manual Entry")
                        If InputAnswer = "" Then Exit Sub
                        Dim InputLen As Integer = Len(InputAnswer)
                        If InputLen = 2 Then
                            InPathHex = InputAnswer
                            Exit Do
                        Else
                            IntResponse = CShort(MsgBox("Invalid Input Path Value", MsgBoxStyle.Critical, "Error"))
                        End If
                    Loop

                Case Else
                    InPathHex = Mid(ComboBoxAUDIOInput.Text, 1, 2)
            End Select
            ' Poll_After_Command is set only around this one call. It is cleared right after it
            ' and again in the Catch block, so an exception does not leave it set for later
            ' commands.
            Poll_After_Command = True

            ' Sample payload order is "0004", input path, the fixed "0000", processor mode, then
            ' the segment count as one byte.
            Comm_P2K.CommP2K("AUDIO", AnsP2K, "0004" & InPathHex & "0000" & SampleProcMode & Conversions.Dec2Hex(CDbl(Val(TextBoxAUDIOSampleAudioNumSegments.Text)), 1), HexOut, True)

            Poll_After_Command = False

            ' The first four reply characters are the sample count. The remainder is the first
            ' block of sample data. An empty reply shows 0 samples and clears the data box.
            If HexOut <> "" Then
                TextBoxAUDIOSampleAudioNumSamples.Text = CStr(Conversions.Hex2Dec(Mid(HexOut, 1, 4), False))
                TextBoxAUDIOSampleAudioData.Text = Mid(HexOut, 5)

                If PollingHexData <> "" Then
                    ' Split drops every "010000000000" marker. Element 0, the text before the
                    ' first marker, is kept whole. Each later element loses a leading header: 16
                    ' characters for "P2K", 24 for "P2K05", and nothing for any other CmdFormat.
                    ' Example for "P2K": an element of 16 header characters followed by "1234"
                    ' becomes "1234". The pieces are joined with no separator and appended after
                    ' the first block.
                    SplitArray = Split(PollingHexData, "010000000000")
                    For ArrayIndex = 1 To UBound(SplitArray)
                        If CmdFormat = "P2K" Then
                            SplitArray(ArrayIndex) = Mid(SplitArray(ArrayIndex), 17)
                        ElseIf CmdFormat = "P2K05" Then
                            SplitArray(ArrayIndex) = Mid(SplitArray(ArrayIndex), 25)
                        End If
                    Next
                    TextBoxAUDIOSampleAudioData.Text = TextBoxAUDIOSampleAudioData.Text & Join(SplitArray, "")
                End If
            Else
                TextBoxAUDIOSampleAudioNumSamples.Text = "0"
                TextBoxAUDIOSampleAudioData.Text = ""
            End If

        Catch ex As Exception
            Poll_After_Command = False
            General.ErrorHandler(ex)
        End Try
    End Sub
#End Region

#Region "BACKUP_RESTORE"
    ''' <summary>
    ''' Sends BACKUP_RESTORE with sub-command 0000. The reply lands in HexOut but is not shown.
    ''' </summary>
    Private Sub ButtonBACKUP_RESTORE_Backup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBACKUP_RESTORE_Backup.Click
        Try
            Comm_P2K.CommP2K("BACKUP_RESTORE", AnsP2K, "0000", HexOut, True)
        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Restore differs from backup only in its sub-command, 0001. Its reply is likewise left in
    ''' HexOut.
    ''' </summary>
    Private Sub ButtonBACKUP_RESTORE_Restore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBACKUP_RESTORE_Restore.Click
        Try
            Comm_P2K.CommP2K("BACKUP_RESTORE", AnsP2K, "0001", HexOut, True)
        Catch ex As Exception
            General.ErrorHandler(ex)
        End Try
    End Sub
#End Region

End Class
