' Runs factory-test commands against a connected phone: eFuse checks, T-DMB tuner control,
' registry read and write, message injection, display capture, alert state, USB enumeration and
' LDO control. Each click handler builds a hex payload string, usually from form controls, and
' passes it to CommP2K together with a command name. It then reads the shared AnsP2K status and
' HexOut reply fields. Results appear as button colours (green or red) or as text in a result box.
' Because every command reuses the same AnsP2K, HexOut and IntResponse fields, a handler must read
' its reply right after its own CommP2K call, before another command overwrites it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class FormCDMA1X_P2K3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks the phone for eFuse check 00. The reply "01" means the check passed.
    ''' </summary>
    Private Sub ButtonVERIFY_EFUSEPartSecure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEPartSecure.Click
        Try
            ' All four eFuse buttons go back to the neutral colour first, so only the check just
            ' run shows a result. An earlier green or red from another check does not linger.
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEProgEfuse.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Prog.BackColor = ButtonColorOrig
            Call CommP2K("VERIFY_EFUSE", AnsP2K, "00", HexOut, True)
            ' Any reply other than "01" turns the button red. This includes an empty HexOut after
            ' a failed exchange.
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
    ''' Same sequence as the part-secure check, but with sub-code 01.
    ''' </summary>
    Private Sub ButtonVERIFY_EFUSEReady2Ship_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEReady2Ship.Click
        Try
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEProgEfuse.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Prog.BackColor = ButtonColorOrig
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
    ''' <summary>
    ''' Same sequence with sub-code 02. The button order on the form differs from the code order:
    ''' this button is 02 and the ProgEfuse button is 03.
    ''' </summary>
    Private Sub ButtonVERIFY_EFUSEReady2Prog_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEReady2Prog.Click
        Try
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEProgEfuse.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Prog.BackColor = ButtonColorOrig
            Call CommP2K("VERIFY_EFUSE", AnsP2K, "02", HexOut, True)
            If HexOut = "01" Then
                ButtonVERIFY_EFUSEReady2Prog.BackColor = ButtonColorGreen
            Else
                ButtonVERIFY_EFUSEReady2Prog.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence with sub-code 03. Green again means a reply of exactly "01".
    ''' </summary>
    Private Sub ButtonVERIFY_EFUSEProgEfuse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEProgEfuse.Click
        Try
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEProgEfuse.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Prog.BackColor = ButtonColorOrig
            Call CommP2K("VERIFY_EFUSE", AnsP2K, "03", HexOut, True)
            If HexOut = "01" Then
                ButtonVERIFY_EFUSEProgEfuse.BackColor = ButtonColorGreen
            Else
                ButtonVERIFY_EFUSEProgEfuse.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' T-DMB sub-command 00 followed by the frequency from the text box in hex.
    ''' </summary>
    Private Sub ButtonTDMBInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBInit.Click
        Try
            ' Val reads only the leading number of the text, so text that does not start with a
            ' digit sends a frequency of 0 instead of raising an error.
            Call CommP2K("TDMB", AnsP2K, "00" & Dec2Hex(Val(TextBoxTDMBFrequency.Text), 4), HexOut, True)
            ' The raw hex reply is shown as-is. No decoding is done for any T-DMB sub-command.
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' T-DMB sub-command 01 with no parameters; the reply goes to the shared response box.
    ''' </summary>
    Private Sub ButtonTDMBStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBStart.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "01", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' T-DMB sub-command 02 with no parameters.
    ''' </summary>
    Private Sub ButtonTDMBEstimateBER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBEstimateBER.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "02", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The 03xx family reads one measurement each. The second byte picks it: 00 in-band power, 01
    ''' pre-BER, 02 post-BER, 03 SNR, 04 demod lock status.
    ''' </summary>
    Private Sub ButtonTDMBGetInbandPower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBGetInbandPower.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "0300", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTDMBGetPreBER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBGetPreBER.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "0301", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTDMBGetPostBER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBGetPostBER.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "0302", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTDMBGetSNR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBGetSNR.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "0303", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTDMBGetDemodLockStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBGetDemodLockStatus.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "0304", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads or writes one registry value on the phone. The payload is three zero bytes, action,
    ''' handle, data type, path, a 000D separator, key, another 000D separator, then data. For
    ''' example, a read with handle "03" sends "000000" "10" "03" "00", then the path, "000D", the
    ''' key, "000D" and "00".
    ''' </summary>
    Private Sub ButtonRDWR_REG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRDWR_REG.Click
        Try
            Dim REG_Action As String = ""
            Dim REG_Handle As String = ""
            Dim REG_DT As String = ""
            Dim REG_Path As String = ""
            Dim REG_Key As String = ""
            Dim REG_Data As String = ""
            ' An acknowledged reply is recognised by the AnsP2K status value. That value is 8
            ' normally and 6 when the command format is P2K05.
            Dim ExpectedLength As Integer = 8

            If CmdFormat = "P2K05" Then
                ExpectedLength = 6
            End If

            ButtonRDWR_REG.BackColor = ButtonColorOrig

            'RDWR_REGRegistryHandle
            If ComboBoxRDWR_REGRegistryHandle.SelectedIndex = -1 Then
                IntResponse = CInt(VB.MsgBox("Not a Valid Selection for Registry Handle.", VB.MsgBoxStyle.Critical + VB.MsgBoxStyle.OkOnly, "Error"))
                Exit Sub
            End If

            'RDWR_REGAction
            If RadioButtonRDWR_REGActionRead.Checked Then
                REG_Action = "10"
                REG_DT = "00"
                REG_Data = "00"
            ElseIf RadioButtonRDWR_REGActionWrite.Checked Then
                ' A write needs a data type, because the first two characters of the combo text
                ' become the type byte.
                If ComboBoxRDWR_REGDataType.SelectedIndex = -1 Then
                    IntResponse = CInt(VB.MsgBox("Not a Valid Selection for Data Type.", VB.MsgBoxStyle.Critical + VB.MsgBoxStyle.OkOnly, "Error"))
                    Exit Sub
                End If

                'RDWR_REGSubAction
                If RadioButtonRDWR_REGSubActionNew.Checked Then
                    REG_Action = "01"
                ElseIf RadioButtonRDWR_REGSubActionExisting.Checked Then
                    REG_Action = "11"
                End If

                REG_DT = Mid(Me.ComboBoxRDWR_REGDataType.Text, 1, 2)

                ' Combo indices 0, 1, 2, 3, 5 and 8 take the data box as ready-made hex. Every
                ' other type is text, converted to Unicode hex before sending.
                Select Case ComboBoxRDWR_REGDataType.SelectedIndex
                Case 0, 1, 2, 3, 5, 8
                    REG_Data = Me.TextBoxRDWR_REGData.Text
                Case Else
                    REG_Data = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGData.Text)
                End Select
            End If

            'RDWR_REGRegistryHandle
            REG_Handle = Mid(Me.ComboBoxRDWR_REGRegistryHandle.Text, 1, 2)

            REG_Path = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGPath.Text)
            REG_Key = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGKey.Text)

            Comm_P2K.CommP2K("RDWR_REG", AnsP2K, "000000" & REG_Action & REG_Handle & REG_DT & REG_Path & "000D" & REG_Key & "000D" & REG_Data, HexOut, True)

            ' If the status does not match ExpectedLength, nothing is updated and the button stays
            ' neutral.
            If AnsP2K = ExpectedLength Then 'Acknowledged
                ' The first reply byte is a status code, where 00 means success.
                If Mid(HexOut, 1, 2) = "00" Then
                    ButtonRDWR_REG.BackColor = ButtonColorGreen
                    If RadioButtonRDWR_REGActionRead.Checked Then
                        ' On a read, the second reply byte is taken as a combo index for the data
                        ' type. This relies on the combo list order matching the phone's type
                        ' codes. The new selection then decides how the rest of the reply is
                        ' shown.
                        Me.ComboBoxRDWR_REGDataType.SelectedIndex = CInt(Conversions.Hex2Dec(Mid(HexOut, 3, 2), False))

                        Select Case ComboBoxRDWR_REGDataType.SelectedIndex
                        Case 0, 1, 2, 3, 5, 8
                            ' Data starts at character 5, after the status and type bytes. Hex
                            ' types are shown raw; text types are decoded back from hex.
                            Me.TextBoxRDWR_REGData.Text = Mid(HexOut, 5)
                        Case Else
                            Me.TextBoxRDWR_REGData.Text = Conversions.Hex2Ascii(Mid(HexOut, 5), False)
                        End Select
                    End If
                Else
                    ButtonRDWR_REG.BackColor = ButtonColorRed
                    ' Known error codes are written into the data box. An unlisted code leaves the
                    ' box unchanged, showing only the red button.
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
    ''' Sends a message to a port on the phone. The frame is: type (4 bytes), destination-port
    ''' length (1 byte), reply-port length (1 byte), data length (2 bytes), destination port as
    ''' ASCII hex, reply port as ASCII hex, then the data.
    ''' </summary>
    Private Sub cmdMSG_INJ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMSG_INJ.Click
		
		Dim StrDestPort, StrReplyPort As String
		Dim StrMsgType, StrLen, StrReplyPortLen As String
		Dim StrDestLen, DestPort, StrData As String
		Dim TempStr As String = ""
		Dim i As Short = 0
		
		Try
			
			StrMsgType = ""
			StrLen = ""
			StrReplyPortLen = ""
			StrReplyPort = ""
			StrDestLen = ""
			StrDestPort = ""
			StrData = ""
			DestPort = ""
			
			StrMsgType = txtMSG_INJType.Text
			' The message type must already be 8 hex characters. It is copied into the frame
			' unchanged.
			If Len(StrMsgType) <> 8 Then
				IntResponse = MsgBox("Incorrect Number of Bytes for Message Type, must be 4 bytes hex", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			StrDestPort = txtMSG_INJDestPort.Text
			If Len(StrDestPort) = 0 Then
				IntResponse = MsgBox("Must specify a Destination Port", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The port length is a character count, padded to two hex digits. For example, port
			' "ab" gives "02", and its bytes become "6162". A port longer than 255 characters
			' makes the pad count negative. New String then throws, and the error handler catches
			' it.
			StrDestLen = Hex(Len(StrDestPort))
			StrDestLen = New String("0", 2 - Len(StrDestLen)) & StrDestLen
			
			For i = 1 To Len(StrDestPort)
				TempStr = Hex(Asc(VB.Mid(StrDestPort, i, 1)))
				TempStr = New String("0", 2 - Len(TempStr)) & TempStr
				DestPort = DestPort & TempStr
			Next 
			
			' StrDestPort is reused to hold the reply port text. DestPort already holds the
			' encoded destination.
			StrDestPort = txtMSG_INJReplyPort.Text
			
			' The reply port is optional. When it is empty, its length byte is 00 and no port
			' bytes follow.
			If Len(StrDestPort) = 0 Then
				
				StrReplyPortLen = "00"
				StrReplyPort = ""
				
			Else
				
				StrReplyPortLen = Hex(Len(StrDestPort))
				StrReplyPortLen = New String("0", 2 - Len(StrReplyPortLen)) & StrReplyPortLen
				
				For i = 1 To Len(StrDestPort)
					TempStr = Hex(Asc(VB.Mid(StrDestPort, i, 1)))
					TempStr = New String("0", 2 - Len(TempStr)) & TempStr
					StrReplyPort = StrReplyPort & TempStr
				Next 
				
			End If
			
			StrData = txtMSG_INJData.Text
			
			If Len(StrData) = 0 Then
				IntResponse = MsgBox("Must specify data to send to phone", MsgBoxStyle.Critical, "Error")
				Exit Sub
			ElseIf Len(StrData) Mod 2 <> 0 Then
				IntResponse = MsgBox("Incorrect Number of Characters for Data, must be whole bytes hex", MsgBoxStyle.Critical, "Error")
				Exit Sub
			Else
				' The length counts bytes, not characters, padded to four hex digits. For example,
				' "A1B2C3" is 6 characters, which gives 3 and then "0003".
				StrLen = Hex(Len(StrData) / 2)
				StrLen = New String("0", 4 - Len(StrLen)) & StrLen
			End If
			HexIn = StrMsgType & StrDestLen & StrReplyPortLen & StrLen & DestPort & StrReplyPort & StrData
			
			CommP2K("MSG_INJ", AnsP2K, HexIn, HexOut, True)
			
			txtMSG_INJResponse.Text = HexOut
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub

    ''' <summary>
    ''' Sends the scale text boxes unchanged. They must already hold 2 bytes of hex each. The reply
    ''' in HexOut is not shown.
    ''' </summary>
    Private Sub ButtonGET_DISPLAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGET_DISPLAY.Click
        Try
            ' X and Y scale (2 bytes hex each), then the capture file path as ASCII with a 00 end.
            CommP2K("GET_DISPLAY", AnsP2K, TextBoxGET_DISPLAYXScale.Text & TextBoxGET_DISPLAYYScale.Text & Ascii2Hex(TextBoxGET_DISPLAYFilePath.Text) & "00", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetAlertState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetAlertState.Click
        Try
            ' The first two characters of the chosen entry are the alert id byte sent.
            If ComboBoxGetAlertState.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for GET_ALERT_STATE", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The box is cleared first, so an empty reply leaves it blank rather than showing the
            ' last result.
            TextBoxGetAlertStateResults.Text = ""
            CommP2K("GET_ALERT_STATE", AnsP2K, Mid(ComboBoxGetAlertState.Text, 1, 2), HexOut, True)
            ' The reply is shown as a decimal number.
            If HexOut <> "" Then TextBoxGetAlertStateResults.Text = Hex2Dec(HexOut, False)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends a command with no data and shows on the button whether the phone acknowledged it.
    ''' </summary>
    Private Sub SendCheck(ByVal Cmd As String, ByVal Data As String, ByVal Button As System.Windows.Forms.Button)
        ' Only the status in AnsP2K decides the colour. Either success status, with or without
        ' data, gives green; anything else gives red. HexOut is ignored.
        Try
            Button.BackColor = ButtonColorOrig
            CommP2K(Cmd, AnsP2K, Data, HexOut, True)
            Button.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K, ButtonColorGreen, ButtonColorRed)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonImageInfoCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImageInfoCheck.Click
        SendCheck("IMAGE_INFO", "", ButtonImageInfoCheck)
    End Sub

    Private Sub ButtonMOD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMOD.Click
        SendCheck("MOD", "", ButtonMOD)
    End Sub

    Private Sub ButtonWR_OTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWR_OTP.Click
        SendCheck("WR_OTP", "", ButtonWR_OTP)
    End Sub

    Private Sub ButtonProgESNBasedMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProgESNBasedMin.Click
        ' The ESN and MEID buttons act as a pair. The other one is reset so that only the latest
        ' choice shows a result.
        ButtonProgMEIDBasedMin.BackColor = ButtonColorOrig
        SendCheck("PROG_MIN", "00", ButtonProgESNBasedMin)
    End Sub

    Private Sub ButtonProgMEIDBasedMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProgMEIDBasedMin.Click
        ButtonProgESNBasedMin.BackColor = ButtonColorOrig
        SendCheck("PROG_MIN", "01", ButtonProgMEIDBasedMin)
    End Sub

    Private Sub ButtonTouchSensorEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTouchSensorEnable.Click
        ' Enable and disable act as a pair; the opposite button is reset before sending.
        ButtonTouchSensorDisable.BackColor = ButtonColorOrig
        SendCheck("TOUCH_SENSOR", "01", ButtonTouchSensorEnable)
    End Sub

    Private Sub ButtonTouchSensorDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTouchSensorDisable.Click
        ButtonTouchSensorEnable.BackColor = ButtonColorOrig
        SendCheck("TOUCH_SENSOR", "00", ButtonTouchSensorDisable)
    End Sub

    ''' <summary>
    ''' USB_ENUM: 80 reads the enumeration mode; 00 normal, 01 force full speed, 02 P2K high
    ''' speed, 03 both.
    ''' </summary>
    Private Sub ButtonUSBENUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUSBENUMGet.Click, ButtonUSBENUMNormal.Click, ButtonUSBENUMForceFS.Click, ButtonUSBENUMP2KHS.Click, ButtonUSBENUMBoth.Click
        ' The array order sets the mode code. The button at index i sends "0" followed by i, so
        ' ForceFS at index 1 sends "01".
        Dim Buttons() As System.Windows.Forms.Button = {ButtonUSBENUMNormal, ButtonUSBENUMForceFS, ButtonUSBENUMP2KHS, ButtonUSBENUMBoth}
        Dim i As Integer
        ' The read request is handled separately and leaves the four mode buttons' colours
        ' untouched.
        If sender Is ButtonUSBENUMGet Then
            SendCheck("USB_ENUM", "80", ButtonUSBENUMGet)
            Exit Sub
        End If
        For i = 0 To 3
            Buttons(i).BackColor = ButtonColorOrig
        Next
        ' The sender is always one of the four mode buttons here. Only the five handled Click
        ' events reach this line, and Get has already exited.
        i = Array.IndexOf(Buttons, sender)
        ' Building the code as "0" plus one digit works because the index is 0 to 3.
        SendCheck("USB_ENUM", "0" & CStr(i), Buttons(i))
    End Sub

    Private Sub RadioButtonRDWR_REGAction_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRDWR_REGActionRead.CheckedChanged, RadioButtonRDWR_REGActionWrite.CheckedChanged
        ' Only a write sends the data box.
        TextBoxRDWR_REGData.Enabled = RadioButtonRDWR_REGActionWrite.Checked
        ' Fires for both radio buttons, so the data box follows whichever action ends up checked.
        LabelRDWR_REGData.Enabled = RadioButtonRDWR_REGActionWrite.Checked
    End Sub

    Private Sub cmdLDOControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLDOControl.Click
        Try
            ' The first two characters of the LDO entry are the LDO id byte.
            If comboLDOControl.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LDO", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' LDO id, then 01 on or 00 off.
            CommP2K("LDO_CONTROL", AnsP2K, Mid(comboLDOControl.Text, 1, 2) & IIf(optLDOControlOn.Checked, "01", "00"), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdLDOLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLDOLevel.Click
        Try
            ' The value list has heading lines ("List 1 - ...") that are no level.
            If comboLDOLevel.SelectedIndex = -1 Or comboLDOLevelSelection.SelectedIndex = -1 Or Mid(comboLDOLevelSelection.Text, 1, 4) = "List" Then
                IntResponse = MsgBox("Not a Valid Selection for LDO Level", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Sends the LDO id byte, then the level byte, both taken from the first two characters
            ' of their combo entries. The reply is discarded as in LDO control.
            CommP2K("LDO_LEVEL", AnsP2K, Mid(comboLDOLevel.Text, 1, 2) & Mid(comboLDOLevelSelection.Text, 1, 2), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
