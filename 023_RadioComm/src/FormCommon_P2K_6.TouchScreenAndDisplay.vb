Partial Class FormCommon_P2K_6
    Inherits System.Windows.Forms.Form

    Private Sub RadioButtonTestCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTestCommand.CheckedChanged
        Try
            If FormCommon_P2K_6Ptr Is Nothing Then Exit Sub
            If RadioButtonTestCommand.Checked = True And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then
                ' Returns to the non-modem USB mode for the current CommMode; any other CommMode
                ' leaves the port setup unchanged.
                If CommMode = CommModeType.GNPOUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("USB")  'fixes AT Modem test commad if previously set to "AT Modem" command
                ElseIf CommMode = CommModeType.PSTUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("PSTUSB")  'fixes AT Modem test commad if previously set to "AT Modem" command
                ElseIf CommMode = CommModeType.MLINKUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("MLINKUSB")  'fixes AT Modem test commad if previously set to "AT Modem" command
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub cmdTouchScreenPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOff.Click

        Try

            TouchScreenPoll = 0
            cmdTouchScreenPollOn.BackColor = ButtonColorOrig
            cmdTouchScreenPollOff.BackColor = ButtonColorGreen

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenPollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOn.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            TouchScreenPoll = 1
            cmdTouchScreenPollOff.BackColor = ButtonColorOrig
            cmdTouchScreenPollOn.BackColor = ButtonColorRed

            ' This loop runs on the UI thread and ends only when cmdTouchScreenPollOff sets
            ' TouchScreenPoll to 0. That click is seen only through the DoEvents call inside the
            ' loop.
            Do While TouchScreenPoll = 1

                'touchscreen pressure
                HexIn = "01"
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)


                'touchscreen position
                StartOffNNNN = "00"
                If optTouchScreenPositionRaw.Checked Then xside = "00"
                If optTouchScreenPositionPixel.Checked Then xside = "01"
                ' The request is "00" followed by the mode byte: "0000" asks for raw values,
                ' "0001" for pixel values.
                HexIn = StartOffNNNN & xside
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                ' The reply holds X in hex characters 1-4 and Y in 5-8 (Mid is 1-based). For
                ' example, "00A00140" shows X=160 and Y=320.
                txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

                ' Without DoEvents the form would not repaint and the Off click would never be
                ' handled, so polling could not stop.
                System.Windows.Forms.Application.DoEvents()
                ' Val returns 0 for an empty or non-numeric poll time, so the loop then polls with
                ' no pause.
                Call Wait_Monitor(Val(txtPollTime.Text))

            Loop

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenPosition_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPosition.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            StartOffNNNN = "00"
            If optTouchScreenPositionRaw.Checked Then xside = "00"
            If optTouchScreenPositionPixel.Checked Then xside = "01"
            HexIn = StartOffNNNN & xside
            Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
            txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
            txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenPressure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPressure.Click

        Try

            Call CommP2K("TOUCH_SCREEN", AnsP2K, "01", HexOut, True)
            txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub cmdTouchScreenSetPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouchScreenSetPosition.Click
        Try
            Dim PositionXHex As String
            Dim PositionYHex As String

            ' Val returns 0 for empty or non-numeric text, so a blank box sends a position of 0.
            PositionXHex = Dec2Hex(Val(txtTouchScreenPositionX.Text), 2)
            PositionYHex = Dec2Hex(Val(txtTouchScreenPositionY.Text), 2)

            ' The payload is "02", then the X value, then the Y value, each as the two-character
            ' result of Dec2Hex.
            HexIn = "02" & PositionXHex & PositionYHex
            CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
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

    Private Sub ButtonTST_DISPTVOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPTVOut.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0103", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_DISPHDMI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTST_DISPHDMI.Click
        Try
            CommP2K("TST_DISP", AnsP2K, "0104", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDMBEnableTDMB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDMBEnableTDMB.Click
        Try
            CommP2K("DMB", AnsP2K, "01", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDMBEnableCMMB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDMBEnableCMMB.Click
        Try
            CommP2K("DMB", AnsP2K, "02", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDMBDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDMBDisable.Click
        Try
            CommP2K("DMB", AnsP2K, "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDMBSetFreq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDMBSetFreq.Click
        Try
            CommP2K("DMB", AnsP2K, "03" & Dec2Hex(Val(TextBoxDMBFrequency.Text), 4), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDMBMeasureRx_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDMBMeasureRx.Click
        Try
            CommP2K("DMB", AnsP2K, "04" & Mid(ComboBoxDMBMeasureRx.Text, 1, 2), HexOut, True)
            TextBoxDMBMeasureRx.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTOUCH_SCREENMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTOUCH_SCREENMain.Click
        Try
            CommP2K("TOUCH_SCREEN", AnsP2K, "0500", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTOUCH_SCREENSecondary_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTOUCH_SCREENSecondary.Click
        Try
            CommP2K("TOUCH_SCREEN", AnsP2K, "0501", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTOUCH_SCREENQueryFirmware_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTOUCH_SCREENQueryFirmware.Click
        Try
            CommP2K("TOUCH_SCREEN", AnsP2K, "06", HexOut, True)
            TextBoxTOUCH_SCREENFirmware.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTOUCH_SCREENDefaultFirmware_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTOUCH_SCREENDefaultFirmware.Click
        Try
            CommP2K("TOUCH_SCREEN", AnsP2K, "0700", HexOut, True)
            TextBoxTOUCH_SCREENFirmware.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTOUCH_SCREENFileFirmware_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTOUCH_SCREENFileFirmware.Click
        Try
            CommP2K("TOUCH_SCREEN", AnsP2K, "0701" & Ascii2Hex(TextBoxTOUCH_SCREENFirmware.Text) & "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTouchScreenSensitivity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenSensitivity.Click
        Try
            CommP2K("TOUCH_SCREEN", AnsP2K, "08" & Dec2Hex(Val(TextBoxTOUCH_SCREENSensitivity.Text), 1), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
