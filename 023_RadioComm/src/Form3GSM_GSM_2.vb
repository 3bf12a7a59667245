Partial Class Form3GSM_GSM_2
    Inherits System.Windows.Forms.Form

    Private Sub ButtonFSAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFSAC.Click
        Try

            ' The reply box is cleared before any checks, so a request dropped by a check below
            ' leaves it empty rather than showing an old reply.
            TextBoxFSACDataFromRadio.Text = ""
            If ComboBoxFSAC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for FSAC Command", MsgBoxStyle.Critical, "Error")
                Exit Sub
            Else
                ' Items in the command list must begin with their four-digit hex code, because
                ' only these first four characters pick the case.
                Select Case Mid(ComboBoxFSAC.Text, 1, 4)

                    Case "0000" '*************************************OPEN
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        ' Layout: prefix and code, then the Reserved, Owner, Group and Other
                        ' bytes, then the ASCII name and one zero byte ending it.
                        HexIn = "00010000" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2Hex(TextBoxFSACDataToRadio.Text) & "00"

                    Case "0001" '*************************************READ
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter number of Bytes to Read in Data TO Radio section.  The maximum amount of information that can be read from an open file in one call to READ is 1024 bytes. Subsequent READ calls will return the next 1024 bytes until the file is read out completely. This command will return a EOF error when all of the information has been read out of a file. Response data: 0x01 = File Not Open, 0x08 = EOF error.", MsgBoxStyle.OkOnly, "Enter Number of Bytes to Read")
                            Exit Sub
                        End If
                        ' Val reads only the leading number, so text such as "12abc" sends 12 and
                        ' text with no leading digits sends 0.
                        HexIn = "00010001" & Dec2Hex(Val(TextBoxFSACDataToRadio.Text), 4)

                    Case "0002" '*************************************WRITE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter the Data to write to the phone in Data TO Radio section (HEX ONLY). The maximum amount of information that can be written to the phone in one call to Write is 1024 bytes. The first write to a newly open file will truncate it to zero length and overwrite it. Subsequent WRITE calls will append the new information to the end of the file. If a SEEK is preformed before the first write to an open file,the file will not be truncated to zero length but instead be overwritten at the current file position. Response Data: 0x01 = File not open.", MsgBoxStyle.OkOnly, "Enter Write Data")
                            Exit Sub
                        End If
                        ' The box holds hex digits, two per byte, so the length is half the text
                        ' length. For example, "A1B2C3" gives 6 / 2 = 3 bytes. The text is then
                        ' sent unchanged, so it must contain only hex digits.
                        HexIn = "00010002" & Dec2Hex(Len(TextBoxFSACDataToRadio.Text) / 2, 4) & TextBoxFSACDataToRadio.Text

                    Case "0003" '*************************************SEEK
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Request Data and Size in Dat TO Radio Section. 5 Bytes total. Bytes 1-4 = Offset to move by. Byte 5 = Initial location of pointer in the file. Must be one of the following: 0x00 - Absolute offset position from the beginning of the file., 0x01 - Offset is added to the current position of the file., 0x02 - Offset is subtracted from the end position of file.", MsgBoxStyle.OkOnly, "Enter Request Data and Size")
                            Exit Sub
                        End If
                        ' Sent unchanged. The box must hold 10 hex digits: a four-byte offset
                        ' followed by a one-byte origin (00, 01 or 02).
                        HexIn = "00010003" & TextBoxFSACDataToRadio.Text

                    Case "0004" '*************************************CLOSE
                        HexIn = "00010004"

                    Case "0005" '*************************************DELETE
                        ' The confirmation is asked before the name is checked, so the user
                        ' confirms even when the box is empty.
                        DialogResult = MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                        If DialogResult = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        ' The ASCII name ends with one zero byte, the same as OPEN.
                        HexIn = "00010005" & Ascii2Hex(TextBoxFSACDataToRadio.Text) & "00"

                    Case "0007" '*************************************MKDIR
                        ' This code has no empty check and no attribute bytes. With an empty box,
                        ' only the two-byte terminator follows the code.
                        HexIn = "00010007" & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0008" '*************************************OPENDIR
                        ' The text is sent unchanged, with no terminator added.
                        HexIn = "00010008" & TextBoxFSACDataToRadio.Text

                    Case "000E" '*************************************ATTRIBUTES GET
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        ' This uses the same operand layout as OPEN: four attribute bytes, then
                        ' the ASCII name and one zero byte.
                        HexIn = "0001000E" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2Hex(TextBoxFSACDataToRadio.Text) & "00"

                    Case "000F" '*************************************RMDIR
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        ' Four zero bytes take the place of the attribute bytes. The ASCII name
                        ' follows with no zero byte added after it.
                        HexIn = "0001000F00000000" & Ascii2Hex(TextBoxFSACDataToRadio.Text)

                    Case "0012" '*************************************OPEN UNICODE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        ' The Unicode variants end the name with two zero bytes instead of one.
                        HexIn = "00010012" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0013" '*************************************DELETE UNICODE
                        DialogResult = MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                        If DialogResult = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        HexIn = "00010013" & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0014" '*************************************MKDIR UNICODE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        HexIn = "00010014" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0015" '*************************************RMDIR UNICODE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        ' Four zero attribute bytes, then the Unicode name and its two-byte
                        ' terminator.
                        HexIn = "0001001500000000" & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0016" '*************************************LIST FILE SYS EVENTS
                        HexIn = "00010016"

                    Case "001A" '*************************************SETPHONE UNICODE
                        ' The minimum of 12 hex characters means 6 bytes. Only the length is
                        ' checked; the characters are sent as typed.
                        If Len(TextBoxFSACDataToRadio.Text) < 12 Then
                            IntResponse = MsgBox("This command needs at least 6 bytes of data.  Enter the Data to write to the phone in Data TO Radio section (HEX ONLY).", MsgBoxStyle.OkOnly, "Enter Data")
                            Exit Sub
                        End If
                        HexIn = "0001001A" & TextBoxFSACDataToRadio.Text

                End Select
                ' Cleared before each exchange; the reply box is filled from it afterwards.
                HexOut = ""
                Call CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
                TextBoxFSACDataFromRadio.Text = HexOut

            End If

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
        If Form3GSM_GSM_2Ptr Is Nothing Then Exit Sub 'No instance yet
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

    Private Sub ButtonRDWR_IO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonRDWR_IO.Click
        Try
            CommP2K("RDWR_IO", AnsP2K, Mid(ComboBoxRDWR_IOAction.Text, 1, 2) & Mid(ComboBoxRDWR_IOSignal.Text, 1, 2) & TextBoxRDWR_IOWriteData.Text, HexOut, True)
            TextBoxRDWR_IOResponseData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxRDWR_IOAction_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxRDWR_IOAction.SelectedIndexChanged
        Try
            TextBoxRDWR_IOWriteData.Enabled = (ComboBoxRDWR_IOAction.SelectedIndex = 1)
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

    Private Sub ComboBoxFSAC_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxFSAC.SelectedIndexChanged
        Try
            TextBoxFSACDataToRadio.Enabled = (ComboBoxFSAC.SelectedIndex <> -1)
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

    ''' <summary>
    ''' No page gives GPIO_MUX_CTRL's layout (README, Notes): the group's caption is the command and
    ''' its inputs the data: processor, port, pin, the action (00 read, 01 write, 02 configure),
    ''' then the data to write, or the pin direction (00 input, 01 output) and the IOMUX register,
    ''' input and output configuration.
    ''' </summary>
    Private Sub ButtonGPIO_MUX_CTRL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGPIO_MUX_CTRL.Click
        Try
            HexIn = Mid(ComboBoxGPIO_MUX_CTRLProcessor.Text, 1, 2) & Mid(ComboBoxGPIO_MUX_CTRLGPIOPort.Text, 1, 2) & TextBoxGPIO_MUX_CTRLGPIOPinNumber.Text
            If RadioButtonGPIO_MUX_CTRLWrite.Checked Then
                HexIn = HexIn & "01" & TextBoxGPIO_MUX_CTRLGPIOData.Text
            ElseIf RadioButtonGPIO_MUX_CTRLConfigure.Checked Then
                HexIn = HexIn & "02" & IIf(RadioButtonGPIO_MUX_CTRLPinDirectionOutput.Checked, "01", "00") & TextBoxGPIO_MUX_CTRLIOMUXRegister.Text & TextBoxGPIO_MUX_CTRLIOMUXInputCfg.Text & TextBoxGPIO_MUX_CTRLIOMUXOutputCfg.Text
            Else
                HexIn = HexIn & "00"
            End If
            CommP2K("GPIO_MUX_CTRL", AnsP2K, HexIn, HexOut, True)
            TextBoxLabelGPIO_MUX_CTRLResponseData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
