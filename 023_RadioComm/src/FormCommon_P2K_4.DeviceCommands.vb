Partial Class FormCommon_P2K_4
    Inherits System.Windows.Forms.Form

    Private Sub ButtonFLIPClosed_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFLIPClosed.Click
        Try
            ButtonFLIPOpen.BackColor = ButtonColorOrig
            ButtonFLIPClosed.BackColor = ButtonColorOrig

            Call CommP2K("FLIP", AnsP2K, "00", "", True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then       'Command Popul ACK
                ButtonFLIPClosed.BackColor = ButtonColorGreen
            Else
                ButtonFLIPClosed.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonFLIPGet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFLIPGet.Click
        Try
            Dim buttonstr As String

            ' "80" reads the state, while the Open and Closed buttons below send "40" and "00".
            Call CommP2K("FLIP", AnsP2K, "80", HexOut, True)

            Select Case HexOut
                Case "00"
                    buttonstr = "CLOSED"
                Case "01"
                    buttonstr = "OPEN"
                Case "02"
                    buttonstr = "Half Open"
                Case Else
                    ' Also covers an empty reply or any reply other than the three known codes.
                    buttonstr = "UNKNOWN"
            End Select

            LabelFLIPState.Text = "Flip State: " & buttonstr

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonFLIPOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFLIPOpen.Click
        Try
            ' Both buttons go back to the original colour first, so only the last command's button
            ' is coloured. If CommP2K throws, both stay plain.
            ButtonFLIPOpen.BackColor = ButtonColorOrig
            ButtonFLIPClosed.BackColor = ButtonColorOrig

            Call CommP2K("FLIP", AnsP2K, "40", "", True)

            ' Any answer other than 6 shows red.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then       'Command Popul ACK
                ButtonFLIPOpen.BackColor = ButtonColorGreen
            Else
                ButtonFLIPOpen.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonRTCC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRTCC.Click
        Try
            If RadioButtonRTCCSet.Checked Then
                ' 32767 is the largest value that fits in two bytes with the top bit clear (7FFF).
                If Val(TextBoxRTCCDay.Text) < 0 Or Val(TextBoxRTCCDay.Text) > 32767 Then
                    IntResponse = MsgBox("Incorrect Day entry.  Must be between 0 and 32767.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' 86399 is the last second of a day (24 * 3600 - 1). Val reads empty or
                ' non-numeric text as 0, which passes both checks.
                If Val(TextBoxRTCCTime.Text) < 0 Or Val(TextBoxRTCCTime.Text) > 86399 Then
                    IntResponse = MsgBox("Incorrect Time entry.  Must be between 0 and 86399.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' Command "00" followed by the day and then the time, the same order the Get reply
                ' is read in below.
                HexIn = "00" & Dec2Hex(Val(TextBoxRTCCDay.Text), 2) & Dec2Hex(Val(TextBoxRTCCTime.Text), 4)
            End If

            If RadioButtonRTCCGet.Checked Then
                HexIn = "01"
            End If

            Call CommP2K("RTCC", AnsP2K, HexIn, HexOut, True)

            ' Only a Get ("01") with an ACK fills the boxes. A Set sends "00" first, so its reply
            ' is never parsed here.
            If Mid(HexIn, 1, 2) = "01" And AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then       'Command Popul ACK
                ' Each field is read only if the reply is long enough. A short reply leaves that
                ' box unchanged.
                If Len(HexOut) >= 4 Then
                    ' Reply layout is 4 hex chars of day, then 8 of time. For example, "0001" &
                    ' "0001517F" gives day 1 and time 86399.
                    TextBoxRTCCDay.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                End If
                If Len(HexOut) >= 12 Then
                    TextBoxRTCCTime.Text = Hex2Dec(Mid(HexOut, 5, 8), False)
                End If
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonRDWR_I2C_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonRDWR_I2C.Click
        Try
            CommP2K("RDWR_I2C", AnsP2K, Mid(ComboBoxRDWR_I2CBus.Text, 1, 2) & IIf(RadioButtonRDWR_I2CRead.Checked, "00", IIf(RadioButtonRDWR_I2CWrite.Checked, "01", "02")) & TextBoxRDWR_I2CSlaveAddress.Text & Dec2Hex(Val(TextBoxRDWR_I2CLength.Text), 2) & IIf(RadioButtonRDWR_I2CRead.Checked, "", TextBoxRDWR_I2CData.Text) & IIf(RadioButtonRDWR_I2CWrite.Checked, "", Dec2Hex(Val(TextBoxRDWR_I2CReadLength.Text), 2)), HexOut, True)
            If Not RadioButtonRDWR_I2CWrite.Checked Then TextBoxRDWR_I2CData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonRDWR_I2CRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonRDWR_I2CRead.CheckedChanged
        Try
            TextBoxRDWR_I2CData.Enabled = Not RadioButtonRDWR_I2CRead.Checked
            TextBoxRDWR_I2CReadLength.Enabled = Not RadioButtonRDWR_I2CWrite.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonRDWR_I2CWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonRDWR_I2CWrite.CheckedChanged
        Try
            TextBoxRDWR_I2CData.Enabled = Not RadioButtonRDWR_I2CRead.Checked
            TextBoxRDWR_I2CReadLength.Enabled = Not RadioButtonRDWR_I2CWrite.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonRDWR_I2CWriteRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonRDWR_I2CWriteRead.CheckedChanged
        Try
            TextBoxRDWR_I2CData.Enabled = Not RadioButtonRDWR_I2CRead.Checked
            TextBoxRDWR_I2CReadLength.Enabled = Not RadioButtonRDWR_I2CWrite.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRDELEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonRDELEM.Click
        Try
            CommP2K("RDELEM", AnsP2K, IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMElementID.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMElementID.Text), 2)) & IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMRecordNumber.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMRecordNumber.Text), 2)) & IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMOffset.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMOffset.Text), 2)) & IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMLength.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMLength.Text), 2)), HexOut, True)
            TextBoxSTELEMRDELEMStatus.Text = Mid(HexOut, 1, 2)
            TextBoxSTELEMRDELEMData.Text = Mid(HexOut, 3)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSTELEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSTELEM.Click
        Try
            CommP2K("STELEM", AnsP2K, IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMElementID.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMElementID.Text), 2)) & IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMRecordNumber.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMRecordNumber.Text), 2)) & IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMOffset.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMOffset.Text), 2)) & IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, Microsoft.VisualBasic.Right("0000" & TextBoxSTELEMRDELEMLength.Text, 4), Dec2Hex(Val(TextBoxSTELEMRDELEMLength.Text), 2)) & TextBoxSTELEMRDELEMData.Text, HexOut, True)
            TextBoxSTELEMRDELEMStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonSTELEMRDELEMDecEntries_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonSTELEMRDELEMDecEntries.CheckedChanged
        Try
            LabelSTELEMRDELEMElementID.Text = IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, "Element ID (hex)", "Element ID")
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonSTELEMRDELEMHexEntries_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonSTELEMRDELEMHexEntries.CheckedChanged
        Try
            LabelSTELEMRDELEMElementID.Text = IIf(RadioButtonSTELEMRDELEMHexEntries.Checked, "Element ID (hex)", "Element ID")
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRDWR_SPI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonRDWR_SPI.Click
        Try
            CommP2K("RDWR_SPI", AnsP2K, IIf(RadioButtonRDWR_SPIRead.Checked, "00", "01") & Dec2Hex(Val(TextBoxRDWR_SPIRegisterNumber.Text), 1) & TextBoxRDWR_SPIDatatoRadio.Text, HexOut, True)
            TextBoxRDWR_SPIDatafromRadio.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBATTReadData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBATTReadData.Click
        Try
            CommP2K("BATT", AnsP2K, "00", HexOut, True)
            TextBoxBATTOutput.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBATTWriteData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBATTWriteData.Click
        Try
            CommP2K("BATT", AnsP2K, "01" & TextBoxBATTInput.Text, HexOut, True)
            TextBoxBATTOutput.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBATTCalBattCurr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBATTCalBattCurr.Click
        Try
            CommP2K("BATT", AnsP2K, "02", HexOut, True)
            TextBoxBATTOutput.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBATTCalChargeCurr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBATTCalChargeCurr.Click
        Try
            CommP2K("BATT", AnsP2K, "03", HexOut, True)
            TextBoxBATTOutput.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBATTTTAChargerDet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBATTTTAChargerDet.Click
        Try
            CommP2K("BATT", AnsP2K, "04", HexOut, True)
            TextBoxBATTOutput.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRDWR_STATIC_RAM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonRDWR_STATIC_RAM.Click
        Try
            CommP2K("RDWR_STATIC_RAM", AnsP2K, IIf(RadioButtonRDWR_STATIC_RAMRead.Checked, "00", "01") & Mid(ComboBoxRDWR_STATIC_RAM.Text, 1, 2) & IIf(RadioButtonRDWR_STATIC_RAMWrite.Checked, TextBoxRDWR_STATIC_RAMData.Text, ""), HexOut, True)
            If RadioButtonRDWR_STATIC_RAMRead.Checked Then TextBoxRDWR_STATIC_RAMData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonRDWR_STATIC_RAMRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonRDWR_STATIC_RAMRead.CheckedChanged
        Try
            TextBoxRDWR_STATIC_RAMData.ReadOnly = RadioButtonRDWR_STATIC_RAMRead.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonRDWR_STATIC_RAMWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonRDWR_STATIC_RAMWrite.CheckedChanged
        Try
            TextBoxRDWR_STATIC_RAMData.ReadOnly = RadioButtonRDWR_STATIC_RAMRead.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSBSDY_LCK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSBSDY_LCK.Click
        Try
            If ComboBoxSBSDY_LCK.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for SBSDY_LCK", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The lock type, then the decimal code as ASCII.
            CommP2K("SBSDY_LCK", AnsP2K, Mid(ComboBoxSBSDY_LCK.Text, 1, 2) & Ascii2Hex(TextBoxSBSDY_LCKCode.Text), HexOut, True)
            TextBoxSBSDY_LCKStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSMARTCARD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSMARTCARD.Click
        Try
            CommP2K("SMARTCARD", AnsP2K, Mid(ComboBoxSMARTCARD.Text, 1, 2) & TextBoxSMARTCARDReaderID.Text & TextBoxSMARTCARDFile.Text & TextBoxSMARTCARDRecordNumber.Text & TextBoxSMARTCARDRecordOffset.Text & TextBoxSMARTCARDLength.Text & TextBoxSMARTCARDData.Text, HexOut, True)
            TextBoxSMARTCARDData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSTACK_DEBUG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSTACK_DEBUG.Click
        Try
            CommP2K("STACK_DEBUG", AnsP2K, TextBoxSTACK_DEBUGInput.Text, HexOut, True)
            TextBoxSTACK_DEBUGOutput.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSWT_RFOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSWT_RFOn.Click
        Try
            Call CommP2K("SWT_RF", AnsP2K, "01", "", True)
            ButtonSWT_RFOn.BackColor = ButtonColorGreen
            ButtonSWT_RFOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSWT_RFOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSWT_RFOff.Click
        Try
            Call CommP2K("SWT_RF", AnsP2K, "00", "", True)
            ButtonSWT_RFOff.BackColor = ButtonColorGreen
            ButtonSWT_RFOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVERSION_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonVERSION.Click
        Try
            If ComboBoxVERSION.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for VERSION Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If Mid(ComboBoxVERSION.Text, 1, 4) = "9999" Then        'Manual Entry
