Imports VB = Microsoft.VisualBasic
Partial Class Form3GSM_CIT_1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonAUD_SAMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAUD_SAMP.Click
		
		Dim RateIN, TimeIN As String
		Dim i As Integer
        Dim SplitArray() As String
		
		Try
			
			
			RateIN = ""
			TimeIN = ""
			SplitArray = Nothing
			
 			If RadioButtonAUD_SAMPRate8.Checked = True Then RateIN = "08" 'OFFSET:00 = 0x08, Rate = 8K Samples/sec
			If RadioButtonAUD_SAMPRate16.Checked = True Then RateIN = "10" 'OFFSET:00 = 0x10, Rate = 16K Samples/sec
			
			If RadioButtonAUD_SAMPTime20.Checked = True Then TimeIN = "14" 'OFFSET:01 = 0x14, Time = 20mS
			If RadioButtonAUD_SAMPTime40.Checked = True Then TimeIN = "28" 'OFFSET:01 = 0x28, Time = 40mS
			If RadioButtonAUD_SAMPTime60.Checked = True Then TimeIN = "3C" 'OFFSET:01 = 0x3C, Time = 60ms
			If RadioButtonAUD_SAMPTime80.Checked = True Then TimeIN = "50" 'OFFSET:01 = 0x50, Time = 80ms
			If RadioButtonAUD_SAMPTime100.Checked = True Then TimeIN = "64" 'OFFSET:01 = 0x64, Time = 100ms
			
			' Two bytes: rate code, then capture time in milliseconds as one hex byte, e.g. 60 ms
			' is 0x3C.
			HexIn = RateIN & TimeIN
			
			' The flag is raised only around this call, so later commands do not poll.
			Poll_After_Command = True
            CommP2K("AUD_SAMP", AnsP2K, HexIn, HexOut, True)
			Poll_After_Command = False
			
			If HexOut <> "" Then
				
				' The first two bytes of the reply are the sample count; the rest is sample data.
				TextBoxAUD_SAMPSamples.Text = CStr(Hex2Dec(VB.Mid(HexOut, 1, 4), False))
				TextBoxAUD_SAMPData.Text = VB.Mid(HexOut, 5)
				
				If PollingHexData <> "" Then
                    ' Polled replies are joined by this marker. Element 0 is kept whole, and later
                    ' elements lose the frame header before the marker.
                    SplitArray = Split(PollingHexData, "010000000000")
					For i = 1 To UBound(SplitArray)
						If CmdFormat = "P2K" Then
							' P2K frames drop 16 hex characters (8 bytes), P2K05 frames drop 24
							' (12 bytes). Other formats are appended unchanged.
							SplitArray(i) = Mid(SplitArray(i), 17)
						ElseIf CmdFormat = "P2K05" Then 
							SplitArray(i) = Mid(SplitArray(i), 25)
						End If
					Next 
					TextBoxAUD_SAMPData.Text = TextBoxAUD_SAMPData.Text & Join(SplitArray, "")
				End If
			Else
				TextBoxAUD_SAMPSamples.Text = "0"
				TextBoxAUD_SAMPData.Text = ""
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub ButtonPing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPing.Click
        Try
            CommP2K("PING", AnsP2K, "", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTST_DISPGetDisplayConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_DISPGetDisplayConfig.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "00", HexOut, True) '00 - Get Display Config Data
            ' Formats only when AnsP2K is 6; otherwise the box keeps its old text. Mid is 1-based,
            ' so this splits the first 42 hex characters into three groups of 14 (7 bytes each),
            ' e.g. 42 characters become "1-14 15-28 29-42". A shorter reply gives shorter or empty
            ' groups without error.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then TextBoxTST_DISPGetDisplayConfig.Text = Mid(HexOut, 1, 14) & " " & Mid(HexOut, 1 + 14, 14) & " " & Mid(HexOut, 1 + 2 * 14, 14)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxLEDSBT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSBT.CheckedChanged
		Try		


			' CheckedChanged also fires when Checked is set from code, not only on a click, so
			' nothing is sent while Form3GSM_CIT_1Ptr is Nothing.
			If Form3GSM_CIT_1Ptr Is Nothing = True Then Exit Sub

            ' Checked is either True or False, so exactly one of the two commands is sent per
            ' change.
            If CheckBoxLEDSBT.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0F01", "", True) 'activate
            End If

            If CheckBoxLEDSBT.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0F00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ' A failed send is reported here and not raised from the event; the box keeps its new
            ' state even though the LED may not have changed.
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub CheckBoxLEDSRegion1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSRegion1.CheckedChanged
		Try		


			If Form3GSM_CIT_1Ptr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSRegion1.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0A01", "", True) 'activate
            End If

            If CheckBoxLEDSRegion1.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0A00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub CheckBoxLEDSRegion2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSRegion2.CheckedChanged
		Try		


			If Form3GSM_CIT_1Ptr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSRegion2.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0B01", "", True) 'activate
            End If

            If CheckBoxLEDSRegion2.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0B00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub CheckBoxLEDSRegion3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSRegion3.CheckedChanged
		Try		


			If Form3GSM_CIT_1Ptr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSRegion3.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0C01", "", True) 'activate
            End If

            If CheckBoxLEDSRegion3.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0C00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
    End Sub
    Private Sub cmdPDSVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDSVersion.Click

        Try

            Select Case SubMA

                Case SubMAType.i6246

                    CommP2K("RDELEM", AnsP2K, "043A000100000017", HexOut, True)
                    ' Replies of two characters or fewer are left unchanged.
                    If Len(HexOut) > 2 Then
                        ' With no "00" after the first two characters, everything after them is
                        ' kept.
                        If InStr(3, HexOut, "00") = 0 Then
                            HexOut = Mid(HexOut, 3)
                        Else
                            ' Keeps the text after the first two characters, up to the first "00"
                            ' found from position 3; e.g. "0141420043" gives InStr 7, so Mid(…, 3,
                            ' 4) = "4142".
                            HexOut = Mid(HexOut, 3, InStr(3, HexOut, "00") - 3)
                        End If
                    End If
                    ' Cleared first so an empty reply leaves no earlier version shown.
                    Me.txtPDSVersion.Text = ""
                    If HexOut <> "" Then Me.txtPDSVersion.Text = Hex2Ascii(HexOut, False)

                Case Else
                    IntResponse = MsgBox("This command is not available for this MA selection.", MsgBoxStyle.Critical, "Error")
                    Exit Sub

            End Select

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

    Private Sub ButtonTST_DISPMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPMain.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0100", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_DISPCLI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPCLI.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0101", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_DISPPreDefined_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPPreDefined.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "02" & Mid(ComboBoxTST_DISPPreDefined.Text, 1, 2), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_DISPExternal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPExternal.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0102", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_DISPShiftPattern_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPShiftPattern.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "06" & Mid(ComboBoxTST_DISPShiftPattern.Text, 1, 2) & Dec2Hex(Val(TextBoxTST_DISPShiftPatternPeriod.Text), 2) & Dec2Hex(Val(TextBoxTST_DISPShiftPatternNumPixels.Text), 2), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAUD_PLAY_MEDIA_FILEEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAUD_PLAY_MEDIA_FILEEnable.Click
        Try
            CommP2K("AUD_PLAY_MEDIA_FILE", AnsP2K, "01" & Ascii2Hex(TextBoxAUD_PLAY_MEDIA_FILE.Text) & "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAUD_PLAY_MEDIA_FILEDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAUD_PLAY_MEDIA_FILEDisable.Click
        Try
            CommP2K("AUD_PLAY_MEDIA_FILE", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorOff.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorFull_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorFull.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "64", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSFunLightsBlue_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSFunLightsBlue.CheckedChanged
        Try
            If CheckBoxLEDSFunLightsBlue.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1401", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1400", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSFunLightsCyan_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSFunLightsCyan.CheckedChanged
        Try
            If CheckBoxLEDSFunLightsCyan.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1601", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1600", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSFunLightsMagenta_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSFunLightsMagenta.CheckedChanged
        Try
            If CheckBoxLEDSFunLightsMagenta.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1501", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1500", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSFunLightsWhite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSFunLightsWhite.CheckedChanged
        Try
            If CheckBoxLEDSFunLightsWhite.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1701", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1700", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSPrivacyLED_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSPrivacyLED.CheckedChanged
        Try
            If CheckBoxLEDSPrivacyLED.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1A01", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1A00", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSSOCBCI_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSSOCBCI.CheckedChanged
        Try
            If CheckBoxLEDSSOCBCI.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1901", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1900", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub CheckBoxLEDSSOL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxLEDSSOL.CheckedChanged
        Try
            If CheckBoxLEDSSOL.Checked Then
                Call CommP2K("LEDS", AnsP2K, "1801", "", True)
            Else
                Call CommP2K("LEDS", AnsP2K, "1800", "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
