Partial Class Form3G_4
    Inherits System.Windows.Forms.Form

    Private Sub cmdPing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPing.Click
        Try
            CommP2K("PING", AnsP2K, "", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdRESTART_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestart.Click
        CommP2K("RESTART", AnsP2K, "", "", True)
        'wait for the phone to restart
        Wait_Monitor(6)
    End Sub
    Private Sub cmdSetAudLvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetAudLvl.Click
        Try
            HexIn = Hex(UpDownAudLvl.Value)
            ' AUD_LVL takes the level as one byte (the Get sends 80), zero-padded to two digits. A
            ' value above 255 makes the padding count negative and throws, so the up-down range must
            ' stay within 0 to 255.
            HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            CommP2K("AUD_LVL", AnsP2K, HexIn, HexOut, True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdVibOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOff.Click
        ' After each click exactly one of the two buttons is green, marking the last state
        ' requested.
        CommP2K("AUD_CTRL", AnsP2K, "00", "", True)
        cmdVibOn.BackColor = ButtonColorOrig
        cmdVibOff.BackColor = ButtonColorGreen
    End Sub
    Private Sub cmdVibOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOn.Click
        CommP2K("AUD_CTRL", AnsP2K, "01", "", True)
        cmdVibOn.BackColor = ButtonColorGreen
        cmdVibOff.BackColor = ButtonColorOrig
    End Sub
    Private Sub opt1Freq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt1Freq.CheckedChanged
		' Nothing is changed while Form3G_4Ptr is Nothing.
		If Form3G_4Ptr Is Nothing Then
            Exit Sub
        End If
		' CheckedChanged fires for the option being unchecked as well, so only the newly checked
		' one sets visibility. Reading Checked late-bound needs Option Strict Off.
		If CBool(eventSender.Checked) Then
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			' Each time this option is chosen, the level is reset to 7FFF, overwriting any value
			' typed in. The frequency text is kept.
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = False
			txtSecondLevel.Visible = False
			txtThirdFreq.Visible = False
			txtThirdLevel.Visible = False
			Line2.Visible = FALSE
			Line3.Visible = FALSE
			lblFrequency2.Visible = FALSE
			lblLevel2.Visible = FALSE
			lblFrequency3.Visible = FALSE
			lblLevel3.Visible = FALSE
		End If
    End Sub
    Private Sub opt2Freqs_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2Freqs.CheckedChanged
		If Form3G_4Ptr Is Nothing Then
            Exit Sub
        End If
		If CBool(eventSender.Checked) Then
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = True
			txtSecondLevel.Visible = True
			txtSecondLevel.Text = "7FFF"
			txtThirdFreq.Visible = False
			txtThirdLevel.Visible = False
			Line2.Visible = TRUE
			Line3.Visible = FALSE
			lblFrequency2.Visible = TRUE
			lblLevel2.Visible = TRUE
			lblFrequency3.Visible = FALSE
			lblLevel3.Visible = FALSE
		End If
    End Sub
    Private Sub opt3Freqs_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt3Freqs.CheckedChanged
		If Form3G_4Ptr Is Nothing Then
            Exit Sub
        End If
		If CBool(eventSender.Checked) Then
			' Every frequency row is shown here, so all three levels are reset.
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = True
			txtSecondLevel.Visible = True
			txtSecondLevel.Text = "7FFF"
			txtThirdFreq.Visible = True
			txtThirdLevel.Visible = True
			txtThirdLevel.Text = "7FFF"
			Line2.Visible = TRUE
			Line3.Visible = TRUE
			lblFrequency2.Visible = TRUE
			lblLevel2.Visible = TRUE
			lblFrequency3.Visible = TRUE
			lblLevel3.Visible = TRUE
		End If
    End Sub
    Private Sub cmdStopGeneratingTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStopGeneratingTone.Click
        Try
            CommP2K("AUD_TN_GEN", AnsP2K, "0000000000000000000000000000", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTstDispMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispMain.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0100", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTstDispCLI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispCLI.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0101", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTstDispExternal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispExternal.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0102", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdNoiseSupOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNoiseSupOn.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0B", "", True)
            cmdNoiseSupOn.BackColor = ButtonColorGreen
            cmdNoiseSupOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdNoiseSupOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNoiseSupOff.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "0A", "", True)
            cmdNoiseSupOff.BackColor = ButtonColorGreen
            cmdNoiseSupOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPWROFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPWROFF.Click
        Try
            CommP2K("PWR_OFF", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTstDispPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstDispPreset.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "02" & Mid(ComboTstDisp.Text, 1, 2), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetAudPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetAudPath.Click
        Try
            CommP2K("AUD_PATH", AnsP2K, Mid(comboAudPathInput.Text, 1, 2) & Mid(comboAudPathOutput.Text, 1, 2) & IIf(chkLeftChanMute.Checked, "01", "00") & IIf(chkRightChanMute.Checked, "01", "00"), HexOut, True)
            txtAudPath.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_DISPShift_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPShift.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "06" & Mid(ComboBoxTST_DISPShift.Text, 1, 2) & Dec2Hex(Val(TextBoxTST_DISPShiftPeriod.Text), 2) & Dec2Hex(Val(TextBoxTST_DISPShiftNumPixels.Text), 2), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkCameraFlash_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCameraFlash.CheckStateChanged
        Try
            If chkCameraFlash.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "0701", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0700", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTST_DISPEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTST_DISPEnable.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "0301", "", True)
            cmdTST_DISPEnable.BackColor = ButtonColorGreen
            cmdTST_DISPDisable.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTST_DISPDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTST_DISPDisable.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "0300", "", True)
            cmdTST_DISPDisable.BackColor = ButtonColorGreen
            cmdTST_DISPEnable.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTST_DISPFLOnFull_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTST_DISPFLOnFull.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "0464", "", True)
            cmdTST_DISPFLOnFull.BackColor = ButtonColorGreen
            cmdTST_DISPFLOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTST_DISPFLOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTST_DISPFLOff.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "0400", "", True)
            cmdTST_DISPFLOff.BackColor = ButtonColorGreen
            cmdTST_DISPFLOnFull.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDisplayColor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDisplayColor.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "07" & Dec2Hex(Val(TextBoxDisplayColorULCX.Text), 2) & Dec2Hex(Val(TextBoxDisplayColorULCY.Text), 2) & Dec2Hex(Val(TextBoxDisplayColorLRCX.Text), 2) & Dec2Hex(Val(TextBoxDisplayColorLRCY.Text), 2) & TextBoxDisplayColorColor.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDisplayPattern_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDisplayPattern.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "08" & TextBoxDisplayPatternData.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDisplayImage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDisplayImage.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "09" & Ascii2Hex(TextBoxDisplayImageFilename.Text) & "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkVideoLED_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVideoLED.CheckStateChanged
        Try
            If chkVideoLED.CheckState = System.Windows.Forms.CheckState.Checked Then
                Call CommP2K("LEDS", AnsP2K, "0901", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "0900", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdBPControlsAudioOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBPControlsAudioOn.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "11", "", True)
            cmdBPControlsAudioOn.BackColor = ButtonColorGreen
            cmdBPControlsAudioOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdBPControlsAudioOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBPControlsAudioOff.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "10", "", True)
            cmdBPControlsAudioOff.BackColor = ButtonColorGreen
            cmdBPControlsAudioOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdBPControlsPCAPOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBPControlsPCAPOn.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "13", "", True)
            cmdBPControlsPCAPOn.BackColor = ButtonColorGreen
            cmdBPControlsPCAPOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdBPControlsPCAPOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBPControlsPCAPOff.Click
        Try
            Call CommP2K("AUD_CTRL", AnsP2K, "12", "", True)
            cmdBPControlsPCAPOff.BackColor = ButtonColorGreen
            cmdBPControlsPCAPOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdInternalTestMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInternalTestMode.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "00" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdVerifyKeyPairsNormal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVerifyKeyPairsNormal.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "01" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdVerifyKeyPairsInternal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVerifyKeyPairsInternal.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "02" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDeleteInternal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDeleteInternal.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "03" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPKIContenImport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPKIContenImport.Click
        Try
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "04" & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 2), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
