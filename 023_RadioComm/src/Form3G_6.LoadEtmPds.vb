' Sets up and drives a radio diagnostics form. On load it decides whether the frmHOB panel shows.
' The ETM button sends free-form input through CommP2K and shows the raw hex reply. The PDS
' button, only for i6246, reads a fixed element, trims the hex reply and shows it as ASCII. Both
' handlers reuse the shared HexOut and AnsP2K values and send failures to ErrorHandler.
Partial Friend Class Form3G_6
    Inherits System.Windows.Forms.Form

    Public Sub Form3G_6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The panel shows for CDMA1X, and for any other MA only when SubMA is i6280 or i6246.
        Select Case MA
            Case MAType.CDMA1X
                Me.frmHOB.Visible = True
            Case Else
                Select Case SubMA
                    Case SubMAType.i6280, SubMAType.i6246
                        Me.frmHOB.Visible = True
                    Case Else
                        Me.frmHOB.Visible = False
                End Select
        End Select

    End Sub

    Private Sub ButtonETM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonETM.Click
        Try

            ' The input text goes out unchecked, and the reply's hex lands in the shared HexOut.
            CommP2K("ETM", AnsP2K, Me.TextBoxETMInput.Text, HexOut, True)
            Me.TextBoxETMOutput.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPDSVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDSVersion.Click

        Try

            Select Case SubMA

                Case SubMAType.i6246

                    CommP2K("RDELEM", AnsP2K, "043A000100000017", HexOut, True)
                    ' Replies of two characters or fewer are shown without trimming.
                    If Len(HexOut) > 2 Then
                        ' Only a "00" starting on a byte boundary (odd position) ends the text.
                        Dim TermPos As Integer = InStr(3, HexOut, "00")
                        ' A match at an even position spans two bytes, so the search resumes one
                        ' character later.
                        Do While TermPos > 0 AndAlso TermPos Mod 2 = 0
                            TermPos = InStr(TermPos + 1, HexOut, "00")
                        Loop
                        ' With no such "00" after the first two characters, everything after them is
                        ' kept.
                        If TermPos = 0 Then
                            HexOut = Mid(HexOut, 3)
                        Else
                            ' Keeps the text after the first two characters, up to the first "00"
                            ' on a byte boundary from position 3; e.g. "0141420043" gives 7, so Mid(…, 3,
                            ' 4) = "4142".
                            HexOut = Mid(HexOut, 3, TermPos - 3)
                        End If
                    End If
                    ' Clearing first means an empty reply blanks the box rather than leaving old
                    ' text.
                    Me.txtPDSVersion.Text = ""
                    If HexOut <> "" Then Me.txtPDSVersion.Text = Hex2Ascii(HexOut, False)

                Case Else
                    ' No command is sent for other SubMA values.
                    IntResponse = MsgBox("This command is not available for this MA selection.", MsgBoxStyle.Critical, "Error")
                    Exit Sub

            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
