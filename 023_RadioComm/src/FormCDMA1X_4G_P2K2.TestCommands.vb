' Builds hex command payloads from the controls of a radio test form and sends them through
' CommP2K. The commands cover GPIO, the real-time clock, version, fixed OPCODE commands, registry
' access, Bluetooth, display, A/D and file-system commands. Each click handler checks its inputs
' and, on a problem, shows a message box and leaves without sending; otherwise it places the
' payload in the shared HexIn (or passes it directly), calls CommP2K with a command name, and
' copies the reply from HexOut into the form. Drop-down entries beginning with 99 (9999 for
' version) switch to manual entry through an InputBox. The GPIO option handlers and the FSAC
' drop-down handler only enable or disable controls so the usable fields match the chosen mode,
' and the display buttons share SendTstDisp for sending and error handling.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports RadioComm.General
Imports RadioComm.CommSub
Imports RadioComm.Comm_P2K


Partial Friend Class FormCDMA1X_4G_P2K2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Builds the GPIO_TEST payload either from the raw hex box or from the port, operation and
    ''' 32-bit binary fields, then sends it. The reply is shown as hex or as a 32-bit binary string,
    ''' following the same hex/binary option. In binary mode the payload is operation (2 hex
    ''' characters), port (2), pin mask (8), pin values (8) and pin direction (8); fields an
    ''' operation does not use are sent as 00000000.
    ''' </summary>
    Private Sub cmdGpioExecute_Click(sender As Object, e As System.EventArgs) Handles cmdGpioExecute.Click
        Try
            Dim GpioOperation As String = ""
            Dim GpioPort As String = ""
            Dim GpioPinMaskBin As String = ""
            Dim GpioPinMaskHex As String = ""
            Dim GpioPinValueHex As String = ""
            Dim GpioPinDirectionHex As String = ""
            Dim Temp As String

            '  GPIO READ FORMAT:
            '  E8 01 00  .ww zz yyyyyyyy  <Ans>
            '  GPIO WRITE FORMAT:
            '  E8 01 01  ww zz yyyyyyyy  xxxxxxxx <Ans>
            '  GPIO CONFIGURE FORMAT:
            '  E8 01 02  ..ww zz xxxxxxxxyyyyyyyy <Ans>
            '  Where
            '  xxxxxxxx (32 Bit GPIO Pin Direction Mask HEX - '0' is an Output, '1' is an Input)
            '  yyyyyyyy (32 Bit GPIO Pin Values HEX)
            '  zz (GPIO PORT TYPE Hex)
            '  ww (Command: '0' is a Read, '1' is a Write)
            '  <Ans> (Input = 00 if SUCCESS or XX if FAILED)

            If optGPIOHex.Checked = True Then
                ' In hex mode the text is sent unchanged as the whole payload, with no length or
                ' format check, and the port drop-down is ignored.
                HexIn = txtGPIOHexData.Text
            Else

                ' With no port chosen, Exit Try leaves the handler before CommP2K is called, so
                ' nothing is sent.
                If comboGpioPort.SelectedIndex = -1 Then
                    IntResponse = VB.MsgBox("Not a Valid Port", MsgBoxStyle.Critical, "Error")
                    Exit Try
                End If

                ' The first two characters of the drop-down entry carry the port code; an entry
                ' starting with 99 asks for the port by hand instead.
                Temp = VB.Mid(comboGpioPort.Text, 1, 2)

                If Temp = "99" Then
' The Case Else branch jumps back to this label to ask again after a too-long entry; a blank
' answer or Cancel returns an empty string and abandons the command.
GpioEntryPort:

                    InputAnswer = InputBox("Enter the Port (In Hex, Ex: 01)", "GPIO Port Manual Entry", "00")
                    If InputAnswer = "" Then Exit Try

                    Select Case Len(InputAnswer)
                        Case < 2
                            ' A one-character entry is left-padded, so 1 becomes 01; length 0
                            ' cannot reach here because an empty answer has already left.
                            GpioPort = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
                        Case 2
                            GpioPort = InputAnswer
                        Case Else
                            IntResponse = VB.MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                            GoTo GpioEntryPort
                    End Select

                Else
                    GpioPort = VB.Mid(comboGpioPort.Text, 1, 2)

                    ' Pads a short drop-down code to two characters; for a two-character code the
                    ' repeat count is 0 and nothing is added.
                    GpioPort = New String("0"c, 2 - Len(GpioPort)) & GpioPort
                End If

                If optGpioRead.Checked = True Then

                    GpioOperation = "00"

                    ' The mask must be exactly 32 characters after trimming, one per pin; the
                    ' length is the only check made before conversion.
                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Mask Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    ' Left-pads the Hex result to eight digits so the field width stays fixed; for
                    ' example, a mask whose value is 255 gives Hex FF and becomes 000000FF.
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    ' A read carries no pin values or directions, so both are sent as zero.
                    GpioPinValueHex = "00000000"
                    GpioPinDirectionHex = "00000000"

                End If

                If optGpioWrite.Checked = True Then

                    GpioOperation = "01"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Mask Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    ' GpioPinMaskBin is reused here for the pin-values text; the mask has already
                    ' been converted into GpioPinMaskHex.
                    GpioPinMaskBin = Trim(txtGpioPinValues.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Values Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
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
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Mask Bits. 32 are required.", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    ' Configure sends zero pin values and takes the direction word from its own
                    ' 32-character field.
                    GpioPinValueHex = "00000000"

                    GpioPinMaskBin = Trim(txtGpioPinDirection.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Direction Bits. 32 are required.", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinDirectionHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinDirectionHex = New String("0"c, 8 - Len(GpioPinDirectionHex)) & GpioPinDirectionHex

                End If

                ' For example, a read on port 01 with a mask value of 255 produces
                ' 0001000000FF0000000000000000, which is 28 hex characters.
                HexIn = GpioOperation & GpioPort & GpioPinMaskHex & GpioPinValueHex & GpioPinDirectionHex

            End If

            ' Only payloads whose first byte is 00 enable the port data label: a read in binary
            ' mode, or any hex-mode payload that starts that way.
            If VB.Mid(HexIn, 1, 2) = "00" Then
                lblGpioPortData.Enabled = True
            Else
                lblGpioPortData.Enabled = False
            End If

            ' HexIn and HexOut are shared with the other commands; HexOut is read after the call
            ' as this command's reply.
            CommP2K("GPIO_TEST", AnsP2K, HexIn, HexOut, True)

            If optGPIOHex.Checked = True Then
                txtGpioPortData.Text = HexOut
            Else
                ' In binary mode the reply becomes a bit string fitted to exactly 32 characters. A
                ' longer string keeps its rightmost 32 bits, since Mid starts at Len-31 (34
                ' characters start at position 3); a shorter one is left-padded with zeros.
                GpioPinMaskBin = Dec2Bin(Hex2Dec(HexOut, False))

                If Len(GpioPinMaskBin) > 32 Then
                    GpioPinMaskBin = VB.Mid(GpioPinMaskBin, Len(GpioPinMaskBin) - 31)
                ElseIf Len(GpioPinMaskBin) < 32 Then
                    GpioPinMaskBin = New String("0"c, 32 - Len(GpioPinMaskBin)) & GpioPinMaskBin
                End If
                txtGpioPortData.Text = GpioPinMaskBin
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


    'OptRTCCWrite, OptRTCCRead, txtRTCCDay, txtRTCCTime, cmdRTCCExecute

    Private Sub cmdRTCCExecute_Click(sender As Object, e As EventArgs) Handles cmdRTCCExecute.Click
        Try


            ' RTCC Write (Set Time)
            '             FORMAT
            ' Send: 00 dddd tttttttt <CR><LF>
            ' Receive:<CR><LF>
            ' <CR><LF>
            ' Command: 00 Write to RTCC
            ' dddd 2 byte day counter from 1980
            ' tttttttt 4 byte time of day counter
            ' RTCC Read (Get Time)
            ' Send: 01 <CR><LF>
            ' Command: 01 Read from RTCC
            ' Receive: OK<CR><LF>
            ' <CR><LF>
            ' <CR><LF>
            ' dddd 2 byte day counter from 1980
            ' tttttttt 4 byte time of day counter
            If OptRTCCRead.Checked Then HexIn = "01"
            ' Only the command byte is placed in HexIn here; the write data is appended inside the
            ' Select once its lengths are checked.
            If OptRTCCWrite.Checked Then HexIn = "00"


            Select Case HexIn
                Case "00"
                    ' Only the character counts are checked, 4 for the day and 8 for the time; the
                    ' characters themselves are passed through as typed.
                    If Len(txtRTCCDay.Text) <> 4 Then
                        IntResponse = VB.MsgBox("Incorrect Day Counter.  Must be 2 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    If Len(txtRTCCTime.Text) <> 8 Then
                        IntResponse = VB.MsgBox("Incorrect Time.  Must be 4 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    HexIn = HexIn & txtRTCCDay.Text & txtRTCCTime.Text
                    ' The write passes an empty string in place of HexOut, so no reply is read
                    ' back into the form.
                    CommP2K("RTCC", AnsP2K, HexIn, "", True)
                Case "01"
                    CommP2K("RTCC", AnsP2K, HexIn, HexOut, True)
                    ' A valid read reply is 12 hex characters: the first 4 are the day counter and
                    ' the next 8 the time counter. Exit Select skips the Unknown fallback, while
                    ' any other length shows Unknown in both boxes.
                    If Len(HexOut) = 12 Then
                        txtRTCCDay.Text = VB.Mid(HexOut, 1, 4)
                        txtRTCCTime.Text = VB.Mid(HexOut, 5, 8)
                        Exit Select
                    End If
                    txtRTCCDay.Text = "Unknown"
                    txtRTCCTime.Text = "Unknown"
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the VERSION command with a 2-byte parameter and shows the reply decoded from hex to
    ''' text. The parameter comes from the first four characters of the drop-down, or is typed by
    ''' hand when the entry starts with 9999.
    ''' </summary>
    Private Sub cmdGetVersion_Click(sender As Object, e As EventArgs) Handles cmdGetVersion.Click
        Try

            If ComboGetVersion.SelectedIndex = -1 Then
                IntResponse = VB.MsgBox("Not a Valid Selection for VERSION Parameter", MsgBoxStyle.Critical, "Error")
                Exit Try
            End If

            Select Case VB.Mid(ComboGetVersion.Text, 1, 4)
                Case "9999"
EntryByte:

                    InputAnswer = InputBox("Enter Version Parameter (2 Bytes Hex)", "Version Parameter Manual Entry", "")
                    If InputAnswer = "" Then Exit Try

                    Select Case Len(InputAnswer)
                        Case 0 To 4
                            ' Entries of up to four characters are left-padded to four, so 1A
                            ' becomes 001A; longer entries re-prompt through the EntryByte label.
                            HexIn = New String("0"c, 4 - Len(InputAnswer)) & InputAnswer
                        Case Else
                            IntResponse = VB.MsgBox("Invalid Version Parameter Value", MsgBoxStyle.Critical, "Error")
                            GoTo EntryByte
                    End Select

                Case Else
                    HexIn = VB.Mid(ComboGetVersion.Text, 1, 4)
            End Select

            ' Clearing first means a call that returns an empty reply leaves the box blank instead
            ' of showing the previous version.
            txtGetVersion.Text = ""
            CommP2K("VERSION", AnsP2K, HexIn, HexOut, True)

            If HexOut <> "" Then
                txtGetVersion.Text = Hex2Ascii(HexOut, False)
            End If


        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonACCEL_Click(sender As Object, e As EventArgs) Handles ButtonACCEL.Click
        Try

            ' Sends the fixed OPCODE=0A01 command with payload 00; HexOut is filled but not
            ' displayed.
            CommP2K("OPCODE=0A01", AnsP2K, "00", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCalThinpadAuto_Click(sender As Object, e As EventArgs) Handles ButtonCalThinpadAuto.Click
        Try

            ' The auto and clear buttons send the same OPCODE=0A04 and differ only in the payload
            ' byte: 00 here and 01 in ButtonCalThinpadClear_Click.
            CommP2K("OPCODE=0A04", AnsP2K, "00", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCalThinpadClear_Click(sender As Object, e As EventArgs) Handles ButtonCalThinpadClear.Click
        Try

            CommP2K("OPCODE=0A04", AnsP2K, "01", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads or writes a registry value on the radio through RDWR_REG. On a success status the
    ''' button turns green; on an error status it turns red and the status text goes in the data
    ''' box. The payload is six zero characters, action, handle, data type, path in Unicode hex,
    ''' 000D, key in Unicode hex, 000D and the data.
    ''' </summary>
    Private Sub ButtonRDWR_REG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRDWR_REG.Click
        Try
            Dim REG_Action As String = ""
            Dim REG_Handle As String = ""
            Dim REG_DT As String = ""
            Dim REG_Path As String = ""
            Dim REG_Key As String = ""
            Dim REG_Data As String = ""
            ' AnsP2K must equal this value for the reply to count as acknowledged: 8 normally, 6
            ' when CmdFormat is P2K05.
            Dim ExpectedLength As Integer = 8

            If CmdFormat = "P2K05" Then
                ExpectedLength = 6
            End If

            ' Resetting the colour first keeps a previous click's green or red from standing in
            ' for this one when the call fails or is not acknowledged.
            ButtonRDWR_REG.BackColor = ButtonColorOrig

            'RDWR_REGRegistryHandle
            If ComboBoxRDWR_REGRegistryHandle.SelectedIndex = -1 Then
                IntResponse = CInt(VB.MsgBox("Not a Valid Selection for Registry Handle.", VB.MsgBoxStyle.Critical + VB.MsgBoxStyle.OkOnly, "Error"))
                Exit Sub
            End If

            'RDWR_REGAction
            If RadioButtonRDWR_REGActionRead.Checked Then
                ' A read sends action 10 with zero type and data bytes; the stored type and data
                ' come back in the reply.
                REG_Action = "10"
                REG_DT = "00"
                REG_Data = "00"
            ElseIf RadioButtonRDWR_REGActionWrite.Checked Then
                If ComboBoxRDWR_REGDataType.SelectedIndex = -1 Then
                    IntResponse = CInt(VB.MsgBox("Not a Valid Selection for Data Type.", VB.MsgBoxStyle.Critical + VB.MsgBoxStyle.OkOnly, "Error"))
                    Exit Sub
                End If

                'RDWR_REGSubAction
                If RadioButtonRDWR_REGSubActionNew.Checked Then
                    ' A write sends action 01 for a new value or 11 for an existing one.
                    REG_Action = "01"
                ElseIf RadioButtonRDWR_REGSubActionExisting.Checked Then
                    REG_Action = "11"
                End If

                ' The data-type code sent is the first two characters of the drop-down text.
                REG_DT = Mid(Me.ComboBoxRDWR_REGDataType.Text, 1, 2)

                ' Data types at indices 0, 1, 2, 3, 5 and 8 are sent as the typed hex text; every
                ' other type is treated as a string and converted to Unicode hex. The reply
                ' decoding below uses the same index list, so the two lists must be kept in step.
                Select Case ComboBoxRDWR_REGDataType.SelectedIndex
                Case 0, 1, 2, 3, 5, 8
                    REG_Data = Me.TextBoxRDWR_REGData.Text
                Case Else
                    REG_Data = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGData.Text)
                End Select
            End If

            'RDWR_REGRegistryHandle
            REG_Handle = Mid(Me.ComboBoxRDWR_REGRegistryHandle.Text, 1, 2)

            ' Path and key are always sent as Unicode hex, each followed by 000D in the payload.
            REG_Path = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGPath.Text)
            REG_Key = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGKey.Text)

            ' For example, a read on handle 01 sends 000000, 10, 01, 00, the path hex, 000D, the
            ' key hex, 000D and 00.
            Comm_P2K.CommP2K("RDWR_REG", AnsP2K, "000000" & REG_Action & REG_Handle & REG_DT & REG_Path & "000D" & REG_Key & "000D" & REG_Data, HexOut, True)

            ' An unacknowledged reply leaves the button in its original colour and the data box
            ' untouched.
            If AnsP2K = ExpectedLength Then 'Acknowledged
                If Mid(HexOut, 1, 2) = "00" Then
                    ButtonRDWR_REG.BackColor = ButtonColorGreen
                    If RadioButtonRDWR_REGActionRead.Checked Then
                        ' The reply's second byte (characters 3-4) is the data type, used directly
                        ' as the drop-down index, so the drop-down order must match the device's
                        ' type codes. Setting it before decoding makes the Select below follow the
                        ' returned type.
                        Me.ComboBoxRDWR_REGDataType.SelectedIndex = CInt(Conversions.Hex2Dec(Mid(HexOut, 3, 2), False))

                        Select Case ComboBoxRDWR_REGDataType.SelectedIndex
                        Case 0, 1, 2, 3, 5, 8
                            Me.TextBoxRDWR_REGData.Text = Mid(HexOut, 5)
                        Case Else
                            Me.TextBoxRDWR_REGData.Text = Conversions.Hex2Ascii(Mid(HexOut, 5), False)
                        End Select
                    End If
                Else
                    ButtonRDWR_REG.BackColor = ButtonColorRed
                    ' Status codes 01 through 0A get a message; any other non-zero code turns the
                    ' button red but leaves the data box as it was.
                    Select Case Mid(HexOut, 1, 2)
                    Case "01" : TextBoxRDWR_REGData.Text = "Internal error"
                    Case "02" : TextBoxRDWR_REGData.Text = "Read error"
                    Case "03" : TextBoxRDWR_REGData.Text = "Write error"
                    Case "04" : TextBoxRDWR_REGData.Text = "Invalid Create Action"
                    Case "05" : TextBoxRDWR_REGData.Text = "Invalid Read Action"
                    Case "06" : TextBoxRDWR_REGData.Text = "Invalid Registry Handle"
                    Case "07" : TextBoxRDWR_REGData.Text = "Invalid Verification Type"
                    Case "08" : TextBoxRDWR_REGData.Text = "Invalid length (path and key)"
                    Case "09" : TextBoxRDWR_REGData.Text = "Invalid REG Path"
                    Case "0A" : TextBoxRDWR_REGData.Text = "Invalid REG Name"
                    End Select
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the BT command: a one-byte TCI parameter followed by the Data To Radio text unchanged.
    ''' The parameter comes from the drop-down, or is typed by hand for entries starting with 99.
    ''' With the Bluetooth check box ticked, Poll_After_Command is raised before the call and the
    ''' polled data is shown afterwards.
    ''' </summary>
    Private Sub cmdBTExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTExecute.Click
		
		Dim TCIin, DataIn As String
		Dim InputParmByte As String
		
		Try
			
			InputParmByte = ""
			DataIn = ""
			TCIin = ""
			
			If ComboBTTCIParm.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for BT TCI Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			Select Case VB.Mid(ComboBTTCIParm.Text, 1, 2)
				
				Case "99"
					
GetAnotherBTParm: 
					InputAnswer = InputBox("Enter BT TCI Parameter (1 Byte Hex)", "BT TCI Parameter Manual Entry")
					If InputAnswer = "" Then Exit Sub
					' Only an answer of exactly two characters is accepted; anything else
					' re-prompts through GetAnotherBTParm.
					If Len(InputAnswer) <> 2 Then
						IntResponse = MsgBox("Invalid BT TCI Parameter Value", MsgBoxStyle.Critical, "Error")
						GoTo GetAnotherBTParm
					End If
					
					InputParmByte = InputAnswer
					TCIin = New String("0", 2 - Len(InputParmByte)) & InputParmByte
					
				Case Else
					TCIin = VB.Mid(ComboBTTCIParm.Text, 1, 2)
			End Select
			
			DataIn = txtBTDataToRadio.Text
			' The data text is appended as typed, with no length or hex check.
			HexIn = TCIin & DataIn
			
			' The flag is set here and cleared below under the same check-box test, so it is
			' raised only around this one CommP2K call.
			If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True
			
            CommP2K("BT", AnsP2K, HexIn, HexOut, True)
			
			txtBTDataFromRadio.Text = HexOut
			If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then
				' PollingHexData is read after the call and the flag is lowered, so later commands
				' run without it.
				txtBTPollData.Text = PollingHexData
				Poll_After_Command = False
			End If
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub

    Private Sub cmdGetDisplayConfig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetDisplayConfig.Click
        Try
            ' Sends TST_DISP sub-command 00. A 54-character reply is shown as three 18-character
            ' groups separated by spaces and an 18-character reply as is; any other length leaves
            ' the box unchanged.
            Call CommP2K("TST_DISP", AnsP2K, "00", HexOut, True)
            If Len(HexOut) = 54 Then
                txtGetDisplayConfig.Text = Mid(HexOut, 1, 18) & " " & Mid(HexOut, 19, 18) & " " & Mid(HexOut, 37, 18)
            ElseIf Len(HexOut) = 18 Then
                txtGetDisplayConfig.Text = HexOut
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optGPIOBinary_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOBinary.CheckedChanged
            ' Nothing changes while FormCDMA1X_4G_P2K2Ptr is Nothing, so Checked changes made before
            ' it is set leave the controls as they are.
            If FormCDMA1X_4G_P2K2Ptr Is Nothing Then Exit Sub
            ' Enables the binary-mode GPIO controls and disables raw hex entry. It then re-applies
            ' the pin-field enablement for whichever operation is still checked, because that
            ' operation's own handler does not run when only the mode changes.
            If eventSender.Checked Then

                optGpioRead.Enabled = True
                optGpioWrite.Enabled = True
                optGpioConfigure.Enabled = True

                lblGPIOHexData.Enabled = False
                txtGPIOHexData.Enabled = False

                lblGpioPortData.Enabled = True
                lblGpioPort.Enabled = True
                comboGpioPort.Enabled = True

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

                    txtGpioPortData.Enabled = True

                End If

            End If
        End Sub

    Private Sub optGPIOHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOHex.CheckedChanged
            ' Hex mode takes the whole payload from txtGPIOHexData, so the operation choices, pin
            ' fields, port data and port drop-down are all disabled while the port label stays
            ' enabled.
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

    Private Sub optGpioConfigure_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioConfigure.CheckedChanged
            ' Shows the mask and direction fields that a configure uses and disables the values
            ' field. Like the read and write handlers, it does nothing before
            ' FormCDMA1X_4G_P2K2Ptr is set or when its button is being unchecked.
            If FormCDMA1X_4G_P2K2Ptr Is Nothing Then Exit Sub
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

    Private Sub optGpioRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioRead.CheckedChanged
            ' A read uses only the mask field; the port data label is enabled to match
            ' cmdGpioExecute, which enables it for payloads starting with 00.
            If FormCDMA1X_4G_P2K2Ptr Is Nothing Then Exit Sub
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

    Private Sub optGpioWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioWrite.CheckedChanged
            ' A write uses the mask and values fields and disables the port data label, as
            ' configure does.
            If FormCDMA1X_4G_P2K2Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                LblGpioPinDirection.Enabled = False
                txtGpioPinDirection.Enabled = False
                lblGpioPinValues.Enabled = True
                txtGpioPinValues.Enabled = True

                lblGpioPortData.Enabled = False

            End If
        End Sub

    ''' <summary>
    ''' TST_DISP sub-commands of this page: 00 get config, 01 choose display (00 main, 01 CLI,
    ''' 02 external), 02 pre defined pattern, 03 display enable (01) / disable (00), 04-08 shift
    ''' (drop-down), 09 front light (00 off, FF full), 0A display color, 0B display image,
    ''' 0C display pattern.
    ''' </summary>
    Private Sub SendTstDisp(ByVal SubCmd As String)
        ' Wraps CommP2K so the display buttons below share the same error handling; the reply
        ' lands in HexOut but is not shown.
        Try
            CommP2K("TST_DISP", AnsP2K, SubCmd, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTstDispMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTstDispMain.Click
        SendTstDisp("0100")
    End Sub

    Private Sub cmdSetTstDispCLI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTstDispCLI.Click
        SendTstDisp("0101")
    End Sub

    Private Sub cmdSetTstDispExternal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTstDispExternal.Click
        SendTstDisp("0102")
    End Sub

    Private Sub cmdTST_DISPEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTST_DISPEnable.Click
        SendTstDisp("0301")
    End Sub

    Private Sub cmdTST_DISPDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTST_DISPDisable.Click
        SendTstDisp("0300")
    End Sub

    Private Sub cmdTST_DISPFLOnFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTST_DISPFLOnFull.Click
        SendTstDisp("09FF")
    End Sub

    Private Sub cmdTST_DISPFLOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTST_DISPFLOff.Click
        SendTstDisp("0900")
    End Sub

    Private Sub cmdTstDispPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTstDispPreset.Click
        If ComboTstDisp.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for TST_DISP Pattern", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' The pattern code is the first two characters of the drop-down entry, appended to
        ' sub-command 02.
        SendTstDisp("02" & Mid(ComboTstDisp.Text, 1, 2))
    End Sub

    Private Sub ButtonTST_DISPShift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTST_DISPShift.Click
        If ComboBoxTST_DISPShift.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for Shift", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' The drop-down's first two characters are the shift sub-command itself; the period and
        ' pixel count follow, each formatted by Dec2Hex to width 2. Val reads only leading digits,
        ' so an empty or non-numeric box contributes 0.
        SendTstDisp(Mid(ComboBoxTST_DISPShift.Text, 1, 2) & Dec2Hex(Val(TextBoxTST_DISPShiftPeriod.Text), 2) & Dec2Hex(Val(TextBoxTST_DISPShiftNumPixels.Text), 2))
    End Sub

    Private Sub ButtonDisplayColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDisplayColor.Click
        'Corners in decimal, color in hex (2 bytes)
        Dim Color As String = TextBoxDisplayColorColor.Text
        ' Left-pads the colour to four hex characters, so F8 becomes 00F8. Math.Max keeps the
        ' repeat count at 0 for five or more characters, which are then sent unchanged, because
        ' New String throws on a negative count.
        Color = New String("0", Math.Max(0, 4 - Len(Color))) & Color
        ' Corners are sent in the order upper-left X, upper-left Y, lower-right X, lower-right Y,
        ' each converted from decimal with Val and Dec2Hex, followed by the colour.
        SendTstDisp("0A" & Dec2Hex(Val(TextBoxDisplayColorULCX.Text), 2) & Dec2Hex(Val(TextBoxDisplayColorULCY.Text), 2) & Dec2Hex(Val(TextBoxDisplayColorLRCX.Text), 2) & Dec2Hex(Val(TextBoxDisplayColorLRCY.Text), 2) & Color)
    End Sub

    Private Sub ButtonDisplayImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDisplayImage.Click
        If Len(TextBoxDisplayImageFilename.Text) = 0 Then
            IntResponse = MsgBox("Not a Valid Entry for Filename", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' The filename is sent as hex followed by a 00 terminator byte.
        SendTstDisp("0B" & Ascii2Hex(TextBoxDisplayImageFilename.Text) & "00")
    End Sub

    Private Sub ButtonDisplayPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDisplayPattern.Click
        ' The pattern text is sent unchanged after sub-command 0C, with no check.
        SendTstDisp("0C" & TextBoxDisplayPatternData.Text)
    End Sub

    ''' <summary>
    ''' Reads an A/D channel. The parameter comes from the first two characters of the drop-down, or
    ''' from an InputBox when the entry starts with 99.
    ''' </summary>
    Private Sub cmdAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAD.Click
        Try
            Dim ADParam As String
            If ComboAD.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for AD Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ADParam = Mid(ComboAD.Text, 1, 2)
            If ADParam = "99" Then
                InputAnswer = InputBox("Enter AD Parameter (1 Byte Hex)", "AD Parameter Manual Entry", "")
                ' Unlike the other manual entries there is no re-prompt: a blank answer or one
                ' longer than two characters leaves without sending.
                If InputAnswer = "" Or Len(InputAnswer) > 2 Then Exit Sub
                ' A one-character answer is padded, so 5 becomes 05.
                ADParam = New String("0", 2 - Len(InputAnswer)) & InputAnswer
            End If
            CommP2K("AD_CONV", AnsP2K, ADParam, HexOut, True)
            ' The reading is shown in decimal.
            If HexOut <> "" Then
                txtADData.Text = Hex2Dec(HexOut, False)
            Else
                txtADData.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Sends one FSAC file-system command chosen by drop-down index, so the Case numbers must
    ''' follow the drop-down's item order. Open and the create variants send a 16-character header
    ''' whose last digits select the kind of file, followed by the name. The other commands send an
    ''' 8-character command code followed by parameters typed as hex.
    ''' </summary>
    Private Sub cmdFSACExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFSACExecute.Click
		Try
			txtFSACOut.Text = "" ' Clear out field before excuting a command.
			
			
			If ComboFSAC.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for FSAC Command", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			Else
				Select Case ComboFSAC.SelectedIndex
					
					Case 0 ' FSACOpenFile
						If txtFSACIn.Text = "" Then
							IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						End If
						
						' With the UNICODE box unticked the name is sent as plain hex, otherwise
						' as Unicode hex; neither form adds a terminator.
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000000" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000000" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
					Case 1 'FSACCreateFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000001" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000001" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
						
					Case 2 'FSACCreateReadOnlyFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000002" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000002" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
						
					Case 3 'FSACCreateHiddenPhoneFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000004" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000004" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 4 'FSACCreateSystemFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000008" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000008" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 5 'FSACCreateUTF8File
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000010" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000010" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 6 'FSACCreateSecurePhoneFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000020" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000020" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 7 'FSACCreateUnencryptedFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000040" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000040" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
					Case 8 'FSACReadFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter number of Bytes to Read in Dat TO Radio section. (4 Bytes in Hex) The maximum amount of information that can be read from an open file in one call to READ is 1024 bytes. Subsequent READ calls will return the next 1024 bytes until the file is read out completely. This command will return a EOF error when all of the information has been read out of a file. Response data: 0x01 = File Not Open, 0x08 = EOF error.", MsgBoxStyle.OKOnly, "Enter Number of Bytes to Read")
						' Read, write and seek take their byte counts, offsets and data directly
						' from the text as hex, with no check.
						HexIn = "00000001" & txtFSACIn.Text
					Case 9 'FSACWriteFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Number of Bytes to Write and Data in Data TO Radio section. Bytes 1-4 = Number of Bytes to write. Bytes 5+ = data to be written. The maximum amount of information that can be written to the phone in one call to Write is 1024 bytes. The first write to a newly open file will truncate it to zero length and overwrite it. Subsequent WRITE calls will append the new information to the end of the file. If a SEEK is preformed before the first write to an open file,the file will not be truncated to zero length but instead be overwritten at the current file position. Response Data: 0x01 = File not open.", MsgBoxStyle.OKOnly, "Enter Number of Bytes to Write and Data")
						HexIn = "00000002" & txtFSACIn.Text
					Case 10 'FSACSeekFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data and Size in Dat TO Radio Section. 5 Bytes total. Bytes 1-4 = Offset to move by. Byte 5 = Initial location of pointer in the file. Must be one of the following: 0x00 - Absolute offset position from the beginning of the file., 0x01 - Offset is added to the current position of the file., 0x02 - Offset is subtracted from the end position of file.", MsgBoxStyle.OKOnly, "Enter Request Data and Size")
						HexIn = "00000003" & txtFSACIn.Text
					Case 11 'FSACSyncFile
						' Sync, get number of files and get volume list send only their command
						' code.
						HexIn = "00000004"
					Case 12 'FSACDeleteFile
						' Delete and the clear commands ask for confirmation first; answering No
						' leaves before HexIn is built or anything is sent.
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "00000005" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "00000005" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 13 'FSACClearAllFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all files.  Are you sure you want to clear all files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						' The clear commands share command code 00000006 and differ only in the
						' trailing byte: 00 for all files, 01 read-only, 02 hidden and 04
						' preload/system.
						HexIn = "0000000600"
					Case 14 'FSACClearPhoneReadOnlyFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all read only files.  Are you sure you want to clear all read only files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000601"
					Case 15 'FSACClearPhoneHiddenFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all hidden files.  Are you sure you want to clear all hidden files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000602"
					Case 16 'FSACClearPhonePreloadAndSystemFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all preload/system files.  Are you sure you want to clear all preload/system files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000604"
						
					Case 17 'FSACGetFileAttributes
						' Getting and setting attributes append the typed text unchanged, with no
						' prompt when it is empty.
						HexIn = "00000007" & txtFSACIn.Text
					Case 18 'FSACSetFileAttributes
						HexIn = "00000008" & txtFSACIn.Text
					Case 19 'FSACGetNumberOfFiles
						HexIn = "00000009"
					Case 20 'FSACGetVolumeList
						HexIn = "0000000A"
					Case 21 'FSACGetPhoneVolumeInfo
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data and Size in Data TO Radio section. 2-513 Bytes. Bytes 1-2 = Owner ID, Bytes 3-513 = Volume Name. Owner ID is defined as one of the DL_FS_OWNER_T types. Volume Name should be one of the UNICODE volumes returned in the (Get File Volumes) test command. It will be formatted as a UNICODE string and is terminated with a UNICODE NULL (0x00 0x00). Only one volume name is allowed to be passed in one call. Response Data and Size: 4 Bytes - Free space in a phone volume.", MsgBoxStyle.OKOnly, "Enter Request Data and Size")
						HexIn = "0000000B" & txtFSACIn.Text
					Case 22 'FSACSetFileDateTime
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data in Data TO Radio section. 511 Bytes maximum.", MsgBoxStyle.OKOnly, "Enter Request Data")
						' Set date/time always encodes the text as Unicode hex, whatever the
						' UNICODE box says, and appends a 0000 terminator.
						HexIn = "00000011" & Ascii2UnicodeHex(txtFSACIn.Text) & "0000"
				End Select
				
				HexOut = "" ' If nothing happens during call, clears out out
				CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
				' The reply is shown as raw hex.
				txtFSACOut.Text = HexOut
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub

    Private Sub ComboFSAC_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboFSAC.SelectedIndexChanged
        Try
            ' The input box is usable only while a command is selected; with no selection,
            ' cmdFSACExecute refuses to send anyway.
            txtFSACIn.Enabled = (ComboFSAC.SelectedIndex <> -1)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
