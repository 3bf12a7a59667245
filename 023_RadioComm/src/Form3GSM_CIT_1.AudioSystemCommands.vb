#Region " Option Statements "

Option Explicit On 

#End Region

Partial Friend Class Form3GSM_CIT_1
    Inherits System.Windows.Forms.Form

#Region " Audio Tab Control Routines "

    ''' <summary>
    ''' The payload is the enable/disable code followed by the device code. For example, Enable with
    ''' an item beginning "03" sends "0103".
    ''' </summary>
    Private Sub ButtonAUD_CTRL_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles ButtonAUD_CTRL.Click
        'Performs the executable functionality associated with the CTRL_AUD button on the GSM Audio 
        '  Tab Control.

        Try

            'Initialize String Data Type Variables:
            Dim CmdVal As String = ""
            Dim CntlVal As String = ""

            ' Only the first two characters of the selected item are sent, so each item must begin
            ' with its two-character code.
            If ComboBoxAUD_CTRL.SelectedIndex = -1 Then
                'NULL Data Not Allowed
                IntResponse = CShort(MsgBox("Not a Valid Selection for Device/Process parameter.", _
                                             MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Determine the Control Value being Sent:
            If RadioButtonAUD_CTRLEnable.Checked Then
                CmdVal = "01"
            End If
            ' If neither Enable nor Disable is checked, CmdVal stays "" and only the two-character
            ' control code is sent.
            If RadioButtonAUD_CTRLDisable.Checked Then
                CmdVal = "00"
            End If

            'Determine the Audio Control value selected:
            CntlVal = Microsoft.VisualBasic.Mid$(ComboBoxAUD_CTRL.Text, 1, 2)

            'Call the Phone Communication Routine:
            CommP2K("AUD_CTRL", AnsP2K, CmdVal & CntlVal, "", True)

        Catch ex As Exception

            ' Any exception from the send or from a conversion is handed to ErrorHandler, so none
            ' escapes the click event.
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonAUD_TN_LSTEnable_Click( _
                                            ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles ButtonAUD_TN_LSTEnable.Click
        'Performs the executable functionality associated with the TN_LSTEnable button on
        '  the GSM Audio Tab Control.

        Try

            ' Only the length is checked. Any four characters are sent after the "01" prefix.
            If Len(TextBoxAUD_TN_LSTTone.Text) <> 4 Then
                'Incorrect Entry:
                IntResponse = CShort( _
                        MsgBox("Not a Valid Tone -- Must be 2 Bytes (4 characters)", _
                               MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Reset the System Button Color to the Original Color:
            ButtonAUD_TN_LSTEnable.BackColor = ButtonColorOrig
            ButtonAUD_TN_LSTDisable.BackColor = ButtonColorOrig

            'Call the Phone Communication Routine:
            CommP2K("AUD_TN_LST", AnsP2K, "01" & TextBoxAUD_TN_LSTTone.Text, "", True)

            ' Only a response of 6 counts as success. Any other value turns the button red.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ButtonAUD_TN_LSTEnable.BackColor = ButtonColorGreen
            Else
                ButtonAUD_TN_LSTEnable.BackColor = ButtonColorRed
            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Sends the same tone text as the Enable button, but with a "00" prefix instead of "01".
    ''' </summary>
    Private Sub ButtonAUD_TN_LSTDisable_Click( _
                                              ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles ButtonAUD_TN_LSTDisable.Click
        'Performs the executable functionality associated with the TN_LSTDisable button on
        '  the GSM Audio Tab Control.

        Try

            ' Same four-character rule as the Enable button.
            If Len(TextBoxAUD_TN_LSTTone.Text) <> 4 Then
                'Incorrect Entry:
                IntResponse = CShort( _
                        MsgBox("Not a Valid Tone -- Must be 2 Bytes (4 characters)", _
                               MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Reset the System Button Color to the Original Color:
            ButtonAUD_TN_LSTEnable.BackColor = ButtonColorOrig
            ButtonAUD_TN_LSTDisable.BackColor = ButtonColorOrig

            'Call the Phone Communication Routine:
            CommP2K("AUD_TN_LST", AnsP2K, "00" & TextBoxAUD_TN_LSTTone.Text, "", True)

            ' Only a response of 6 turns the Disable button green.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ButtonAUD_TN_LSTDisable.BackColor = ButtonColorGreen
            Else
                ButtonAUD_TN_LSTDisable.BackColor = ButtonColorRed
            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonAUD_LPBK_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles ButtonAUD_LPBK.Click
        'Performs the executable functionality associated with the LPBK_AUD button on the GSM Audio 
        '  Tab Control.

        Try

            'Initialize String Data Type Variables:
            Dim CmdVal As String = ""
            Dim CntlVal As String = ""

            ' Same rule as the audio control: the item must begin with its two-character loopback
            ' code.
            If ComboBoxAUD_LPBK.SelectedIndex = -1 Then
                'NULL Data Not Allowed
                IntResponse = CShort(MsgBox("Not a Valid Selection for Loopback Type parameter.", _
                                             MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Determine the Loopback Control Value being Sent:
            If RadioButtonAUD_LPBKEnable.Checked Then
                CmdVal = "01"
            End If
            ' With neither radio button checked, only the loopback type is sent.
            If RadioButtonAUD_LPBKDisable.Checked Then
                CmdVal = "00"
            End If

            'Determine the Loopback Control Type selected:
            CntlVal = Microsoft.VisualBasic.Mid$(ComboBoxAUD_LPBK.Text, 1, 2)

            'Call the Phone Communication Routine:
            CommP2K("AUD_LPB", AnsP2K, CmdVal & CntlVal, "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' The "00" prefix selects a write of the level. The Get button sends "01" instead.
    ''' </summary>
    Private Sub ButtonAUD_LVLSet_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles ButtonAUD_LVLSet.Click
        'Performs the executable functionality associated with the LVLSet button on the GSM Audio 
        '  Tab Control.

        Try

            'Call the Phone Communication Routine:
            CommP2K("AUD_LVL", AnsP2K, "00" & Dec2Hex(CDbl(NumericUpDownAUD_LVL.Value), 2), "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Sends "01" to read the level back, while the Set button sends "00" followed by the value.
    ''' HexOut receives the reply.
    ''' </summary>
    Private Sub ButtonAUD_LVLGet_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles ButtonAUD_LVLGet.Click
        'Performs the executable functionality associated with the LVLGet button on the GSM Audio 
        '  Tab Control.

        Try

            'Call the Phone Communication Routine:
            CommP2K("AUD_LVL", AnsP2K, "01", HexOut, True)

            ' Setting NumericUpDown.Value outside its Minimum to Maximum range throws
            ' ArgumentOutOfRangeException. That exception ends up in ErrorHandler below, and the
            ' box keeps its old value.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                'COM Port OK:
                NumericUpDownAUD_LVL.Value = CType(Hex2Dec(HexOut, False), Decimal)
            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Both combo selections are needed before anything is sent. Cancelling either manual prompt
    ''' sends nothing.
    ''' </summary>
    Private Sub ButtonAUD_PATH_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles ButtonAUD_PATH.Click
        'Performs the executable functionality associated with the PATH button on the GSM Audio 
        '  Tab Control.

        Try

            If ComboBoxAUD_PATHInput.SelectedIndex = -1 Then
                'NULL Data Not Allowed
                IntResponse = CShort(MsgBox("Not a Valid Selection for Input Path", _
                                             MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If ComboBoxAUD_PATHOutput.SelectedIndex = -1 Then
                'NULL Data Not Allowed
                IntResponse = CShort(MsgBox("Not a Valid Selection for Output Path", _
                                             MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Set the Audio Path Mute Selections:
            Dim RightChanMute, LeftChanMute As String
            ' The payload order is input, output, left mute, right mute, even though right is
            ' worked out first. For example, input "01", output "02" with only the left channel
            ' muted gives "01020100".
            If CheckBoxAUD_PATHRightChanMute.Checked Then
                RightChanMute = "01"
            Else
                RightChanMute = "00"
            End If
            If CheckBoxAUD_PATHLeftChanMute.Checked Then
                LeftChanMute = "01"
            Else
                LeftChanMute = "00"
            End If

            'Get the User Selected Path Input:
            Dim InputPath As String
            InputPath = Microsoft.VisualBasic.Mid$(ComboBoxAUD_PATHInput.Text, 1, 2)

            'If the Manual Selected was chosen, prompt user for path value:
            If InputPath = "99" Then

                ' The prompt repeats until exactly two characters are entered. The entry is not
                ' checked as hex before it is sent.
                Do

                    'Prompt User to Enter the Path Value:
                    InputAnswer = InputBox("Enter the Audio Input Path as a 1 byte hex value.", _
                                                "Audio Path Input Manual Entry", "00")

                    ' InputBox returns "" both on Cancel and on an emptied box. Either way nothing
                    ' is sent.
                    If InputAnswer = "" Then
                        'User Clicked Cancel, Exit Subroutine:
                        Exit Sub
                    End If

                    InputPath = InputAnswer

                Loop Until Len(InputPath) = 2

            End If

            'Get the User Selected Path Output:
            Dim OutputPath As String
            OutputPath = Microsoft.VisualBasic.Mid$(ComboBoxAUD_PATHOutput.Text, 1, 2)

            'If the Manual Selected was chosen, prompt user for path value:
            If OutputPath = "99" Then

                Do

                    'Prompt User to Enter the Path Value:
                    InputAnswer = InputBox("Enter the Audio Output Path as a 1 byte hex value.", _
                                                "Audio Path Output Manual Entry", "00")

                    If InputAnswer = "" Then
                        'User Clicked Cancel, Exit Subroutine:
                        Exit Sub
                    End If

                    OutputPath = InputAnswer

                Loop Until Len(OutputPath) = 2

            End If

            'Call the Phone Communication Routine:
            CommP2K("AUD_PATH", AnsP2K, InputPath & OutputPath & LeftChanMute & _
                            RightChanMute, "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub RadioButtonAUD_TN_GEN1Freq_CheckedChanged( _
                                                         ByVal sender As System.Object, _
                                                         ByVal e As System.EventArgs) _
                                                         Handles RadioButtonAUD_TN_GEN1Freq. _
                                                         CheckedChanged
        'Checks for a change in the radio button associated with 1 Frequency being generated
        '   on the GSM Audio Tone Generator tab:

        Try

            ' While Form3GSM_CIT_1Ptr is Nothing, no control is touched, so a CheckedChanged
            ' raised before it is set changes nothing.
            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub

            ' CheckedChanged fires on the button being cleared as well as on the one being
            ' checked. Only the newly checked button changes the fields, so the two events cannot
            ' overwrite each other.
            If sender.Checked Then

                'Desensitize the Components associated with unused tones:
                TextBoxAUD_TN_GENFreq2.Enabled = False
                LabelAUD_TN_GENFrequency2.Enabled = False
                TextBoxAUD_TN_GENLevel2.Enabled = False
                LabelAUD_TN_GENLevel2.Enabled = False
                TextBoxAUD_TN_GENFreq3.Enabled = False
                LabelAUD_TN_GENFrequency3.Enabled = False
                TextBoxAUD_TN_GENLevel3.Enabled = False
                LabelAUD_TN_GENLevel3.Enabled = False
                TextBoxAUD_TN_GENFreq4.Enabled = False
                LabelAUD_TN_GENFrequency4.Enabled = False
                TextBoxAUD_TN_GENLevel4.Enabled = False
                LabelAUD_TN_GENLevel4.Enabled = False

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub RadioButtonAUD_TN_GEN2Freqs_CheckedChanged( _
                                                         ByVal sender As System.Object, _
                                                         ByVal e As System.EventArgs) _
                                                         Handles RadioButtonAUD_TN_GEN2Freqs. _
                                                         CheckedChanged
        'Checks for a change in the radio button associated with 2 Frequencies being generated
        '   on the GSM Audio Tone Generator tab:

        Try

            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub

            If sender.Checked Then

                'Desensitize the Components associated with unused tones:
                TextBoxAUD_TN_GENFreq2.Enabled = True
                LabelAUD_TN_GENFrequency2.Enabled = True
                TextBoxAUD_TN_GENLevel2.Enabled = True
                LabelAUD_TN_GENLevel2.Enabled = True
                TextBoxAUD_TN_GENFreq3.Enabled = False
                LabelAUD_TN_GENFrequency3.Enabled = False
                TextBoxAUD_TN_GENLevel3.Enabled = False
                LabelAUD_TN_GENLevel3.Enabled = False
                TextBoxAUD_TN_GENFreq4.Enabled = False
                LabelAUD_TN_GENFrequency4.Enabled = False
                TextBoxAUD_TN_GENLevel4.Enabled = False
                LabelAUD_TN_GENLevel4.Enabled = False

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub RadioButtonAUD_TN_GEN3Freqs_CheckedChanged( _
                                                         ByVal sender As System.Object, _
                                                         ByVal e As System.EventArgs) _
                                                         Handles RadioButtonAUD_TN_GEN3Freqs. _
                                                         CheckedChanged
        'Checks for a change in the radio button associated with 3 Frequencies being generated
        '   on the GSM Audio Tone Generator tab:

        Try

            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub

            If sender.Checked Then

                'Desensitize the Components associated with unused tones:
                TextBoxAUD_TN_GENFreq2.Enabled = True
                LabelAUD_TN_GENFrequency2.Enabled = True
                TextBoxAUD_TN_GENLevel2.Enabled = True
                LabelAUD_TN_GENLevel2.Enabled = True
                TextBoxAUD_TN_GENFreq3.Enabled = True
                LabelAUD_TN_GENFrequency3.Enabled = True
                TextBoxAUD_TN_GENLevel3.Enabled = True
                LabelAUD_TN_GENLevel3.Enabled = True
                TextBoxAUD_TN_GENFreq4.Enabled = False
                LabelAUD_TN_GENFrequency4.Enabled = False
                TextBoxAUD_TN_GENLevel4.Enabled = False
                LabelAUD_TN_GENLevel4.Enabled = False

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub RadioButtonAUD_TN_GEN4Freqs_CheckedChanged( _
                                                         ByVal sender As System.Object, _
                                                         ByVal e As System.EventArgs) _
                                                         Handles RadioButtonAUD_TN_GEN4Freqs. _
                                                         CheckedChanged
        'Checks for a change in the radio button associated with 4 Frequencies being generated
        '   on the GSM Audio Tone Generator tab:

        Try

            If Form3GSM_CIT_1Ptr Is Nothing Then Exit Sub

            If sender.Checked Then

                'Sensitize the Components associated with all tones:
                TextBoxAUD_TN_GENFreq2.Enabled = True
                LabelAUD_TN_GENFrequency2.Enabled = True
                TextBoxAUD_TN_GENLevel2.Enabled = True
                LabelAUD_TN_GENLevel2.Enabled = True
                TextBoxAUD_TN_GENFreq3.Enabled = True
                LabelAUD_TN_GENFrequency3.Enabled = True
                TextBoxAUD_TN_GENLevel3.Enabled = True
                LabelAUD_TN_GENLevel3.Enabled = True
                TextBoxAUD_TN_GENFreq4.Enabled = True
                LabelAUD_TN_GENFrequency4.Enabled = True
                TextBoxAUD_TN_GENLevel4.Enabled = True
                LabelAUD_TN_GENLevel4.Enabled = True

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonAUD_TN_GENClear_Click( _
                                           ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles ButtonAUD_TN_GENClear.Click
        'Clears the text associated with the Tone Generator on the Audio tab for the GSM
        '   CIT:

        Try

            TextBoxAUD_TN_GENFreq1.Text = ""
            ' Levels are reset to a 4-character value rather than left empty, so a later Start
            ' passes the level length check. The empty frequencies are read by Val as 0 Hz.
            TextBoxAUD_TN_GENLevel1.Text = "7FFF"
            TextBoxAUD_TN_GENFreq2.Text = ""
            TextBoxAUD_TN_GENLevel2.Text = "7FFF"
            TextBoxAUD_TN_GENFreq3.Text = ""
            TextBoxAUD_TN_GENLevel3.Text = "7FFF"
            TextBoxAUD_TN_GENFreq4.Text = ""
            TextBoxAUD_TN_GENLevel4.Text = "7FFF"
            ' If this button was not already checked, this raises its CheckedChanged, which
            ' disables the fields for tones 2 to 4.
            RadioButtonAUD_TN_GEN1Freq.Checked = True

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Start prefixes its payload with "01", while Stop sends the fixed payload "0000".
    ''' </summary>
    Private Sub ButtonAUD_TN_GENStop_Click( _
                                           ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles ButtonAUD_TN_GENStop.Click
        'Stops the tone generator from generating a tone:

        Try

            'Call the Phone Communication Routine:
            CommP2K("AUD_TN_GEN", AnsP2K, "0000", "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Builds the AUD_TN_GEN payload from the tone count and a cosine-scaled frequency with a level
    ''' for each tone. Any failed check shows a message and sends nothing.
    ''' </summary>
    Private Sub ButtonAUD_TN_GENStart_Click( _
                                           ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles ButtonAUD_TN_GENStart.Click
        'Starts the tone generator:

        Try

            'Initialize the Data Type:
            Dim Command As String
            Dim Freq1, Freq2, Freq3, Freq4 As String
            Dim Level1, Level2, Level3, Level4 As String
            Dim FreqVal, Freq2Val, Freq3Val, Freq4Val As Double
            Dim SampleFreq As Integer

            'Clear the String Variables:
            Command = ""
            Freq1 = ""
            Level1 = ""
            Freq2 = ""
            Level2 = ""
            Freq3 = ""
            Level3 = ""
            Freq4 = ""
            Level4 = ""

            'Get the Audio Tone Generator Sampling frequency used for calculating the wav table:
            SampleFreq = CInt(Val(TextBoxAUD_TN_GENSamplingFreq.Text))

            ' If none of these radio buttons is checked, Command stays "". The later blocks are
            ' then skipped and only tone 1 is sent, with no count.
            If RadioButtonAUD_TN_GEN1Freq.Checked Then
                'One Frequency being Generated:
                Command = "01"
                Freq2 = ""
                Level2 = ""
                Freq3 = ""
                Level3 = ""
                Freq4 = ""
                Level4 = ""
            ElseIf RadioButtonAUD_TN_GEN2Freqs.Checked Then
                'Two Frequencies being Generated:
                Command = "02"
                Freq3 = ""
                Level3 = ""
                Freq4 = ""
                Level4 = ""
            ElseIf RadioButtonAUD_TN_GEN3Freqs.Checked Then
                'Three Frequencies being Generated:
                Command = "03"
                Freq4 = ""
                Level4 = ""
            ElseIf RadioButtonAUD_TN_GEN4Freqs.Checked Then
                'Four Frequencies being Generated:
                Command = "04"
            End If

            'Get the User Inputs and validate to ensure it is correct based on specs:
            FreqVal = Val(TextBoxAUD_TN_GENFreq1.Text)
            ' Val returns 0 for empty or non-numeric text, so a blank frequency box passes this
            ' check as 0 Hz.
            If FreqVal < 0 Or FreqVal > 3999 Then
                'Incorrect Entry:
                IntResponse = CShort( _
                        MsgBox( _
                                "Not a valid Freq for Freq. 1.  Must be between 0 and 3999 Hz.", _
                                MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            ' FreqVal is overwritten here: from this line on it holds 32768 times the cosine of
            ' one sample step, not Hz. With a sampling rate of 8000, 1000 Hz gives 32768 *
            ' cos(pi/4), about 23170.5. 2000 Hz gives 0, 0 Hz gives 32768, and tones above a
            ' quarter of the sampling rate give negative values.
            FreqVal = 32768 * Math.Cos(2 * Math.PI * (FreqVal / SampleFreq))
            Freq1 = Dec2Hex(FreqVal, 2)
            ' Only the length of the level is checked. The four characters go into the payload
            ' exactly as typed.
            If Len(TextBoxAUD_TN_GENLevel1.Text) <> 4 Then
                'Incorrect Entry:
                IntResponse = CShort( _
                        MsgBox( _
                                "Not a valid Level for Freq. 1.  Must be a 2 byte hex value.", _
                                MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            Level1 = TextBoxAUD_TN_GENLevel1.Text

            ' These blocks add up: tone 2 is read for 2, 3 or 4 tones, tone 3 for 3 or 4, and tone
            ' 4 only for 4. Unused tones leave their strings empty, so the payload gets shorter
            ' instead of being padded. It is "01", then the count, then a frequency and level pair
            ' for each tone in use.
            If Command = "02" Or Command = "03" Or _
                Command = "04" Then
                'Two or more Frequencies:
                Freq2Val = Val(TextBoxAUD_TN_GENFreq2.Text)
                If Freq2Val < 0 Or Freq2Val > 3999 Then
                    'Incorrect Entry:
                    IntResponse = CShort( _
                            MsgBox( _
                                    "Not a valid Freq for Freq. 2.  Must be between 0 and 3999 Hz.", _
                                    MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Freq2Val = 32768 * Math.Cos(2 * Math.PI * (Freq2Val / SampleFreq))
                Freq2 = Dec2Hex(Freq2Val, 2)
                If Len(TextBoxAUD_TN_GENLevel2.Text) <> 4 Then
                    'Incorrect Entry:
                    IntResponse = CShort( _
                            MsgBox( _
                                    "Not a valid Level for Freq. 2.  Must be a 2 byte hex value.", _
                                    MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Level2 = TextBoxAUD_TN_GENLevel2.Text
            End If

            If Command = "03" Or Command = "04" Then
                'Three or More Frequencies:
                Freq3Val = Val(TextBoxAUD_TN_GENFreq3.Text)
                If Freq3Val < 0 Or Freq3Val > 3999 Then
                    'Incorrect Entry:
                    IntResponse = CShort( _
                            MsgBox( _
                                    "Not a valid Freq for Freq. 3.  Must be between 0 and 3999 Hz.", _
                                    MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Freq3Val = 32768 * Math.Cos(2 * Math.PI * (Freq3Val / SampleFreq))
                Freq3 = Dec2Hex(Freq3Val, 2)
                If Len(TextBoxAUD_TN_GENLevel3.Text) <> 4 Then
                    'Incorrect Entry:
                    IntResponse = CShort( _
                            MsgBox( _
                                    "Not a valid Level for Freq. 3.  Must be a 2 byte hex value.", _
                                    MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Level3 = TextBoxAUD_TN_GENLevel3.Text
            End If

            If Command = "04" Then
                'Four Frequencies:
                Freq4Val = Val(TextBoxAUD_TN_GENFreq4.Text)
                If Freq4Val < 0 Or Freq4Val > 3999 Then
                    'Incorrect Entry:
                    IntResponse = CShort( _
                            MsgBox( _
                                    "Not a valid Freq for Freq. 4.  Must be between 0 and 3999 Hz.", _
                                    MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Freq4Val = 32768 * Math.Cos(2 * Math.PI * (Freq4Val / SampleFreq))
                Freq4 = Dec2Hex(Freq4Val, 2)
                If Len(TextBoxAUD_TN_GENLevel4.Text) <> 4 Then
                    'Incorrect Entry:
                    IntResponse = CShort( _
                            MsgBox( _
                                    "Not a valid Level for Freq. 4.  Must be a 2 byte hex value.", _
                                    MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                Level4 = TextBoxAUD_TN_GENLevel4.Text
            End If

            'Call the Phone Communication Routine:
            CommP2K( _
                    "AUD_TN_GEN", AnsP2K, _
                    "01" & Command & Freq1 & Level1 & Freq2 & Level2 & Freq3 & _
                    Level3 & Freq4 & Level4, "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region

#Region " System Tab Control Routines "

    Private Sub ButtonAUTOCYCLE_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles ButtonAUTOCYCLE.Click
        'Performs the executable functionality associated with the Autocycle button on the 
        '  System Tab Control.

        Try

            'Prompt user to determine if Radio should enter Autocycle Mode:
            DialogResult = MessageBox.Show( _
                    "You have chosen to start AUTOCYCLE Mode.  The only way to exit AUTOCYCLE Mode is to Power Cylce the Radio.  Are you sure you want to start AUTOCYCLE Mode?", _
                    "AUTOCYCLE Mode", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            ' Only an answer of No stops the command. Yes goes on to send AUTOCYCLE.
            If DialogResult = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            'Put the radio in Autocycle Mode:
            CommP2K("AUTOCYCLE", AnsP2K, "01", "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonFLASH_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles ButtonFLASH.Click
        'Performs the executable functionality associated with the Flash button on the 
        '  System Tab Control.

        Try

            'Prompt user to determine if Radio should be put in Flash Mode
            DialogResult = MessageBox.Show( _
                    "You have chosen to enter FLASH Mode.  The only way to exit FLASH Mode is to Power Cylce the Radio.  Are you sure you want to enter FLASH Mode?", _
                    "FLASH Mode", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            ' Only an answer of No stops the command. Yes goes on to send FLASH with an empty
            ' payload.
            If DialogResult = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            'Put the radio in Flash Mode:
            CommP2K("FLASH", AnsP2K, "", "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonINVM_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles ButtonINVM.Click
        'Performs the executable functionality associated with the INVM button on the 
        '  System Tab Control.

        Try

            ' The memory selection is sent as the first two characters of the chosen item, so each
            ' item must begin with its code.
            If ComboBoxINVM.SelectedIndex = -1 Then
                'NULL Data Not Allowed
                IntResponse = CShort(MsgBox("Not a Valid Selection for INVM", _
                                             MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            CommP2K("INVM", AnsP2K, Mid$(ComboBoxINVM.Text, 1, 2), "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonPWR_OFF_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles ButtonPWR_OFF.Click
        'Performs the executable functionality associated with the PWR_OFF button on the 
        '  System Tab Control.

        Try

            ' Unlike AUTOCYCLE and FLASH, this sends without asking for confirmation.
            CommP2K("PWR_OFF", AnsP2K, "", "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonRESTART_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles ButtonRESTART.Click
        'Performs the executable functionality associated with the RESTART button on the 
        '  System Tab Control.

        Try

            CommP2K("RESTART", AnsP2K, "", "", True)
            ' This runs after RESTART is sent, whatever response came back.
            Wait_Monitor(6.0)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region

End Class
