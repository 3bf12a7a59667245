Option Explicit On

Imports System.IO.Ports
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums
Imports System.Timers

Partial Friend Class FormCDMA1X_4G_P2K3
#Region "Class Member Declarations"
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a MEMACS request from the binary fields, or takes it as typed in hex mode, and sends
    ''' it.
    ''' </summary>
    Private Sub cmdMemacsExecute_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMemacsExecute.Click
        Try

            Dim StrMEMACSAddress As String
            Dim StrMEMACSData As String

            Dim StrMEMACSReadWrite As String
            Dim StrMEMACSDevice As String
            Dim StrMEMACSFullCode As String
            Dim StrMEMACSNumberDataBytesBin As String
            Dim intMEMACSFullCodeDecimal As Integer
            Dim StrMEMACSFullCodeHex As String

            Dim StrMEMACSFullCodeHexPlusData As String


            'Init Strings and Variables
            StrMEMACSReadWrite = ""
            StrMEMACSAddress = ""
            StrMEMACSDevice = ""
            StrMEMACSFullCode = ""
            StrMEMACSNumberDataBytesBin = ""
            intMEMACSFullCodeDecimal = 0
            StrMEMACSFullCodeHex = ""
            StrMEMACSData = ""

            If optMEMACSBinary.Checked = True Then

                If comboMemacsDevice.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Device", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If

                'Get User Defined Data Values From Form
                StrMEMACSAddress = txtMemacsAddress.Text
                StrMEMACSData = txtMemacsData.Text
                Dim intNumDataBytes As Integer = Val(txtMemacsNumberDataBytes.Text)
                If optMemacsRead.Checked = True Then
                    StrMEMACSReadWrite = "0"
                    StrMEMACSData = ""
                End If
                If optMemacsWrite.Checked = True Then
                    StrMEMACSReadWrite = "1"
                    StrMEMACSData = Trim(UCase(txtMemacsData.Text))
                    ' Len / 2 is floating division, so an odd number of hex characters (5 gives
                    ' 2.5) never matches and is rejected.
                    If intNumDataBytes <> Len(StrMEMACSData) / 2 Then
                        IntResponse = MsgBox("Number of Data Bytes Entered Does NOT Match Length of Input Data", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                End If

                ' The first 3 characters of the device entry are its binary code, and "999" asks
                ' for manual entry.
                Dim DeviceSelection As String = Mid(comboMemacsDevice.Text, 1, 3)

                If DeviceSelection = "999" Then

                    Dim NewInput As Integer
GETDEVICE:
                    ' Asks again until exactly 3 characters are entered. An empty answer or Cancel
                    ' leaves without sending.
                    InputAnswer = InputBox("Enter the Device (In Binary, Ex: 001)", "MEMACS Device Manual Entry", "000")

                    If InputAnswer = "" Then Exit Sub

                    NewInput = Len(InputAnswer)
                    Select Case NewInput
                        Case 3
                            StrMEMACSDevice = InputAnswer
                        Case Else
                            IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                            GoTo GETDEVICE

                    End Select
                Else
                    StrMEMACSDevice = Mid(comboMemacsDevice.Text, 1, 3)
                End If

                StrMEMACSNumberDataBytesBin = Dec2Bin(intNumDataBytes)   ' call the conversion function dec to bin
                ' Keeps the last 12 characters as the 12-bit byte count, so a count of 4096
                ' becomes all zeros. Dec2Bin must return at least 12 characters; a shorter result
                ' makes Mid start below 1 and raise an error.
                StrMEMACSNumberDataBytesBin = Mid(StrMEMACSNumberDataBytesBin, Len(StrMEMACSNumberDataBytesBin) - 11, 12)                  'Handle Extra 0s in Front
                ' The code word is 1 read/write bit, then the 3-bit device, then the 12-bit count.
                ' Example: write, device 001, 4 bytes gives 1001000000000100, which is 36868 or
                ' 9004 hex.
                StrMEMACSFullCode = StrMEMACSReadWrite & StrMEMACSDevice & StrMEMACSNumberDataBytesBin
                intMEMACSFullCodeDecimal = Bin2Dec(StrMEMACSFullCode)
                StrMEMACSFullCodeHex = Dec2Hex(intMEMACSFullCodeDecimal, 2)

                HexIn = StrMEMACSAddress & StrMEMACSFullCodeHex & StrMEMACSData
            End If

            'Send to Radio
            'Clear Hex Out/Hex In Strings
            HexOut = ""
            ' Hex mode replaces HexIn wholesale, so none of the binary fields are used.
            If optMEMACSHex.Checked = True Then HexIn = txtMEMACSHexData.Text

            CommP2K("MEMACS", AnsP2K, HexIn, HexOut, True)

            ' optMemacsRead keeps its checked state while disabled in hex mode, so a read reply is
            ' still shown here.
            If optMemacsRead.Checked = True Then txtMemacsData.Text = HexOut


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub optMEMACSBinary_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optMEMACSBinary.CheckedChanged
        'Handle MEMACS Enabling
        Try
            ' Does nothing while FormCDMA1X_4G_P2K3Ptr is Nothing.
            If FormCDMA1X_4G_P2K3Ptr Is Nothing Then Exit Sub
            ' Acts only on the button that becomes checked. The paired handler covers the other
            ' state, so each change is handled once.
            If sender.Checked Then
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

    Private Sub optMEMACSHex_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optMEMACSHex.CheckedChanged
        'Handle MEMACS Enabling
        Try
            ' Does nothing while FormCDMA1X_4G_P2K3Ptr is Nothing.
            If FormCDMA1X_4G_P2K3Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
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


    Private Sub ButtonRDWR_I2C_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRDWR_I2C.Click
        Try
            Dim StrRDWR_I2CBus As String
            Dim StrRDWR_I2CReadWrite As String
            Dim StrRDWR_I2CData As String
            Dim StrRDWR_I2CDeviceAddress As String
            Dim StrRDWR_I2CSubAddress As String

            'Init Strings
            StrRDWR_I2CBus = ""
            StrRDWR_I2CReadWrite = ""
            StrRDWR_I2CData = ""

            If ComboBoxRDWR_I2CBus.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for I2C Bus", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxRDWR_I2C_SubaddressMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for I2C Subaddress Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If


            StrRDWR_I2CBus = Mid(ComboBoxRDWR_I2CBus.Text, 1, 2)

            If RadioButtonRDWR_I2CRead.Checked = True Then
                StrRDWR_I2CReadWrite = "00"
                StrRDWR_I2CData = ""
            ElseIf RadioButtonRDWR_I2CWrite.Checked = True Then
                StrRDWR_I2CReadWrite = "01"
                StrRDWR_I2CData = TextBoxRDWR_I2CData.Text
            End If

            StrRDWR_I2CDeviceAddress = TextBoxRDWR_I2CDeviceAddress.Text
            If Len(StrRDWR_I2CDeviceAddress) <> 4 Then
                IntResponse = MsgBox("Not a Valid Entry for device address.  Must be 2 bytes.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            StrRDWR_I2CSubAddress = TextBoxRDWR_I2CSubAddress.Text
            If Len(StrRDWR_I2CSubAddress) <> 8 Then
                IntResponse = MsgBox("Not a Valid Entry for device address.  Must be 4 bytes.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Payload order is bus, read/write, 4-digit device address, length byte, 4-character
            ' subaddress mode, 8-digit subaddress, then data (write only).
            CommP2K("RDWR_I2C", AnsP2K, StrRDWR_I2CBus & StrRDWR_I2CReadWrite & StrRDWR_I2CDeviceAddress & Dec2Hex(Val(TextBoxRDWR_I2CLength.Text), 2) & Mid(ComboBoxRDWR_I2C_SubaddressMode.Text, 1, 4) & StrRDWR_I2CSubAddress & StrRDWR_I2CData, HexOut, True)

            ' Only a read puts the reply into the data box. A write leaves the entered data as is.
            If StrRDWR_I2CReadWrite = "00" Then TextBoxRDWR_I2CData.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub cmdSPIExecute_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSPIExecute.Click

        Try
            Dim StrDeviceCode As String

            StrDeviceCode = ""

            If ComboIOAction.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for IO Action", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The signal and write data are only validated when enabled. The enabled states come
            ' from ComboIOAction_SelectedIndexChanged.
            If ComboIOSignal.Enabled Then
                If ComboIOSignal.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Selection for IO Signal", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If

            If txtIOWriteData.Enabled Then
                If Len(txtIOWriteData.Text) = 0 Then
                    IntResponse = MsgBox("Not a Valid Entry for Write Data", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If

            ' The IO payload is action, a fixed 00, signal, then the write value. Example: action
            ' 01, signal 0A, write 1 gives "01000A01".
            HexIn = Mid(ComboIOAction.Text, 1, 2)
            HexIn &= "00"

            Dim DeviceSelection As String = Mid(ComboIOSignal.Text, 1, 2)

            If DeviceSelection = "99" Then

GETDATA:
                InputAnswer = InputBox("Enter RDWR_IO Signal (1 Byte Hex)", "RDWR_IO Signal Manual Entry")

                If InputAnswer = "" Then Exit Sub

                Select Case Len(InputAnswer)
                    Case 0, 1, 2
                        ' Left-pads 1 or 2 characters to one byte, so "A" becomes "0A".
                        StrDeviceCode = New String("0", 2 - Len(InputAnswer)) & InputAnswer
                    Case Else
                        IntResponse = MsgBox("Invalid RDWR_IO Signal Value", MsgBoxStyle.Critical, "Error")
                        GoTo GETDATA
                End Select
            Else
                StrDeviceCode = Mid(ComboIOSignal.Text, 1, 2)
            End If

            HexIn &= StrDeviceCode

            'Handle Write Data if Present
            If txtIOWriteData.Enabled Then

                ' The text is compared as a number, so "01" counts as 1. Text that is not numeric
                ' raises an exception and ends in ErrorHandler.
                Select Case txtIOWriteData.Text

                    Case 0
                        HexIn &= "00"

                    Case 1
                        HexIn &= "01"

                    Case Else
                        IntResponse = MsgBox("Not a Valid Entry for Write Data", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                End Select
            Else
                ' Read actions send a fixed 00 in place of the write value.
                HexIn &= "00"
            End If

            'Send to Radio
            CommP2K("RDWR_IO", AnsP2K, HexIn, HexOut, True)

            Dim StrRWChoice As String = Mid(ComboIOAction.Text, 1, 2)

            If StrRWChoice = "00" Then 'Read
                ' Only the first reply byte is shown. A reply shorter than 2 characters leaves the
                ' box unchanged.
                If Len(HexOut) >= 2 Then txtIOReadData.Text = Mid(HexOut, 1, 2)
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub


    Private Sub ComboIOAction_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboIOAction.SelectedIndexChanged

        Try
            'Handle Selecting Read or Write

            Dim StrRWChoice As String

            If ComboIOAction.SelectedIndex = -1 Then Exit Sub

            StrRWChoice = Mid(ComboIOAction.Text, 1, 2)

            ' "00" is read and "01" is write. Any other action disables the signal and data
            ' fields, which cmdSPIExecute_Click then skips.
            Select Case StrRWChoice

                Case "00" 'Read
                    lblIOSignal.Enabled = True
                    ComboIOSignal.Enabled = True
                    lblIOReadData.Enabled = True
                    lblIOWriteData.Enabled = False
                    txtIOWriteData.Enabled = False

                Case "01" 'Write
                    lblIOSignal.Enabled = True
                    ComboIOSignal.Enabled = True
                    lblIOReadData.Enabled = False
                    lblIOWriteData.Enabled = True
                    txtIOWriteData.Enabled = True

                Case Else 'Error
                    lblIOSignal.Enabled = False
                    ComboIOSignal.Enabled = False
                    lblIOReadData.Enabled = False
                    lblIOWriteData.Enabled = False
                    txtIOWriteData.Enabled = False

            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRDWR_SPI.Click
        Try
            Dim StrRawData As String
            Dim StrDevice As String
            Dim StrLength As String
            Dim IntLenDataIn As Integer

            If ComboSPIDevice.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for SPI Device", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Dim DeviceSelection As String = Mid(ComboSPIDevice.Text, 1, 2)
            If DeviceSelection = "99" Then

GETDEVICE:
                InputAnswer = InputBox("Enter SPI Device (1 Byte Hex)", "SPI Device Manual Entry")

                If InputAnswer = "" Then Exit Sub

                Select Case Len(InputAnswer)
                    Case 0, 1, 2
                        ' Left-pads to one byte, the same way as the IO signal entry.
                        StrDevice = New String("0", 2 - Len(InputAnswer)) & InputAnswer
                    Case Else
                        IntResponse = MsgBox("Invalid SPI Device Value", MsgBoxStyle.Critical, "Error")
                        GoTo GETDEVICE
                End Select
            Else
                StrDevice = Mid(ComboSPIDevice.Text, 1, 2)
            End If

            StrRawData = txtSPIDataToRadio.Text

            'Calculate Length
            IntLenDataIn = Len(StrRawData) * 4
            StrLength = Hex(IntLenDataIn)
            StrLength = New String("0", 4 - Len(StrLength)) & StrLength

            HexIn = StrLength & StrDevice & StrRawData
            'Send to Radio
            CommP2K("RDWR_SPI", AnsP2K, HexIn, HexOut, True)

            txtSPIDataFromRadio.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub cmdRDWR_UART_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRDWR_UART.Click
        Try
            Dim StrRDWR_UARTReadWrite As String
            Dim StrRDWR_UARTPort As String
            Dim StrRDWR_UARTParity As String
            Dim StrRDWR_UARTStopBits As String
            Dim StrRDWR_UARTBaud As String
            Dim StrRDWR_UARTDataBits As String
            Dim StrRDWR_UARTData As String

            StrRDWR_UARTReadWrite = ""
            StrRDWR_UARTPort = ""
            StrRDWR_UARTParity = ""
            StrRDWR_UARTStopBits = ""
            StrRDWR_UARTBaud = ""
            StrRDWR_UARTDataBits = ""
            StrRDWR_UARTData = ""

            If ComboRDWR_UARTBaud.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Baud Rate", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If optRDWR_UARTActionRead.Checked = True Then StrRDWR_UARTReadWrite = "00"
            If optRDWR_UARTActionWrite.Checked = True Then StrRDWR_UARTReadWrite = "01"
            If optRDWR_UARTActionConfigure.Checked = True Then StrRDWR_UARTReadWrite = "02"
            If optRDWR_UARTPortUART1.Checked = True Then StrRDWR_UARTPort = "00"
            If optRDWR_UARTPortUART2.Checked = True Then StrRDWR_UARTPort = "01"
            If optRDWR_UARTPortUART3.Checked = True Then StrRDWR_UARTPort = "02"
            If optRDWR_UARTParityEven.Checked = True Then StrRDWR_UARTParity = "00"
            If optRDWR_UARTParityOdd.Checked = True Then StrRDWR_UARTParity = "01"
            If optRDWR_UARTParityOff.Checked = True Then StrRDWR_UARTParity = "02"
            If optRDWR_UARTStopBits1.Checked = True Then StrRDWR_UARTStopBits = "00"
            If optRDWR_UARTStopBits2.Checked = True Then StrRDWR_UARTStopBits = "01"
            If ComboRDWR_UARTBaud.Text = "Auto Detect" Then
                StrRDWR_UARTBaud = "00000000"
            Else
                ' The baud rate is sent as 8 hex digits. Example: 115200 gives 1C200, padded to
                ' "0001C200". Non-numeric text gives 0, the same as Auto Detect.
                StrRDWR_UARTBaud = Hex(Val(ComboRDWR_UARTBaud.Text))
                StrRDWR_UARTBaud = New String("0", 8 - Len(StrRDWR_UARTBaud)) & StrRDWR_UARTBaud
            End If

            If optRDWR_UARTDataBits7.Checked = True Then StrRDWR_UARTDataBits = "00"
            If optRDWR_UARTDataBits8.Checked = True Then StrRDWR_UARTDataBits = "01"

            StrRDWR_UARTData = txtRDWR_UARTData.Text
            ' One data byte is required for every action, including Configure.
            If Len(StrRDWR_UARTData) <> 2 Then
                IntResponse = MsgBox("Incorrect Number of Data Bytes, must be 1 byte hex", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The field order is action, port, parity, stop bits, baud, data bits, data byte.
            HexIn = StrRDWR_UARTReadWrite & StrRDWR_UARTPort & StrRDWR_UARTParity & StrRDWR_UARTStopBits & StrRDWR_UARTBaud & StrRDWR_UARTDataBits & StrRDWR_UARTData

            'Send to Radio
            CommP2K("RDWR_UART", AnsP2K, HexIn, HexOut, True)

            txtRDWR_UARTDataOut.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub


    Private Sub ButtonCLKSWAP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCLKSWAP.Click
        'Enable CLK_SW Core A
        Try
            ButtonCLKSWAP.BackColor = ButtonColorOrig
            ButtonCLKSWBP.BackColor = ButtonColorOrig
            ButtonCLKSWALL.BackColor = ButtonColorOrig

            ' "00" selects core A. All three buttons are reset first, so only the last pressed one
            ' shows a result.
            CommP2K("CLKSW", AnsP2K, "00", HexOut, True)

            ' Only an AnsP2K of 6 turns the button green; any other value turns it red.
            Select Case AnsP2K
                Case 6
                    ButtonCLKSWAP.BackColor = ButtonColorGreen
                Case Else
                    ButtonCLKSWAP.BackColor = ButtonColorRed
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub ButtonCLKSWBP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCLKSWBP.Click
        'Enable CLK_SW Core B
        Try
            ButtonCLKSWAP.BackColor = ButtonColorOrig
            ButtonCLKSWBP.BackColor = ButtonColorOrig
            ButtonCLKSWALL.BackColor = ButtonColorOrig

            ' "01" selects core B.
            CommP2K("CLKSW", AnsP2K, "01", HexOut, True)

            Select Case AnsP2K
                Case 6
                    ButtonCLKSWBP.BackColor = ButtonColorGreen
                Case Else
                    ButtonCLKSWBP.BackColor = ButtonColorRed
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCLKSWALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCLKSWALL.Click
        'Enable CLK_SW A and B
        Try
            ButtonCLKSWAP.BackColor = ButtonColorOrig
            ButtonCLKSWBP.BackColor = ButtonColorOrig
            ButtonCLKSWALL.BackColor = ButtonColorOrig

            ' "FF" selects both cores.
            CommP2K("CLKSW", AnsP2K, "FF", HexOut, True)
            Select Case AnsP2K
                Case 6
                    ButtonCLKSWALL.BackColor = ButtonColorGreen
                Case Else
                    ButtonCLKSWALL.BackColor = ButtonColorRed
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdExecuteRawCommand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExecuteRawCommand.Click
        Dim OLStr As String

        Try
            ' Poll_After_Command must be set before CommP2K so it applies to this command.
            If chkRawPortPolling.CheckState = CheckState.Checked Then
                Poll_After_Command = True
            End If

            If RadioButtonATCommand.Checked = True Then
                HexIn = (txtRawOut.Text)
                If Mid(HexIn, 1, 2) = "AT" Then
                    ' Plain AT text is converted to hex and always gets a 0D0A terminator.
                    HexIn = Ascii2Hex(HexIn) & "0D0A"
                ElseIf Mid(HexIn, 1, 4) = "4154" Then
                    ' Input already in hex gets the 0D0A terminator only if it does not end with
                    ' it. Other text in AT mode is sent unchanged.
                    If HexIn.EndsWith("0D0A") = False Then HexIn = HexIn & "0D0A"
                End If

                CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)
            Else
                HexIn = (txtRawOut.Text)
                If Mid(HexIn, 1, 4) = "4102" Then
                    CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)
                Else
                    ' The first 4 characters are the opcode and the rest is the payload. Example:
                    ' "1234ABCD" sends opcode 1234 with data ABCD.
                    CommP2K("OPCODE=" & Mid(HexIn, 1, 4), AnsP2K, Mid(HexIn, 5), "", True)
                End If

            End If

            If chkRawPortPolling.CheckState = CheckState.Checked Then
                ' Reports PollingHexData as it stands after the command.
                OLStr = "Polling Data: " & PollingHexData & vbNewLine
                PrintStatus(OLStr, 1)
                ' This reset runs only after the command returns without an exception.
                Poll_After_Command = False
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "Do Not Need"
    Private Sub RadioButtonTestCommand_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        'Handle Changing USB Commands
        Dim intCount As Integer
        Try
            If FormCDMA1X_4G_P2K3Ptr Is Nothing Then Exit Sub
            ' Each USB comm mode maps to its own SetupUSBMode name; other modes do nothing.
            If RadioButtonTestCommand.Checked And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then
                If CommMode = CommModeType.GNPOUSB Then
                    SetupUSBMode("USB")
                ElseIf CommMode = CommModeType.PSTUSB Then
                    SetupUSBMode("PSTUSB")
                ElseIf CommMode = CommModeType.MLINKUSB Then
                    SetupUSBMode("MLINKUSB")
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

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

    Private Sub RadioButtonATCommand_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonATCommand.CheckedChanged
        Try
            'Exit if the form is destroyed
            If FormCDMA1X_4G_P2K3Ptr Is Nothing Then Exit Sub

            ' Only the USB link types need the radio restarted in modem mode; with any other link,
            ' choosing AT mode changes nothing here.
            If RadioButtonATCommand.Checked And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then

                ' The short timeout and the hidden results apply only while the radio restarts.
                ' Both are put back after the modem setup.
                DisableResultsDisplay = True
                AnsGeneral = CommP2KPtr.SetCmdTimeout(1)
                Comm_P2K.CommP2K("RESTART", AnsP2K, "", "", True)

                'Note: This will mount the filesystem and arrange the USB in "SERIAL PORT" mode
                If CommMode = CommModeType.GNPOUSB Then
                    SetupUSBMode("USBMODEM")
                ElseIf CommMode = CommModeType.PSTUSB Then
                    SetupUSBMode("PSTUSBMODEM")
                ElseIf CommMode = CommModeType.MLINKUSB Then
                    SetupUSBMode("MLINKUSBMODEM")
                End If

                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                DisableResultsDisplay = False
            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSBSDY_LCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSBSDY_LCK.Click
        Try
            If ComboSBSDY_LCK.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for SBSDY_LCK", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The lock type, then (when the code box is enabled) the decimal code as ASCII.
            HexIn = Mid(ComboSBSDY_LCK.Text, 1, 2)
            If txtSBSDYData.Enabled Then HexIn &= Ascii2Hex(txtSBSDYData.Text)
            CommP2K("SBSDY_LCK", AnsP2K, HexIn, HexOut, True)
            txtSBSDYStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
