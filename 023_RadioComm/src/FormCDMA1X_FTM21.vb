''' <summary>
''' Sends GSM factory-test commands through CommQC from button clicks, each handler reading text
''' boxes and combo boxes into a hex string in the shared HexIn and passing it along with a command
''' name. Numeric fields go through Val, Dec2Hex and usually ByteSwap. Each combo selection
''' contributes the first two characters of its item text, so every item must begin with the code to
''' send. The two TX sweep commands are built in stages: Add buttons append one step at a time to a
''' rich text box, Clear empties it, and the sweep button prefixes a length and "0000" before
''' sending. Those sweep buttons then colour themselves green or red from the reply in HexOut, and
''' errors inside the Try blocks go to ErrorHandler.
''' </summary>
Friend Class FormCDMA1X_FTM21
    Inherits System.Windows.Forms.Form

    Private Sub ButtonGSMSetLinearRGI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMSetLinearRGI.Click
        Try
            ' A SelectedIndex of -1 means nothing is chosen, and sending then would put empty text
            ' where the two-character code belongs, so the click stops after the message.
            If ComboBoxGSMSetLinearRGI.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Modulation Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Val yields 0 for empty or non-numeric text, so a blank slot or index field is sent
            ' as zero rather than rejected.
            HexIn = _
             ByteSwap(Dec2Hex(Val(TextBoxGSMSetLinearRGISlot.Text), 2)) _
                & ByteSwap(Dec2Hex(Val(TextBoxGSMSetLinearRGIIndex.Text), 2)) _
                & Mid(ComboBoxGSMSetLinearRGI.Text, 1, 2)

            CommQC("FTM_GSM_SET_LINEAR_RGI", AnsQC, HexIn, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonGSMTxKVCal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTxKVCal.Click
        Try
            HexIn = _
                ByteSwap(Dec2Hex(Val(TextBoxGSMTxKVCalLow.Text), 2)) _
                & ByteSwap(Dec2Hex(Val(TextBoxGSMTxKVCalHi.Text), 2))

            CommQC("FTM_GSM_TX_KV_CAL", AnsQC, HexIn, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGSMSetLinearPARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMSetLinearPARange.Click
        Try
            If ComboBoxGSMSetLinearPARangePARange.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PA Range", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            HexIn = _
                ByteSwap(Dec2Hex(Val(TextBoxGSMSetLinearPARangeSlot.Text), 2)) _
                & Mid(ComboBoxGSMSetLinearPARangePARange.Text, 1, 2)

            CommQC("FTM_GSM_SET_LINEAR_PA_RANGE", AnsQC, HexIn, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGSMTXCFG2AMAMSweep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTXCFG2AMAMSweep.Click
        Try
            HexIn = _
                ByteSwap(Dec2Hex(Val(TextBoxGSMTXCFG2AMAMStepDur0.Text), 2)) _
                & ByteSwap(Dec2Hex(Val(TextBoxGSMTXCFG2AMAMStepDur1.Text), 2)) _
                & ByteSwap(Dec2Hex(Val(TextBoxGSMTXCFG2AMAMRFGain.Text), 2))

            CommQC("FTM_GSM_TX_CFG2_AMAM_SWEEP", AnsQC, HexIn, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGSMTXENVDCCSSWEEP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTXENVDCCSSWEEP.Click
        Try
            ' Resetting to the original colour first means a click that throws before the reply is
            ' checked leaves the button neutral instead of showing the previous result.
            ButtonGSMTXENVDCCSSWEEP.BackColor = ButtonColorOrig

            ' Each step is a 4-char duration and a 4-char dc value, so this rejects any text whose
            ' length is not a multiple of 8. For example, 16 chars is sent, while 12 chars (one
            ' unpaired duration) and 9 chars are both rejected.
            If (Len(RichTextBoxGSMTXENVDCAMAMSWEEP.Text) Mod 8) <> 0 Then
                IntResponse = MsgBox("There is an odd number of parameters specified.  There should be a duration and dc value for each step you want to set.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The prefix counts the appended text in pairs of characters: 16 characters give 8,
            ' which is converted with width 2 and byte-swapped, then "0000" and the step text
            ' follow.
            HexIn = _
                ByteSwap(Dec2Hex((Len(RichTextBoxGSMTXENVDCAMAMSWEEP.Text) / 2), 2)) & "0000" _
                & RichTextBoxGSMTXENVDCAMAMSWEEP.Text

            CommQC("FTM_GSM_TX_ENVDC_CS_SWEEP", AnsQC, HexIn, HexOut, True)

            ' Mid is 1-based, so this compares reply characters 8 through 11; a reply shorter than
            ' that yields a different string, and the button turns red.
            If Mid(HexOut, 8, 4) = "0000" Then
                ButtonGSMTXENVDCCSSWEEP.BackColor = ButtonColorGreen
            Else
                ButtonGSMTXENVDCCSSWEEP.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGSMTXENVDCCSSWEEPClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTXENVDCCSSWEEPClear.Click
        RichTextBoxGSMTXENVDCAMAMSWEEP.Clear()
    End Sub

    Private Sub ButtonGSMTXENVDCCSSWEEPAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTXENVDCCSSWEEPAdd.Click
        ' Appends one step to whatever the box already holds; Clear must be used to start over,
        ' since nothing here removes or checks earlier steps.
        RichTextBoxGSMTXENVDCAMAMSWEEP.AppendText(ByteSwap(Dec2Hex(Val(TextBoxGSMTXENVDCCSSWEEPStepDuration.Text), 2)) _
             & ByteSwap(Dec2Hex(Val(TextBoxGSMTXENVDCCSSWEEPENVDCValue.Text), 2)))
    End Sub

    Private Sub ButtonGSMTXGAINSWEEPClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTXGAINSWEEPClear.Click
        RichTextBoxGSMTXGAINSWEEP.Clear()
    End Sub

    Private Sub ButtonGSMTXGAINSWEEPAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTXGAINSWEEPAdd.Click
        If ComboBoxGSMTXGAINSWEEPModType.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for Mod Type", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        If ComboBoxGSMTXGAINSWEEPPARange.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for PA Range", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' Each gain step is the byte-swapped duration, then the gain with width 1 and no ByteSwap,
        ' then the mod type and PA range codes taken from the combo text.
        RichTextBoxGSMTXGAINSWEEP.AppendText(ByteSwap(Dec2Hex(Val(TextBoxGSMTXGAINSWEEPStepDur.Text), 2)) _
              & Dec2Hex(Val(TextBoxGSMTXGAINSWEEPGain.Text), 1) _
              & Mid(ComboBoxGSMTXGAINSWEEPModType.Text, 1, 2) _
              & Mid(ComboBoxGSMTXGAINSWEEPPARange.Text, 1, 2))
    End Sub

    Private Sub ButtonGSMTXGAINSWEEP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMTXGAINSWEEP.Click
        Try
            ButtonGSMTXGAINSWEEP.BackColor = ButtonColorOrig

            ' Unlike the envelope sweep, the length here is taken without checking it against a
            ' step size, so whatever the box holds is counted and sent as is.
            HexIn = _
                 ByteSwap(Dec2Hex((Len(RichTextBoxGSMTXGAINSWEEP.Text) / 2), 2)) & "0000" _
                 & RichTextBoxGSMTXGAINSWEEP.Text

            CommQC("FTM_GSM_TX_GAIN_SWEEP", AnsQC, HexIn, HexOut, True)

            If Mid(HexOut, 8, 4) = "0000" Then
                ButtonGSMTXGAINSWEEP.BackColor = ButtonColorGreen
            Else
                ButtonGSMTXGAINSWEEP.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGSMRXSWEEPCAL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGSMRXSWEEPCAL.Click
        Try
            ' The box text is sent unchanged, with no length prefix or validation, and the reply
            ' is not examined here.
            CommQC("FTM_GSM_RX_SWEEP_CAL", AnsQC, RichTextBoxGSMRXSWEEPCAL.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
