''' <summary>
''' Bench panel that turns form input into AUDIO, FSAC and PROX command strings for CommP2K. Every
''' handler catches its own exceptions and passes them to ErrorHandler.
''' </summary>
Friend Class Form3GSM_CIT_2
    Inherits System.Windows.Forms.Form

    'Stop Active Audio
    Private Sub ButtonStopActiveAudio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonStopActiveAudio.Click

        Try

            'Stop Active Audio
            CommP2K("AUDIO", AnsP2K, "0000", "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The four frequency-count handlers enable tone slots 2 to 4 cumulatively, so N frequencies
    ''' always means slots 1 to N. Slot 1 is never disabled.
    ''' </summary>
    Private Sub RadioButtonAUDIO1Freq_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAUDIO1Freq.CheckedChanged

        Try

            ' The designer sets Checked = True on the 1 Freq button inside InitializeComponent,
            ' which raises this event. The check makes the handler return while Form3GSM_CIT_2Ptr
            ' is Nothing.
            If Form3GSM_CIT_2Ptr Is Nothing Then Exit Sub

            ' CheckedChanged fires for the button being cleared as well as the one being set. Only
            ' the newly checked button changes the enabled state.
            If sender.Checked Then

                TextBoxAUDIOFreq2.Enabled = False
                LabelAUDIOFrequency2.Enabled = False
                TextBoxAUDIOLevel2.Enabled = False
                LabelAUDIOLevel2.Enabled = False

                TextBoxAUDIOFreq3.Enabled = False
                LabelAUDIOFrequency3.Enabled = False
                TextBoxAUDIOLevel3.Enabled = False
                LabelAUDIOLevel3.Enabled = False

                TextBoxAUDIOFreq4.Enabled = False
                LabelAUDIOFrequency4.Enabled = False
                TextBoxAUDIOLevel4.Enabled = False
                LabelAUDIOLevel4.Enabled = False

            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub RadioButtonAUDIO2Freqs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAUDIO2Freqs.CheckedChanged

        Try

            If Form3GSM_CIT_2Ptr Is Nothing Then Exit Sub

            If sender.Checked Then

                TextBoxAUDIOFreq2.Enabled = True
                LabelAUDIOFrequency2.Enabled = True
                TextBoxAUDIOLevel2.Enabled = True
                LabelAUDIOLevel2.Enabled = True

                TextBoxAUDIOFreq3.Enabled = False
                LabelAUDIOFrequency3.Enabled = False
                TextBoxAUDIOLevel3.Enabled = False
                LabelAUDIOLevel3.Enabled = False

                TextBoxAUDIOFreq4.Enabled = False
                LabelAUDIOFrequency4.Enabled = False
                TextBoxAUDIOLevel4.Enabled = False
                LabelAUDIOLevel4.Enabled = False

            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub RadioButtonAUDIO3Freqs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAUDIO3Freqs.CheckedChanged

        Try

            If Form3GSM_CIT_2Ptr Is Nothing Then Exit Sub

            If sender.Checked Then

                TextBoxAUDIOFreq2.Enabled = True
                LabelAUDIOFrequency2.Enabled = True
                TextBoxAUDIOLevel2.Enabled = True
                LabelAUDIOLevel2.Enabled = True

                TextBoxAUDIOFreq3.Enabled = True
                LabelAUDIOFrequency3.Enabled = True
                TextBoxAUDIOLevel3.Enabled = True
                LabelAUDIOLevel3.Enabled = True

                TextBoxAUDIOFreq4.Enabled = False
                LabelAUDIOFrequency4.Enabled = False
                TextBoxAUDIOLevel4.Enabled = False
                LabelAUDIOLevel4.Enabled = False

            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub RadioButtonAUDIO4Freqs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAUDIO4Freqs.CheckedChanged

        Try

            If Form3GSM_CIT_2Ptr Is Nothing Then Exit Sub

            If sender.Checked Then

                TextBoxAUDIOFreq2.Enabled = True
                LabelAUDIOFrequency2.Enabled = True
                TextBoxAUDIOLevel2.Enabled = True
                LabelAUDIOLevel2.Enabled = True

                TextBoxAUDIOFreq3.Enabled = True
                LabelAUDIOFrequency3.Enabled = True
                TextBoxAUDIOLevel3.Enabled = True
                LabelAUDIOLevel3.Enabled = True

                TextBoxAUDIOFreq4.Enabled = True
                LabelAUDIOFrequency4.Enabled = True
                TextBoxAUDIOLevel4.Enabled = True
                LabelAUDIOLevel4.Enabled = True

            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'AUDIO START TONE GEN
    Private Sub ButtonAUDIOStartToneGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAUDIOStartToneGen.Click

        Try

            ' The Freq variables first hold the typed Hz value, then the cosine term derived from
            ' it.
            Dim Freq1, Freq2, Freq3, Freq4 As Double
            Dim Freq1hex, Freq2hex, Freq3hex, Freq4hex, Level1hex, Level2hex, Level3hex, Level4hex, LeftChanString, RightChanString, NumFreqString, OutputPathString As String

            NumFreqString = ""
            Freq1hex = ""
            Level1hex = ""
            Freq2hex = ""
            Level2hex = ""
            Freq3hex = ""
            Level3hex = ""
            Freq4hex = ""
            Level4hex = ""

            LeftChanString = ""
            RightChanString = ""
            OutputPathString = ""

            'Get Chan Mute status.
            If CheckBoxAUDIOLeftChanMute.Checked = True Then
                LeftChanString = "01"
            Else
                LeftChanString = "00"
            End If

            If CheckBoxAUDIORightChanMute.Checked = True Then
                RightChanString = "01"
            Else
                RightChanString = "00"
            End If

            'Get # of Freqs selected.  Only Make 1 request here.
            If RadioButtonAUDIO1Freq.Checked = True Then

                ' Unused slots stay empty strings, so each tone pair adds 8 hex characters to the
                ' payload only when its slot is in use.
                NumFreqString = "01"
                Freq2hex = ""
                Level2hex = ""
                Freq3hex = ""
                Level3hex = ""
                Freq4hex = ""
                Level4hex = ""

            ElseIf RadioButtonAUDIO2Freqs.Checked = True Then

                NumFreqString = "02"
                Freq3hex = ""
                Level3hex = ""
                Freq4hex = ""
                Level4hex = ""

            ElseIf RadioButtonAUDIO3Freqs.Checked = True Then

                NumFreqString = "03"
                Freq4hex = ""
                Level4hex = ""

            ElseIf RadioButtonAUDIO4Freqs.Checked = True Then

                NumFreqString = "04"

            End If

            'Tests for Max and min inputs then convert Decimal to 2 byte hex string
            Freq1 = Val(TextBoxAUDIOFreq1.Text)
            ' Val returns 0 for blank or non-numeric text, so an empty box passes as 0 Hz.
            If Freq1 < 0 Or Freq1 > 3999 Then
                IntResponse = (MsgBox("Not a valid Freq for Freq. 1.  Must be between 0 and 3999 Hz.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            ' Computes 32768 * cos(2*pi*f/8000). Examples: 1000 Hz gives 32768 * cos(pi/4), about
            ' 23170; 2000 Hz gives 0; 0 Hz gives 32768. Keeping f at or below 3999 keeps the angle
            ' under pi.
            Freq1 = 32768 * System.Math.Cos(2 * System.Math.PI * (Freq1 / 8000))
            Freq1hex = Dec2Hex(Freq1, 2)
            ' Only the length of the level is checked: four characters for two bytes. The text is
            ' then placed in the command exactly as typed.
            If Len(TextBoxAUDIOLevel1.Text) <> 4 Then
                IntResponse = (MsgBox("Not a valid Level for Freq. 1.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            Level1hex = TextBoxAUDIOLevel1.Text

            ' Each later slot is read and checked only when the chosen count reaches it. A bad
            ' value in a disabled slot is ignored.
            If NumFreqString = "02" Or NumFreqString = "03" Or NumFreqString = "04" Then
                Freq2 = Val(TextBoxAUDIOFreq2.Text)
                If Freq2 < 0 Or Freq2 > 3999 Then
                    IntResponse = (MsgBox("Not a valid Freq for Freq. 2.  Must be between 0 and 3999 Hz.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Freq2 = 32768 * System.Math.Cos(2 * System.Math.PI * (Freq2 / 8000))
                Freq2hex = Dec2Hex(Freq2, 2)
                If Len(TextBoxAUDIOLevel2.Text) <> 4 Then
                    IntResponse = (MsgBox("Not a valid Level for Freq. 2.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Level2hex = TextBoxAUDIOLevel2.Text
            End If

            If NumFreqString = "03" Or NumFreqString = "04" Then
                Freq3 = Val(TextBoxAUDIOFreq3.Text)
                If Freq3 < 0 Or Freq3 > 3999 Then
                    IntResponse = (MsgBox("Not a valid Freq for Freq. 3.  Must be between 0 and 3999 Hz.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Freq3 = 32768 * System.Math.Cos(2 * System.Math.PI * (Freq3 / 8000))
                Freq3hex = Dec2Hex(Freq3, 2)
                If Len(TextBoxAUDIOLevel3.Text) <> 4 Then
                    IntResponse = (MsgBox("Not a valid Level for Freq. 3.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Level3hex = TextBoxAUDIOLevel3.Text
            End If

            If NumFreqString = "04" Then
                Freq4 = Val(TextBoxAUDIOFreq4.Text)
                If Freq4 < 0 Or Freq4 > 3999 Then
                    IntResponse = (MsgBox("Not a valid Freq for Freq. 4.  Must be between 0 and 3999 Hz.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Freq4 = 32768 * System.Math.Cos(2 * System.Math.PI * (Freq4 / 8000))
                Freq4hex = Dec2Hex(Freq4, 2)
                If Len(TextBoxAUDIOLevel4.Text) <> 4 Then
                    IntResponse = (MsgBox("Not a valid Level for Freq. 4.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Level4hex = TextBoxAUDIOLevel4.Text
            End If

            'Get Output Path
            Dim StrLen As Integer
            Dim Selection As String

            ' SelectedIndex stays -1 while the box shows its prompt text or text the user typed
            ' that matches no item.
            If ComboBoxAUDIOOutput.SelectedIndex = -1 Then
                IntResponse = (MsgBox("Not a Valid Selection for Output Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            Else
                'Get the Output Path
                Selection = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
                ' The first two characters of each item are the path code. Any new item must keep
                ' a two-digit prefix, with 99 reserved for manual entry.
                If Selection = "99" Then

                    'Manual Entry of Output Path
                    Do
                        InputAnswer = InputBox("Enter Output Path (1 Byte Hex)", "Output Path Manual Entry")
                        ' InputBox returns an empty string on Cancel. This leaves the handler
                        ' without sending anything.
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        StrLen = Len(InputAnswer)
                        ' Only the length is checked. Any two characters are accepted as the
                        ' one-byte path, and the prompt repeats until two characters are entered
                        ' or the user cancels.
                        If StrLen <> 2 Then
                            IntResponse = (MsgBox("Invalid Output Path Value", MsgBoxStyle.Critical, "Error"))
                        Else
                            OutputPathString = InputAnswer
                            Exit Do
                        End If
                    Loop
                Else
                    ' The code is read from Text rather than SelectedIndex, so it comes straight
                    ' from the item's prefix.
                    OutputPathString = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
                End If
            End If

            'START TONE GEN (Handles Up to 4 Freqs
            CommP2K("AUDIO", AnsP2K, "0001" & OutputPathString & LeftChanString & RightChanString & Dec2Hex(Val(TextBoxAUDIOVolume.Text), 1) & NumFreqString & Freq1hex & Level1hex & Freq2hex & Level2hex & Freq3hex & Level3hex & Freq4hex & Level4hex, "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'AUDIO PLAY MEDIA TONE GEN
    Private Sub ButtonAUDIOPlayMediaFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAUDIOPlayMediaFile.Click

        Try

            Dim LeftChanString, RightChanString, OutputPathString As String

            LeftChanString = ""
            RightChanString = ""
            OutputPathString = ""

            'Get Chan Mute status.
            If CheckBoxAUDIOLeftChanMute.Checked = True Then
                LeftChanString = "01"
            Else
                LeftChanString = "00"
            End If

            If CheckBoxAUDIORightChanMute.Checked = True Then
                RightChanString = "01"
            Else
                RightChanString = "00"
            End If

            'Get Output Path
            Dim StrLen As Integer
            Dim Selection As String

            If ComboBoxAUDIOOutput.SelectedIndex = -1 Then
                IntResponse = (MsgBox("Not a Valid Selection for Output Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            Else
                'Get the Output Path
                Selection = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
                If Selection = "99" Then

                    'Manual Entry of Output Path
                    Do
                        InputAnswer = InputBox("Enter Output Path (1 Byte Hex)", "Output Path Manual Entry")
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        StrLen = Len(InputAnswer)
                        If StrLen <> 2 Then
                            IntResponse = (MsgBox("Invalid Output Path Value", MsgBoxStyle.Critical, "Error"))
                        Else
                            OutputPathString = InputAnswer
                            Exit Do
                        End If
                    Loop
                Else
                    OutputPathString = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
                End If
            End If

            ' Same layout as the tone command up to the volume byte. Then the file name follows,
            ' as produced by Ascii2UnicodeHex, closed by a trailing 00.
            CommP2K("AUDIO", AnsP2K, "0002" & OutputPathString & LeftChanString & RightChanString & Dec2Hex(Val(TextBoxAUDIOVolume.Text), 1) & Ascii2UnicodeHex(TextBoxAUDIOMediaFile.Text) & "00", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'START LOOPBACK
    Private Sub ButtonAUDIOStartLoopback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAUDIOStartLoopback.Click

        Try

            Dim LeftChanString, RightChanString, OutputPathString, InputPathString As String

            LeftChanString = ""
            RightChanString = ""
            OutputPathString = ""
            InputPathString = ""

            'Get Chan Mute status.
            If CheckBoxAUDIOLeftChanMute.Checked = True Then
                LeftChanString = "01"
            Else
                LeftChanString = "00"
            End If

            If CheckBoxAUDIORightChanMute.Checked = True Then
                RightChanString = "01"
            Else
                RightChanString = "00"
            End If

            'Get Output Path
            Dim StrLen As Integer
            Dim Selection As String

            ' All three selections are checked before any manual-entry prompt. A missing selection
            ' therefore stops the handler before the user is asked to type a path.
            If ComboBoxAUDIOOutput.SelectedIndex = -1 Then
                IntResponse = (MsgBox("Not a Valid Selection for Output Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If ComboBoxAUDIOInput.SelectedIndex = -1 Then
                IntResponse = (MsgBox("Not a Valid Selection for Input Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If ComboBoxAUDIOLoopbackType.SelectedIndex = -1 Then
                IntResponse = (MsgBox("Not a Valid Selection for Loopback Type", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Get the Output Path
            Selection = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
            If Selection = "99" Then

                'Manual Entry of Output Path
                Do
                    InputAnswer = InputBox("Enter Output Path (1 Byte Hex)", "Output Path Manual Entry")
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    StrLen = Len(InputAnswer)
                    If StrLen <> 2 Then
                        IntResponse = (MsgBox("Invalid Output Path Value", MsgBoxStyle.Critical, "Error"))
                    Else
                        OutputPathString = InputAnswer
                        Exit Do
                    End If
                Loop
            Else
                OutputPathString = Mid(ComboBoxAUDIOOutput.Text, 1, 2)
            End If

            'Get Input Path
            Selection = Mid(ComboBoxAUDIOInput.Text, 1, 2)
            If Selection = "99" Then

                Do
                    InputAnswer = InputBox("Enter Input Path (1 Byte Hex)", "Input Path Manual Entry")
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    StrLen = Len(InputAnswer)
                    If StrLen <> 2 Then
                        IntResponse = (MsgBox("Invalid Input Path Value", MsgBoxStyle.Critical, "Error"))
                    Else
                        InputPathString = InputAnswer
                        Exit Do
                    End If
                Loop
            Else
                InputPathString = Mid(ComboBoxAUDIOInput.Text, 1, 2)
            End If

            ' In this command the input path comes before the output path, unlike the other AUDIO
            ' commands. The last byte is the two-digit prefix of the loopback type item.
            CommP2K("AUDIO", AnsP2K, "0003" & InputPathString & OutputPathString & LeftChanString & RightChanString & Dec2Hex(Val(TextBoxAUDIOVolume.Text), 1) & Mid(ComboBoxAUDIOLoopbackType.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'AUDIO SAMPLE AUDIO
    Private Sub ButtonAUDIOSampleAudio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAUDIOSampleAudio.Click

        Try

            Dim Selection, InputPathString, ProcessorString As String
            Dim Found() As String
            Dim StrLen As Integer
            Dim I As Integer

            InputPathString = ""
            ProcessorString = ""
            Found = Nothing

            ' BP is checked by the designer and both buttons share GroupBox5, so one of the two is
            ' always set.
            If RadioButtonAUDIOSampleProcessorBP.Checked = True Then
                ProcessorString = "00"
            ElseIf RadioButtonAUDIOSampleProcessorAP.Checked = True Then
                ProcessorString = "01"
            End If

            ' The segment count must be 1 to 255 so that it fits the single byte built by
            ' Dec2Hex(..., 1).
            If ComboBoxAUDIOInput.SelectedIndex = -1 Then
                IntResponse = (MsgBox("Not a Valid Selection for Input Path", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'get segment number
            If Val(TextBoxAUDIOSampleAudioNumSegments.Text) < 1 Or Val(TextBoxAUDIOSampleAudioNumSegments.Text) > 255 Then
                IntResponse = (MsgBox("Not a Valid entry for number of segments.  Must be 1-255.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Get Input Path
            Selection = Mid(ComboBoxAUDIOInput.Text, 1, 2)
            If Selection = "99" Then

                Do
                    InputAnswer = InputBox("Enter Input Path (1 Byte Hex)", "Input Path Manual Entry")
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    StrLen = Len(InputAnswer)
                    If StrLen <> 2 Then
                        IntResponse = (MsgBox("Invalid Input Path Value", MsgBoxStyle.Critical, "Error"))
                    Else
                        InputPathString = InputAnswer
                        Exit Do
                    End If
                Loop
            Else
                InputPathString = Mid(ComboBoxAUDIOInput.Text, 1, 2)
            End If

            ' Poll_After_Command is raised only for this exchange and cleared straight after it.
            Poll_After_Command = True
            Try
                'Read ADC
                CommP2K("AUDIO", AnsP2K, "0004" & InputPathString & "0000" & ProcessorString & Dec2Hex(Val(TextBoxAUDIOSampleAudioNumSegments.Text), 1), HexOut, True)
            Finally
                Poll_After_Command = False
            End Try

            If HexOut <> "" Then

                ' The reply starts with a two-byte sample count (4 hex characters); the rest is
                ' sample data. For example, a reply of 0002ABCD shows 2 samples and data ABCD.
                TextBoxAUDIOSampleAudioNumSamples.Text = CStr(Hex2Dec(Mid(HexOut, 1, 4), False))
                TextBoxAUDIOSampleAudioData.Text = Mid(HexOut, 5)
                'If Polling Data was returned, parse it.
                If PollingHexData <> "" Then
                    'Decode Polling Data

                    'Truncated Events types (ex. Charger insert/remove - 1-5 bytes)
                    'Will simply be ignored, and not displayed.  This way, if a
                    'Truncated event occurs, the text box results won't continuously
                    'Increment even when no new data is received.

                    'Parse the polling buffer into an Array.  This will allow easier
                    'Management of the data and can handle multiple or combinations
                    'Of event and async responses.

                    'Parse based on ID Header for no data returned.
                    Found = Split(PollingHexData, "010000000000")
                    ' Split removes every 010000000000 marker. Element 0, the text before the
                    ' first marker, is kept whole. Each later element loses its first 16
                    ' characters (P2K) or 24 (P2K05) before Join puts them back together with no
                    ' separator.
                    For I = 1 To UBound(Found)
                        If CmdFormat = "P2K" Then
                            'Strip out MSC Header ID 08001 and Length 0600
                            Found(I) = Mid(Found(I), 17)
                        ElseIf CmdFormat = "P2K05" Then
                            'Strip out MSC Header ID 08001 and Length 0600
                            Found(I) = Mid(Found(I), 25)
                        End If
                    Next I
                    'Add the Parsed and constructed buffer response to the Hex Data Textbox
                    TextBoxAUDIOSampleAudioData.Text = TextBoxAUDIOSampleAudioData.Text & Join(Found, "")
                End If

            Else
                ' An empty reply clears both boxes, so results from an earlier run are not left on
                ' screen.
                TextBoxAUDIOSampleAudioNumSamples.Text = "0"
                TextBoxAUDIOSampleAudioData.Text = ""
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'AP FLEX VERSION
    Private Sub ButtonAPFlexVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAPFlexVersion.Click

        Try

            'Get Mixed Model Setup File Version
            Dim Setup, Language, Resource, SecureSetup, SetupHsn As String
            Dim I As Short

            Setup = ""
            Language = ""
            Resource = ""
            SecureSetup = ""
            SetupHsn = ""
            I = 0

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            TextBoxAPFlexVersion.Text = ""

            'Send the Open File command to the Setup file
            CommP2K("FSAC", AnsP2K, "0001001204040404002F007500730072002F00730065007400750070002F0065007A0078005F00730065007400750070005F00760065007200730069006F006E002E0074007800740000", HexOut, True)

            ' 6 is the ACK value, as the PROX query also treats it. A failure on the Setup or
            ' Language file ends the handler without printing anything.
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                Exit Sub
            End If

            'Get the Setup file Version.  It is big endian ASCII.  Only the Major and Minor version are needed
            'Setup = Set of files required to reference the flash/fs file system
            'Language = List of Languages and Locales available on the device
            'Resource = Generic Data that can be used to configure a device.  Generally used for Fonts and UI
            Setup = ""
            ' Reads repeat until a frame equal to exactly 08. Every other frame is appended whole,
            ' so the loop ends only on that frame or on a non-ACK reply.
            Do
                'Send the Read File Command to the Setup File
                CommP2K("FSAC", AnsP2K, "0001000100000400", HexOut, True)

                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
                    Exit Sub
                Else
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                End If

                'If the current frame is 08 then this is the last frame
                If HexOut = "08" Then
                    'This is the last frame so exit the loop
                    Exit Do
                Else
                    'Concatenate the new information to the Setup variable
                    Setup = Setup & HexOut
                End If
            Loop

            'Send Close File Commmand to the Setup File
            CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                Exit Sub
            End If

            'Send the Open File command to the Language file
            CommP2K("FSAC", AnsP2K, "0001001204040404002F007500730072002F006C0061006E00670075006100670065002F0065007A0078005F006C0061006E00670075006100670065005F00760065007200730069006F006E002E0074007800740000", HexOut, True)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                Exit Sub
            End If

            'Get the Language file Version.  It is big endian ASCII.  Only the Major and Minor version are needed
            Language = ""
            Do
                'Send the Read File Command to the Language File
                CommP2K("FSAC", AnsP2K, "0001000100000400", HexOut, True)

                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
                    Exit Sub
                Else
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                End If

                'If the current frame is 08 then this is the last frame
                If HexOut = "08" Then
                    'This is the last frame so exit the loop
                    Exit Do
                Else
                    'Concatenate the new information to the Language variable
                    Language = Language & HexOut
                End If
            Loop

            'Send Close File Commmand to the Language File
            CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                Exit Sub
            End If

            'Send the Open File command to the Resource file
            CommP2K("FSAC", AnsP2K, "0001001204040404002F007500730072002F0064006100740061005F007200650073006F0075007200630065002F0065007A0078005F007200650073006F0075007200630065005F00760065007200730069006F006E002E0074007800740000", HexOut, True)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' From here on a failure jumps to Skip, so Setup and Language are still printed. A
            ' Resource failure skips the Secure Setup file entirely.
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                Resource = ""
                GoTo Skip
            End If

            'Get the Resource file Version.  It is big endian ASCII.  Only the Major and Minor version are needed
            Resource = ""
            Do
                'Send the Read File Command to the Resource File
                CommP2K("FSAC", AnsP2K, "0001000100000400", HexOut, True)

                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    Resource = ""
                    CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
                    GoTo Skip
                Else
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                End If

                'If the current frame is 08 then this is the last frame
                If HexOut = "08" Then
                    'This is the last frame so exit the loop
                    Exit Do
                Else
                    'Concatenate the new information to the Resource variable
                    Resource = Resource & HexOut
                End If
            Loop

            'Send Close File Commmand to the Resource File
            CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            'Send the Open File command to the Secure Setup file
            CommP2K("FSAC", AnsP2K, "0001001204040404002F007500730072002F00730065006300750072006500730065007400750070002F0065007A0078005F00730065007400750070005F00760065007200730069006F006E002E0074007800740000", HexOut, True)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' A failure here keeps Resource, so Skip prints it together with an empty SecureSetup.
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                SecureSetup = ""
                GoTo Skip
            End If

            'Get the Secure Setup file Version.  It is big endian ASCII.  Only the Major and Minor version are needed
            SecureSetup = ""
            Do
                'Send the Read File Command to the Secure Setup File
                CommP2K("FSAC", AnsP2K, "0001000100000400", HexOut, True)

                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    SecureSetup = ""
                    CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
                    GoTo Skip
                Else
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                End If

                'If the current frame is 08 then this is the last frame
                If HexOut = "08" Then
                    'This is the last frame so exit the loop
                    Exit Do
                Else
                    'Concatenate the new information to the Secure Setup variable
                    SecureSetup = SecureSetup & HexOut
                End If
            Loop

            'Send Close File Commmand to the Secure Setup File
            CommP2K("FSAC", AnsP2K, "00010004", HexOut, True)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            'Strip the ends off the strings so only Major.Minor is returned.
Skip:
            ' Walks the hex string one byte (two characters) at a time and drops every 00 and 0A
            ' byte. For example, 0031002E0032000A becomes 312E32, which Hex2Ascii turns into 1.2.
            SetupHsn = Setup
            Setup = ""
            For I = 1 To Len(SetupHsn) / 2
                If Mid(SetupHsn, (I * 2) - 1, 2) <> "00" Then
                    If Mid(SetupHsn, (I * 2) - 1, 2) <> "0A" Then
                        Setup = Setup & Mid(SetupHsn, (I * 2) - 1, 2)
                    End If
                End If
            Next I

            'Strip the ends off the strings so only Major.Minor is returned.
            SetupHsn = Language
            Language = ""
            For I = 1 To Len(SetupHsn) / 2
                If Mid(SetupHsn, (I * 2) - 1, 2) <> "00" Then
                    If Mid(SetupHsn, (I * 2) - 1, 2) <> "0A" Then
                        Language = Language & Mid(SetupHsn, (I * 2) - 1, 2)
                    End If
                End If
            Next I

            'Strip the ends off the strings so only Major.Minor is returned.
            If Resource <> "" Then
                ' SecureSetup is stripped only inside this block. When Resource ends up empty,
                ' SecureSetup is neither stripped nor printed, even if it was read.
                SetupHsn = Resource
                Resource = ""
                For I = 1 To Len(SetupHsn) / 2
                    If Mid(SetupHsn, (I * 2) - 1, 2) <> "00" Then
                        If Mid(SetupHsn, (I * 2) - 1, 2) <> "0A" Then
                            Resource = Resource & Mid(SetupHsn, (I * 2) - 1, 2)
                        End If
                    End If
                Next I

                'Strip the ends off the strings so only Major.Minor is returned.
                SetupHsn = SecureSetup
                SecureSetup = ""
                For I = 1 To Len(SetupHsn) / 2
                    If Mid(SetupHsn, (I * 2) - 1, 2) <> "00" Then
                        If Mid(SetupHsn, (I * 2) - 1, 2) <> "0A" Then
                            SecureSetup = SecureSetup & Mid(SetupHsn, (I * 2) - 1, 2)
                        End If
                    End If
                Next I
            End If

            ' Results go to the status window through PrintStatus, not to this text box.
            TextBoxAPFlexVersion.Text = "See Results window above"
            PrintStatus("NEW", 0)
            PrintStatus("Setup: " & Trim(Hex2Ascii(Setup, False)), 0)
            PrintStatus("Language: " & Trim(Hex2Ascii(Language, False)), 0)
            ' The Resource and SecureSetup lines are printed only when the Resource file produced
            ' data.
            If Resource <> "" Then
                PrintStatus("Resource: " & Trim(Hex2Ascii(Resource, False)), 0)
                PrintStatus("SecureSetup: " & Trim(Hex2Ascii(SecureSetup, False)), 0)
            End If
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'Enable PROX
    Private Sub ButtonPROXEnable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPROXEnable.Click

        Try

            'Enables the PROX processor.  This should be called once during Main initialization.

            CommP2K("PROX", AnsP2K, "0001", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'Disable PROX
    Private Sub ButtonPROXDisable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPROXDisable.Click

        Try

            CommP2K("PROX", AnsP2K, "0000", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'Query - Q0.  Will return just 1 byte if the PROX processor is disabled (00).
    'Any Flex version supports returning just the status (Q0).
    'The Nicollet hardware or greater is required to read the PROX value (Q0Q1).
    Private Sub ButtonPROXQuery_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPROXQuery.Click

        Try

            CommP2K("PROX", AnsP2K, "01", HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then 'ACK
                ' The first reply byte is the status. 00 means disabled, 01 means enabled, and any
                ' other value is shown as Unknown.
                If Mid(HexOut, 1, 2) = "00" Then
                    'Disabled - No PROX value will be returned in this case.
                    TextBoxPROXQuery.Text = "Disabled - "
                ElseIf Mid(HexOut, 1, 2) = "01" Then
                    TextBoxPROXQuery.Text = "Enabled - "
                Else
                    TextBoxPROXQuery.Text = "Unknown - "
                End If
                'Check for more data
                HexOut = Mid(HexOut, 3) 'Strips out the status leaving only the new data.
                ' Whatever follows the status byte is converted as a single number by Hex2Dec. For
                ' example, a reply of 010123 shows Enabled - 291. A one-byte reply leaves only the
                ' status.
                If Len(HexOut) > 0 Then
                    TextBoxPROXQuery.Text = TextBoxPROXQuery.Text & CStr(Hex2Dec(HexOut, False))
                End If
            Else
                ' Any reply other than ACK replaces the whole box with ERROR, and no reply data is
                ' shown.
                TextBoxPROXQuery.Text = "ERROR"
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