TryAgain:
                InputAnswer = InputBox("Enter Version Parameter (2 Bytes Hex)", "Version Parameter Manual Entry", "", -1, -1)
                If InputAnswer = "" Then Exit Sub
                If Len(InputAnswer) <> 4 Then
                    IntResponse = MsgBox("Invalid Version Parameter Value", MsgBoxStyle.Critical, "Error")
                    GoTo TryAgain
                End If
                HexIn = InputAnswer
            Else
                HexIn = Mid(ComboBoxVERSION.Text, 1, 4)
            End If

            TextBoxVERSION.Text = ""        'Clean out text window

            Call CommP2K("VERSION", AnsP2K, HexIn, HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K Then       'ACK, with data or without
                Select Case Mid(ComboBoxVERSION.Text, 1, 4)
                    Case "0001"
                        TextBoxVERSION.Text = Mid(HexOut, 3)
                    Case "0003", "0007", "0008", "0009", "FFFF"
                        TextBoxVERSION.Text = Hex2Ascii(Mid(HexOut, 3), False)
                    Case "110F"
                        TextBoxVERSION.Text = Hex2Ascii(HexOut, False)
                    Case Else
                        TextBoxVERSION.Text = HexOut
                End Select
            End If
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

    Private Sub ButtonVibratorPrimaryFull_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorPrimaryFull.Click
        Try
            CommP2K("VIBRATOR", AnsP2K, "64", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonVibratorSecFull_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVibratorSecFull.Click
        Try
            ' No page gives the second vibrator's layout (README, Notes): its number (01) goes
            ' before the full level, as LEDS puts the LED before its state.
            CommP2K("VIBRATOR", AnsP2K, "0164", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
