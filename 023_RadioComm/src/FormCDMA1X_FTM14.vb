''' <summary>
''' Sends polar-transmitter factory test commands from a form, with one button handler per command.
''' Each handler builds a hex-string payload from its text boxes and combo boxes and passes it to
''' CommQC with the command name. Button colours report the outcome: each handler first restores
''' ButtonColorOrig, then paints the button green or red after the call. The simple commands judge
''' success by the shared AnsQC flag, while the sweep and detector handlers inspect fixed character
''' positions of the reply string HexOut. Numeric fields go through Dec2Hex at a given width, and
''' list-based sweeps put a header computed from the element count in front of the values; any
''' exception goes to ErrorHandler.
''' </summary>
Public Class FormCDMA1X_FTM14

    ''' <summary>
    ''' Sends the path delay as one width-2 field passed through ByteSwap. Val turns empty or
    ''' non-numeric text into 0 rather than throwing, so a blank box still sends a command carrying
    ''' zero.
    ''' </summary>
    Private Sub ButtonSetPathDelay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetPathDelay.Click
        Try
            ' Resetting the colour before the call keeps a green or red left by an earlier click
            ' from being read as the result of this one.
            ButtonSetPathDelay.BackColor = ButtonColorOrig
            CommQC("FTM_POLAR_SET_PATH_DELAY", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxSetPathDelay.Text), 2)), HexOut, True)
            If AnsQC Then
                ButtonSetPathDelay.BackColor = ButtonColorGreen
            Else
                ButtonSetPathDelay.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonEnableRefCalEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnableRefCalEnable.Click
        Try
            ' Both the enable and disable buttons are reset, so only the most recently sent choice
            ' shows a result colour. The payload byte 01 selects enable here, and 00 selects it in
            ' the disable handler.
            ButtonEnableRefCalEnable.BackColor = ButtonColorOrig
            ButtonEnableRefCalDisable.BackColor = ButtonColorOrig
            CommQC("FTM_POLAR_ENABLE_POLAR_REF_CAL", AnsQC, "01", HexOut, True)
            If AnsQC Then
                ButtonEnableRefCalEnable.BackColor = ButtonColorGreen
            Else
                ButtonEnableRefCalEnable.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonEnableRefCalDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnableRefCalDisable.Click
        Try
            ' Mirrors the enable handler with payload 00. Clearing both colours keeps a stale
            ' green on the other button from contradicting this choice.
            ButtonEnableRefCalEnable.BackColor = ButtonColorOrig
            ButtonEnableRefCalDisable.BackColor = ButtonColorOrig
            CommQC("FTM_POLAR_ENABLE_POLAR_REF_CAL", AnsQC, "00", HexOut, True)
            If AnsQC Then
                ButtonEnableRefCalDisable.BackColor = ButtonColorGreen
            Else
                ButtonEnableRefCalDisable.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The two-tone offset follows the same single-field pattern as the path delay: Val at width 2,
    ''' then ByteSwap.
    ''' </summary>
    Private Sub ButtonSetTwoToneFreqOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetTwoToneFreqOffset.Click
        Try
            ButtonSetTwoToneFreqOffset.BackColor = ButtonColorOrig
            CommQC("FTM_POLAR_SET_TWOTONE_FREQ_OFFSET", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxSetTwoToneFreqOffset.Text), 2)), HexOut, True)
            If AnsQC Then
                ButtonSetTwoToneFreqOffset.BackColor = ButtonColorGreen
            Else
                ButtonSetTwoToneFreqOffset.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDoCalpathRSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDoCalpathRSB.Click
        Try
            ' SelectedIndex -1 means no list item is chosen, which includes typed text in an
            ' editable box. The command is refused before anything is sent, because the subcommand
            ' byte comes straight from the box text.
            If ComboBoxDoCalpathRSBSubcommand.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Subcommand", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ButtonDoCalpathRSB.BackColor = ButtonColorOrig
            ' Payload order is the first two characters of the chosen subcommand item taken
            ' verbatim as hex, then the done flag at width 1, then A and B at width 2 each through
            ' ByteSwap. The combo items must therefore begin with a two-digit hex code.
            CommQC("FTM_POLAR_DO_CALPATH_RSB", AnsQC, Mid(ComboBoxDoCalpathRSBSubcommand.Text, 1, 2) & Dec2Hex(Val(TextBoxDoCalpathRSBDoneRSB.Text), 1) & ByteSwap(Dec2Hex(Val(TextBoxDoCalpathRSBA.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxDoCalpathRSBB.Text), 2)), HexOut, True)
            If AnsQC Then
                ButtonDoCalpathRSB.BackColor = ButtonColorGreen
            Else
                ButtonDoCalpathRSB.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSetOPLLBandwidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetOPLLBandwidth.Click
        Try
            ButtonSetOPLLBandwidth.BackColor = ButtonColorOrig
            ' The bandwidth goes as a single width-1 field without ByteSwap, unlike the width-2
            ' fields used elsewhere in this form.
            CommQC("FTM_POLAR_SET_OPLL_BANDWIDTH", AnsQC, Dec2Hex(Val(TextBoxSetOPLLBandwidth.Text), 1), HexOut, True)
            If AnsQC Then
                ButtonSetOPLLBandwidth.BackColor = ButtonColorGreen
            Else
                ButtonSetOPLLBandwidth.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBasebandBandwidthCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBasebandBandwidthCal.Click
        Try
            ButtonBasebandBandwidthCal.BackColor = ButtonColorOrig
            ' Same width-1, unswapped encoding as the OPLL bandwidth; empty text sends 0.
            CommQC("FTM_POLAR_BASEBAND_BANDWIDTH_CAL", AnsQC, Dec2Hex(Val(TextBoxBasebandBandwidthCal.Text), 1), HexOut, True)
            If AnsQC Then
                ButtonBasebandBandwidthCal.BackColor = ButtonColorGreen
            Else
                ButtonBasebandBandwidthCal.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDoAutocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDoAutocal.Click
        Try
            ' The NV flag byte is copied from the combo text, so an unselected box stops the
            ' command before the long payload is built.
            If ComboBoxDoAutocalWriteNV.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Write NV Flag", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ButtonDoAutocal.BackColor = ButtonColorOrig
            ' Nine fields go in fixed order: power in and PA DAC at width 2, max and min power at
            ' width 4, the NV flag from the combo's first two characters, then four RSB
            ' coefficients at width 2. The receiver reads fields by position, so reordering these
            ' concatenations changes their meaning.
            CommQC("FTM_POLAR_DO_GSM_AUTOCAL", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxDoAutocalPowerIn.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxDoAutocalPADAC.Text), 2)) & _
            ByteSwap(Dec2Hex(Val(TextBoxDoAutocalMaxPwr.Text), 4)) & ByteSwap(Dec2Hex(Val(TextBoxDoAutoCalMinPwr.Text), 4)) & _
            Mid(ComboBoxDoAutocalWriteNV.Text, 1, 2) & ByteSwap(Dec2Hex(Val(TextBoxDoAutocalRSBAR0.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxDoAutocalRSBAR1.Text), 2)) & _
            ByteSwap(Dec2Hex(Val(TextBoxDoAutocalRSBBR0.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxDoAutocalRSBBR1.Text), 2)), HexOut, True)
            If AnsQC Then
                ButtonDoAutocal.BackColor = ButtonColorGreen
            Else
                ButtonDoAutocal.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTxSweepCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTxSweepCal.Click
        Try
            Dim ArrayTemp() As String = Nothing
            Dim ArrayTemp2() As String = Nothing
            Dim LengthByteSwap As String = ""
            Dim ValsString As String = ""
            Dim index As Integer
            ButtonTxSweepCal.BackColor = ButtonColorOrig
            ' Split on an empty box yields one empty element. Two empty lists therefore pass the
            ' count check, and CDbl("") then throws inside the loop, which lands in ErrorHandler.
            ArrayTemp = Split(TextBoxTxSweepCalDACList.Text, ",")
            ArrayTemp2 = Split(TextBoxTxSweepCalDurationList.Text, ",")
            ' UBound equality means equal element counts, because each DAC must be paired with a
            ' duration at the same index.
            If UBound(ArrayTemp) <> UBound(ArrayTemp2) Then
                IntResponse = CShort(MsgBox("DAC List and Duration List do not have the same number of elements.  You must have a duration for every DAC.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            ' The header length is entries times 4, matching the two width-2 fields each entry
            ' adds. For example, a DAC list 100,200,300 with three durations gives 12. If fields
            ' are added to the loop, this multiplier must change with them.
            LengthByteSwap = ByteSwap(Dec2Hex(((UBound(ArrayTemp) + 1) * 4), 2))
            For index = 0 To UBound(ArrayTemp)
                ' CDbl, unlike Val, throws on a non-numeric entry such as "x", so a bad list entry
                ' aborts the command before CommQC is reached.
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(ArrayTemp(index)), 2))
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(ArrayTemp2(index)), 2))
            Next

            ' The length header is followed by a literal 0000 and then the interleaved DAC and
            ' duration values.
            CommQC("FTM_POLAR_GSM_TX_SWEEP_CAL", AnsQC, LengthByteSwap & "0000" & ValsString, HexOut, True)
            ' Success is judged from characters 9 to 12 of HexOut being 0000, not from AnsQC. A
            ' reply shorter than 12 characters makes Mid return fewer characters, so it shows red.
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonTxSweepCal.BackColor = ButtonColorGreen
            Else
                ButtonTxSweepCal.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTxRSBDCSweep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTxRSBDCSweep.Click
        Try
            Dim AlphaList() As String = Nothing
            Dim BetaList() As String = Nothing
            Dim IDCList() As String = Nothing
            Dim QDCList() As String = Nothing
            Dim SegmentLengthList() As String = Nothing
            Dim LengthByteSwap As String = ""
            Dim ValsString As String = ""
            Dim index As Integer
            ButtonTxRSBDCSweep.BackColor = ButtonColorOrig
            AlphaList = Split(TextBoxTxRSBDCSweepAlphaList.Text, ",")
            BetaList = Split(TextBoxTxRSBDCSweepBetaList.Text, ",")
            IDCList = Split(TextBoxTxRSBDCSweepIDCList.Text, ",")
            QDCList = Split(TextBoxTxRSBDCSweepQDCList.Text, ",")
            SegmentLengthList = Split(TextBoxTxRSBDCSweepSegmentLengthList.Text, ",")

            ' All five lists are compared against AlphaList. Any mismatch stops the handler before
            ' a partial payload is built.
            If UBound(AlphaList) <> UBound(BetaList) Or UBound(AlphaList) <> UBound(IDCList) Or UBound(AlphaList) <> UBound(QDCList) Or UBound(AlphaList) <> UBound(SegmentLengthList) Then
                IntResponse = CShort(MsgBox("One of the lists does not have the same number of elements as the rest.  You must have the same number of elements for all lists.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' Each entry takes 8: alpha 2 + beta 2 + I DC 1 + Q DC 1 + segment length 2. For
            ' example, two entries give 16. This sum must track the widths used in the loop below.
            LengthByteSwap = ByteSwap(Dec2Hex(((UBound(AlphaList) + 1) * 8), 2))
            For index = 0 To UBound(AlphaList)
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(AlphaList(index)), 2))
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(BetaList(index)), 2))
                ValsString = ValsString & Dec2Hex(CDbl(IDCList(index)), 1)
                ValsString = ValsString & Dec2Hex(CDbl(QDCList(index)), 1)
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(SegmentLengthList(index)), 2))
            Next
            CommQC("FTM_POLAR_TX_RSB_DC_SWEEP", AnsQC, LengthByteSwap & "0000" & ValsString, HexOut, True)
            ' Status is read from the same reply position as the DAC sweep: characters 9 to 12
            ' must be 0000.
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonTxRSBDCSweep.BackColor = ButtonColorGreen
            Else
                ButtonTxRSBDCSweep.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTxCSSweep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTxCSSweep.Click
        Try
            Dim IDCList() As String = Nothing
            Dim QDCList() As String = Nothing
            Dim SegmentLengthList() As String = Nothing
            Dim LengthByteSwap As String = ""
            Dim ValsString As String = ""
            Dim index As Integer
            ButtonTxCSSweep.BackColor = ButtonColorOrig
            IDCList = Split(TextBoxTxCSSweepIDCList.Text, ",")
            QDCList = Split(TextBoxTxCSSweepQDCList.Text, ",")
            SegmentLengthList = Split(TextBoxTxCSSweepSegmentLengthList.Text, ",")

            ' The I DC, Q DC and segment length lists must all have the same count as IDCList
            ' before any bytes are encoded.
            If UBound(IDCList) <> UBound(QDCList) Or UBound(IDCList) <> UBound(SegmentLengthList) Then
                IntResponse = CShort(MsgBox("One of the lists does not have the same number of elements as the rest.  You must have the same number of elements for all lists.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' Each entry takes 6 from three width-2 fields, so four entries give 24.
            LengthByteSwap = ByteSwap(Dec2Hex(((UBound(IDCList) + 1) * 6), 2))
            For index = 0 To UBound(IDCList)
                ' Here the DC offsets are width 2 and byte-swapped, unlike the width-1 DC fields
                ' in the RSB/DC sweep.
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(IDCList(index)), 2))
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(QDCList(index)), 2))
                ValsString = ValsString & ByteSwap(Dec2Hex(CDbl(SegmentLengthList(index)), 2))
            Next
            CommQC("FTM_POLAR_TX_CS_SWEEP", AnsQC, LengthByteSwap & "0000" & ValsString, HexOut, True)
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonTxCSSweep.BackColor = ButtonColorGreen
            Else
                ButtonTxCSSweep.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTx4xFMODSweep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTx4xFMODSweep.Click
        Try
            ButtonTx4xFMODSweep.BackColor = ButtonColorOrig
            ' The fixed prefix 04000000 has the shape of the length-plus-0000 header that the list
            ' sweeps build, with 4 equal to the two width-2 fields that follow.
            CommQC("FTM_POLAR_TX_4xFMOD_SWEEP", AnsQC, "04000000" & ByteSwap(Dec2Hex(Val(TextBoxTx4xFMODSweepStepDuration.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxTx4xFMODSweepTriggerLevel.Text), 2)), HexOut, True)
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonTx4xFMODSweep.BackColor = ButtonColorGreen
            Else
                ButtonTx4xFMODSweep.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGSMDetectorCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGSMDetectorCal.Click
        Try
            ' The NV flag byte is taken from the combo text, so the command is refused when no
            ' item is chosen.
            If ComboBoxGSMDetectorCalWriteNVFlag.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Write NV Flag", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ButtonGSMDetectorCal.BackColor = ButtonColorOrig
            ' The prefix 03000000 likewise matches three one-wide fields: the target detector, the
            ' tolerance, and the two characters of the NV flag.
            CommQC("FTM_POLAR_GSM_DETECTOR_CAL", AnsQC, "03000000" & Dec2Hex(Val(TextBoxGSMDetectorCalTargetDetector.Text), 1) & _
                Dec2Hex(Val(TextBoxGSMDetectorCalTolerance.Text), 1) & Mid(ComboBoxGSMDetectorCalWriteNVFlag.Text, 1, 2), HexOut, True)
            ' In this reply the status sits at characters 13 to 16, later than in the sweeps.
            ' Characters 9-10 hold the gain setting and 11-12 the final detector, and each is
            ' converted to decimal only when the status is 0000.
            If Mid(HexOut, 13, 4) = "0000" Then
                ButtonGSMDetectorCal.BackColor = ButtonColorGreen
                TextBoxGSMDetectorCalGainSetting.Text = CStr(Hex2Dec(Mid(HexOut, 9, 2), False))
                TextBoxGSMDetectorCalFinalDetector.Text = CStr(Hex2Dec(Mid(HexOut, 11, 2), False))
            Else
                ButtonGSMDetectorCal.BackColor = ButtonColorRed
                ' The outputs are cleared on failure so values from an earlier successful run are
                ' not left showing beside a red button.
                TextBoxGSMDetectorCalGainSetting.Text = ""
                TextBoxGSMDetectorCalFinalDetector.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
