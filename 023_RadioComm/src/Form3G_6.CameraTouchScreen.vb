Option Strict Off
Option Explicit On
Partial Friend Class Form3G_6
	Inherits System.Windows.Forms.Form

    Private Sub cmdCamera_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCamera.Click

        Try

            ' HexIn is not local. These options act as one radio group, so the last checked test
            ' sets the payload. If none is checked, the previous HexIn is sent as it stands.
            If optCameraImagerRevision.Checked Then HexIn = "0000"

            If optCameraBackend.Checked Then HexIn = "0001"

            If optCameraStandby.Checked Then HexIn = "0100"

            If optCameraEnabledNoBackend.Checked Then HexIn = "0101"

            If optCameraEnabledWithBackend.Checked Then HexIn = "0102"

            If optCameraInitBackend.Checked Then HexIn = "0103"

            If optCameraTerminate.Checked Then HexIn = "0110"

            If optCameraStartVideoViewfinder.Checked Then HexIn = "0200"

            If optCameraStopVideoViewfinder.Checked Then HexIn = "0201"

            If optCameraGetFramerate.Checked Then HexIn = "0202"

            If optCameraCapture.Checked Then HexIn = "03020301"

            If optCameraRotation.Checked Then HexIn = "050000"

            Call CommP2K("CAMERA", AnsP2K, HexIn, HexOut, True)
            txtCamera.Text = HexOut

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub cmdTouchScreenPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOff.Click

        Try

            TouchScreenPoll = 0
            cmdTouchScreenPollOn.BackColor = ButtonColorOrig
            cmdTouchScreenPollOff.BackColor = ButtonColorGreen

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub cmdTouchScreenPollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOn.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            TouchScreenPoll = 1
            cmdTouchScreenPollOff.BackColor = ButtonColorOrig
            cmdTouchScreenPollOn.BackColor = ButtonColorRed

            ' This loop runs on the UI thread and ends only when cmdTouchScreenPollOff sets
            ' TouchScreenPoll to 0. That click is seen only through the DoEvents call inside the
            ' loop.
            Do While TouchScreenPoll = 1

                'touchscreen pressure
                HexIn = "01"
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)


                'touchscreen position
                StartOffNNNN = "00"
                If optTouchScreenPositionRaw.Checked Then xside = "00"
                If optTouchScreenPositionPixel.Checked Then xside = "01"
                ' The request is "00" followed by the mode byte: "0000" asks for raw values,
                ' "0001" for pixel values.
                HexIn = StartOffNNNN & xside
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                ' The reply holds X in hex characters 1-4 and Y in 5-8 (Mid is 1-based). For
                ' example, "00A00140" shows X=160 and Y=320.
                txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

                ' Without DoEvents the form would not repaint and the Off click would never be
                ' handled, so polling could not stop.
                System.Windows.Forms.Application.DoEvents()
                ' Val returns 0 for an empty or non-numeric poll time, so the loop then polls with
                ' no pause.
                Call Wait_Monitor(Val(txtPollTime.Text))

            Loop

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Sub cmdTouchScreenPressure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPressure.Click

        Try

            Call CommP2K("TOUCH_SCREEN", AnsP2K, "01", HexOut, True)
            txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Sub cmdTouchScreenPosition_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPosition.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            StartOffNNNN = "00"
            If optTouchScreenPositionRaw.Checked Then xside = "00"
            If optTouchScreenPositionPixel.Checked Then xside = "01"
            HexIn = StartOffNNNN & xside
            Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
            txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
            txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub cmdTstCamera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTstCamera.Click

        Try

            If optStartExternalVGAViewfinder.Checked Then HexIn = "000100"

            If optStopViewfinder.Checked Then HexIn = "0000"

            ' Capture-and-store sends "0100" followed by txtData typed as ASCII. User-defined data
            ' is sent exactly as typed, as hex.
            If optCaptureStore.Checked Then HexIn = "0100" & Ascii2Hex(txtData.Text)

            If optUserDefinedData.Checked Then HexIn = txtData.Text


            Call CommP2K("TST_CAMERA", AnsP2K, HexIn, HexOut, True)
            txtCamera.Text = HexOut

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    'Raw Mode
    Private Sub cmdExecuteRawCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExecuteRawCommand.Click

        Try

            ' Poll_After_Command is set only for this command and is cleared again once the
            ' polling data has been printed.
            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True


            If RadioButtonATCommand.Checked = True Then
                'AT Commands
                HexIn = txtRawOut.Text
                ' An AT command typed as text is converted to hex and given CR LF ("0D0A"). If it
                ' is already typed as hex starting "4154", CR LF is added only when missing. Any
                ' other text in AT mode is sent unchanged.
                If Mid(HexIn, 1, 2) = "AT" Then
                    HexIn = Ascii2Hex(HexIn) & "0D0A"
                ElseIf Mid(HexIn, 1, 4) = "4154" Then
                    If Not (HexIn.EndsWith("0D0A")) Then
                        HexIn = HexIn & "0D0A"
                    End If
                End If
                Call CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)

            Else

                HexIn = txtRawOut.Text
                ' In raw mode the first four hex characters are the opcode and the rest is the
                ' payload. For example, "12340A0B" sends opcode "1234" with data "0A0B". Input
                ' starting "4102" is sent whole as raw data.
                If Mid(HexIn, 1, 4) = "4102" Then
                    'AT Command Response
                    Call CommP2K("RAW_DATA", AnsP2K, HexIn, "", True)

                Else
                    'basic P2K command
                    Call CommP2K("OPCODE=" & Mid(HexIn, 1, 4), AnsP2K, Mid(HexIn, 5), "", True)

                End If
            End If
            If chkRawPortPolling.CheckState = System.Windows.Forms.CheckState.Checked Then
                PrintStatus(("Polling Data: " & PollingHexData & vbCrLf), 1)
                Poll_After_Command = False 'disable polling responses
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub cmdVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVersion.Click

        Dim xHexOut, xIMEI, tmpOctetIMEI As String
        Dim i As Short

        Try

            txtVERSION.Text = ""


            'BARCODE AND IMEI

            Call CommP2K("RDELEM", AnsP2K, "0004000100000009", HexOut, True) 'Read IMEI
            ' Every read below ends the listing on an empty reply. Lines already added stay in the
            ' box, and later items are not read.
            If HexOut = "" Then Exit Sub
            ' This drops the first two reply bytes (four hex characters) ahead of the IMEI digits.
            xHexOut = Mid(HexOut, 5)

            xIMEI = ""

            ' Each of the 8 bytes holds two digits with the low nibble first, so the two
            ' characters are swapped. For example, "21" becomes "12". This gives 16 digits.
            For i = 1 To 8 Step 1 'Convert hex to octect
                tmpOctetIMEI = Mid(xHexOut, i * 2, 1) & Mid(xHexOut, (i * 2) - 1, 1)
                xIMEI = xIMEI & tmpOctetIMEI
            Next i

            ' The first digit is skipped, which leaves the 15-digit IMEI.
            txtVERSION.Text = "IMEI:  " & Mid(xIMEI, 2, 15)

            'FLEX
            Call CommP2K("RDELEM", AnsP2K, "017F000100000028", HexOut, True) 'Read FLEX
            If HexOut = "" Then Exit Sub
            ' Skips the first reply byte before converting to text.
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Flex:  " & Hex2Ascii(Mid(HexOut, 3), False)

            'BARCODE
            Call CommP2K("RDELEM", AnsP2K, "0016000100000080", HexOut, True) 'Read Barcode
            If HexOut = "" Then Exit Sub
            ' Takes hex characters 45-64, which is 10 bytes giving 10 ASCII characters of barcode.
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Barcode:  " & Hex2Ascii(Mid(HexOut, 45, 20), False)

            'P2K
            Call CommP2K("VERSION", AnsP2K, "FFFF", HexOut, True) 'P2K Revision
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "P2K Version:  " & Hex2Ascii(HexOut, False)


            Call CommP2K("VERSION", AnsP2K, "1103", HexOut, True) 'Base Label
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Base Label:  " & Hex2Ascii(HexOut, False)

            Call CommP2K("VERSION", AnsP2K, "1104", HexOut, True) 'Product ID
            If HexOut = "" Then Exit Sub
            ' Product ID, DSP, Version Number, BP Booter and Language Pack values are shown as raw
            ' hex, not converted to text.
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Product ID:  " & HexOut

            Call CommP2K("VERSION", AnsP2K, "1000", HexOut, True) 'DSP Code Base Label
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "DSP:  " & HexOut

            Call CommP2K("VERSION", AnsP2K, "1100", HexOut, True) 'File Creator
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "File Creator:  " & Hex2Ascii(HexOut, False)

            Call CommP2K("VERSION", AnsP2K, "1101", HexOut, True) 'Build Time
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Build Time:  " & Hex2Ascii(HexOut, False)

            Call CommP2K("VERSION", AnsP2K, "1102", HexOut, True) 'Clearcase Tag
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Clearcase Tag:  " & Hex2Ascii(HexOut, False)

            Call CommP2K("VERSION", AnsP2K, "1105", HexOut, True) 'Version Number
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Version Number:  " & HexOut

            Call CommP2K("VERSION", AnsP2K, "1106", HexOut, True) 'Build Commentary
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Build Commentary:  " & Hex2Ascii(HexOut, False)

            Call CommP2K("VERSION", AnsP2K, "1200", HexOut, True) 'BP Booter Version
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "BP Booter Version:  " & HexOut

            Call CommP2K("VERSION", AnsP2K, "0004", HexOut, True) 'Language Pack ID (P2K)
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Language Pack ID (P2K):  " & HexOut

            Call CommP2K("VERSION", AnsP2K, "1001", HexOut, True) 'GPS Chipset Version ID
            ' The GPS version is optional. An empty reply only skips this line and the listing
            ' continues.
            If HexOut <> "" Then txtVERSION.Text = txtVERSION.Text & vbCrLf & "GPS Chipset Version ID:  " & Hex2Ascii(HexOut, False)

            Call CommP2K("VERSION", AnsP2K, "1107", HexOut, True) 'Language Pack
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Language Pack:  " & HexOut

            Call CommP2K("VERSION", AnsP2K, "1108", HexOut, True) 'Software Component Version
            If HexOut = "" Then Exit Sub
            txtVERSION.Text = txtVERSION.Text & vbCrLf & "Software Component Version:  " & Hex2Ascii(HexOut, False)


            'KJAVA 
            Call CommP2K("KJAVA", AnsP2K, "00", HexOut, True) 'KJAVA Versions
            ' The first reply byte must be "00" for the versions to be shown. It is skipped, and
            ' the rest is converted to text.
            If Mid(HexOut, 1, 2) = "00" Then txtVERSION.Text = txtVERSION.Text & vbCrLf & "KJAVA Versions:  " & Hex2Ascii(Mid(HexOut, 3), False)



            ' Dual-processor handsets have a second set of versions, read only when this option is
            ' checked.
            If optVersionDual.Checked Then

                'EPOC
                Call CommP2K("VERSION", AnsP2K, "1306", HexOut, True) 'AP Booter Version
                If HexOut = "" Then Exit Sub
                txtVERSION.Text = txtVERSION.Text & vbCrLf & "AP Booter Version:  " & Hex2Ascii(HexOut, False)

                Call CommP2K("VERSION", AnsP2K, "1300", HexOut, True) 'EPOC OS Base Label
                If HexOut = "" Then Exit Sub
                txtVERSION.Text = txtVERSION.Text & vbCrLf & "EPOC OS Base Label:  " & Hex2Ascii(HexOut, False)

                Call CommP2K("VERSION", AnsP2K, "1301", HexOut, True) 'Test Command Version
                If HexOut = "" Then Exit Sub
                txtVERSION.Text = txtVERSION.Text & vbCrLf & "Test Command Version:  " & Hex2Ascii(HexOut, False)

                Call CommP2K("VERSION", AnsP2K, "1302", HexOut, True) 'Build Time
                If HexOut = "" Then Exit Sub
                txtVERSION.Text = txtVERSION.Text & vbCrLf & "Build Time:  " & Hex2Ascii(HexOut, False)

                Call CommP2K("VERSION", AnsP2K, "1303", HexOut, True) 'Clearcase Tag
                If HexOut = "" Then Exit Sub
                txtVERSION.Text = txtVERSION.Text & vbCrLf & "Clearcase Tag:  " & Hex2Ascii(HexOut, False)
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub optCaptureStore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCaptureStore.CheckedChanged

        Try

            ' These handlers do nothing until Form3G_6Ptr is set. Checked is read late-bound on
            ' sender, which relies on Option Strict Off.
            If Form3G_6Ptr Is Nothing Then Exit Sub
            ' CheckedChanged fires for both the option being cleared and the one being set. Only
            ' the newly checked option changes the data field.
            If sender.Checked Then
                lblData.Enabled = True
                txtData.Enabled = True
                lblData.Text = "Supporting Data (ASCII):"
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub optStartExternalVGAViewfinder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStartExternalVGAViewfinder.CheckedChanged

        Try

            If Form3G_6Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                lblData.Enabled = False
                txtData.Enabled = False
                lblData.Text = "Supporting Data (Hex):"
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub optStopViewfinder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStopViewfinder.CheckedChanged

        Try

            If Form3G_6Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                lblData.Enabled = False
                txtData.Enabled = False
                lblData.Text = "Supporting Data (Hex):"
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub optUserDefinedData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUserDefinedData.CheckedChanged

        Try

            If Form3G_6Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                lblData.Enabled = True
                txtData.Enabled = True
                lblData.Text = "Supporting Data (Hex):"
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
End Class
