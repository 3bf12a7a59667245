' Button handlers turn the values typed into this form into hex request strings, pass them in
' HexIn to CommP2K with a command name (MEMACS, RDELEM, STELEM, RQ or RDWR_SPI), and show the
' reply from HexOut in text boxes or button colors. HexIn, HexOut, AnsP2K, InputAnswer and
' IntResponse are shared variables, so each handler sets HexIn fully before its call and reads
' HexOut right after it. The option-button handlers enable or disable groups of controls so that
' only the inputs of the chosen mode can be edited. Option Strict Off allows the late-bound
' eventSender.Checked and the implicit string-number conversions used throughout.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3G_2
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so the Handles clauses below can attach to their events;
    ''' the handlers read and write them directly.
    ''' </summary>
    Public WithEvents txtDataLength As System.Windows.Forms.TextBox
    Public WithEvents cmdRdelemExecute As System.Windows.Forms.Button
    Public WithEvents cmdStelemExecute As System.Windows.Forms.Button
    Public WithEvents txtELEMStatus As System.Windows.Forms.TextBox
    Public WithEvents txtElemData As System.Windows.Forms.TextBox
    Public WithEvents txtElemLength As System.Windows.Forms.TextBox
    Public WithEvents txtElemRecordOffset As System.Windows.Forms.TextBox
    Public WithEvents txtElemRecordNumber As System.Windows.Forms.TextBox
    Public WithEvents txtElemElementID As System.Windows.Forms.TextBox
    Public WithEvents optELEMHex As System.Windows.Forms.RadioButton
    Public WithEvents optELEMDec As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The MEMACS controls from here to lblMEMACSHexData are switched between the per-field inputs
    ''' and the single raw hex box by the optMEMACSBinary and optMEMACSHex handlers.
    ''' </summary>
    Public WithEvents txtMemacsData As System.Windows.Forms.TextBox
    Public WithEvents txtMemacsNumberDataBytes As System.Windows.Forms.TextBox
    Public WithEvents comboMemacsDevice As System.Windows.Forms.ComboBox
    Public WithEvents txtMemacsAddress As System.Windows.Forms.TextBox
    Public WithEvents optMemacsRead As System.Windows.Forms.RadioButton
    Public WithEvents optMemacsWrite As System.Windows.Forms.RadioButton
    Public WithEvents optMEMACSBinary As System.Windows.Forms.RadioButton
    Public WithEvents optMEMACSHex As System.Windows.Forms.RadioButton
    Public WithEvents txtMEMACSHexData As System.Windows.Forms.TextBox
    Public WithEvents lblMemacsData As System.Windows.Forms.Label
    Public WithEvents lblMemacsNumberBytes As System.Windows.Forms.Label
    Public WithEvents lblMemacsDevice As System.Windows.Forms.Label
    Public WithEvents lblMemacsAddress As System.Windows.Forms.Label
    Public WithEvents lblMEMACSHexData As System.Windows.Forms.Label
    Public WithEvents optWrite As System.Windows.Forms.RadioButton
    Public WithEvents optRead As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' frmRW and frmDSPSPIMQSPI hold the read/write and MQSPI options that the DSP SPI chip
    ''' handlers enable or disable together.
    ''' </summary>
    Public WithEvents frmRW As System.Windows.Forms.GroupBox
    Public WithEvents optMQSPI2 As System.Windows.Forms.RadioButton
    Public WithEvents optMQSPI1 As System.Windows.Forms.RadioButton
    Public WithEvents frmDSPSPIMQSPI As System.Windows.Forms.GroupBox
    Public WithEvents txtDSPSPIDataFromRadio As System.Windows.Forms.TextBox
    Public WithEvents txtDSPSPIDataToRadio As System.Windows.Forms.TextBox
    Public WithEvents ComboDSPSPIDevice As System.Windows.Forms.ComboBox
    Public WithEvents lblDSPSPIDataToRadio As System.Windows.Forms.Label
    Public WithEvents lblDSPSPIDevice As System.Windows.Forms.Label
    Public WithEvents lblDSPSPIDataFromRadio As System.Windows.Forms.Label
    Public WithEvents ComboSPIDevice As System.Windows.Forms.ComboBox
    Public WithEvents txtSPIDataToRadio As System.Windows.Forms.TextBox
    Public WithEvents txtSPIDataFromRadio As System.Windows.Forms.TextBox
    Public WithEvents txtGPIOIOSelection As System.Windows.Forms.TextBox

	''' <summary>
	''' In binary mode the request is built from separate fields: the address text, then a header
	''' made of a fixed 0, a read/write bit, a 3-bit device code and 12 more bits, then any write
	''' data. In hex mode the raw text box is sent as typed. A failed check shows a message box and
	''' returns before anything is sent.
	''' </summary>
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
                    ' Without a device selection the Select Case below has no device code to use,
                    ' so the command stops here.
                    Exit Sub
                End If

                'MEMACS Record Address Field
                ElementID = txtMemacsAddress.Text

                'Data and number of data bytes
                Data = txtMemacsData.Text
                ' Val reads the leading numeric part of the text and gives 0 for empty or
                ' non-numeric input; the result is stored as an Integer byte count.
                NumberBytes = Val(txtMemacsNumberDataBytes.Text)

                ' The read/write choice becomes the second header bit: "0" for a read, "1" for a
                ' write.
                If optMemacsRead.Checked = True Then   'read from radio
                    DataLength = "0"
                    Data = ""   'a read request carries no data

                End If
                If optMemacsWrite.Checked = True Then   'write to radio
                    DataLength = "1"
                    Data = Trim(UCase(txtMemacsData.Text))
                    ' Two hex characters make one byte, so the count must equal half the trimmed
                    ' text length. For example, "A1B2C3" with 3 bytes passes, while an odd-length
                    ' string such as "A1B" gives 1.5 and never matches.
                    If NumberBytes <> Len(Data) / 2 Then
                        IntResponse = MsgBox("Number of Data Bytes Entered Does NOT Match Length of Input Data", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                End If

                'now convert the record number to binary
                'first get Device
                Select Case Mid(comboMemacsDevice.Text, 1, 3)
                    ' The first three characters of the combo item are the binary device code;
                    ' "999" asks the user to type one instead.
                    Case "999"  'manually input
                        ' The prompt repeats until the answer is exactly three characters long; an
                        ' empty answer, which is also what Cancel returns, abandons the command
                        ' without sending.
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

                BinRecordAddress = Dec2Bin(NumberBytes)
                'keep only last 12 bits
                BinRecordAddress = Mid(BinRecordAddress, Len(BinRecordAddress) - 11, 12)

                'BinOut1 combines the selected fields into one binary string
                '      BinOut1 = 0 <read/write> <device> <address>
                BinOut1 = "0" & DataLength & BinDevice & BinRecordAddress   '0 fixed by sw
                HexOut1 = Bin2Dec(BinOut1)  'convert to decimal
                Temp = Dec2Hex(HexOut1, 2)   '9/26/2006  
                ' The request is the address text, then the header, then the data; a read sends no
                ' data because Data was cleared above.
                HexIn = ElementID & Temp & Data
            End If

            ' HexOut is emptied before the call so this command does not start from an earlier
            ' command's reply.
            HexOut = "" ' Set the HexOut string to Null
            If optMEMACSHex.Checked = True Then 'hex mode
                ' Hex mode replaces HexIn with the raw text box contents, so the per-field inputs
                ' play no part.
                HexIn = txtMEMACSHexData.Text
            End If

            ' CommP2K receives the command name, AnsP2K, the request and HexOut; the reply is read
            ' from HexOut afterwards.
            Call CommP2K("MEMACS", AnsP2K, HexIn, HexOut, True)   ' Run the Unified Comm Shell

            ' Only reads display the reply. The Read option's checked state decides this even in
            ' hex mode, where the option is disabled but keeps its value.
            If optMemacsRead.Checked = True Then
                txtMemacsData.Text = HexOut
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	''' <summary>
	''' Reads an element record: four fields are sent, the reply is split into a status byte and
	''' data, and the data length is shown in the unit of the selected number mode.
	''' </summary>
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
                ' Each hex field is left-padded with zeros to four characters, so "1A" becomes
                ' "001A". Text longer than four characters gives a negative count, which the
                ' String constructor rejects, and the Catch block handles it.
                ElementID = New String("0", 4 - Len(ElementID)) & ElementID
                RecordNumber = New String("0", 4 - Len(RecordNumber)) & RecordNumber
                RecordOffset = New String("0", 4 - Len(RecordOffset)) & RecordOffset
                Length = New String("0", 4 - Len(Length)) & Length
            End If
            If optELEMDec.Checked = True Then  'convert decimal values to hex
                ' Decimal entries go through Val and then Dec2Hex with a width argument of 2.
                ElementID = Dec2Hex(Val(txtElemElementID.Text), 2)
                RecordNumber = Dec2Hex(Val(txtElemRecordNumber.Text), 2)
                RecordOffset = Dec2Hex(Val(txtElemRecordOffset.Text), 2)
                Length = Dec2Hex(Val(txtElemLength.Text), 2)
            End If

            ' The request fields are in this order: element ID, record number, record offset,
            ' length.
            HexIn = ElementID & RecordNumber & RecordOffset & Length
            Call CommP2K("RDELEM", AnsP2K, HexIn, HexOut, True)   ' Run the Unified Comm Shell

            ' Parse the Output
            txtELEMStatus.Text = Mid(HexOut, 1, 2)

            ' The first two reply characters are the status byte; "00" colors the button green,
            ' and anything else, including an empty reply, colors it red.
            If txtELEMStatus.Text = "00" Then       ' Status OK
                cmdRdelemExecute.BackColor = ButtonColorGreen
            Else                                    ' Status Error
                cmdRdelemExecute.BackColor = ButtonColorRed
            End If
            ' Everything from position 3 onward is element data; for a reply of "00ABCD" the data
            ' is "ABCD".
            txtElemData.Text = Mid(HexOut, 3) 'returned data follows the status byte

            '  Parse HexOut for Element Data Length
            If optELEMDec.Checked = True Then
                'Needs to be returned in decimal mode
                txtDataLength.Text = (Len(txtElemData.Text) / 2)
            Else
                ' The byte count is half the data text length ("ABCD" gives 2). The decimal branch
                ' shows it directly, and this branch passes it through Dec2Hex.
                txtDataLength.Text = Dec2Hex(Val(CStr(Len(txtElemData.Text) / 2)), 2)
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


	''' <summary>
	''' Sends an RQ request: a one-byte code from the combo, or a typed code for "99", optionally
	''' followed by data from txtRQ. The reply then replaces txtRQ's text.
	''' </summary>
	Private Sub cmdRQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQ.Click
        Try

            ' Test for a valid RQ selection
            If ComboRQ.SelectedIndex = -1 Then
                ' display error message
                IntResponse = MsgBox("Not a Valid Selection for RQ Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The first two characters of the combo item select the RQ byte.
            Select Case Mid(ComboRQ.Text, 1, 2)
                Case "99"
                    ' The typed byte is accepted at one or two characters and left-padded to two,
                    ' so "A" becomes "0A". Longer answers show an error and the prompt repeats; an
                    ' empty answer cancels.
                    Do
                        ' Parse RQ Byte and RQ Data
                        InputAnswer = InputBox("Enter RQ Parameter (1 Byte Hex)", "RQ Parameter Manual Entry", "")
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        Select Case Len(InputAnswer)
                            Case 0, 1 To 2
                                HexIn = New String("0", 2 - Len(InputAnswer)) & InputAnswer
                                Exit Do
                            Case Else
                                IntResponse = MsgBox("Invalid RQ Parameter Value", MsgBoxStyle.Critical, "Error")
                        End Select
                    Loop
                    ' For a typed code, the contents of txtRQ are appended as data.
                    HexIn = HexIn & txtRQ.Text
                Case "11" 'Hardcoded 9 bytes
                    HexIn = Mid(ComboRQ.Text, 1, 2)
                    HexIn = New String("0", 2 - Len(HexIn)) & HexIn
                    HexIn = HexIn & txtRQ.Text
                    ' Code "11" needs exactly 9 data bytes: 2 characters for the RQ byte plus 18
                    ' data characters make 20, so txtRQ must hold 18 hex characters.
                    If Not Len(HexIn) = 20 Then  'RQ byte plus 9 data bytes, 20 ASCII characters (Hex) to continue.
                        IntResponse = MsgBox("Invalid RQ Data.  Data must be 9 bytes, in Hex format.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                ' Any other code sends the RQ byte alone, and txtRQ is not read.
                Case Else
                    HexIn = Mid(ComboRQ.Text, 1, 2)
                    HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            End Select
            Call CommP2K("RQ", AnsP2K, HexIn, HexOut, True)     ' Run the Unified Comm Shell
            ' txtRQ serves as both input and output, so after the call it holds the reply instead
            ' of the data that was sent.
            txtRQ.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	''' <summary>
	''' Performs an SPI transfer: the request is the transfer length, the device byte and then the
	''' hex data to send. The reply fills txtSPIDataFromRadio.
	''' </summary>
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

            ' A "99" prefix means the device byte is typed in. The prompt repeats until exactly
            ' two characters are entered, and an empty answer cancels.
            If Mid(ComboSPIDevice.Text, 1, 2) = "99" Then 'Manual entry of the SPI device byte
                Do
                    ' Prompt for the SPI Device byte
                    InputAnswer = InputBox("Enter SPI Device, one byte hex)", "SPI Device Manual Entry", "")
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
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
            ' Each hex character is 4 bits, so the length field counts bits: "A1B2" gives 16,
            ' which Dec2Hex then converts.
            TxL = (Len(txtSPIDataToRadio.Text)) * 4
            TxLength = Dec2Hex(TxL, 2)
            ' The request order is length, device byte, data.
            HexIn = TxLength & Data & txtSPIDataToRadio.Text
            Call CommP2K("RDWR_SPI", AnsP2K, HexIn, HexOut, True)     ' Run the Unified Comm Shell
            txtSPIDataFromRadio.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	''' <summary>
	''' Writes an element record using the same four fields as the read handler, followed by the
	''' data in txtElemData. The send is refused unless the Length field matches the data's byte
	''' count.
	''' </summary>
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
            ' Unlike the read handler, txtElemData is not cleared, because it holds the data to
            ' write.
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
                ' Length, read back as a number through Hex2Dec, must equal half the data text
                ' length. "0003" with "AABBCC" passes, while odd-length data gives a fractional
                ' half and always fails.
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
                ' In decimal mode the check runs on the converted Length, so the typed value goes
                ' through Dec2Hex and back through Hex2Dec before the comparison.
                If Hex2Dec(Length, False) <> Len(TxData) / 2 Then
                    IntResponse = MsgBox("Length of data provided does not match the Length field, cannot continue.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If

            ' The request is the read handler's four fields followed by the data to store.
            HexIn = ElementID & RecordNumber & RecordOffset & Length & TxData

            Call CommP2K("STELEM", AnsP2K, HexIn, HexOut, True)   ' Run the Unified Comm Shell

            ' Parse the Output
            txtELEMStatus.Text = HexOut

            ' The whole reply is treated as the status, and only exactly "00" turns the button
            ' green.
            If HexOut = "00" Then        ' Status OK
                cmdStelemExecute.BackColor = ButtonColorGreen
            Else
                cmdStelemExecute.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	''' <summary>
	''' Choosing this chip makes the device combo and data boxes usable and disables the MQSPI and
	''' read/write options, the reverse of the Rainbow handler's device setting.
	''' </summary>
	Private Sub optDSPSPIChipBB2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDSPSPIChipBB2.CheckedChanged
        Try
            ' Nothing happens until Form3G_2Ptr is set, so checked changes raised before then
            ' leave the controls as they are.
            If Form3G_2Ptr Is Nothing Then Exit Sub
            ' With Option Strict Off, Checked is looked up on the Object at run time. Only the
            ' button that becomes checked acts; the event from the button losing its check is
            ' ignored.
            If eventSender.Checked Then
                lblDSPSPIDataToRadio.Enabled = True
                lblDSPSPIDataFromRadio.Enabled = True
                txtDSPSPIDataToRadio.Enabled = True
                txtDSPSPIDataFromRadio.Enabled = True
                ComboDSPSPIDevice.Enabled = True
                lblDSPSPIDevice.Enabled = True
                ' frmRW itself is left as it is; only its two options are disabled.
                frmDSPSPIMQSPI.Enabled = False
                optMQSPI1.Enabled = False
                optMQSPI2.Enabled = False
                optRead.Enabled = False
                optWrite.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	''' <summary>
	''' Choosing Rainbow disables the device selection and makes the read/write and MQSPI groups and
	''' their options available.
	''' </summary>
	Private Sub optDSPSPIRainbow_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDSPSPIRainbow.CheckedChanged
        Try
            If Form3G_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                ComboDSPSPIDevice.Enabled = False
                lblDSPSPIDevice.Enabled = False
                frmRW.Enabled = True
                lblDSPSPIDataToRadio.Enabled = True
                lblDSPSPIDataFromRadio.Enabled = True
                txtDSPSPIDataToRadio.Enabled = True
                txtDSPSPIDataFromRadio.Enabled = True
                frmDSPSPIMQSPI.Enabled = True
                optMQSPI1.Enabled = True
                optMQSPI2.Enabled = True
                optRead.Enabled = True
                optWrite.Enabled = True
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' GPIO read uses none of the mask, pin value or I/O selection inputs, so all three
    ''' label-and-box pairs are disabled.
    ''' </summary>
    Private Sub optGpioRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioRead.CheckedChanged
        Try
            If Form3G_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                lblGpioPinMask.Enabled = False
                txtGpioPinMask.Enabled = False
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False
                lblGPIOIOSelection.Enabled = False
                txtGPIOIOSelection.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Configure uses the pin mask and the I/O selection but not the pin values.
    ''' </summary>
    Private Sub optGpioConfigure_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioConfigure.CheckedChanged
        Try
            If Form3G_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False
                lblGPIOIOSelection.Enabled = True
                txtGPIOIOSelection.Enabled = True
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Write uses the pin mask and the pin values but not the I/O selection.
    ''' </summary>
    Private Sub optGpioWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioWrite.CheckedChanged
        Try
            If Form3G_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                lblGpioPinValues.Enabled = True
                txtGpioPinValues.Enabled = True
                lblGPIOIOSelection.Enabled = False
                txtGPIOIOSelection.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Binary mode enables the per-field MEMACS inputs and disables the raw hex box. The hex
    ''' handler below sets the exact opposite, so only one of the two input sets is editable at a
    ''' time.
    ''' </summary>
    Private Sub optMEMACSBinary_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMEMACSBinary.CheckedChanged
        Try
            If Form3G_2Ptr Is Nothing Then Exit Sub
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

    ''' <summary>
    ''' Hex mode leaves only the raw hex box editable, and the read/write options are disabled along
    ''' with the other per-field inputs.
    ''' </summary>
    Private Sub optMEMACSHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMEMACSHex.CheckedChanged
        Try
            If Form3G_2Ptr Is Nothing Then Exit Sub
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

    ''' <summary>
    ''' Switching to decimal lets each element field hold up to five characters, and each field's
    ''' current hex text is rewritten through Hex2Dec so the value is shown in decimal.
    ''' </summary>
    Private Sub optELEMDec_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optELEMDec.CheckedChanged
        Try
            If Form3G_2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                txtElemElementID.MaxLength = 5
                txtElemRecordNumber.MaxLength = 5
                txtElemRecordOffset.MaxLength = 5
                txtElemLength.MaxLength = 5
                txtDataLength.MaxLength = 5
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

End Class
