Partial Class FormGSM_2
    Inherits System.Windows.Forms.Form

    Private Sub optGPIOBinary_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOBinary.CheckedChanged
            ' Nothing changes while FormGSM_2Ptr is Nothing, so Checked changes made before
            ' it is set leave the controls as they are.
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                optGpioRead.Enabled = True
                optGpioWrite.Enabled = True
                optGpioConfigure.Enabled = True

                lblGPIOHexData.Enabled = False
                txtGPIOHexData.Enabled = False

                lblGpioPortData.Enabled = True
                lblGpioPort.Enabled = True
                comboGpioPort.Enabled = True

                ' Hex mode disables every pin field, so switching back restores the fields for
                ' whichever of read, write or configure is checked.
                If optGpioRead.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    lblGpioPinValues.Enabled = False
                    txtGpioPinValues.Enabled = False

                    txtGpioPortData.Enabled = False

                End If

                If optGpioWrite.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    lblGpioPinValues.Enabled = True
                    txtGpioPinValues.Enabled = True

                    txtGpioPortData.Enabled = True

                End If

                If optGpioConfigure.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    lblGpioPinValues.Enabled = False
                    txtGpioPinValues.Enabled = False

                    txtGpioPortData.Enabled = True

                End If

            End If
    End Sub
    Private Sub optGPIOHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOHex.CheckedChanged
            If eventSender.Checked Then
                optGpioRead.Enabled = False
                optGpioWrite.Enabled = False
                optGpioConfigure.Enabled = False
                lblGpioPinMask.Enabled = False
                txtGpioPinMask.Enabled = False
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False

                lblGpioPortData.Enabled = False
                txtGpioPortData.Enabled = False

                lblGpioPort.Enabled = True
                ' In hex mode the port label stays enabled but the port combo is disabled. All
                ' data comes from txtGPIOHexData.
                comboGpioPort.Enabled = False

                lblGPIOHexData.Enabled = True
                txtGPIOHexData.Enabled = True
            End If
    End Sub
    Private Sub optGpioRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioRead.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            ' A read takes no inputs, so mask, values and I/O selection are all disabled.
            If eventSender.Checked Then
                lblGpioPinMask.Enabled = False
                txtGpioPinMask.Enabled = False
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub optGpioWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioWrite.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                ' Write uses the pin mask and pin values but not the I/O selection.
                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                lblGpioPinValues.Enabled = True
                txtGpioPinValues.Enabled = True
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub optGpioConfigure_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioConfigure.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                ' Configure uses the pin mask and I/O selection but not the pin values.
                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ComboIOAction_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboIOAction.SelectedIndexChanged

        Dim ActionHexCode As String
        Try
            'ensure that this function isn't called during form_load
            If ComboIOAction.SelectedIndex = -1 Then Exit Sub
            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************
            ActionHexCode = Mid(ComboIOAction.Text, 1, 2) ' Pull out "00h" of "00h:  READ"

            ' Only the first two characters of the list text decide the layout, so every list
            ' entry must start with its two-digit code.
            Select Case ActionHexCode
                Case "00"
                    lblIOSignal.Enabled = True
                    ComboIOSignal.Enabled = True
                    lblIOReadData.Enabled = True
                    lblIOWriteData.Enabled = False
                    txtIOWriteData.Enabled = False
                Case "01"
                    lblIOSignal.Enabled = True
                    ComboIOSignal.Enabled = True
                    lblIOReadData.Enabled = False
                    lblIOWriteData.Enabled = True
                    txtIOWriteData.Enabled = True
                ' Actions other than 00 and 01 take neither a signal nor write data, so both
                ' inputs are disabled. The read data box itself is never toggled here, only its
                ' label.
                Case Else
                    lblIOSignal.Enabled = False
                    ComboIOSignal.Enabled = False
                    lblIOReadData.Enabled = False
                    lblIOWriteData.Enabled = False
                    txtIOWriteData.Enabled = False
            End Select

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub
    Private Sub RadioButtonATCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonATCommand.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            If RadioButtonATCommand.Checked = True And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then 'Use AT Modem Ports for USB communication
                ' RESTART is sent with the results display suppressed and a timeout of 1; both are
                ' put back once the port mode has been switched.
                DisableResultsDisplay = True
                AnsGeneral = CommP2KPtr.SetCmdTimeout(1)
                Call CommP2K("RESTART", AnsP2K)
                If CommMode = CommModeType.GNPOUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("USBMODEM")  'for "AT Modem" command
                ElseIf CommMode = CommModeType.PSTUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("PSTUSBMODEM")  'for "AT Modem" command
                ElseIf CommMode = CommModeType.MLINKUSB Then  'Use AT Modem Ports for USB communication
                    SetupUSBMode("MLINKUSBMODEM")  'for "AT Modem" command
                End If
                ' Restores the normal timeout from CmdTimeout after the switch to the modem ports.
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                DisableResultsDisplay = False
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub
    Private Sub RadioButtonTestCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTestCommand.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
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
    Private Sub cmdMemacsExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMemacsExecute.Click
        Dim ElementID, Temp, Data As String
        Dim BinDevice, BinRecordAddress, BinOut1 As String
        Dim HexOut1 As Integer
        Dim DataLength As String
        Dim NumberBytes As Integer

        Try
            DataLength = ""   'initialize
            ElementID = ""
            BinDevice = ""
            BinOut1 = ""
            BinRecordAddress = ""
            Temp = ""
            HexOut1 = 0
            Data = ""

            If optMEMACSBinary.Checked = True Then   'binary mode

                ' The user has selected binary mode for the following MEMACS parameters: Device, Record Address, Read(0)/Write(1) and
                '     number of Data Bytes


                ' First test for valid data.

                'Test for Valid Device
                If comboMemacsDevice.SelectedIndex = -1 Then
                    ' display error message
                    IntResponse = MsgBox("Not a Valid Device", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If

                'MEMACS Record Address Field
                ElementID = txtMemacsAddress.Text

                'Data and number of data bytes
                Data = txtMemacsData.Text
                ' Val returns 0 for empty or non-numeric text, so a missing count becomes 0.
                NumberBytes = Val(txtMemacsNumberDataBytes.Text)

                If optMemacsRead.Checked = True Then   'read from radio
                    DataLength = "0"
                    Data = ""   'a read request carries no data

                End If
                If optMemacsWrite.Checked = True Then   'write to radio
                    DataLength = "1"
                    Data = Trim(UCase(txtMemacsData.Text))
                    ' Len(Data) / 2 is floating-point division, so an odd count of hex digits (for
                    ' example "ABC" gives 1.5) never matches and is rejected.
                    If NumberBytes <> Len(Data) / 2 Then
                        IntResponse = MsgBox("Number of Data Bytes Entered Does NOT Match Length of Input Data", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                End If

                'now convert the record number to binary
                'first get Device
                Select Case Mid(comboMemacsDevice.Text, 1, 3)
                    Case "999"  'manually input
                        ' Loops until a three-character entry is given. Only the length is
                        ' checked, so the digits are used as typed. Cancel or an empty entry ends
                        ' the whole command without sending.
                        Do
                            InputAnswer = InputBox("Enter the Device (In Binary, Ex: 001)", "MEMACS Device Manual Entry", "000")
                            If InputAnswer = "" Then
                                Exit Sub
                            End If
                            Select Case Len(InputAnswer)
                                Case 3
                                    BinDevice = InputAnswer
                                    Exit Do
                                Case Else
                                    IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                            End Select
                        Loop
                    Case "000"
                        BinDevice = "000"
                    Case "001"
                        BinDevice = "001"
                    Case "010"
                        BinDevice = "010"
                    Case "011"
                        BinDevice = "011"
                    Case "100"
                        BinDevice = "100"
                    Case "101"
                        BinDevice = "101"
                    Case "110"
                        BinDevice = "110"
                    Case "111"
                        BinDevice = "111"
                End Select

                ' The low 12 bits of the control word come from the binary form of NumberBytes.
                ' Mid keeps the rightmost 12 digits. If Dec2Bin returns fewer than 12 digits, the
                ' start falls below 1, Mid throws, and the Catch below reports it.
                BinRecordAddress = Dec2Bin(NumberBytes)
                'keep only last 12 bits
                BinRecordAddress = Mid(BinRecordAddress, Len(BinRecordAddress) - 11, 12)

                'BinOut1 combines the selected fields into one binary string
                '      BinOut1 = 0 <read/write> <device> <address>
                BinOut1 = "0" & DataLength & BinDevice & BinRecordAddress   '0 fixed by sw
                HexOut1 = Bin2Dec(BinOut1)  'convert to decimal
                Temp = Dec2Hex(HexOut1, 2)   '9/26/2006  
                ' Frame sent in binary mode: the address text as typed, then the converted control
                ' word, then the data. The data is trimmed and upper-cased only for a write.
                HexIn = ElementID & Temp & Data
            End If

            ' Cleared so that no reply from an earlier command is carried into this call.
            HexOut = "" ' Set the HexOut string to Null
            ' Hex mode sends txtMEMACSHexData exactly as typed, with no length or digit checks. If
            ' neither mode is checked, HexIn keeps whatever the previous command left in it.
            If optMEMACSHex.Checked = True Then 'hex mode
                HexIn = txtMEMACSHexData.Text
            End If

            Call CommP2K("MEMACS", AnsP2K, HexIn, HexOut, True)   ' Run the Unified Comm Shell

            ' The read option decides the display even in hex mode, where it is disabled but keeps
            ' its last checked state.
            If optMemacsRead.Checked = True Then
                txtMemacsData.Text = HexOut
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdRdelemExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRdelemExecute.Click
        Dim ElementID, RecordOffset, RecordNumber, Length As String

        Try
            RecordOffset = ""   'initialize
            ElementID = ""
            RecordNumber = ""
            Length = ""
            ' Reset the Textboxes
            txtELEMStatus.Text = ""
            txtElemData.Text = ""
            txtDataLength.Text = ""

            If optELEMHex.Checked = True Then  'in hex, padd as necessary
                ElementID = txtElemElementID.Text
                RecordNumber = txtElemRecordNumber.Text
                RecordOffset = txtElemRecordOffset.Text
                Length = txtElemLength.Text
                ' Each field is left-padded with zeros to four hex digits, so "1A" becomes "001A".
                ' Input longer than four characters makes the pad count negative, New String
                ' throws, and ErrorHandler reports it.
                ElementID = New String("0", 4 - Len(ElementID)) & ElementID
                RecordNumber = New String("0", 4 - Len(RecordNumber)) & RecordNumber
                RecordOffset = New String("0", 4 - Len(RecordOffset)) & RecordOffset
                Length = New String("0", 4 - Len(Length)) & Length
            End If
            If optELEMDec.Checked = True Then  'convert decimal values to hex
                ' In decimal mode Val turns empty or non-numeric text into 0 before conversion.
                ElementID = Dec2Hex(Val(txtElemElementID.Text), 2)
                RecordNumber = Dec2Hex(Val(txtElemRecordNumber.Text), 2)
                RecordOffset = Dec2Hex(Val(txtElemRecordOffset.Text), 2)
                Length = Dec2Hex(Val(txtElemLength.Text), 2)
            End If

            HexIn = ElementID & RecordNumber & RecordOffset & Length
            Call CommP2K("RDELEM", AnsP2K, HexIn, HexOut, True)   ' Run the Unified Comm Shell

            ' Parse the Output
            txtELEMStatus.Text = Mid(HexOut, 1, 2)

            ' "00" is the only success status. An empty reply leaves the status empty and turns
            ' the button red.
            If txtELEMStatus.Text = "00" Then       ' Status OK
                cmdRdelemExecute.BackColor = ButtonColorGreen
            Else                                    ' Status Error
                cmdRdelemExecute.BackColor = ButtonColorRed
            End If
            txtElemData.Text = Mid(HexOut, 3) 'returned data follows the status byte

            '  Parse HexOut for Element Data Length
            If optELEMDec.Checked = True Then
                'Needs to be returned in decimal mode
                txtDataLength.Text = (Len(txtElemData.Text) / 2)
            Else
                txtDataLength.Text = Dec2Hex(Val(CStr(Len(txtElemData.Text) / 2)), 2)
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdSPIExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPIExecute.Click
        Dim TxLength As String
        Dim Data As String

        Try
            TxLength = ""   'initialize
            Data = ""
            Dim TxL As Integer = 0

            If ComboSPIDevice.SelectedIndex = -1 Then
                ' display error message
                IntResponse = MsgBox("Not a Valid Selection for SPI Device", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If Mid(ComboSPIDevice.Text, 1, 2) = "99" Then 'Manual entry of the SPI device byte
                Do
                    ' Prompt for the SPI Device byte
                    InputAnswer = InputBox("Enter SPI Device, one byte hex)", "SPI Device Manual Entry", "")
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    ' Exactly two characters are required. The characters themselves are not
                    ' checked.
                    If Len(InputAnswer) = 2 Then
                        Exit Do
                    Else
                        IntResponse = MsgBox("Invalid SPI Device Value", MsgBoxStyle.Critical, "Error")
                    End If
                Loop
                Data = InputAnswer
            Else
                Data = Mid(ComboSPIDevice.Text, 1, 2)
            End If
            ' The length is in bits at 4 bits per hex character, so "A5F0" gives 16. An odd number
            ' of characters still gives a whole bit count.
            TxL = (Len(txtSPIDataToRadio.Text)) * 4
            TxLength = Dec2Hex(TxL, 2)
            HexIn = TxLength & Data & txtSPIDataToRadio.Text
            Call CommP2K("RDWR_SPI", AnsP2K, HexIn, HexOut, True)     ' Run the Unified Comm Shell
            txtSPIDataFromRadio.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdStelemExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStelemExecute.Click
        Dim ElementID, RecordOffset, RecordNumber, Length, TxData As String

        Try
            RecordOffset = ""   'initialize
            ElementID = ""
            RecordNumber = ""
            Length = ""
            TxData = ""
            ' Reset the Textboxes
            txtELEMStatus.Text = ""
            txtDataLength.Text = ""
            TxData = txtElemData.Text

            If optELEMHex.Checked = True Then  'in hex, padd as necessary
                ElementID = txtElemElementID.Text
                RecordNumber = txtElemRecordNumber.Text
                RecordOffset = txtElemRecordOffset.Text
                Length = txtElemLength.Text
                ElementID = New String("0", 4 - Len(ElementID)) & ElementID
                RecordNumber = New String("0", 4 - Len(RecordNumber)) & RecordNumber
                RecordOffset = New String("0", 4 - Len(RecordOffset)) & RecordOffset
                Length = New String("0", 4 - Len(Length)) & Length
                ' The Length field must equal the data byte count, so Length 0003 needs 6 hex
                ' characters. An odd character count gives a fractional value and never matches.
                If Hex2Dec(Length, False) <> Len(TxData) / 2 Then
                    IntResponse = MsgBox("Length of data provided does not match the Length field, cannot continue.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If
            If optELEMDec.Checked = True Then  'convert decimal values to hex
                ElementID = Dec2Hex(Val(txtElemElementID.Text), 2)
                RecordNumber = Dec2Hex(Val(txtElemRecordNumber.Text), 2)
                RecordOffset = Dec2Hex(Val(txtElemRecordOffset.Text), 2)
                Length = Dec2Hex(Val(txtElemLength.Text), 2)
                ' The length goes through Dec2Hex and back through Hex2Dec, so both modes are
                ' compared the same way.
                If Hex2Dec(Length, False) <> Len(TxData) / 2 Then
                    IntResponse = MsgBox("Length of data provided does not match the Length field, cannot continue.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If

            HexIn = ElementID & RecordNumber & RecordOffset & Length & TxData

            Call CommP2K("STELEM", AnsP2K, HexIn, HexOut, True)   ' Run the Unified Comm Shell

            ' Parse the Output
            txtELEMStatus.Text = HexOut

            ' Unlike RDELEM, the whole reply must be exactly "00". Any extra characters count as
            ' failure.
            If HexOut = "00" Then        ' Status OK
                cmdStelemExecute.BackColor = ButtonColorGreen
            Else
                cmdStelemExecute.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub optELEMDec_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optELEMDec.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                ' Four hex digits reach FFFF = 65535, which needs five decimal digits.
                txtElemElementID.MaxLength = 5
                txtElemRecordNumber.MaxLength = 5
                txtElemRecordOffset.MaxLength = 5
                txtElemLength.MaxLength = 5
                txtDataLength.MaxLength = 5
                ' Converts the existing field contents in place, so switching to decimal keeps the
                ' values.
                txtElemElementID.Text = Hex2Dec(txtElemElementID.Text, False)
                txtElemRecordNumber.Text = Hex2Dec(txtElemRecordNumber.Text, False)
                txtElemRecordOffset.Text = Hex2Dec(txtElemRecordOffset.Text, False)
                txtElemLength.Text = Hex2Dec(txtElemLength.Text, False)
                txtDataLength.Text = Hex2Dec(txtDataLength.Text, False)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub optMEMACSBinary_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMEMACSBinary.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            ' Binary mode uses the separate fields and disables the raw hex box. Hex mode reverses
            ' this.
            If eventSender.Checked Then
                optMemacsRead.Enabled = True
                optMemacsWrite.Enabled = True
                lblMemacsAddress.Enabled = True
                txtMemacsAddress.Enabled = True
                lblMemacsData.Enabled = True
                txtMemacsData.Enabled = True
                lblMemacsDevice.Enabled = True
                comboMemacsDevice.Enabled = True
                lblMemacsNumberBytes.Enabled = True
                txtMemacsNumberDataBytes.Enabled = True
                lblMEMACSHexData.Enabled = False
                txtMEMACSHexData.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub optMEMACSHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMEMACSHex.CheckedChanged
        Try
            If FormGSM_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                optMemacsRead.Enabled = False
                optMemacsWrite.Enabled = False
                lblMemacsAddress.Enabled = False
                txtMemacsAddress.Enabled = False
                lblMemacsData.Enabled = False
                txtMemacsData.Enabled = False
                lblMemacsDevice.Enabled = False
                comboMemacsDevice.Enabled = False
                lblMemacsNumberBytes.Enabled = False
                txtMemacsNumberDataBytes.Enabled = False
                lblMEMACSHexData.Enabled = True
                txtMEMACSHexData.Enabled = True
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

    Private Sub ComboFSAC_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboFSAC.SelectedIndexChanged
        Try
            txtFSACIn.Enabled = (ComboFSAC.SelectedIndex <> -1)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRDWRSPIP2K05Execute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRDWRSPIP2K05Execute.Click
        Try
            CommP2K("RDWR_SPI", AnsP2K, IIf(optRDWRSPIP2K05Read.Checked, "00", "01") & Dec2Hex(Val(txtRDWRSPIP2K05RegisterNumber.Text), 1) & Dec2Hex(Val(txtRDWRSPIP2K05StartBit.Text), 1) & Dec2Hex(Val(txtRDWRSPIP2K05NumBits.Text), 1) & txtRDWRSPIP2K05DataToRadio.Text, HexOut, True)
            txtRDWRSPIP2K05DataFromRadio.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRDWR_IO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRDWR_IO.Click
        Try
            CommP2K("RDWR_IO", AnsP2K, Mid(ComboIOAction.Text, 1, 2) & Mid(ComboIOSignal.Text, 1, 2) & txtIOWriteData.Text, HexOut, True)
            txtIOReadData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSmartExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSmartExecute.Click
        Try
            CommP2K("SMARTCARD", AnsP2K, IIf(optSmartRead.Checked, "00", "01") & txtSmartID.Text & txtSmartFile.Text & txtSmartRecNum.Text & txtSmartRecOffset.Text & txtSmartLength.Text & IIf(optSmartWrite.Checked, txtSmartData.Text, ""), HexOut, True)
            If optSmartRead.Checked Then txtSmartData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optELEMHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optELEMHex.CheckedChanged
        Try
            lblElemElementID.Text = IIf(optELEMHex.Checked, "Element ID (hex)", "Element ID")
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
