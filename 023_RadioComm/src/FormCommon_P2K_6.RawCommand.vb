Option Strict Off
Option Explicit On
Partial Friend Class FormCommon_P2K_6
	Inherits System.Windows.Forms.Form

	Private Sub RadioButtonATCommand_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonATCommand.CheckedChanged
        Try
            'Exit if the form is destroyed
            If FormCommon_P2K_6Ptr Is Nothing Then Exit Sub

            ' Only the USB link types need the radio restarted in modem mode; with any other link,
            ' choosing AT mode changes nothing here.
            If RadioButtonATCommand.Checked And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then

                ' The short timeout and the hidden results apply only while the radio restarts.
                ' Both are put back after the modem setup.
                DisableResultsDisplay = True
                Try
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

                Finally
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                DisableResultsDisplay = False
                End Try
            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	Private Sub cmdExecuteRawCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExecuteRawCommand.Click
        Try

            ' The flag is set before sending, and it is cleared after the poll output only when the
            ' box is still checked.
            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
                Poll_After_Command = True
            End If

            If RadioButtonATCommand.Checked = True Then '**** AT Command Mode ****
                HexIn = txtRawOut.Text
                'Add "0D0A" to the hex input if the raw command is ASCII ( Mid(HexIn, 1, 2) = "AT") OR
                'the Hex comes from the ASCII not given it directly in HEX code.  i.e. last part of the data is not "0D0A"
                If Mid(HexIn, 1, 2) = ("AT") Then
                    'Auto add EOL when using AT Command
                    HexIn = Conversions.Ascii2Hex(HexIn) & "0D0A"
                ElseIf Mid(HexIn, 1, 4) = ("4154") Then
                    ' Text already in hex form gets the CR LF ending only once. Text that starts
                    ' with neither "AT" nor "4154" is sent unchanged.
                    If Not HexIn.EndsWith("0D0A") Then
                        HexIn = HexIn & "0D0A"
                    End If
                End If

                Comm_P2K.CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)

            Else                                              '**** HEX Code Mode ****
                HexIn = txtRawOut.Text
                If Mid(HexIn, 1, 4) = "4102" Then
                    'If the HexIn starts with "4102", call raw data command in case of delay command
                    Comm_P2K.CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)
                Else
                    ' The first four hex characters are the opcode and the rest is the data, e.g.
                    ' "0033ABCD" gives opcode "0033" and data "ABCD". Input of four characters or
                    ' fewer sends empty data.
                    Comm_P2K.CommP2K("OPCODE=" & Mid(HexIn, 1, 4), AnsP2K, Mid(HexIn, 5), "", True)
                End If
            End If

            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
                PrintStatus("Polling Data: " & PollingHexData & vbCrLf, 1)
                Poll_After_Command = False
            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
