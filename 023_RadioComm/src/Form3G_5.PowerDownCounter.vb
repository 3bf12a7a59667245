' Reads a power-cycle log element from the radio over the P2K link when the button is clicked, and
' shows it on the form. The first eight hex characters of the reply choose one of two layouts.
' Each layout holds a power-up count, a power-down count and a run of fixed-width records, which
' are printed one after another into the rich text box. The number of hard power-downs is worked
' out from the two counts. Any exception is passed to ErrorHandler.
Option Strict Off
Option Explicit On
Partial Friend Class Form3G_5
    Inherits System.Windows.Forms.Form

    Private Sub ButtonPowerDownCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPowerDownCounter.Click

        Dim i As Integer
        Dim strTemp1 As String

        Try
            i = 1

            ' All outputs are cleared first, so a failed or non-data reply leaves the fields blank
            ' rather than showing old values.
            RichTextBoxPowerDownCounter.Clear()

            TextBoxPowerUpCounter.Text = ""
            TextBoxPowerDownCounter.Text = ""
            TextBoxHardPowerDownCounter.Text = ""

            ' After this call the code reads the status from AnsP2K and the hex reply from HexOut.
            Comm_P2K.CommP2K("RDELEM", AnsP2K, "0419000100000100", HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_DataP2K Then

                ' The header "00000003" selects 24-character records with both timestamps. Any
                ' other header shifts the counts two characters later and uses 16-character
                ' records.
                Select Case Mid(HexOut, 1, 8)

                    Case "00000003"

                        TextBoxPowerUpCounter.Text = Hex2Dec(Mid(HexOut, 9, 8), False)
                        TextBoxPowerDownCounter.Text = Hex2Dec(Mid(HexOut, 17, 8), False)
                        ' Val reads the decimal text back, so 10 ups and 7 downs give 10 - 7 - 1 =
                        ' 2.
                        TextBoxHardPowerDownCounter.Text = CStr(Val(TextBoxPowerUpCounter.Text) - Val(TextBoxPowerDownCounter.Text) - 1)

                        strTemp1 = Mid(HexOut, 25)

                        ' The loop body runs before any length check, so an empty record area
                        ' still prints one Record with blank fields.
                        Do
                            If i > 1 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf)
                            End If
                            RichTextBoxPowerDownCounter.AppendText("Record: " & CStr(i) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Power Up Timestamp: " & Mid(strTemp1, 1, 8) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Power Down Timestamp: " & Mid(strTemp1, 9, 8) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Reason: " & Mid(strTemp1, 17, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("SBC-Low Batt: " & Mid(strTemp1, 19, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Unused: " & Mid(strTemp1, 21, 4) & vbCrLf)
                            strTemp1 = Mid(strTemp1, 25)
                            i = i + 1
                            ' With 50 characters this prints two records and then the 2 left over.
                            ' An exact multiple prints an empty leftover line.
                            If Len(strTemp1) < 24 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf & "Data left over: " & strTemp1 & vbCrLf)
                                Exit Do
                            End If
                        Loop

                    Case Else

                        TextBoxPowerUpCounter.Text = Hex2Dec(Mid(HexOut, 11, 8), False)
                        TextBoxPowerDownCounter.Text = Hex2Dec(Mid(HexOut, 19, 8), False)
                        TextBoxHardPowerDownCounter.Text = CStr(Val(TextBoxPowerUpCounter.Text) - Val(TextBoxPowerDownCounter.Text) - 1)

                        strTemp1 = Mid(HexOut, 27)

                        Do
                            If i > 1 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf)
                            End If
                            RichTextBoxPowerDownCounter.AppendText("Record: " & CStr(i) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Timestamp: " & Mid(strTemp1, 1, 8) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Power Down Type: " & Mid(strTemp1, 9, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("SBC-Low Batt: " & Mid(strTemp1, 11, 2) & vbCrLf)
                            RichTextBoxPowerDownCounter.AppendText("Unused: " & Mid(strTemp1, 13, 4) & vbCrLf)
                            strTemp1 = Mid(strTemp1, 17)
                            i = i + 1
                            ' The same check uses 16 characters, so 40 characters give two records
                            ' and 8 left over.
                            If Len(strTemp1) < 16 Then
                                RichTextBoxPowerDownCounter.AppendText(vbCrLf & "Data left over: " & strTemp1 & vbCrLf)
                                Exit Do
                            End If
                        Loop

                End Select

            End If

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
