''' <summary>
''' A set of click handlers, each sending one named AGPS factory test command through CommQC and
''' showing whether it succeeded. Each handler passes the command name, an input hex string and an
''' output slot, then reads AnsQC, as left by CommQC, for success. Where a reply is needed it is
''' read from the shared HexOut. Command buttons are reset to ButtonColorOrig before sending and
''' then turned green or red, while query handlers write the result or "Command failed" into a text
''' box. Any exception is passed to ErrorHandler, so a failing click only reports the error and
''' never leaves the form.
''' </summary>
Public Class FormCDMA1X_FTM17

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub ButtonAGPSDisableTestMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSDisableTestMode.Click
        Try
            ' Both test mode buttons are reset, not just this one, so after either click only the
            ' last mode sent is coloured.
            ButtonAGPSEnableTestMode.BackColor = ButtonColorOrig
            ButtonAGPSDisableTestMode.BackColor = ButtonColorOrig
            ' The input "00" selects disable, and the enable handler sends "01" with the same
            ' command name.
            CommQC("FTM_AGPS_SET_TEST_MODE", AnsQC, "00", "", True)
            If AnsQC Then
                ButtonAGPSDisableTestMode.BackColor = ButtonColorGreen
            Else
                ButtonAGPSDisableTestMode.BackColor = ButtonColorRed
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSEnableTestMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSEnableTestMode.Click
        Try
            ButtonAGPSEnableTestMode.BackColor = ButtonColorOrig
            ButtonAGPSDisableTestMode.BackColor = ButtonColorOrig
            ' If the command fails, only this button turns red, and the disable button stays at
            ' its original colour.
            CommQC("FTM_AGPS_SET_TEST_MODE", AnsQC, "01", "", True)
            If AnsQC Then
                ButtonAGPSEnableTestMode.BackColor = ButtonColorGreen
            Else
                ButtonAGPSEnableTestMode.BackColor = ButtonColorRed
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSSelfTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSSelfTest.Click
        Try
            ' No input is sent, and the single status code comes back in HexOut as hex text.
            CommQC("FTM_AGPS_SELF_TEST", AnsQC, "", HexOut, True)
            If AnsQC Then
                ' A code not listed here, such as a combination like "03", is shown as a failure
                ' with its code.
                Select Case HexOut
                    Case "00"
                        TextBoxAGPSSelfTest.Text = "All tests passed"
                    Case "01"
                        TextBoxAGPSSelfTest.Text = "Memory test failed"
                    Case "02"
                        TextBoxAGPSSelfTest.Text = "Signal test failed"
                    Case "04"
                        TextBoxAGPSSelfTest.Text = "Bootcode chksum failed"
                    Case Else
                        TextBoxAGPSSelfTest.Text = "Self test failed, code " & HexOut
                End Select
            Else
                TextBoxAGPSSelfTest.Text = "Command failed"
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSSetIdleMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSSetIdleMode.Click
        Try
            ButtonAGPSSetIdleMode.BackColor = ButtonColorOrig
            ' Idle mode and standalone test mode take no input and return nothing the form reads,
            ' so the button colour is the only feedback.
            CommQC("FTM_AGPS_IDLE_MODE", AnsQC, "", "", True)
            If AnsQC Then
                ButtonAGPSSetIdleMode.BackColor = ButtonColorGreen
            Else
                ButtonAGPSSetIdleMode.BackColor = ButtonColorRed
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSStandaloneTestMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSStandaloneTestMode.Click
        Try
            ButtonAGPSStandaloneTestMode.BackColor = ButtonColorOrig
            CommQC("FTM_AGPS_STANDALONE_TEST_MODE", AnsQC, "", "", True)
            If AnsQC Then
                ButtonAGPSStandaloneTestMode.BackColor = ButtonColorGreen
            Else
                ButtonAGPSStandaloneTestMode.BackColor = ButtonColorRed
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSSVTracking_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSSVTracking.Click
        Try
            ButtonAGPSSVTracking.BackColor = ButtonColorOrig
            ' The value chosen in the up-down control is converted to hex text by Dec2Hex, with 1
            ' as its second argument, before it is sent as the command input.
            CommQC("FTM_AGPS_SV_TRACKING", AnsQC, Dec2Hex(Convert.ToDouble(NumericUpDownAGPSSVNumber.Value), 1), "", True)
            If AnsQC Then
                ButtonAGPSSVTracking.BackColor = ButtonColorGreen
            Else
                ButtonAGPSSVTracking.BackColor = ButtonColorRed
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSGetCTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSGetCTON.Click
        Try
            CommQC("FTM_AGPS_GET_CTON", AnsQC, "", HexOut, True)
            If AnsQC Then
                ' The reply is passed through ByteSwap, then converted with Hex2Dec, then divided
                ' by 10, so a converted value of 452 is shown as 45.2.
                TextBoxAGPSGetCTON.Text = CStr(Hex2Dec(ByteSwap(HexOut), False) / 10)
            Else
                TextBoxAGPSGetCTON.Text = "Command failed"
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSIQCapture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSIQCapture.Click
        Try
            ButtonAGPSIQCapture.BackColor = ButtonColorOrig
            ' The check counts characters only, at two hex digits per byte, so 13 bytes means 26
            ' characters. On a wrong length nothing is sent and the button keeps its original
            ' colour.
            If Len(TextBoxAGPSIQCapture.Text) <> 26 Then
                IntResponse = MsgBox("Not a Valid entry for IQ Configure.  Must be 13 bytes hex data.", MsgBoxStyle.Critical + vbOKOnly, "Error")
                Exit Sub
            End If
            ' The text is sent exactly as typed, with no change of case or spacing.
            CommQC("FTM_AGPS_IQ_CAPTURE", AnsQC, TextBoxAGPSIQCapture.Text, "", True)
            If AnsQC Then
                ButtonAGPSIQCapture.BackColor = ButtonColorGreen
            Else
                ButtonAGPSIQCapture.BackColor = ButtonColorRed
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAGPSGetIQData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAGPSGetIQData.Click
        Try
            ButtonAGPSGetIQData.BackColor = ButtonColorOrig
            ' The same text box supplies the input and, on success, receives the reply, so a
            ' second click sends the previous reply as its input.
            CommQC("FTM_AGPS_GET_IQ_DATA", AnsQC, TextBoxAGPSGetIQData.Text, HexOut, True)
            If AnsQC Then
                ButtonAGPSGetIQData.BackColor = ButtonColorGreen
                TextBoxAGPSGetIQData.Text = HexOut
            Else
                ButtonAGPSGetIQData.BackColor = ButtonColorRed
            End If
        Catch ep As Exception
            ErrorHandler(ep, "", Nothing, Nothing)
        End Try
    End Sub
End Class
