Partial Class Form3G_2
    Inherits System.Windows.Forms.Form

    Private Sub cmdINVM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdINVM.Click
        Try

            If ComboINVM.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for INVM", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' A literal empty string is passed where the reply would go, so anything written back
            ' to that argument is not kept.
            Call CommP2K("INVM", AnsP2K, Mid(ComboINVM.Text, 1, 2), "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTST_MSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_MSD.Click
        Try
            Dim TST_MSDDeviceHex As String
            TST_MSDDeviceHex = ""
            Dim TST_MSDParameterHex As String
            TST_MSDParameterHex = ""
            Dim TST_L As Integer

            ' The device combo's Enabled state is the Set/Get switch. It is set only by
            ' ComboBoxTST_MSDParameter_SelectedIndexChanged, so the codes tested there must match
            ' the Set cases below.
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
                TST_MSDDeviceHex = Mid(ComboBoxTST_MSDDevice.Text, 1, 4)
                ' Device "9999" means manual entry. The prompt repeats until exactly 4 characters
                ' are entered; Cancel or empty input returns "" and abandons the command. Only the
                ' length is checked, not that the characters are hex.
                If TST_MSDDeviceHex = "9999" Then 'Manual Entry.  We only need to validate the user input
GetManualDeviceInput: 'I shudda used a while loop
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

            Select Case Mid(ComboBoxTST_MSDParameter.Text, 1, 4)
                Case "9999" 'Manual Entry.  We only need to validate the user input (since other radios support 9999)
' Same loop as the device entry. The manual parameter is sent with the data box appended raw, and
' no device is included.
GetManualParameterInput: 'I shudda used a while loop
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
                ' Parameter 0003 carries no data, so anything in the data box is ignored.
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
                Case "0100" 'Write MSD Data
                    HexIn = "0100" & TextBoxTST_MSDData.Text 'Send parameter and data to radio
                Case Else 'Get Parameters
                    'Build
                    HexIn = Mid(ComboBoxTST_MSDParameter.Text, 1, 4) 'Send parameter to radio
            End Select

            Call CommP2K("TST_MSD", AnsP2K, HexIn, HexOut, True)
            ' The reply overwrites the data box, so a following Set resends the reply unless the
            ' box is edited first.
            TextBoxTST_MSDData.Text = HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ComboBoxTST_MSDParameter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTST_MSDParameter.SelectedIndexChanged
        ' SelectedIndexChanged can fire while the form is still being built and filled, before the
        ' instance pointer is assigned.
        If Form3G_2Ptr Is Nothing Then Exit Sub 'No instance yet
        If (ComboBoxTST_MSDParameter.SelectedIndex = -1) Then Exit Sub 'If nothing selected
        ' The first four characters of each parameter item are its hex code. The list "0002",
        ' "0003", "0005" must stay in step with the Set cases in ButtonTST_MSD_Click.
        Select Case Mid(ComboBoxTST_MSDParameter.Text, 1, 4)
            Case "0002", "0003", "0005" 'Set Parameters
                ComboBoxTST_MSDDevice.Enabled = True
            Case Else 'Get Parameters
                ' Clear the device before disabling it so a later Get never carries a stale device
                ' selection.
                ComboBoxTST_MSDDevice.SelectedIndex = -1
                ComboBoxTST_MSDDevice.Enabled = False
        End Select
    End Sub
    Private Sub ComboSBSDY_LCK_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboSBSDY_LCK.SelectedIndexChanged
		Dim SBFeature As String
		
		' SelectedIndex is -1 when the selection is cleared, so the field states are left as they
		' were.
		If ComboSBSDY_LCK.SelectedIndex = -1 Then Exit Sub
		' The first two characters of the item text give the lock type. Any code other than 00,
		' 01, 02 or 04 leaves both controls unchanged.
		SBFeature = Mid(ComboSBSDY_LCK.Text, 1, 2)
		If SBFeature = "00" Then
			lblSBSDY_LCK.Enabled = FALSE
			txtSBSDYData.Enabled = FALSE
		ElseIf SBFeature = "01" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "02" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "04" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		End If
    End Sub
    Private Sub ButtonRDWR_I2C_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonRDWR_I2C.Click
        Try
            CommP2K("RDWR_I2C", AnsP2K, Mid(ComboBoxRDWR_I2CBus.Text, 1, 2) & IIf(RadioButtonRDWR_I2CRead.Checked, "00", IIf(RadioButtonRDWR_I2CWrite.Checked, "01", "02")) & TextBoxRDWR_I2CSlaveAddress.Text & Dec2Hex(Val(TextBoxRDWR_I2CLength.Text), 2) & IIf(RadioButtonRDWR_I2CRead.Checked, "", TextBoxRDWR_I2CData.Text) & IIf(RadioButtonRDWR_I2CWrite.Checked, "", Dec2Hex(Val(TextBoxRDWR_I2CReadLength.Text), 2)), HexOut, True)
            If Not RadioButtonRDWR_I2CWrite.Checked Then TextBoxRDWR_I2CData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFactoryByteGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteGet.Click
        Try
            CommP2K("FACTORY_BYTE", AnsP2K, "00", HexOut, True)
            cmdFactoryByteSetIn.BackColor = IIf(HexOut = "01", ButtonColorGreen, ButtonColorOrig)
            cmdFactoryByteSetOut.BackColor = IIf(HexOut = "00", ButtonColorGreen, ButtonColorOrig)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFactoryByteSetIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteSetIn.Click
        Try
            CommP2K("FACTORY_BYTE", AnsP2K, "0101", HexOut, True)
            cmdFactoryByteSetIn.BackColor = ButtonColorGreen
            cmdFactoryByteSetOut.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFactoryByteSetOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteSetOut.Click
        Try
            CommP2K("FACTORY_BYTE", AnsP2K, "0100", HexOut, True)
            cmdFactoryByteSetIn.BackColor = ButtonColorOrig
            cmdFactoryByteSetOut.BackColor = ButtonColorGreen
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSBSDY_LCK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSBSDY_LCK.Click
        Try
            CommP2K("SBSDY_LCK", AnsP2K, Mid(ComboSBSDY_LCK.Text, 1, 2) & txtSBSDYData.Text, HexOut, True)
            txtSBSDYStatus.Text = HexOut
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

End Class
