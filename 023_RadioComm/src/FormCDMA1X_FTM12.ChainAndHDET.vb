' Drives factory test mode (FTM) commands from buttons on this form: each handler sends one named
' command with a hex payload through Comm_QC.CommQC and reads back the shared
' ModuleGlobalVariables.AnsQC flag and HexOut response string. Mode buttons are first reset to
' ButtonColorOrig, then colored green or red by AnsQC, so only the most recent choice in a pair
' shows a result. The two receiver radio buttons set the shared DiversityString. That string is
' appended to the IM2 command name, so the receiver must be selected before the IM2 read is
' clicked. Every handler routes exceptions to ErrorHandler.
Partial Friend Class FormCDMA1X_FTM12
    Inherits System.Windows.Forms.Form

#Region " Folder Level Declarations "
#End Region

#Region " Comm_QC calls "


    Private Sub cmdGetHDETFromSweepTorlalio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetHDETFromSweepTorlalio.Click
        Try

            ' The response comes back in the shared HexOut string, two hex characters per byte.
            Comm_QC.CommQC("FTM_WCDMA_GET_ALL_HDET_FROM_TX_CAL_SWEEP", ModuleGlobalVariables.AnsQC, "0000000000000000000000000000000000000000000000000000000000000000", ModuleGlobalVariables.HexOut, True)

            ' The raw text is shown first because the loop below consumes HexOut.
            txtHDETSweepRawData.Text = ModuleGlobalVariables.HexOut
            txtHDETSweepParsedData.Text = ""

            While ModuleGlobalVariables.HexOut <> ""
                ' Each pair goes through Hex2Dec, is divided by 256 and rounded to two places. For
                ' example, if Hex2Dec gives 128, the value shown is 0.5.
                txtHDETSweepParsedData.Text = txtHDETSweepParsedData.Text & CStr(System.Math.Round(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 1, 2), False) / 256, 2)) & ", "
                ' Drops the pair just parsed. The loop ends when HexOut is empty, which also
                ' leaves the shared HexOut empty for later readers. With an odd length, the last
                ' single character is parsed alone and Mid then returns "".
                ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, 3)
            End While

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub


    Private Sub ButtonFTM_SET_SECONDARY_CHAINDisabled_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINDisabled.Click
        Try

            ' Both buttons of the pair are reset, so a stale green or red from the other choice is
            ' cleared before the new result is shown.
            ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorOrig

            ' Payload "00" selects this button's mode and "01" selects the diversity mode in the
            ' sibling handler. AnsQC is read afterwards as the success flag.
            Comm_QC.CommQC("FTM_WCDMA_SET_SECONDARY_CHAIN", ModuleGlobalVariables.AnsQC, "00", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub


    Private Sub ButtonFTM_SET_SECONDARY_CHAINDiversity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINDiversity.Click
        Try

            ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorOrig

            Comm_QC.CommQC("FTM_WCDMA_SET_SECONDARY_CHAIN", ModuleGlobalVariables.AnsQC, "01", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub


    Private Sub cmdTestGetCDMAIM2WSupp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetCDMAIM2WSupp.Click
        Try

            ' DiversityString is "" or "_SECPATH", as set by the receiver radio buttons, so the
            ' command name sent depends on which receiver is checked.
            Comm_QC.CommQC("FTM_WCDMA_GET_IM2_WITH_SUPPRESSION" & ModuleGlobalVariables.DiversityString, ModuleGlobalVariables.AnsQC, "0000000000", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                txtTestGetCDMAIM2I.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 3, 2), False)) ' QFE1040 and older
                txtTestGetCDMAIM2Q.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 1, 2), False)) ' QFE1040 and older
                ' A byte is returned from QFE1045 onwards - QUALCOMM 07-12
                txtTestGetCDMAIM2G.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 5, 2), False)) ' QFE1040 and older
                ' Characters 9–10 are placed before 7–8, swapping the fourth and fifth bytes. For
                ' example, a response holding "3412" at positions 7–10 becomes "1234" before
                ' Hex2Dec.
                txtTestGetCDMAIM2S.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 9, 2) & Mid(ModuleGlobalVariables.HexOut, 7, 2), False))
            Else
                ' On failure all four fields are blanked so values from an earlier read are not
                ' mistaken for this one.
                txtTestGetCDMAIM2I.Text = ""
                txtTestGetCDMAIM2Q.Text = ""
                txtTestGetCDMAIM2G.Text = ""
                txtTestGetCDMAIM2S.Text = ""
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub ButtonDoDCCal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDoDCCal.Click
        Try

            ButtonDoDCCal.BackColor = ModuleGlobalVariables.ButtonColorOrig

            ' This command is sent with an empty payload; only AnsQC is used from the reply.
            Comm_QC.CommQC("FTM_WCDMA_DO_DC_CAL", ModuleGlobalVariables.AnsQC, "", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonDoDCCal.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonDoDCCal.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.Click
        Try

            ' Same reset-then-color pattern as the secondary chain pair, applied to the call mode
            ' pair.
            ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.BackColor = ModuleGlobalVariables.ButtonColorOrig

            ' Payload "00" here and "01" in the SecondaryOnly handler select the call mode.
            Comm_QC.CommQC("FTM_WCDMA_SECONDARY_CHAIN_TEST_CALL_MODE", ModuleGlobalVariables.AnsQC, "00", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.Click
        Try

            ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.BackColor = ModuleGlobalVariables.ButtonColorOrig

            Comm_QC.CommQC("FTM_WCDMA_SECONDARY_CHAIN_TEST_CALL_MODE", ModuleGlobalVariables.AnsQC, "01", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub


    Private Sub ButtonTxSweepCalSetStepSize_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTxSweepCalSetStepSize.Click
        Try

            ' Val yields 0 for non-numeric text, so a bad entry sends a zero step size. This
            ' handler gives no color feedback and ignores AnsQC.
            Comm_QC.CommQC("FTM_WCDMA_SET_TX_SWEEP_SIZE", ModuleGlobalVariables.AnsQC, Conversions.Dec2Hex(Val(txtPDMStep.Text), 1), ModuleGlobalVariables.HexOut, True)

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub


#End Region

#Region " Diversity "

    Private Sub RadioButtonPrimaryReceiver_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonPrimaryReceiver.CheckedChanged
        Try

            ' Change events fired while FormCDMA1X_FTM12Ptr is still Nothing are ignored, so
            ' DiversityString is left untouched until it is set.
            If (ModuleGlobalVariables.FormCDMA1X_FTM12Ptr Is Nothing) Then
                Exit Sub
            End If

            ' CheckedChanged fires on both the unchecked and the newly checked button, so only the
            ' checked one writes DiversityString.
            If RadioButtonPrimaryReceiver.Checked Then
                ModuleGlobalVariables.DiversityString = ""
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonSecondaryReceiver_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonSecondaryReceiver.CheckedChanged
        Try

            If (ModuleGlobalVariables.FormCDMA1X_FTM12Ptr Is Nothing) Then
                Exit Sub
            End If

            If RadioButtonSecondaryReceiver.Checked Then
                ' This suffix turns later IM2 command names into their "_SECPATH" variants.
                ModuleGlobalVariables.DiversityString = "_SECPATH"
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

End Class
