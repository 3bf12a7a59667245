' Sends test commands to a radio for LEDs, HDMI, FM test, MSD, TV output, camera and display. Each
' click handler checks its controls, builds a hex payload and passes it to CommP2K with a fixed
' command name, then reads the reply from HexOut. HexIn, HexOut, AnsP2K, IntResponse and
' InputAnswer are not local to any handler and are shared by all of them, so every send replaces
' the previous payload and reply. Two selection-change handlers enable or disable input boxes to
' match the chosen subcommand. The shared TST_CAMERAHexIn turns a camera list position into its
' payload, and every click handler passes exceptions to ErrorHandler.
Partial Friend Class FormCommon_P2K_6
    Inherits System.Windows.Forms.Form

#Region " Code used in conjuction with the Windows Form Designer "

    Private Sub ButtonLEDS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLEDS.Click
        Try
            ' S1, S2 and S3 are the leading two characters of the chosen LED, action and
            ' colour-combo items, joined into one payload.
            Dim S1 As String = ""
            Dim S2 As String = ""
            Dim S3 As String = ""

            ' Both checks come before anything is sent, so an unselected list aborts the click
            ' with only a message box.
            If (ComboBoxLEDLED.SelectedIndex = -1) Then 'Error handler for invalid input
                IntResponse = MsgBox("Not a Valid Selection for LED", MsgBoxStyle.Critical, "Error")
                Exit Sub
            Else
                ' Only the first two characters of the item text are used, so each list item must
                ' begin with its two-digit hex code.
                S1 = Mid(ComboBoxLEDLED.Text, 1, 2)
            End If

            If (ComboBoxLEDAction.SelectedIndex = -1) Then 'Error handler for invalid input
                IntResponse = MsgBox("Not a Valid Selection for Action", MsgBoxStyle.Critical, "Error")
                Exit Sub
            Else
                S2 = Mid(ComboBoxLEDAction.Text, 1, 2)
            End If

            ' Action "07" is the only one that takes a colour combo. For example, LED "01", action
            ' "07" and combo "03" send "010703", while LED "01" with action "02" sends just
            ' "0102".
            If S2 = "07" Then
                If (ComboBoxLEDColorCombo.SelectedIndex = -1) Then 'Error handler for invalid input
                    IntResponse = MsgBox("Not a Valid Selection for Color Combo", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    S3 = Mid(ComboBoxLEDColorCombo.Text, 1, 2)
                End If
            Else
                ' Clearing S3 keeps a stale colour out of the payload when the action is not "07".
                S3 = ""
            End If

            'Send data
            Call CommP2K("LEDS", AnsP2K, S1 & S2 & S3, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonHDMIQueryCableStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHDMIQueryCableStatus.Click
        Try
            ' The reply in HexOut sets the text only for "00" or "01"; any other reply leaves the
            ' box showing its earlier text.
            Call CommP2K("HDMI", AnsP2K, "01", HexOut, True) '01 - Query

            Select Case HexOut
                Case "00"
                    TextBoxHDMI.Text = "No cable inserted"
                Case "01"
                    TextBoxHDMI.Text = "Cable inserted"
            End Select

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonHDMIEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHDMIEnable.Click
        Try
            ' Enable and Disable differ only in the last byte of the payload, and their replies
            ' are not displayed.
            Call CommP2K("HDMI", AnsP2K, "0001", HexOut, True) '00 - disable, 01 - enable

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonHDMIDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHDMIDisable.Click
        Try
            Call CommP2K("HDMI", AnsP2K, "0000", HexOut, True) '00 - disable, 01 - enable

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonHDMIQueryEEDID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHDMIQueryEEDID.Click
        Try
            Call CommP2K("HDMI", AnsP2K, "020000", HexOut, True) '02 - EEDID, 00 - clock to query, 00 - data (or lack there of)
            ' The whole reply is copied unformatted into the box.
            TextBoxHDMI.Text = HexOut
            'NOTE:  This command returns a lot of data

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonHDMISendCECMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHDMISendCECMsg.Click
        Try
            Call CommP2K("HDMI", AnsP2K, "030000", HexOut, True) '03 - Send CEC Message

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonHDMISetVEM60Hz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHDMISetVEM60Hz.Click
        Try
            ' The 60 Hz and 50 Hz handlers send the same "04" subcommand and differ only in the
            ' final byte.
            Call CommP2K("HDMI", AnsP2K, "040004", HexOut, True) '04 - VEM 60 Hz

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonHDMISetVEM50Hz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHDMISetVEM50Hz.Click
        Try
            Call CommP2K("HDMI", AnsP2K, "040013", HexOut, True) '04 - VEM 50 Hz

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_FMEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_FMEnable.Click
        Try
            ' The reply is ignored, so success or failure is not shown in the form.
            Call CommP2K("TST_FM", AnsP2K, "0001", HexOut, True) '00 - disable, 01 - enable

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_FMDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_FMDisable.Click
        Try
            Call CommP2K("TST_FM", AnsP2K, "0000", HexOut, True) '00 - disable, 01 - enable

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_FMGetFreq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_FMGetFreq.Click
        Try
            Call CommP2K("TST_FM", AnsP2K, "02", HexOut, True) '02 - Get Freq
            ' Hex2Dec turns the hex reply into decimal text in the same box that Set Freq reads,
            ' so a value just read can be sent back unchanged.
            TextBoxTST_FM.Text = Hex2Dec(HexOut, False)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_FMSetFreq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_FMSetFreq.Click
        Try
            ' Val reads the leading number in the box and gives 0 for empty or non-numeric text.
            ' Dec2Hex with width 4 then produces the two-byte value appended after subcommand
            ' "01".
            Call CommP2K("TST_FM", AnsP2K, "01" & Dec2Hex(Val(TextBoxTST_FM.Text), 4), HexOut, True) '01 - Set Freq

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxTST_MSDParameter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTST_MSDParameter.SelectedIndexChanged
        ' Selection changes made before FormCommon_P2K_6Ptr is assigned are ignored.
        If FormCommon_P2K_6Ptr Is Nothing Then Exit Sub 'No instance yet
        If (ComboBoxTST_MSDParameter.SelectedIndex = -1) Then Exit Sub 'If nothing selected
        ' Parameters "0002", "0003" and "0005" take a device, so the device list is enabled only
        ' for them. Any other choice clears and disables it, and ButtonTST_MSD_Click relies on
        ' this Enabled state to tell set from get.
        Select Case Mid(ComboBoxTST_MSDParameter.Text, 1, 4)
            Case "0002", "0003", "0005" 'Set Parameters
                ComboBoxTST_MSDDevice.Enabled = True
            Case Else 'Get Parameters
                ComboBoxTST_MSDDevice.SelectedIndex = -1
                ComboBoxTST_MSDDevice.Enabled = False
        End Select
    End Sub

    Private Sub ButtonTST_MSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_MSD.Click
        Try
            Dim TST_MSDDeviceHex As String
            TST_MSDDeviceHex = ""
            Dim TST_MSDParameterHex As String
            TST_MSDParameterHex = ""
            Dim TST_L As Integer

            ' The device list is checked before the parameter, so with both unselected only the
            ' device message appears.
            If ComboBoxTST_MSDDevice.Enabled = True Then 'Set Parameters
                If (ComboBoxTST_MSDDevice.SelectedIndex = -1) Then
                    IntResponse = MsgBox("Not a Valid Selection for TST_MSD Device", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            Else 'Get Parameters
                TST_MSDDeviceHex = ""
            End If

            If (ComboBoxTST_MSDParameter.SelectedIndex = -1) Then
                IntResponse = MsgBox("Not a Valid Selection for TST_MSD Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxTST_MSDDevice.Enabled = True Then 'Set Parameters
                ' Device code "9999" in the list means the value is typed by hand instead.
                TST_MSDDeviceHex = Mid(ComboBoxTST_MSDDevice.Text, 1, 4)
                If TST_MSDDeviceHex = "9999" Then 'Manual Entry.  We only need to validate the user input
GetManualDeviceInput: 'I shudda used a while loop
                    ' This prompt repeats until the entry is exactly four characters. An empty
                    ' entry or Cancel ends the click without sending. Only the length is checked,
                    ' not whether the characters are hex.
                    InputAnswer = InputBox("Enter TST_MSD Device (2 Byte Hex)", "TST_MSD Device Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    TST_L = Len(InputAnswer)
                    If TST_L = 4 Then
                        TST_MSDDeviceHex = InputAnswer
                    Else
                        IntResponse = MsgBox("Invalid TST_MSD Device Value", MsgBoxStyle.Critical, "Error")
                        GoTo GetManualDeviceInput
                    End If
                Else
                    TST_MSDDeviceHex = Mid(ComboBoxTST_MSDDevice.Text, 1, 4)
                End If
            End If

            ' The parameter code picks the payload. Because the selection-change handler disables
            ' the device list for "9999", a manual parameter is sent without a device.
            Select Case Mid(ComboBoxTST_MSDParameter.Text, 1, 4)
                Case "9999" 'Manual Entry.  We only need to validate the user input (since other radios support 9999)
GetManualParameterInput: 'I shudda used a while loop
                    ' The same four-character rule and empty-entry exit as the manual device
                    ' prompt apply here.
                    InputAnswer = InputBox("Enter TST_MSD Parameter (2 Byte Hex)", "TST_MSD Parameter Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    TST_L = Len(InputAnswer)
                    If TST_L = 4 Then
                        TST_MSDParameterHex = InputAnswer
                    Else
                        IntResponse = MsgBox("Invalid TST_MSD Parameter Value", MsgBoxStyle.Critical, "Error")
                        GoTo GetManualParameterInput
                    End If
                    'Build
                    HexIn = TST_MSDParameterHex & TextBoxTST_MSDData.Text 'Send parameter and data (if any) to radio
                Case "0002" 'Set Parameter
                    'Make sure data is 6 octets
                    If Len(TextBoxTST_MSDData.Text) <> (2 * 6) Then
                        IntResponse = MsgBox("Invalid TST_MSD Data.  Data must be 6 bytes, in Hex format.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    'Build
                    HexIn = "0002" & TST_MSDDeviceHex & TextBoxTST_MSDData.Text 'Send parameter, device and data to radio
                Case "0003" 'Set Parameter
                    'Build
                    HexIn = "0003" & TST_MSDDeviceHex 'Send parameter and device to radio
                Case "0005" 'Set Parameter
                    'Make sure data is 10 octets
                    If Len(TextBoxTST_MSDData.Text) <> (2 * 10) Then
                        IntResponse = MsgBox("Invalid TST_MSD Data.  Data must be 10 bytes, in Hex format.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    'Build
                    HexIn = "0005" & TST_MSDDeviceHex & TextBoxTST_MSDData.Text 'Send parameter, device and data to radio
                Case Else 'Get Parameters
                    'Build
                    HexIn = Mid(ComboBoxTST_MSDParameter.Text, 1, 4) 'Send parameter to radio
            End Select

            Call CommP2K("TST_MSD", AnsP2K, HexIn, HexOut, True)
            ' The reply overwrites the data the user typed, so a following set must have its data
            ' entered again.
            TextBoxTST_MSDData.Text = HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTV_OUTEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTV_OUTEnable.Click
        Try
            ' Like the HDMI and FM toggles, enable and disable differ only in the second byte, and
            ' the reply is not shown.
            Call CommP2K("TV_OUT", AnsP2K, "0001", HexOut, True) '00 - disable, 01 - enable

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTV_OUTDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTV_OUTDisable.Click
        Try
            Call CommP2K("TV_OUT", AnsP2K, "0000", HexOut, True) '00 - disable, 01 - enable

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTV_OUTPALM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTV_OUTPALM.Click
        Try
            ' PAL-M, NTSC-M, Portrait and Landscape all go out as fixed four-character payloads
            ' whose first byte is the subcommand.
            Call CommP2K("TV_OUT", AnsP2K, "0100", HexOut, True) '01 - PAL-M, 00 - noop

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTV_OUTNTSCM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTV_OUTNTSCM.Click
        Try
            Call CommP2K("TV_OUT", AnsP2K, "0110", HexOut, True) '01 - NTSC-M, 10 - noop

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTV_OUTPortrait_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTV_OUTPortrait.Click
        Try
            Call CommP2K("TV_OUT", AnsP2K, "0200", HexOut, True) '02 - Portrait, 00 - noop

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTV_OUTLandscape_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTV_OUTLandscape.Click
        Try
            Call CommP2K("TV_OUT", AnsP2K, "0201", HexOut, True) '02 - Portrait, 01 - Landscape

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxTST_CAMERA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTST_CAMERA.SelectedIndexChanged
        Try
            ' This guard makes the method return early when the list selection is cleared.
            If ComboBoxTST_CAMERA.SelectedIndex = -1 Then Exit Sub

            Select Case ComboBoxTST_CAMERA.SelectedIndex
                ' Cases go by list position, not item text. Inserting or reordering camera items
                ' shifts every index here, in TST_CAMERAHexIn (which Form3GSM_GSM_3 also uses) and
                ' in the index 25 check after the send.
                Case 7, 8, 9, 10, 11, 13, 14, 16, 22, 24, 25, 27, 28, 32, 33, 34, 35, 36, 37 'None or Hex
                    ' For these positions the supporting-data box is disabled and its label reads
                    ' Hex.
                    LabelTST_CAMERASupportingData.Enabled = False
                    LabelTST_CAMERASupportingData.Text = "Supporting Data (Hex):"
                    TextBoxTST_CAMERASupportingData.Enabled = False
                ' Only positions 0 and 1 treat the box as ASCII. TST_CAMERAHexIn runs their text
                ' through Ascii2Hex instead of sending it as typed.
                Case 0, 1 'ASCII - Don't allow non-printing values
                    LabelTST_CAMERASupportingData.Enabled = True
                    LabelTST_CAMERASupportingData.Text = "Supporting Data (ASCII):"
                    TextBoxTST_CAMERASupportingData.Enabled = True
                ' Positions 39 to 45 match none of these cases, so the label and box keep the
                ' state that the previous selection left.
                Case 2, 3, 4, 5, 6, 12, 15, 17, 18, 19, 20, 21, 23, 26, 29, 30, 31, 38 'Hex
                    LabelTST_CAMERASupportingData.Enabled = True
                    LabelTST_CAMERASupportingData.Text = "Supporting Data (Hex):"
                    TextBoxTST_CAMERASupportingData.Enabled = True
            End Select

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets HexIn to the TST_CAMERA data of the item at Index of this page's list (Form3GSM_GSM_3,
    ''' whose shorter list holds the same items, sends its own through it too).
    ''' </summary>
    Friend Shared Sub TST_CAMERAHexIn(ByVal Index As Integer, ByVal TextBoxTST_CAMERASupportingData As System.Windows.Forms.TextBox)
        ' Index is a zero-based list position. An index outside 0 to 45 matches no case and leaves
        ' HexIn as the previous command set it. Most cases put a fixed prefix before the raw box
        ' text, so for example index 3 with "1F" gives "0800001F".
        Select Case Index

            Case 0
                ' The ASCII text is converted with Ascii2Hex and followed by a "00" byte. Cases 0
                ' and 1 differ only in the second prefix byte.
                HexIn = "0100" & Ascii2Hex(TextBoxTST_CAMERASupportingData.Text) & "00"
            Case 1
                HexIn = "0104" & Ascii2Hex(TextBoxTST_CAMERASupportingData.Text) & "00"
            Case 2
                HexIn = "06" & TextBoxTST_CAMERASupportingData.Text
            Case 3
                HexIn = "080000" & TextBoxTST_CAMERASupportingData.Text
            Case 4
                HexIn = "080001" & TextBoxTST_CAMERASupportingData.Text
            Case 5
                HexIn = "080008" & TextBoxTST_CAMERASupportingData.Text
            Case 6
                HexIn = "08000A" & TextBoxTST_CAMERASupportingData.Text
            Case 7
                HexIn = "0801"
            Case 8 'Get Status
                HexIn = "0A01"
            Case 9 'Smooth Zoom Stop
                HexIn = "0A0000"
            Case 10
                ' Cases 10, 11 and 12 share the prefix "0A00010000". Two of them fill the rest
                ' with eight fixed bytes, and the third appends the typed hex instead. Cases 13 to
                ' 15 follow the same pattern with "0A00020000".
                HexIn = "0A000100000000000000000000"
            Case 11
                HexIn = "0A00010000FFFFFFFFFFFFFFFF"
            Case 12
                HexIn = "0A00010000" & TextBoxTST_CAMERASupportingData.Text
            Case 13
                HexIn = "0A000200000000000000000000"
            Case 14
                HexIn = "0A00020000FFFFFFFFFFFFFFFF"
            Case 15
                HexIn = "0A00020000" & TextBoxTST_CAMERASupportingData.Text
            Case 16 'Get Status
                HexIn = "0B01"
            Case 17
                HexIn = "0B0000" & TextBoxTST_CAMERASupportingData.Text
            Case 18
                HexIn = "0B0001" & TextBoxTST_CAMERASupportingData.Text
            Case 19
                HexIn = "0B0002" & TextBoxTST_CAMERASupportingData.Text
            Case 20 'White Balance Lock
                HexIn = "0C"
            Case 21 'Get Status
                HexIn = "0D01"
            Case 22 'Lamp Off
                HexIn = "0D00"
            Case 23
                HexIn = "31" & TextBoxTST_CAMERASupportingData.Text
            Case 24 'Get status
                HexIn = "32" & TextBoxTST_CAMERASupportingData.Text
            Case 25
                HexIn = "33"
            Case 26
                HexIn = "36" & TextBoxTST_CAMERASupportingData.Text
            Case 27
                HexIn = "5000"
            Case 28
                HexIn = "5001"
            Case 29
                HexIn = "51" & TextBoxTST_CAMERASupportingData.Text
            Case 30 'Get status
                HexIn = "52"
            Case 31 'Get Profile
                HexIn = "53"
            Case 32
                HexIn = "60" & TextBoxTST_CAMERASupportingData.Text
            Case 33
                HexIn = "6100" & TextBoxTST_CAMERASupportingData.Text
            Case 34
                HexIn = "6101" & TextBoxTST_CAMERASupportingData.Text
            Case 35
                HexIn = "610200" & TextBoxTST_CAMERASupportingData.Text
            Case 36
                HexIn = "61030000"
            Case 37
                HexIn = "61030100"
            Case 38
                HexIn = "61040000"
            Case 39
                HexIn = "61050000"
            Case 40
                HexIn = "61050100"
            Case 41
                HexIn = "63"
            Case 42
                HexIn = "6400"
            Case 43
                HexIn = "6401"
            Case 44 'NOTE:  This subcommand tends to reboot the radio.  It then comes back up on the second camera.
                HexIn = "6500"
            Case 45
                ' The box text becomes the entire payload with no prefix, so it must hold the
                ' complete hex command.
                HexIn = TextBoxTST_CAMERASupportingData.Text
        End Select
    End Sub

    Private Sub ButtonTST_CAMERA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_CAMERA.Click
        Try
            ' The selection is checked before building, so TST_CAMERAHexIn is never called with
            ' -1.
            If (ComboBoxTST_CAMERA.SelectedIndex = -1) Then
                IntResponse = MsgBox("Not a Valid Selection for TST_CAMERA Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The shared routine writes HexIn, and the CommP2K call that follows reads it, so
            ' these two steps must stay in this order.
            TST_CAMERAHexIn(ComboBoxTST_CAMERA.SelectedIndex, TextBoxTST_CAMERASupportingData)

            Call CommP2K("TST_CAMERA", AnsP2K, HexIn, HexOut, True)
            ' Only position 25, which sends the bare "33", shows its reply as text through
            ' Hex2Ascii. Every other reply is shown as raw hex.
            If ComboBoxTST_CAMERA.SelectedIndex = 25 Then
                TextBoxTST_CAMERAResponse.Text = Hex2Ascii(HexOut, False)
            Else
                TextBoxTST_CAMERAResponse.Text = HexOut
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTST_DISPGetDisplayConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_DISPGetDisplayConfig.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "00", HexOut, True) '00 - Get Display Config Data
            ' The box is filled only when AnsP2K equals TCSuccess_NoDataP2K, otherwise it keeps
            ' its old text. The reply is split into three 14-character groups, seven bytes each,
            ' separated by spaces. Mid returns a shorter or empty group when the reply has fewer
            ' than 42 characters, and any characters past 42 are not shown.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then TextBoxTST_DISPGetDisplayConfig.Text = Mid(HexOut, 1, 14) & " " & Mid(HexOut, 1 + 14, 14) & " " & Mid(HexOut, 1 + 2 * 14, 14)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
