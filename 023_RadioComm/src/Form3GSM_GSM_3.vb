Partial Class Form3GSM_GSM_3
    Inherits System.Windows.Forms.Form

    Private Sub ButtonVERIFY_EFUSEReady2Ship_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEReady2Ship.Click
        Try
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            Call CommP2K("VERIFY_EFUSE", AnsP2K, "01", HexOut, True)
            If HexOut = "01" Then
                ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorGreen
            Else
                ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonETM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonETM.Click
        Try

            CommP2K("ETM", AnsP2K, Me.TextBoxETMInput.Text, HexOut, True)
            Me.TextBoxETMOutput.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonRetrieveHOBList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRetrieveHOBList.Click

        Try
            Dim SeemNum As Integer
            Dim NumItemsInList As Integer
            Dim i As Integer

            ButtonRetrieveHOBList.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "05", HexOut)
            ' A list reply is accepted only if its length is 8 or 6 and it is not empty.
            If (AnsP2K <> TCStatusP2K.TCSuccess_DataP2K And AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K) Or HexOut = "" Then
                ButtonRetrieveHOBList.BackColor = ButtonColorRed
                Exit Sub
            End If

            'If success write the list to a file.
            ButtonRetrieveHOBList.BackColor = ButtonColorGreen
            ' The first four hex characters give the item count and are read without ByteSwap.
            ' Each item after that takes four characters and does go through ByteSwap.
            NumItemsInList = Hex2Dec(Mid(HexOut, 1, 4))
            HexOut = Mid(HexOut, 5)

            'Save to the file
            Try
                ' OpenMode.Output replaces any existing HOBList.nvm. File number 1 must stay free
                ' until FileClose below.
                FileOpen(1, RCAppPath & "\HOBList.nvm", OpenMode.Output)
            Catch
                IntResponse = MsgBox("Error while attempting to save data: " & Err.Description, MsgBoxStyle.Critical, "Error")
                Exit Sub
            End Try
            PrintStatus("NEW")
            PrintStatus("HOB Items List:")
            ' Each pass consumes four characters, so the item count has to match the data that
            ' follows it.
            For i = 1 To NumItemsInList
                SeemNum = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)))
                PrintStatus(SeemNum)
                HexOut = Mid(HexOut, 5)
                ' Each line is the trimmed name, then the number, then the fixed fields 0 and 128,
                ' with a trailing comma.
                PrintLine(1, Trim(Find_Seem_Name(SeemNum)) & "," & SeemNum & ",0,128,")
            Next i
            FileClose(1)
            MsgBox("The HOB list has been placed in the test command results window above.  A .nvm file was created by defaut as well called HOBList.nvm and is in the RadioComm application path.  You can use the NV/SEEM form to read the contents of the radios NV from these locations if desired.", MsgBoxStyle.Information, "HOB List Retrieval")
        Catch ex As Exception
            ErrorHandler(ex)
        End Try

    End Sub
    Private Sub cmdHOBState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHOBState.Click
        Try
            txtHOBState.Text = ""
            ' The state reply is shown as it comes back, with no pass or fail colour.
            CommP2K("HOB", AnsP2K, "03", HexOut)
            txtHOBState.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub cmdRestoreRFFromHOB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestoreRFFromHOB.Click
        Try
            txtSaveHOBToRFResults.Text = ""
            cmdRestoreRFFromHOB.BackColor = ButtonColorOrig
            ' Subcommand 01 uses the same eight-zero success rule as 00.
            CommP2K("HOB", AnsP2K, "01", HexOut)
            txtSaveHOBToRFResults.Text = HexOut
            If HexOut = "00000000" Then
                cmdRestoreRFFromHOB.BackColor = ButtonColorGreen
            Else
                cmdRestoreRFFromHOB.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub cmdSaveRFToHOB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveRFToHOB.Click
        Try
            ' The result box and colour are reset before the command is sent, so a failed call
            ' never leaves an earlier result showing.
            txtSaveRFToHOBResults.Text = ""
            cmdSaveRFToHOB.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "00", HexOut)
            txtSaveRFToHOBResults.Text = HexOut
            ' Only a reply of exactly eight zeros counts as success. Any other reply, including an
            ' empty one, turns the button red.
            If HexOut = "00000000" Then
                cmdSaveRFToHOB.BackColor = ButtonColorGreen
            Else
                cmdSaveRFToHOB.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub cmdValidateBarker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdValidateBarker.Click
        Try
            txtValidateBarker.Text = ""
            cmdValidateBarker.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "02", HexOut)
            txtValidateBarker.Text = HexOut
            ' This check passes on four zeros, not eight.
            If HexOut = "0000" Then
                cmdValidateBarker.BackColor = ButtonColorGreen
            Else
                cmdValidateBarker.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub cmdVerifyHOBRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyHOBRestore.Click
        Try
            txtVerifyHOBRestore.Text = ""
            cmdVerifyHOBRestore.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "04", HexOut)
            txtVerifyHOBRestore.Text = HexOut
            If HexOut = "0000" Then
                cmdVerifyHOBRestore.BackColor = ButtonColorGreen
            Else
                cmdVerifyHOBRestore.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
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

    Private Sub ButtonVERIFY_EFUSEPartSecure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEPartSecure.Click
        Try
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            Call CommP2K("VERIFY_EFUSE", AnsP2K, "00", HexOut, True)
            If HexOut = "01" Then
                ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorGreen
            Else
                ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' VERIFY_PHASE 00 calculates the phasing checksum (as NV SEEM's restore does: a 6-byte reply
    ''' whose bytes 3-4 are the checksum). No page gives the rest of the layout (README, Notes):
    ''' Verify sends 01, and the last two bytes are shown as the stored checksum.
    ''' </summary>
    Private Sub ButtonVERIFY_PHASE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_PHASE.Click
        Try
            TextBoxVERIFY_PHASECalcCRC.Text = ""
            TextBoxVERIFY_PHASEStoredCRC.Text = ""
            Call CommP2K("VERIFY_PHASE", AnsP2K, IIf(RadioButtonVERIFY_PHASEVerify.Checked, "01", "00"), HexOut, True)
            TextBoxVERIFY_PHASECalcCRC.Text = Mid(HexOut, 5, 4)
            TextBoxVERIFY_PHASEStoredCRC.Text = Mid(HexOut, 9, 4)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSWT_RF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSWT_RFOn.Click, ButtonSWT_RFOff.Click
        Try
            ' 01 turns the RF on, 00 off; the button pressed turns green.
            Call CommP2K("SWT_RF", AnsP2K, IIf(eventSender Is ButtonSWT_RFOn, "01", "00"), HexOut, True)
            ButtonSWT_RFOn.BackColor = IIf(eventSender Is ButtonSWT_RFOn, ButtonColorGreen, ButtonColorOrig)
            ButtonSWT_RFOff.BackColor = IIf(eventSender Is ButtonSWT_RFOff, ButtonColorGreen, ButtonColorOrig)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Stop_RQBER_Polling As Boolean

    Private Sub ButtonRQBERPollOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQBERPollOn.Click
        Try
            ButtonRQBERPollOn.BackColor = ButtonColorGreen
            ButtonRQBERPollOff.BackColor = ButtonColorOrig

            Stop_RQBER_Polling = False

            ' The loop runs on the UI thread; DoEvents lets the Stop Poll click run and set the flag.
            Do Until Stop_RQBER_Polling = True
                Call ButtonRQBER_Click(Form3GSM_GSM_3Ptr, New System.EventArgs())
                System.Windows.Forms.Application.DoEvents()
                Wait_Monitor(1)
            Loop

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRQBERPollOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQBERPollOff.Click
        Try
            Stop_RQBER_Polling = True
            ButtonRQBERPollOn.BackColor = ButtonColorOrig
            ButtonRQBERPollOff.BackColor = ButtonColorGreen
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRQBER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQBER.Click
        Try
            Call CommP2K("RQBER", AnsP2K, "", HexOut, True)
            ' Three 4-byte counters: frames collected, frames in error, bits in error (244 a frame).
            If Len(HexOut) = 24 Then
                TextBoxRQBERFramesCollected.Text = Hex2Dec(Mid(HexOut, 1, 8), False)
                TextBoxRQBERFramesError.Text = Hex2Dec(Mid(HexOut, 9, 8), False)
                TextBoxRQBERBits.Text = Hex2Dec(Mid(HexOut, 17, 8), False)
                TextBoxRQBERFramesInErrorPercent.Text = Val(TextBoxRQBERFramesError.Text) / Val(TextBoxRQBERFramesCollected.Text) * 100
                TextBoxRQBERBitsCollected.Text = Val(TextBoxRQBERFramesCollected.Text) * 244
                TextBoxRQBERBitsInErrorPercent.Text = Val(TextBoxRQBERBits.Text) / Val(TextBoxRQBERBitsCollected.Text) * 100
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' RD_IC 00: the unique ID, which can be saved to a text file (as on FormCommon_P2K_5).
    ''' </summary>
    Private Sub ButtonRD_ID_3G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRD_ID_3G.Click
        Try
            Dim SaveStuff As String

            CommP2K("RD_IC", AnsP2K, "00", HexOut, True)
            If Len(HexOut) > 0 Then
                FormGeneralPtr.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
                FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
                FormGeneralPtr.SaveFileDialog1.DefaultExt = ".txt"
                FormGeneralPtr.SaveFileDialog1.FileName = ""
                FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
                FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
                FormGeneralPtr.SaveFileDialog1.ShowDialog()
                SaveStuff = FormGeneralPtr.SaveFileDialog1.FileName
                If SaveStuff = "" Then Exit Try 'Cancel pressed
                Try
                    FileOpen(1, SaveStuff, OpenMode.Output)
                Catch
                    IntResponse = CShort(MsgBox("Error while attempting to save data: " & Err.Description, MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End Try
                PrintLine(1, "Full Response from test command:  0x" & HexOut)
                FileClose(1)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxSBSDY_LCK_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSBSDY_LCK.SelectedIndexChanged
        ' Get Status needs no code.
        If ComboBoxSBSDY_LCK.SelectedIndex = -1 Then Exit Sub
        LabelSBSDY_LCKCode.Enabled = (Mid(ComboBoxSBSDY_LCK.Text, 1, 2) <> "00")
        TextBoxSBSDY_LCKCode.Enabled = LabelSBSDY_LCKCode.Enabled
    End Sub

    Private Sub ButtonSBSDY_LCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSBSDY_LCK.Click
        Try
            If ComboBoxSBSDY_LCK.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for SBSDY_LCK", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The lock type, then (when the code box is enabled) the decimal code as ASCII.
            HexIn = Mid(ComboBoxSBSDY_LCK.Text, 1, 2)
            If TextBoxSBSDY_LCKCode.Enabled Then HexIn &= Ascii2Hex(TextBoxSBSDY_LCKCode.Text)
            CommP2K("SBSDY_LCK", AnsP2K, HexIn, HexOut, True)
            TextBoxSBSDY_LCKStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPRG_OTP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPRG_OTP.Click
        Try
            CommP2K("PRG_OTP", AnsP2K, Mid(ComboBoxPRG_OTPAction.Text, 1, 2) & Mid(ComboBoxPRG_OTPFieldParameter.Text, 1, 2) & TextBoxPRG_OTPKeyContents.Text, HexOut, True)
            TextBoxPRG_OTPResults.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' PKI_DATA_PROVISION: 00 program internal, 01 verify normal, 02 verify internal (as on
    ''' Form3G_4), then the PKI data type (its four hex digits).
    ''' </summary>
    Private Sub PKI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInternalTestMode.Click, cmdVerifyKeyPairsNormal.Click, cmdVerifyKeyPairsInternal.Click
        Dim Buttons() As System.Windows.Forms.Button = {cmdInternalTestMode, cmdVerifyKeyPairsNormal, cmdVerifyKeyPairsInternal}
        Try
            txtPKIResponse.Text = ""
            CommP2K("PKI_DATA_PROVISION", AnsP2K, "0" & CStr(Array.IndexOf(Buttons, sender)) & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 4), HexOut, True)
            txtPKIResponse.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This list is FormCommon_P2K_6's without Verify Calibration Data, the two MIPI frame counter
    ''' items, Auto Shutter, Closed Shutter and Measure Luminance: the index of the item there.
    ''' </summary>
    Private Function TST_CAMERAIndex() As Integer
        TST_CAMERAIndex = ComboBoxTST_CAMERA.SelectedIndex
        If TST_CAMERAIndex >= 20 Then TST_CAMERAIndex += 3
        If TST_CAMERAIndex = 42 Then TST_CAMERAIndex = 45
    End Function

    Private Sub ComboBoxTST_CAMERA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTST_CAMERA.SelectedIndexChanged
        Try
            If ComboBoxTST_CAMERA.SelectedIndex = -1 Then Exit Sub
            ' The data box opens for the items whose command takes supporting data.
            Select Case TST_CAMERAIndex()
                Case 0, 1
                    LabelTST_CAMERASupportingData.Text = "Supporting Data (ASCII):"
                    TextBoxTST_CAMERASupportingData.Enabled = True
                Case 2, 3, 4, 5, 6, 12, 15, 17, 18, 19, 23, 24, 26, 29, 32, 33, 34, 35, 45
                    LabelTST_CAMERASupportingData.Text = "Supporting Data (Hex):"
                    TextBoxTST_CAMERASupportingData.Enabled = True
                Case Else
                    LabelTST_CAMERASupportingData.Text = "Supporting Data (Hex):"
                    TextBoxTST_CAMERASupportingData.Enabled = False
            End Select
            LabelTST_CAMERASupportingData.Enabled = TextBoxTST_CAMERASupportingData.Enabled
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_CAMERA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_CAMERA.Click
        Try
            If (ComboBoxTST_CAMERA.SelectedIndex = -1) Then
                IntResponse = MsgBox("Not a Valid Selection for TST_CAMERA Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            FormCommon_P2K_6.TST_CAMERAHexIn(TST_CAMERAIndex(), TextBoxTST_CAMERASupportingData)
            Call CommP2K("TST_CAMERA", AnsP2K, HexIn, HexOut, True)
            ' Camera Detect's reply is ASCII.
            If TST_CAMERAIndex() = 25 Then
                TextBoxTST_CAMERAResponse.Text = Hex2Ascii(HexOut, False)
            Else
                TextBoxTST_CAMERAResponse.Text = HexOut
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBT.Click
        Try
            Dim TempBTParam As String
            If ComboBoxBTParam.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for BT TCI Parameter", MsgBoxStyle.Critical, "Error")
                Return
            End If

            ' Each item starts with its parameter byte; "FF" asks for it by hand.
            If Mid(ComboBoxBTParam.Text, 1, 2) = "FF" Then
                Do
                    InputAnswer = InputBox("Enter BT TCI Parameter (1 Byte Hex)", "BT TCI Parameter Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    If Len(InputAnswer) <> 2 Then
                        IntResponse = MsgBox("Invalid BT TCI Parameter Value", MsgBoxStyle.Critical, "Error")
                    Else
                        Exit Do
                    End If
                Loop
                TempBTParam = InputAnswer
            Else
                TempBTParam = Mid(ComboBoxBTParam.Text, 1, 2)
            End If

            If CheckBoxBTPoll.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True
            Call CommP2K("BT", AnsP2K, TempBTParam & TextBoxBTDataToRadio.Text, HexOut, True)
            TextBoxBTDataFromRadio.Text = HexOut
            If CheckBoxBTPoll.CheckState = System.Windows.Forms.CheckState.Checked Then
                TextBoxBTPollData.Text = PollingHexData
                Poll_After_Command = False
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxWLAN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxWLAN.SelectedIndexChanged
        Try
            If ComboBoxWLAN.SelectedIndex = -1 Then Exit Sub
            ' The two firmware downloads from file take the file name as ASCII.
            If ComboBoxWLAN.SelectedIndex = 3 Or ComboBoxWLAN.SelectedIndex = 4 Then
                LabelWLANDatatoRadio.Text = "Data TO Radio(ASCII):"
            Else
                LabelWLANDatatoRadio.Text = "Data TO Radio: "
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The same list and commands as Form3G_5's WLAN group; lengths are in hex digits.
    ''' </summary>
    Private Sub ButtonWLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLAN.Click
        Dim Length As Integer = 0
        Try
            TextBoxWLANDatafromRadio.Text = ""
            If ComboBoxWLAN.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for WLAN Command", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            Select Case ComboBoxWLAN.SelectedIndex
                Case 0 : HexIn = "0000" & TextBoxWLANDatatoRadio.Text
                Case 1 : HexIn = "00010000"
                Case 2 : HexIn = "00010001"
                Case 3 : HexIn = "00010002" & Ascii2Hex(TextBoxWLANDatatoRadio.Text)
                Case 4 : HexIn = "00010003" & Ascii2Hex(TextBoxWLANDatatoRadio.Text)
                Case 5 : HexIn = "00020000"
                Case 6 : HexIn = "0003"
                Case 7 : HexIn = "0005" : Length = 40
                Case 8 : HexIn = "0006"
                Case 9 : HexIn = "0007" : Length = 8
                Case 10 : HexIn = "0008"
                Case 11 : HexIn = "0009" : Length = 8
                Case 12 : HexIn = "000A"
                Case 13 : HexIn = "000B"
                Case 14 : HexIn = "000C" : Length = 72
            End Select
            If Length > 0 Then
                If Len(TextBoxWLANDatatoRadio.Text) <> Length Then
                    IntResponse = CShort(MsgBox("Must have " & Length / 2 & " data bytes for this command.  See test command doc for useage.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
                HexIn = HexIn & TextBoxWLANDatatoRadio.Text
            End If

            If CheckBoxWLANPollAfterCommand.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True
            Call CommP2K("WLAN", AnsP2K, HexIn, HexOut, True)
            TextBoxWLANDatafromRadio.Text = HexOut
            If CheckBoxWLANPollAfterCommand.CheckState = System.Windows.Forms.CheckState.Checked Then
                TextBoxWLANPollData.Text = PollingHexData
                Poll_After_Command = False
            End If
        Catch excep As Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    'Raw Mode
    Private Sub cmdExecuteRawCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExecuteRawCommand.Click
        Try
            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True

            HexIn = txtRawOut.Text
            If RadioButtonATCommand.Checked = True Then
                ' An AT command typed as text goes as hex with CR LF; typed as hex ("4154...") it
                ' gets CR LF where missing.
                If Mid(HexIn, 1, 2) = "AT" Then
                    HexIn = Ascii2Hex(HexIn) & "0D0A"
                ElseIf Mid(HexIn, 1, 4) = "4154" And Not HexIn.EndsWith("0D0A") Then
                    HexIn = HexIn & "0D0A"
                End If
                Call CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)
            ElseIf Mid(HexIn, 1, 4) = "4102" Then
                'AT Command Response
                Call CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)
            Else
                ' The first four hex digits are the opcode, the rest its data.
                Call CommP2K("OPCODE=" & Mid(HexIn, 1, 4), AnsP2K, Mid(HexIn, 5), "", True)
            End If

            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
                PrintStatus(("Polling Data: " & PollingHexData & vbCrLf), 1)
                Poll_After_Command = False 'disable polling responses
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
