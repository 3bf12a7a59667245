' Gives the Tools tab its radio test functions: power management, ADC, I2C, GPIO, QFuse, RTC, raw
' data and NV item read and write, including writing NV items in bulk from a calibration file.
' Each button handler builds a hex request string, sends it through CommQC with a command name,
' and reads back the shared AnsQC success flag and HexOut reply. The request and reply travel in
' the form-level HexIn and HexOut fields rather than in locals, so each handler must finish using
' HexOut before the next command replaces it. A file is loaded in a fixed order: Browse stores
' HandoverFilePath and enables the write button, and the write handler then calls Read_Cal_File,
' which fills a two-dimensional string array section by section and sets NumberofColumns. The GPIO
' option handlers only switch which input boxes are usable, and the Execute handler packs those
' boxes into one GPIO request.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_FTM2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region
    '********************************************TOOLS 2ND TAB CODE*********************************************************************************

        Private Sub Read_Cal_File(ByRef HandoverFilePath As String, ByRef DataArray(,) As String, ByRef Err As Short)

            ' Fills DataArray with one column per section: a lead line starting with "NV" or "MO"
            ' opens a column and goes in row 1, and the data lines after it go in rows 2, 3 and so
            ' on. Err comes back as 1 if the open fails, -99 for a file that looks already
            ' converted, and 0 after a full read.
            Dim LineIn As String = ""
            Dim LineSplit As String

            ' The file is opened as VB file number 1, and every path that opened it closes it
            ' again before leaving.
            Try
                FileOpen(1, HandoverFilePath, OpenMode.Input)
            Catch
                IntResponse = MsgBox("Error while attempting to open cal file.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
                Err = 1
                Exit Sub
            End Try

            ' n counts sections and so is the column index; column 0 is never opened by a lead
            ' line.
            Dim n As Short = 0 'column
            Dim i As Short = 0 'row

            Try
            While Not EOF(1)
                ' LineInput reads one whole line, commas and quotes included, into one row.
                LineIn = LineInput(1)
                ' Only the first two characters classify a line; Mid on a blank line returns "",
                ' which the blank-line branch below catches.
                LineSplit = Mid(LineIn, 1, 2)

                If LineSplit = "NV" Or LineSplit = "MO" Then
                    'Then the lead line has been found.  Initialize the counters and redim the array (DataArray) with the proper size
                    n = n + 1
                    i = 1
                    ' With Preserve only the last bound can grow, so the row bound stays 130 for
                    ' every column. A section longer than 129 data lines pushes i past 130, and
                    ' the Catch below closes the file and rethrows the error. For example, the
                    ' third lead line makes n 3, resizes the array to (130, 3) and stores the lead
                    ' line at (1, 3).
                    ReDim Preserve DataArray(130, n) 'maximum values for NVREADTEST is 130

                Else

                    ' A leading "Se" or "Ch" ends the read at once with Err -99, and
                    ' NumberofColumns is not set on this path.
                    If LineSplit = "Se" Or LineSplit = "Ch" Then
                        ' If this is an Ericcson file in the proper format, then erro on the side of caution and
                        'TRY to process this 'as is'
                        Err = -99
                        'TRY to process this 'as is'
                        IntResponse = MsgBox("This file appears to have already been converted to the proper format.  We will attempt to use this file 'as is', but cannot guarantee success as the total format of the file is unknown.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Warning")
                        FileClose(1)
                        Exit Sub

                    ElseIf LineSplit = "" Then
                        'Check to see if first 2 spaces are "" (nothing).  If it's a blank line, ignore it.
                        Continue While

                    Else

                        ' The marker may sit anywhere in the line, so a data line that contains a
                        ' # or ' anywhere is dropped whole.
                        If LineIn.Contains("#") Or LineIn.Contains("'") Then
                            ' This if statement checks for either a '#' pound symbol or a single quote, which denotes a comment.  If these
                            'are found, then the line is ignored 
                            Continue While
                        Else
                            ' Data rows start at 2, because row 1 of each column holds the lead
                            ' line.
                            i = i + 1
                        End If
                    End If
                End If

                ' Both lead lines (row 1) and data lines arrive here; blank and comment lines have
                ' already gone back to the loop.
                DataArray(i, n) = LineIn  'assign line to array

            End While
            Catch
                ' The file is closed before the rethrow so that file number 1 is free for the next
                ' call.
                FileClose(1)
                Throw
            End Try
            FileClose(1) ' close file.
            Err = 0
            ' The count includes the unused column 0. For example, a file with two NV sections
            ' leaves n at 2 and NumberofColumns at 3, so callers loop over columns 1 to
            ' NumberofColumns - 1.
            NumberofColumns = n + 1

        End Sub
    ''' <summary>
    ''' Checks that a hex string holds exactly Bytes bytes, at two characters per byte. "0A1B" with
    ''' Bytes 2 gives 4 / 2 = 2, so Ans is True; with Bytes 3 the error box appears. An odd length
    ''' gives a fraction such as 2.5, which never matches.
    ''' </summary>
    Private Sub NVDataCheck(ByRef InputString As String, ByRef Bytes As Short, ByRef Ans As Boolean)
        If Len(InputString) / 2 <> Bytes Then
            Ans = False
            IntResponse = MsgBox("Incorrect amount of data entered to perform the desired command.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
        Else
            Ans = True
        End If
    End Sub

        Private Sub optGPIOBinary_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOBinary.CheckedChanged
            If FormCDMA1X_FTM2Ptr Is Nothing Then Exit Sub
            ' CheckedChanged fires both for the option losing its check and for the one gaining
            ' it, and only the newly checked option acts. Checked is read late-bound, which Option
            ' Strict Off allows.
            If eventSender.Checked Then

                optGpioRead.Enabled = True
                optGpioWrite.Enabled = True
                optGpioConfigure.Enabled = True

                lblGPIOHexData.Enabled = False
                txtGPIOHexData.Enabled = False

                lblGpioPortData.Enabled = True
                lblGpioPort.Enabled = True
                comboGpioPort.Enabled = True

                ' The fields enabled below for each operation match what cmdGpioExecute reads:
                ' Read uses the mask only, Write uses mask and values, and Configure uses mask and
                ' direction.
                If optGpioRead.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    LblGpioPinDirection.Enabled = False
                    txtGpioPinDirection.Enabled = False
                    lblGpioPinValues.Enabled = False
                    txtGpioPinValues.Enabled = False

                    txtGpioPortData.Enabled = False

                End If

                If optGpioWrite.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    LblGpioPinDirection.Enabled = False
                    txtGpioPinDirection.Enabled = False
                    lblGpioPinValues.Enabled = True
                    txtGpioPinValues.Enabled = True

                    txtGpioPortData.Enabled = True

                End If

                If optGpioConfigure.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    LblGpioPinDirection.Enabled = True
                    txtGpioPinDirection.Enabled = True
                    lblGpioPinValues.Enabled = False
                    txtGpioPinValues.Enabled = False

                    ' In binary mode the port data box stays enabled for Write and Configure; it
                    ' is disabled only when Read is selected.
                    txtGpioPortData.Enabled = True

                End If

            End If
        End Sub

        Private Sub optGpioConfigure_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioConfigure.CheckedChanged
            If FormCDMA1X_FTM2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                LblGpioPinDirection.Enabled = True
                txtGpioPinDirection.Enabled = True
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False

                lblGpioPortData.Enabled = False

            End If
        End Sub

        ''' <summary>
        ''' Hex mode sends txtGPIOHexData as the whole request, so all structured fields and the
        ''' three operation options are disabled. The port combo is disabled as well, while its
        ''' label stays enabled.
        ''' </summary>
        Private Sub optGPIOHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOHex.CheckedChanged
            If eventSender.Checked Then
                optGpioRead.Enabled = False
                optGpioWrite.Enabled = False
                optGpioConfigure.Enabled = False
                lblGpioPinMask.Enabled = False
                txtGpioPinMask.Enabled = False
                LblGpioPinDirection.Enabled = False
                txtGpioPinDirection.Enabled = False
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False

                lblGpioPortData.Enabled = False
                txtGpioPortData.Enabled = False

                lblGpioPort.Enabled = True
                comboGpioPort.Enabled = False

                lblGPIOHexData.Enabled = True
                txtGPIOHexData.Enabled = True
            End If
        End Sub

        ''' <summary>
        ''' Read needs only the pin mask; the direction and value boxes are turned off.
        ''' </summary>
        Private Sub optGpioRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioRead.CheckedChanged
            If FormCDMA1X_FTM2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                LblGpioPinDirection.Enabled = False
                txtGpioPinDirection.Enabled = False
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False
                lblGpioPortData.Enabled = True

            End If
        End Sub

        ''' <summary>
        ''' Write takes a mask and pin values, so the port data box is enabled while its label is
        ''' not.
        ''' </summary>
        Private Sub optGpioWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioWrite.CheckedChanged
            If FormCDMA1X_FTM2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                LblGpioPinDirection.Enabled = False
                txtGpioPinDirection.Enabled = False
                lblGpioPinValues.Enabled = True
                txtGpioPinValues.Enabled = True

                lblGpioPortData.Enabled = False
                txtGpioPortData.Enabled = True

            End If
        End Sub

        ''' <summary>
        ''' No payload and no reply are passed; the outcome shows only in AnsQC.
        ''' </summary>
        Private Sub cmdFTM_PM_DISABLE_CHARGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTM_PM_DISABLE_CHARGE.Click
            CommQC("FTM_PM_DISABLE_CHARGE", AnsQC, "", "", True)
        End Sub

        ''' <summary>
        ''' Each ADC combo entry starts with a two-character hex channel. The entry starting "FF"
        ''' asks for the channel to be typed in instead.
        ''' </summary>
        Private Sub cmdGetADC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetADC.Click
            Try
                If comboGetADCVal.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Selection for ADC Channel", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                Dim ADCChannelSelected As String = Mid(comboGetADCVal.Text, 1, 2)
                If ADCChannelSelected = "FF" Then
' This label forms a retry loop: the prompt repeats until exactly two characters are entered or
' the box is left empty, which cancels. The last accepted entry, GetADCParam, is offered as the
' default.
CheckADCChannel:    InputAnswer = InputBox("Enter the ADC Channel (In Hex, Ex: 01)", "ADC Channel Manual Entry", GetADCParam)
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    Dim inputLength As Integer = 0
                    inputLength = Len(InputAnswer)
                    If inputLength = 2 Then
                        HexIn = InputAnswer
                        GetADCParam = InputAnswer
                    Else
                        IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                        GoTo CheckADCChannel
                    End If

                Else
                    HexIn = Mid(comboGetADCVal.Text, 1, 2)
                End If
                ' The channel byte is followed by three zero bytes to fill the request.
                CommQC("FTM_GET_ADC_VAL", AnsQC, (HexIn + "000000"), HexOut, True)
                ' The reply's third and fourth bytes (characters 5 to 8) are swapped before
                ' conversion. For a reply "0000340C", the string handed to Hex2Dec is "0C34".
                If AnsQC Then txtADC.Text = (Hex2Dec(Mid(HexOut, 7, 2) + Mid(HexOut, 5, 2), False))
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        ''' <summary>
        ''' Sends a fixed NVRead request in the same layout that cmdReadNVData builds: item bytes
        ''' first, then zero filler.
        ''' </summary>
        Private Sub ButtonNV_FTM_MODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNV_FTM_MODE.Click
            'Reading NV_FTM_MODE_I
            Try
                CommQC("NVRead", AnsQC, "C50100000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", HexOut, True)
                If AnsQC Then
                    ' The first two reply bytes are dropped, as in cmdReadNVData, so the data
                    ' starts at character 1.
                    HexOut = Mid(HexOut, 5)
                    txtNVData.Text = HexOut
                    ' A first data byte of 01 is reported as FTM Mode; any other value is reported
                    ' as DMSS Mode.
                    If Mid(HexOut, 1, 2) = "01" Then
                        PrintStatus("NEW", 0)
                        PrintStatus("FTM Mode", 0)
                    Else
                        PrintStatus("NEW", 0)
                        PrintStatus("DMSS Mode", 0)

                    End If
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try


        End Sub

        Private Sub cmdFTMSmartBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTMSmartBattery.Click
            Try
                ' The success flag goes into AnsP2K and is not checked here. Only the first reply
                ' byte decides what is shown.
                CommQC("FTM_SMART_BATT", AnsP2K, "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", HexOut, True)
                ' A first byte of 00 means no data and 01 means data follows; with any other value
                ' the text box keeps its previous contents.
                If Mid(HexOut, 1, 2) = "00" Then
                    txtFTMSmartBattery.Text = "No battery rom data"
                ElseIf Mid(HexOut, 1, 2) = "01" Then
                    txtFTMSmartBattery.Text = Mid(HexOut, 3)
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        Private Sub cmdRTCCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRTCCheck.Click
            Try
                ' A reply of "00" on the first read passes at once. Otherwise the halt flag is
                ' cleared, there is a pause, and the flag is read once more.
                CommQC("FTM_SLEEP_XTAL_GET_OSC_HALT", AnsQC, "00", HexOut, True)
                If HexOut = "00" Then
                    txtRTCCheck.Text = "PASS"
                Else
                    ' Each later step runs only when the step before it reported success, and the
                    ' final verdict rests on whatever HexOut holds at the end.
                    If AnsQC Then CommQC("FTM_SLEEP_XTAL_CLR_OSC_HALT_IRQ", AnsQC, "", HexOut, True)
                    Wait_Monitor((2))
                    If AnsQC Then CommQC("FTM_SLEEP_XTAL_GET_OSC_HALT", AnsQC, "00", HexOut, True)
                    If HexOut = "00" Then
                        txtRTCCheck.Text = "PASS"
                    Else
                        txtRTCCheck.Text = "FAIL"
                    End If
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        Private Sub ButtonQFuseRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQFuseRead.Click
            Try
                ' The first two reply bytes are a status, where "0000" turns the button green; the
                ' characters after them are the fuse data shown in the text box.
                CommQC("FTM_QFUSE_READ", AnsQC, "0000", HexOut, True)
                If AnsQC Then
                    If Mid(HexOut, 1, 4) = "0000" Then ButtonQFuseRead.BackColor = ButtonColorGreen Else ButtonQFuseRead.BackColor = ButtonColorRed
                    TextBoxQFuse.Text = Mid(HexOut, 5)
                Else
                    ButtonQFuseRead.BackColor = ButtonColorRed
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try

        End Sub

        Private Sub ButtonQFuseWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQFuseWrite.Click
            Try
                ' The fuse data must be 40 hex characters, which is 20 bytes at two characters
                ' each, before the "0000" prefix is added.
                If Len(TextBoxQFuse.Text) <> 40 Then
                    IntResponse = MsgBox("Not a Valid entry for config register data.  Data length must be 20 bytes", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                CommQC("FTM_QFUSE_WRITE", AnsQC, ("0000" + TextBoxQFuse.Text), HexOut, True)
                If AnsQC Then
                    If Mid(HexOut, 1, 4) = "0000" Then ButtonQFuseWrite.BackColor = ButtonColorGreen Else ButtonQFuseWrite.BackColor = ButtonColorRed
                Else
                    ButtonQFuseWrite.BackColor = ButtonColorRed
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try

        End Sub

        ''' <summary>
        ''' In binary mode the request is built as an operation byte (00 read, 01 write, 02
        ''' configure), a port byte, then mask, value and direction, each as 8 hex characters
        ''' holding 32 bits.
        ''' </summary>
        Private Sub cmdGpioExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGpioExecute.Click
        Try
            Dim GpioOperation As String = ""
            Dim GpioPort As String = ""
            Dim GpioPinMaskBin As String = ""
            Dim GpioPinMaskHex As String = ""
            Dim GpioPinValueHex As String = ""
            Dim GpioPinDirectionHex As String = ""
            Dim Temp As String

            If optGPIOHex.Checked = True Then
                ' Hex mode sends the text box contents without any length or format check.
                HexIn = txtGPIOHexData.Text
            Else

                If comboGpioPort.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Port", MsgBoxStyle.Critical, "Error")
                    ' Exit Try jumps past the Catch, and since nothing follows the Try, the
                    ' handler simply ends.
                    Exit Try
                End If

                Temp = Mid(comboGpioPort.Text, 1, 2)

                ' The port entry starting "99" asks for the port to be typed in instead.
                If Temp = "99" Then
GpioEntryPort:

                    InputAnswer = InputBox("Enter the Port (In Hex, Ex: 01)", "GPIO Port Manual Entry", "00")
                    If InputAnswer = "" Then Exit Try

                    ' An empty answer has already exited, so the "< 2" case covers only length 1:
                    ' "5" becomes "05". Anything longer than 2 characters shows an error and
                    ' prompts again.
                    Select Case Len(InputAnswer)
                        Case < 2
                            GpioPort = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
                        Case 2
                            GpioPort = InputAnswer
                        Case Else
                            IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                            GoTo GpioEntryPort
                    End Select

                Else
                    GpioPort = Mid(comboGpioPort.Text, 1, 2)

                    ' Mid returns at most two characters, so this pads only a port text that is
                    ' shorter than two.
                    GpioPort = New String("0"c, 2 - Len(GpioPort)) & GpioPort
                End If

                ' Fields that an operation does not use are sent as "00000000", so all three
                ' operations produce a request of the same length.
                If optGpioRead.Checked = True Then

                    GpioOperation = "00"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = MsgBox("Incorrect Number of Pin Mask Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    ' Each mask is left-padded to 8 hex digits. If Bin2Dec returns 1 for
                    ' thirty-one zeros followed by a 1, Hex gives "1", which becomes "00000001".
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    GpioPinValueHex = "00000000"
                    GpioPinDirectionHex = "00000000"

                End If

                If optGpioWrite.Checked = True Then

                    GpioOperation = "01"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = MsgBox("Incorrect Number of Pin Mask Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    ' GpioPinMaskBin is reused here as scratch space for the pin values bits.
                    GpioPinMaskBin = Trim(txtGpioPinValues.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = MsgBox("Incorrect Number of Pin Values Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinValueHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinValueHex = New String("0"c, 8 - Len(GpioPinValueHex)) & GpioPinValueHex

                    GpioPinDirectionHex = "00000000"

                End If

                If optGpioConfigure.Checked = True Then

                    GpioOperation = "02"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = MsgBox("Incorrect Number of Pin Mask Bits. 32 are required.", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    GpioPinValueHex = "00000000"

                    ' GpioPinMaskBin is reused again, this time for the direction bits.
                    GpioPinMaskBin = Trim(txtGpioPinDirection.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = MsgBox("Incorrect Number of Pin Direction Bits. 32 are required.", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinDirectionHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinDirectionHex = New String("0"c, 8 - Len(GpioPinDirectionHex)) & GpioPinDirectionHex

                End If

                ' Example: reading port 01 with mask 00000001 gives "00" + "01" + "00000001" +
                ' "00000000" + "00000000".
                HexIn = GpioOperation & GpioPort & GpioPinMaskHex & GpioPinValueHex & GpioPinDirectionHex

            End If

            ' The port data label is enabled only when the request's first byte is 00 (read), in
            ' both hex and binary mode.
            If Mid(HexIn, 1, 2) = "00" Then
                lblGpioPortData.Enabled = True
            Else
                lblGpioPortData.Enabled = False
            End If

            CommQC("FTM_GPIO_TEST", AnsQC, HexIn, HexOut, True)

            If optGPIOHex.Checked = True Then
                txtGpioPortData.Text = HexOut
            Else
                ' In binary mode the reply is shown as exactly 32 bits: longer strings keep their
                ' low 32 characters and shorter ones are left-padded with zeros. If Dec2Bin gives
                ' "1111" for a reply of 15, the box shows 28 zeros followed by 1111.
                GpioPinMaskBin = Dec2Bin(Hex2Dec(HexOut, False))

                If Len(GpioPinMaskBin) > 32 Then
                    ' Starting at Len - 31 keeps the last 32 characters; a 40-character string is
                    ' read from character 9.
                    GpioPinMaskBin = Mid(GpioPinMaskBin, Len(GpioPinMaskBin) - 31)
                ElseIf Len(GpioPinMaskBin) < 32 Then
                    GpioPinMaskBin = New String("0"c, 32 - Len(GpioPinMaskBin)) & GpioPinMaskBin
                End If
                txtGpioPortData.Text = GpioPinMaskBin
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

	''' <summary>
	''' Combo entries have the form "number,description", and the number before the comma is a
	''' decimal NV item. The entry "FFFF" asks for the item number and byte count to be typed in.
	''' </summary>
	Private Sub cmdReadNVData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReadNVData.Click
        Dim I As Integer
        Dim intLen As Short
        Dim strNVNum As String
        Dim II As Short

        Try

            cmdReadNVData.BackColor = ButtonColorOrig

            If comboNVAccess.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for the NV item you wish to work with.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If


            I = InStr(1, comboNVAccess.Text, ",")

            Select Case Mid(comboNVAccess.Text, 1, I - 1)
                Case "FFFF"
                    InputAnswer = InputBox("Enter Decimal value of NV location desired to Read.", "NV Read Location Manual Entry")

                    If InputAnswer = "" Then Exit Sub

                    strNVNum = Hex(InputAnswer)
                    strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                    ' The item is sent as two bytes, low byte first: item 10 gives "A", then
                    ' "000A", then "0A00". An item above 65535 gives five hex digits, and the
                    ' padding count goes negative and throws.
                    strNVNum = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2)

                    InputAnswer = InputBox("Enter the number of bytes for this location. (128 bytes Max)", "NV Read Number of Bytes Manual Entry")

                    If InputAnswer = "" Then Exit Sub

                    ' Val takes the leading number in the answer, and the displayed length is
                    ' capped at 128 bytes.
                    intLen = Val(InputAnswer) : If intLen > 128 Then intLen = 128

                Case Else
                    strNVNum = Hex(Mid(comboNVAccess.Text, 1, I - 1))
                    strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                    strNVNum = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2)
                    ' Items chosen from the list always show all 128 data bytes.
                    intLen = 128
            End Select


            ' The request is 2 item bytes, 128 zero data bytes and 2 zero bytes: 264 hex
            ' characters in all.
            HexIn = ""
            HexIn = strNVNum

            For II = 1 To 128
                HexIn = HexIn & "00"
            Next II

            HexIn = HexIn & "0000"


            Call CommQC("NVRead", AnsQC, HexIn, HexOut, True)

            If Not AnsQC Then Exit Sub

            ' Dropping the first four characters (two bytes) leaves the data bytes at the start of
            ' HexOut.
            HexOut = Mid(HexOut, 5)

            txtNVData.Text = ""
            ' Two characters are copied per byte, so intLen 4 shows characters 1 to 8.
            For II = 1 To intLen
                txtNVData.Text = txtNVData.Text & Mid(HexOut, (II * 2) - 1, 2)
            Next II

            ' The button turns green only when the reply ends in "0000", the two bytes that follow
            ' the data.
            If HexOut.EndsWith("0000") Then
                cmdReadNVData.BackColor = ButtonColorGreen
            Else
                cmdReadNVData.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSendData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSendData.Click
        Try
            ' The typed text goes out unchanged as the whole request, and the raw reply is shown
            ' as received.
            HexIn = txtToRadio.Text
            Call CommQC("RawData", AnsQC, HexIn, HexOut, True)
            txtFromRadio.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	Private Sub cmdBrowseHandoverFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseHandoverFile.Click
		
		Dim sPath As String
		
		Dim A, B As Integer
		
		Try
			
			' The open dialog belongs to FormGeneralPtr. FilterIndex is 1-based, so 3 preselects
			' the Text Files pair.
			FormGeneralPtr.OpenFileDialog1.Filter = "All Files (*.*)|*.*|RF_CAL DAT Files (*.dat)|*.dat|Text Files (*.txt)|*.txt"
			FormGeneralPtr.OpenFileDialog1.FilterIndex = 3
			FormGeneralPtr.OpenFileDialog1.FileName = ""
			FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
			FormGeneralPtr.OpenFileDialog1.ShowDialog()
			
			' FileName was set to "" before the dialog opened, so a cancelled dialog leaves it
			' empty and the handler leaves HandoverFilePath unchanged.
			sPath = FormGeneralPtr.OpenFileDialog1.FileName
			If sPath = "" Then
				Exit Sub
			End If
			
            HandoverFilePath = sPath

            Dim intStart As Integer = 0

            ' The loop finds the last directory separator. A holds the latest match and B the one
            ' before it, so when InStr returns 0, B is the last separator. For "C:\cal\f.txt", B
            ' ends at 7 and the box shows "f.txt".
            B = 0
            Do 
                B = A
                intStart = intStart + 1
                A = InStr(intStart, HandoverFilePath, IO.Path.DirectorySeparatorChar)
            Loop Until A = 0
            If B <> 0 Then
                sPath = Mid(HandoverFilePath, B + 1, Len(HandoverFilePath) - B)
            Else
                sPath = HandoverFilePath
            End If
            txtHandoverFilename.Text = sPath

            ' The write button becomes usable only after a file has been picked, since
            ' cmdWriteHandoverFile reads HandoverFilePath.
            cmdWriteHandoverFile.Enabled = True
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

        ''' <summary>
        ''' The "List n" rows of the PM drop-downs only head a list of values and are no selection.
        ''' </summary>
        Private Function PMSelection(ByVal Combo As System.Windows.Forms.ComboBox, ByVal What As String) As String
            ' An empty string returned to the caller means "stop"; otherwise the first two
            ' characters of the entry are the hex code to send.
            If Combo.SelectedIndex = -1 Or Mid(Combo.Text, 1, 4) = "List" Then
                IntResponse = MsgBox("Not a Valid Selection for " & What, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Return ""
            End If
            Return Mid(Combo.Text, 1, 2)
        End Function

        Private Sub cmdFTM_PM_CHARGE_CONFIG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTM_PM_CHARGE_CONFIG.Click
            Try
                ' Each selection shows its own error box, and the handler stops at the first
                ' invalid one, so the IMAX and VMAX codes are only ever sent together.
                Dim IMaxSel As String = PMSelection(comboIMAXSEL_FC, "IMAXSEL_FC")
                If IMaxSel = "" Then Exit Sub
                Dim VMaxSel As String = PMSelection(comboVMAXSEL, "VMAXSEL")
                If VMaxSel = "" Then Exit Sub
                CommQC("FTM_PM_CHARGE_CONFIG", AnsQC, IMaxSel & VMaxSel, "", True)
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        Private Sub cmdFTM_PM_CHARGE_SWITCHOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTM_PM_CHARGE_SWITCHOn.Click
            ' The one-byte argument is 01 for on; the Off handler below sends 00.
            CommQC("FTM_PM_CHARGE_SWITCH", AnsQC, "01", "", True)
        End Sub

        Private Sub cmdFTM_PM_CHARGE_SWITCHOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTM_PM_CHARGE_SWITCHOff.Click
            CommQC("FTM_PM_CHARGE_SWITCH", AnsQC, "00", "", True)
        End Sub

        Private Sub cmdFTM_PM_FAST_CHARGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTM_PM_FAST_CHARGE.Click
            CommQC("FTM_PM_FAST_CHARGE", AnsQC, "", "", True)
        End Sub

        Private Sub cmdFTM_PM_TRICKLE_CHARGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFTM_PM_TRICKLE_CHARGE.Click
            Try
                Dim IMaxSel As String = PMSelection(comboIMAXSEL_TR, "IMAXSEL_TR")
                If IMaxSel = "" Then Exit Sub
                CommQC("FTM_PM_TRICKLE_CHARGE", AnsQC, IMaxSel, "", True)
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        Private Sub cmdLDOControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLDOControl.Click
            Try
                Dim LDO As String = PMSelection(comboLDOControl, "LDO")
                If LDO = "" Then Exit Sub
                ' The request is the LDO code followed by 01 for on or 00 for off.
                If optLDOControlOn.Checked Then HexIn = LDO & "01" Else HexIn = LDO & "00"
                CommQC("FTM_PM_LDO_CONTROL", AnsQC, HexIn, "", True)
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        Private Sub cmdLDOLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLDOLevel.Click
            Try
                Dim LDO As String = PMSelection(comboLDOLevel, "LDO")
                If LDO = "" Then Exit Sub
                Dim Level As String = PMSelection(comboLDOLevelSelection, "LDO Level")
                If Level = "" Then Exit Sub
                ' The request is the LDO code followed by the level code, one byte each.
                CommQC("FTM_PM_LDO_LEVEL", AnsQC, LDO & Level, "", True)
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        ''' <summary>
        ''' Read sends 00, write 01, then slave address, register, options and length (two bytes,
        ''' low first) and, for a write, the data; a read shows the data that comes back.
        ''' </summary>
        Private Sub cmdI2C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdI2C.Click
            Try
                If optRead.Checked Then HexIn = "00" Else HexIn = "01"
                ' Each text box is read as hex. Address and register become one byte each, while
                ' options and length become two bytes each with the low byte first. If txtLength
                ' holds "10" and Dec2Hex gives "0010", ByteSwap yields "1000".
                HexIn = HexIn & Dec2Hex(Hex2Dec(txtSlaveAddress.Text, False), 1) & Dec2Hex(Hex2Dec(txtRegister.Text, False), 1) & ByteSwap(Dec2Hex(Hex2Dec(txtOptions.Text, False), 2)) & ByteSwap(Dec2Hex(Hex2Dec(txtLength.Text, False), 2))
                ' Write data is appended with only its ends trimmed, so spaces inside the text are
                ' sent as they are.
                If optWrite.Checked Then HexIn = HexIn & Trim(txtData.Text)
                CommQC("FTM_I2C", AnsQC, HexIn, HexOut, True)
                If optRead.Checked Then
                    ' On a failed read the data box is cleared rather than left with stale
                    ' contents.
                    If AnsQC Then txtData.Text = HexOut Else txtData.Text = ""
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        ''' <summary>
        ''' Writes txtNVData (hex) to the NV item chosen, padded to the 128 data bytes NVWrite
        ''' carries; with the box ticked the phone is first put offline digital.
        ''' </summary>
        Private Sub cmdWriteNVData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteNVData.Click
            Dim I As Integer
            Dim strNVNum, strData As String
            Dim Ans As Boolean
            Try
                cmdWriteNVData.BackColor = ButtonColorOrig

                If comboNVAccess.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Selection for the NV item you wish to work with.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If

                strData = Trim(txtNVData.Text)
                I = InStr(1, comboNVAccess.Text, ",")

                ' A manual item is entered in decimal, and its byte count must match the data
                ' length exactly; list items take any even length up to 128 bytes.
                If Mid(comboNVAccess.Text, 1, I - 1) = "FFFF" Then
                    InputAnswer = InputBox("Enter Decimal value of NV location desired to Write.", "NV Write Location Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    strNVNum = Hex(InputAnswer)
                    InputAnswer = InputBox("Enter the number of bytes for this location. (128 bytes Max)", "NV Write Number of Bytes Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    NVDataCheck(strData, CShort(Val(InputAnswer)), Ans)
                    If Not Ans Then Exit Sub
                Else
                    strNVNum = Hex(Mid(comboNVAccess.Text, 1, I - 1))
                End If

                ' The limit is 256 hex characters (128 bytes), and an odd character count cannot
                ' form whole bytes.
                If Len(strData) > 256 Or Len(strData) Mod 2 <> 0 Then
                    IntResponse = MsgBox("Incorrect amount of data entered to perform the desired command.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If

                strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                ' Example: item 10 with data "0102" gives "0A00" + "0102" + 252 zeros + "0000",
                ' the same length as an NVRead request.
                HexIn = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2) & strData & New String("0", 256 - Len(strData)) & "0000"

                If chkNVWriteOfflineDigital.Checked Then
                    ' If the mode change fails, the handler stops without writing.
                    Call CommQC("ChangeMode", AnsQC, "0100", "", True)
                    If Not AnsQC Then Exit Sub
                End If

                Call CommQC("NVWrite", AnsQC, HexIn, HexOut, True)

                If AnsQC Then
                    cmdWriteNVData.BackColor = ButtonColorGreen
                Else
                    cmdWriteNVData.BackColor = ButtonColorRed
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

        ''' <summary>
        ''' Writes each NV section of the cal file chosen with Browse: the number in the section's
        ''' lead line is the NV item, the lines after it are its data in hex. MO sections are left.
        ''' </summary>
        Private Sub cmdWriteHandoverFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteHandoverFile.Click
            Dim DataArray(,) As String = Nothing
            Dim Err As Short
            Dim n, i As Integer
            Dim strNVNum, strData As String
            Try
                cmdWriteHandoverFile.BackColor = ButtonColorOrig
                ' Only Err above zero stops here; both 0 and -99 go on to the loop.
                Read_Cal_File(HandoverFilePath, DataArray, Err)
                If Err > 0 Or DataArray Is Nothing Then Exit Sub

                ' AnsQC is preset True so that a file with no NV section still ends green.
                AnsQC = True
                For n = 1 To NumberofColumns - 1
                    ' Sections whose lead line does not start with "NV", such as MO sections, are
                    ' skipped.
                    If Mid(DataArray(1, n), 1, 2) <> "NV" Then Continue For
                    ' The first run of digits in the lead line is the decimal item number. "NV 10"
                    ' gives "10", then "A", then "000A", and a lead line with no digits is
                    ' skipped.
                    strNVNum = System.Text.RegularExpressions.Regex.Match(DataArray(1, n), "\d+").Value
                    If strNVNum = "" Then Continue For
                    strNVNum = Hex(strNVNum)
                    strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                    strData = ""
                    ' Rows 2 to 130 are joined with spaces and commas removed. Rows never filled
                    ' are Nothing, and Trim turns them into "".
                    For i = 2 To UBound(DataArray, 1)
                        strData = strData & Replace(Replace(Trim(DataArray(i, n)), " ", ""), ",", "")
                    Next i
                    ' Data longer than 128 bytes is cut to 256 characters here, where the manual
                    ' write rejects it instead.
                    If Len(strData) > 256 Then strData = Mid(strData, 1, 256)
                    HexIn = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2) & strData & New String("0", 256 - Len(strData)) & "0000"
                    Call CommQC("NVWrite", AnsQC, HexIn, HexOut, True)
                    ' The first failed write stops the loop, so later sections are not written and
                    ' the button turns red.
                    If Not AnsQC Then Exit For
                Next n

                If AnsQC Then
                    cmdWriteHandoverFile.BackColor = ButtonColorGreen
                Else
                    cmdWriteHandoverFile.BackColor = ButtonColorRed
                End If
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

End Class
