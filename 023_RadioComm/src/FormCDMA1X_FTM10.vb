''' <summary>
''' Runs factory test mode operations on a CDMA 1X device from button clicks. Each handler sends a
''' named command through CommQC and colors its button green or red based on the reply left in
''' HexOut. Two handlers send a fixed "FFFF" payload and accept only an exact "0000" reply. The
''' sweep handler packs comma-separated text box values into one hex request, enables logging, and
''' sends the sweep with Poll_After_Command set. It then parses the log records found in
''' PollingHexData into the results box and disables logging again. HexOut, AnsQC, PollingHexData
''' and Poll_After_Command are shared with CommQC, so the order of calls here matters.
''' </summary>
Public Class FormCDMA1X_FTM10

    Private Sub ButtonLoadRFNV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadRFNV.Click

        Try
            ' Reset first so a green or red color from an earlier click does not remain if CommQC
            ' throws.
            ButtonLoadRFNV.BackColor = ButtonColorOrig
            CommQC("FTM_LOAD_RF_NV", AnsQC, "FFFF", HexOut, True)
            ' Only an exact "0000" counts as success; any other reply, including an empty one,
            ' turns the button red.
            If HexOut = "0000" Then
                ButtonLoadRFNV.BackColor = ButtonColorGreen
            Else
                ButtonLoadRFNV.BackColor = ButtonColorRed
            End If


        Catch ex As Exception
            ' On an exception the button keeps its reset color and ErrorHandler reports the error.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonTxRxFreqCalSweep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTxRxFreqCalSweep.Click

        Dim dlen As String = ""
        Dim command As String = "0C00"
        Dim carrier As String = ""
        Dim ch_count As String = ""
        Dim step_count As String = ""
        Dim step_len As String = ""
        Dim ch_list As String = ""
        Dim pdm_list As String = ""
        Dim agc_list As String = ""
        Dim pa_range_num_list As String = ""
        Dim rd_hdet_list As String = ""
        Dim rx_act_list As String = ""
        Dim lpm_list As String = ""

        Dim ary() As String
        Dim _len As String = ""
        Dim cnt1 As Integer
        Dim cnt2 As Integer
        Dim i As Integer
        Dim num_chs As Integer
        Dim num_steps As Integer
        Dim cnt As Integer
        ' Set just before FTM_LOG_ENABLE is sent, so the Catch knows whether logging has to be
        ' turned off.
        Dim logEnabled As Boolean = False


        Try

            'Setup parameters before sending the command
            ButtonTxRxFreqCalSweep.BackColor = ButtonColorOrig
            RichTextBoxTxRxFreqCalSweepResults.Clear()

            'See if Primary Path or Diversity radio button is selected
            If RadioButtonTxRxFreqCalSweepPrimary.Checked = True Then carrier = "0000"
            ' If neither radio button is checked, carrier stays empty and contributes nothing to
            ' the request.
            If RadioButtonTxRxFreqCalSweepDiversity.Checked = True Then carrier = "0100"

            'Channel Count
            ary = Split(TextBoxTxRxFreqCalSweepChanList.Text, ",")
            ' Split always returns at least one element, so an empty box counts as one channel
            ' whose Val is 0.
            cnt1 = UBound(ary) + 1
            ch_count = Dec2Hex(cnt1, 1)

            'Do channel list
            ch_list = ""
            For i = 0 To UBound(ary)
                ' Each channel is written with Dec2Hex width 2 and passed through ByteSwap, the
                ' same width and swap the decode reverses when it reads four hex characters per
                ' channel.
                ch_list = ch_list & ByteSwap(Dec2Hex(Val(ary(i)), 2))
            Next i

            'pdm value list
            ary = Split(TextBoxTxRxFreqCalSweepTxPDMList.Text, ",")
            cnt2 = UBound(ary) + 1
            ' The step count comes from the PDM list alone; the AGC, PA range, HDET, Rx action and
            ' LPM lists are expected to hold the same number of entries, because their own counts
            ' are never sent or checked.
            step_count = Dec2Hex(cnt2, 1)

            'Do pdm value list
            pdm_list = ""
            For i = 0 To UBound(ary)
                pdm_list = pdm_list & ByteSwap(Dec2Hex(Val(ary(i)), 2))
            Next i

            'agc value list
            ary = Split(TextBoxTxRxFreqCalSweepExpectedAGCList.Text, ",")
            agc_list = ""
            For i = 0 To UBound(ary)
                agc_list = agc_list & ByteSwap(Dec2Hex(Val(ary(i)), 2))
            Next i

            step_len = ByteSwap(Dec2Hex(CDbl(NumericUpDownTxRxFreqCalSweepStepLength.Value), 2))
            ' Worked example: 3 channels and 4 steps give 6 + 2*3 + 8*4 = 44.
            dlen = ByteSwap(Dec2Hex(6 + (2 * cnt1) + (8 * cnt2), 2))

            'PA Range List
            ary = Split(TextBoxTxRxFreqCalSweepPARangeList.Text, ",")
            pa_range_num_list = ""
            For i = 0 To UBound(ary)
                ' These four lists use width 1 with no ByteSwap, matching the two hex characters
                ' per entry read back during decode.
                pa_range_num_list = pa_range_num_list & Dec2Hex(Val(ary(i)), 1)
            Next i

            'Read HDET List
            ary = Split(TextBoxTxRxFreqCalSweepReadHDETList.Text, ",")
            rd_hdet_list = ""
            For i = 0 To UBound(ary)
                rd_hdet_list = rd_hdet_list & Dec2Hex(Val(ary(i)), 1)
            Next i

            'Rx Action List
            ary = Split(TextBoxTxRxFreqCalSweepRxActionList.Text, ",")
            rx_act_list = ""
            For i = 0 To UBound(ary)
                rx_act_list = rx_act_list & Dec2Hex(Val(ary(i)), 1)
            Next i

            'Rx Lpm List
            ary = Split(TextBoxTxRxFreqCalSweepRxLPMList.Text, ",")
            lpm_list = ""
            For i = 0 To UBound(ary)
                lpm_list = lpm_list & Dec2Hex(Val(ary(i)), 1)
            Next i


            'Add _len variable that contains the total lengh of log in log mask
            _len = ByteSwap(Dec2Hex(18 + (8 * cnt2) + (2 * cnt1) + (4 * cnt2 * cnt1), 4))


            'Enable Log
            logEnabled = True
            ' The payload starts with "0B00", the same log id the decode checks and
            ' FTM_LOG_DISABLE sends.
            CommQC("FTM_LOG_ENABLE", AnsQC, "0B0014000000" + _len, HexOut, True)
            ' Set only around the sweep command and cleared again on both the success path and the
            ' exception path.
            Poll_After_Command = True


            ' Fields are joined in a fixed order with no separators, so each one must have exactly
            ' the width built above.
            CommQC("FTM_TX_RX_FREQ_CAL_SWEEP", AnsQC, dlen & command & carrier & _
                     ch_count & step_count & _
                     step_len & _
                     ch_list & _
                     pdm_list & _
                     agc_list & _
                     pa_range_num_list & _
                     rd_hdet_list & _
                     rx_act_list & _
                     lpm_list, _
                     HexOut, True)


            'Decode log data
            If Mid(HexOut, 9, 4) = "0000" Then
                ' PollingHexData may hold several records back to back; each pass consumes one
                ' record's characters from the front of the string.
                While True
                    Dim ember As String = ""
                    Dim _ch_list As String = ""

                    ButtonTxRxFreqCalSweep.BackColor = ButtonColorGreen


                    ' Drops the 24-hex-character header that precedes each record's log id.
                    PollingHexData = Mid(PollingHexData, 25)
                    If Mid(PollingHexData, 1, 4) = "0B00" Then
                        PollingHexData = Mid(PollingHexData, 5)


                        'Display Rx Chain
                        RichTextBoxTxRxFreqCalSweepResults.AppendText("Rx Chain:" & ByteSwap(Mid(PollingHexData, 1, 4)))

                        'Display Num of Channels
                        num_chs = Hex2Dec(Mid(PollingHexData, 5, 2), False)
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Num Freqs:" & num_chs)

                        'Display Num of Steps
                        num_steps = Hex2Dec(Mid(PollingHexData, 7, 2), False)
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Num Steps:" & num_steps)
                        PollingHexData = Mid(PollingHexData, 9)

                        'Display Channel List
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Channel List:")
                        ember = ""
                        ' Each channel takes four hex characters and is byte-swapped back,
                        ' mirroring how it was sent.
                        For cnt = 1 To num_chs
                            If cnt = 1 Then
                                ember = Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            Else
                                ember = ember & "," & Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 5)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & ember)


                        'Display Tx PDM List
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Tx PDM List:")
                        _ch_list = ""
                        For cnt = 1 To num_steps
                            If cnt = 1 Then
                                _ch_list = Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 5)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)


                        'Display Expected AGC Value List
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Expected AGC Value List:")
                        _ch_list = ""
                        For cnt = 1 To num_steps
                            If cnt = 1 Then
                                _ch_list = Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 5)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)


                        'Display Rx Results
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Rx Results:")
                        _ch_list = ""
                        ' There is one Rx result per step per channel. For example, 4 steps and 3
                        ' channels read 12 values, or 48 hex characters.
                        For cnt = 1 To (num_steps * num_chs)
                            If cnt = 1 Then
                                _ch_list = Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 5)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)


                        'Display PA Range List
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "PA Range List:")
                        _ch_list = ""
                        For cnt = 1 To num_steps
                            If cnt = 1 Then
                                ' The one-byte lists take two hex characters each and are not
                                ' byte-swapped.
                                _ch_list = Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 3)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)


                        'Display Read HDET List
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Read HDET List:")
                        _ch_list = ""
                        For cnt = 1 To num_steps
                            If cnt = 1 Then
                                _ch_list = Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 3)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)

                        'Display HDET Results
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "HDET Results:")
                        _ch_list = ""
                        For cnt = 1 To (num_steps * num_chs)
                            If cnt = 1 Then
                                _ch_list = Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(ByteSwap(Mid(PollingHexData, 1, 4)), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 5)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)


                        'Display RxAction List
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Rx Action List:")
                        _ch_list = ""
                        For cnt = 1 To num_steps
                            If cnt = 1 Then
                                _ch_list = Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 3)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)


                        'Display Rx LPM List
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & "Rx LPM List:")
                        _ch_list = ""
                        For cnt = 1 To num_steps
                            If cnt = 1 Then
                                _ch_list = Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            Else
                                _ch_list = _ch_list & "," & Hex2Dec(Mid(PollingHexData, 1, 2), False)
                            End If

                            PollingHexData = Mid(PollingHexData, 3)
                        Next cnt
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & _ch_list)

                        ' Twenty-four characters or fewer cannot hold another header plus log id,
                        ' so parsing stops; otherwise the loop reads the next record.
                        If Len(PollingHexData) <= 24 Then
                            Exit While
                        End If
                    Else
                        ' On an unexpected log id, the remaining raw data is shown and parsing
                        ' ends.
                        RichTextBoxTxRxFreqCalSweepResults.AppendText("Invalid Log ID value received")
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & PollingHexData)
                        Exit While
                    End If
                End While


            Else
                ' Maps the three known nonzero status codes to messages; any other status is shown
                ' raw together with the full reply.
                Select Case Mid(HexOut, 9, 4)
                    Case "0100"
                        RichTextBoxTxRxFreqCalSweepResults.AppendText("Steps Invalid Error")
                    Case "0200"
                        RichTextBoxTxRxFreqCalSweepResults.AppendText("Freqs Invalid Error")
                    Case "0400"
                        RichTextBoxTxRxFreqCalSweepResults.AppendText("Step Len Invalid Error")
                    Case Else
                        RichTextBoxTxRxFreqCalSweepResults.AppendText("Unknown Error")
                        RichTextBoxTxRxFreqCalSweepResults.AppendText(vbCrLf & vbCrLf & HexOut)

                End Select
                ButtonTxRxFreqCalSweep.BackColor = ButtonColorRed
            End If

            ' Polling is cleared before FTM_LOG_DISABLE, in the same order used in the Catch.
            Poll_After_Command = False

            'Disable Log          
            CommQC("FTM_LOG_DISABLE", AnsQC, "0B00", HexOut, True)

        Catch ex As Exception
            ' Logging is disabled only if enabling was attempted. The inner Try ignores a failed
            ' disable so that ErrorHandler still receives the original exception.
            If logEnabled Then
                Poll_After_Command = False
                Try
                    CommQC("FTM_LOG_DISABLE", AnsQC, "0B00", HexOut, True)
                Catch
                End Try
            End If
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same pattern as the RF NV load: reset the color, send "FFFF", and go green only on
    ''' an exact "0000" reply.
    ''' </summary>
    Private Sub ButtonDoInternalDeviceCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                        ButtonDoInternalDeviceCal.Click

        Try

            ButtonDoInternalDeviceCal.BackColor = ButtonColorOrig
            CommQC("FTM_DO_INTERNAL_DEVICE_CAL", AnsQC, "FFFF", HexOut, True)
            If HexOut = "0000" Then
                ButtonDoInternalDeviceCal.BackColor = ButtonColorGreen
            Else
                ButtonDoInternalDeviceCal.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
