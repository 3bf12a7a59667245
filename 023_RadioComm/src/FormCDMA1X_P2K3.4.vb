Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_P2K3
    Inherits System.Windows.Forms.Form

    Private Sub ButtonVERIFY_EFUSEPartSecure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEPartSecure.Click
        Try
            ' Reset all four fuse buttons first, so only the check just run shows a colour. If
            ' CommP2K throws, every button stays in its original colour, so "no colour" means no
            ' result rather than a failed check.
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEProgEfuse.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Prog.BackColor = ButtonColorOrig
            ' The last data byte selects which fuse state to check: 00, 01, 02 or 03, one per
            ' button. HexOut is read as the reply.
            Call CommP2K("VERIFY_EFUSE", AnsP2K, "00", HexOut, True)
            ' Only an exact "01" reply counts as a pass. Any other value, including an empty
            ' reply, turns the button red.
            If HexOut = "01" Then
                ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorGreen
            Else
                ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ' Errors are reported but not rethrown, so the form stays usable after a failed
            ' exchange.
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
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


    Private Sub ButtonTDMBInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBInit.Click
        Try
            ' Subcommand 00 is followed by the frequency typed by the user, converted to hex. Val
            ' reads only the leading number, so "1234abc" sends 1234, and empty or non-numeric
            ' text sends 0 without raising an error.
            Call CommP2K("TDMB", AnsP2K, "00" & Dec2Hex(Val(TextBoxTDMBFrequency.Text), 4), HexOut, True)
            ' The reply is shown as raw hex and is not interpreted.
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTDMBStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBStart.Click
        Try
            ' Subcommands 01 and 02 take no extra data.
            Call CommP2K("TDMB", AnsP2K, "01", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTDMBEstimateBER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBEstimateBER.Click
        Try
            Call CommP2K("TDMB", AnsP2K, "02", HexOut, True)
            TextBoxTDMBResponse.Text = HexOut
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonTDMBGetInbandPower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTDMBGetInbandPower.Click
        Try
            ' Subcommand 03 takes a second byte that picks the measurement: 00 in-band power, 01
            ' pre-BER, 02 post-BER, 03 SNR, 04 demod lock status.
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


End Class
