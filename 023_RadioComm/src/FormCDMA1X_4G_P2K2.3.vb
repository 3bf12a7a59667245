Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports RadioComm.General
Imports RadioComm.CommSub
Imports RadioComm.Comm_P2K


Partial Friend Class FormCDMA1X_4G_P2K2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Builds and sends one GPIO_TEST command from either raw hex or the pin-mask boxes, then shows
    ''' the reply as hex or as 32 binary digits.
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
                ' Raw hex mode sends the text exactly as typed.
                HexIn = txtGPIOHexData.Text
            Else

                If comboGpioPort.SelectedIndex = -1 Then
                    IntResponse = VB.MsgBox("Not a Valid Port", MsgBoxStyle.Critical, "Error")
                    Exit Try
                End If

                Temp = VB.Mid(comboGpioPort.Text, 1, 2)

                ' A combo entry starting with "99" asks for the port by hand.
                If Temp = "99" Then
GpioEntryPort:

                    InputAnswer = InputBox("Enter the Port (In Hex, Ex: 01)", "GPIO Port Manual Entry", "00")
                    ' An empty answer, which Cancel also returns, stops without sending anything.
                    If InputAnswer = "" Then Exit Try

                    Select Case Len(InputAnswer)
                        Case < 2
                            ' A one-digit port is padded, so "1" becomes "01".
                            GpioPort = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
                        Case 2
                            GpioPort = InputAnswer
                        Case Else
                            IntResponse = VB.MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                            ' Any answer longer than two digits prompts again until the input is
                            ' valid or cancelled.
                            GoTo GpioEntryPort
                    End Select

                Else
                    GpioPort = VB.Mid(comboGpioPort.Text, 1, 2)

                    ' Pads the port to two digits if the combo text is shorter.
                    GpioPort = New String("0"c, 2 - Len(GpioPort)) & GpioPort
                End If

                If optGpioRead.Checked = True Then

                    GpioOperation = "00"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    ' The trimmed text must be exactly 32 characters, one per pin.
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Mask Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    ' Hex drops leading zeros, so the value is padded back to 8 digits. For
                    ' example, a mask with only bit 0 set gives "1", which becomes "00000001".
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    ' A read carries no values or directions, but both fields are still sent as
                    ' zeros.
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

                    GpioPinValueHex = "00000000"

                    GpioPinMaskBin = Trim(txtGpioPinDirection.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Direction Bits. 32 are required.", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinDirectionHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinDirectionHex = New String("0"c, 8 - Len(GpioPinDirectionHex)) & GpioPinDirectionHex

                End If

                ' Every mode sends all three 32-bit fields, with unused ones as zeros, so the
                ' request is always 28 hex digits: operation, port, mask, values, direction.
                ' Example: a write on port 01 with only pin 0 set gives 01 01 00000001 00000001
                ' 00000000.
                HexIn = GpioOperation & GpioPort & GpioPinMaskHex & GpioPinValueHex & GpioPinDirectionHex

            End If

            ' The label is enabled only when the leading operation byte is 00 (read). This also
            ' applies to raw hex entry, whose first two digits act as the operation code.
            If VB.Mid(HexIn, 1, 2) = "00" Then
                lblGpioPortData.Enabled = True
            Else
                lblGpioPortData.Enabled = False
            End If

            CommP2K("GPIO_TEST", AnsP2K, HexIn, HexOut, True)

            If optGPIOHex.Checked = True Then
                txtGpioPortData.Text = HexOut
            Else
                GpioPinMaskBin = Dec2Bin(Hex2Dec(HexOut, False))

                If Len(GpioPinMaskBin) > 32 Then
                    GpioPinMaskBin = VB.Mid(GpioPinMaskBin, Len(GpioPinMaskBin) - 33)
                ElseIf Len(GpioPinMaskBin) < 32 Then
                    ' A short reply is left-padded so the box shows 32 digits. For example, 5
                    ' shows as 29 zeros followed by 101.
                    GpioPinMaskBin = New String("0"c, 32 - Len(GpioPinMaskBin)) & GpioPinMaskBin
                End If
                txtGpioPortData.Text = GpioPinMaskBin
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


    'OptRTCCWrite, OptRTCCRead, txtRTCCDay, txtRTCCTime, cmdRTCCExecute

    ''' <summary>
    ''' Reads or sets the real-time clock. The day and time counters are exchanged as hex text.
    ''' </summary>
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
            If OptRTCCWrite.Checked Then HexIn = "00"


            Select Case HexIn
                Case "00"
                    ' The day counter is 2 bytes, so it must be 4 hex digits. The time counter is
                    ' 4 bytes, so 8 hex digits.
                    If Len(txtRTCCDay.Text) <> 4 Then
                        IntResponse = VB.MsgBox("Incorrect Day Counter.  Must be 2 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    If Len(txtRTCCTime.Text) <> 8 Then
                        IntResponse = VB.MsgBox("Incorrect Time.  Must be 4 bytes ", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    ' For example, "00" & "1234" & "00ABCDEF" sends 14 digits.
                    HexIn = HexIn & txtRTCCDay.Text & txtRTCCTime.Text
                    ' A write expects no data back, so no output buffer is passed.
                    CommP2K("RTCC", AnsP2K, HexIn, "", True)
                Case "01"
                    CommP2K("RTCC", AnsP2K, HexIn, HexOut, True)
                    ' A valid reply is exactly 12 digits: 4 for the day, then 8 for the time. Any
                    ' other length shows "Unknown" in both boxes.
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
    ''' Fetches a version string for the selected parameter and shows it as text.
    ''' </summary>
    Private Sub cmdGetVersion_Click(sender As Object, e As EventArgs) Handles cmdGetVersion.Click
        Try

            If ComboGetVersion.SelectedIndex = -1 Then
                IntResponse = VB.MsgBox("Not a Valid Selection for VERSION Parameter", MsgBoxStyle.Critical, "Error")
                Exit Try
            End If

            ' A combo entry starting with "9999" asks for the parameter by hand.
            Select Case VB.Mid(ComboGetVersion.Text, 1, 4)
                Case "9999"
EntryByte:

                    InputAnswer = InputBox("Enter Version Parameter (2 Bytes Hex)", "Version Parameter Manual Entry", "")
                    If InputAnswer = "" Then Exit Try

                    Select Case Len(InputAnswer)
                        Case 0 To 4
                            ' Pads the entry to 4 hex digits, so "1A" becomes "001A".
                            HexIn = New String("0"c, 4 - Len(InputAnswer)) & InputAnswer
                        Case Else
                            IntResponse = VB.MsgBox("Invalid Version Parameter Value", MsgBoxStyle.Critical, "Error")
                            ' Entries longer than 4 digits prompt again.
                            GoTo EntryByte
                    End Select

                Case Else
                    HexIn = VB.Mid(ComboGetVersion.Text, 1, 4)
            End Select

            ' Cleared first, so an empty reply leaves the box blank instead of showing the
            ' previous version.
            txtGetVersion.Text = ""
            CommP2K("VERSION", AnsP2K, HexIn, HexOut, True)

            If HexOut <> "" Then
                ' The reply is hex-encoded text and is decoded back to characters.
                txtGetVersion.Text = Hex2Ascii(HexOut, False)
            End If


        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonACCEL_Click(sender As Object, e As EventArgs) Handles ButtonACCEL.Click
        Try

            CommP2K("OPCODE=0A01", AnsP2K, "00", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCalThinpadAuto_Click(sender As Object, e As EventArgs) Handles ButtonCalThinpadAuto.Click
        Try

            ' Opcode 0A04 with argument 00 starts automatic touchpad calibration.
            CommP2K("OPCODE=0A04", AnsP2K, "00", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCalThinpadClear_Click(sender As Object, e As EventArgs) Handles ButtonCalThinpadClear.Click
        Try

            ' The same opcode with argument 01 clears the touchpad calibration.
            CommP2K("OPCODE=0A04", AnsP2K, "01", HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
