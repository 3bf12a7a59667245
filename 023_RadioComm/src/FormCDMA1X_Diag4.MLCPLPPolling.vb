' Polls MLC PLP statistics: the On handler sends a reset once, then loops calling the Get handler
' and waiting the interval typed in the text box. The Off handler clears the shared PollingMLCPLP
' flag that ends the loop.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_Diag4
    Inherits System.Windows.Forms.Form

    Public WithEvents ButtonGet_MLC_PLP As System.Windows.Forms.Button
    Public WithEvents TextBoxGetMLCPLPPolling As System.Windows.Forms.TextBox


    Private Sub ButtonPollGetMLCPLPOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPollGetMLCPLPOn.Click
        Try
            CommQC("MediaFlo_Reset_PLP_Stats", AnsQC, "00", HexOut, True)

            PollingMLCPLP = True
            Do While PollingMLCPLP
                ButtonGet_MLC_PLP_Click(ButtonGet_MLC_PLP, New System.EventArgs())
                ' Val gives 0 for empty or non-numeric text, and reads "250ms" as 250.
                Wait_Monitor(Val(TextBoxGetMLCPLPPolling.Text))
                ' The loop runs on the UI thread, so DoEvents is what lets the Off click run and
                ' clear the flag. Without it, polling could not be stopped.
                System.Windows.Forms.Application.DoEvents()
            Loop
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub ButtonPollGetMLCPLPOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPollGetMLCPLPOff.Click
        Try
            PollingMLCPLP = False
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
