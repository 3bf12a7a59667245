Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents rbFreq2MFChanDec As System.Windows.Forms.RadioButton

    Private Sub cmdMFChan2Freq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMFChan2Freq.Click
        Dim Chan As Integer
        Try

            ' Empty input leaves the result as it is and shows no warning.
            If txtMFChan2FreqChan.Text = "" Then
                Exit Sub
            End If

            If rbMFChan2FreqDec.Checked = True Then
                Chan = Val(txtMFChan2FreqChan.Text)
            Else
                ' Val stops at the first character that is not a hex digit. Text it cannot parse
                ' gives 0, which passes the range check as channel 0.
                Chan = Val("&H" & txtMFChan2FreqChan.Text)
            End If

            If (Chan >= 0 And Chan <= 8191) Then
                ' Channel 0 gives 470 MHz and channel 8191 gives 8191 * 0.05 + 470 = 879.55 MHz.
                ' Str puts a leading space before a non-negative result.
                txtMFChan2FreqFreq.Text = Str(Chan * 0.05 + 470.0)
            Else
                'Not a Valid Channel
                txtMFChan2FreqFreq.Text = ""
                IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Invalid Channel")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFreq2MFChan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFreq2MFChan.Click
        Dim Freq As Double
        Dim Chan As Integer
        Try

            If txtFreq2MFChanFreq.Text = "" Then
                Exit Sub
            End If

            Freq = Val(txtFreq2MFChanFreq.Text)

            ' Rounds to the nearest channel, so a frequency between steps snaps to one: 520.02 MHz
            ' gives 50.02 / 0.05 = 1000.4, channel 1000. A result outside Integer range throws and
            ' goes to ErrorHandler instead of the message box.
            Chan = CInt((Freq - 470.0) / 0.05)

            If (Chan >= 0 And Chan <= 8191) Then
                If rbFreq2MFChanDec.Checked = True Then
                    txtFreq2MFChanChan.Text = Str(Chan)
                Else
                    txtFreq2MFChanChan.Text = Hex(Chan)
                End If

            Else
                'Not a Valid Frequency
                txtFreq2MFChanChan.Text = ""
                IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Invalid Frequency")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub cmdClearMediaFLO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearMediaFLO.Click
        Try

            txtMFChan2FreqChan.Text = ""
            txtMFChan2FreqFreq.Text = ""
            txtFreq2MFChanFreq.Text = ""
            txtFreq2MFChanChan.Text = ""

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub rbMFChan2FreqDec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMFChan2FreqDec.CheckedChanged
        If rbMFChan2FreqDec.Checked = True Then
            rbMFChan2FreqHex.Checked = False

            ' The label records which base the text box holds, so the text is converted only once
            ' even though both radio handlers run on one switch.
            If lblMFChan2Freq.Text = "Enter Chan (Hex):" Then
                lblMFChan2Freq.Text = "Enter Chan (Dec):"
                txtMFChan2FreqChan.Text = Str(Val("&H" & txtMFChan2FreqChan.Text))
            End If
        Else
            ' Keeps the pair exclusive when this button is cleared. This runs the other handler,
            ' and its label check stops a second conversion.
            rbMFChan2FreqHex.Checked = True

            If lblMFChan2Freq.Text = "Enter Chan (Dec):" Then
                lblMFChan2Freq.Text = "Enter Chan (Hex):"
                ' Decimal "10" becomes "A".
                txtMFChan2FreqChan.Text = Hex(Val(txtMFChan2FreqChan.Text))
            End If
        End If
    End Sub

    Private Sub rbMFChan2FreqHex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMFChan2FreqHex.CheckedChanged
        If rbMFChan2FreqHex.Checked = True Then
            rbMFChan2FreqDec.Checked = False

            If lblMFChan2Freq.Text = "Enter Chan (Dec):" Then
                lblMFChan2Freq.Text = "Enter Chan (Hex):"
                txtMFChan2FreqChan.Text = Hex(Val(txtMFChan2FreqChan.Text))
            End If
        Else
            rbMFChan2FreqDec.Checked = True

            If lblMFChan2Freq.Text = "Enter Chan (Hex):" Then
                lblMFChan2Freq.Text = "Enter Chan (Dec):"
                txtMFChan2FreqChan.Text = Str(Val("&H" & txtMFChan2FreqChan.Text))
            End If
        End If
    End Sub

    Private Sub rbFreq2MFChanDec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rbFreq2MFChanDec.Checked = True Then
            rbFreq2MFChanHex.Checked = False
            lblFreq2MFChanResult.Text = "Chan (Dec):"
        Else
            rbFreq2MFChanHex.Checked = True
            lblFreq2MFChanResult.Text = "Chan (Hex):"
        End If

        cmdFreq2MFChan.PerformClick()
    End Sub

    Private Sub rbFreq2MFChanHex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFreq2MFChanHex.CheckedChanged
        If rbFreq2MFChanHex.Checked = True Then
            rbFreq2MFChanDec.Checked = False
            lblFreq2MFChanResult.Text = "Chan (Hex):"
        Else
            rbFreq2MFChanDec.Checked = True
            lblFreq2MFChanResult.Text = "Chan (Dec):"
        End If

        ' Runs the conversion again so the channel is shown in the new base. An empty frequency
        ' exits without change.
        cmdFreq2MFChan.PerformClick()
    End Sub

End Class
