' Loads a comma-separated text file into the form's twenty rows of address, data and ASCII text
' boxes. The click handler gets a file name from the open-file dialog held by FormGeneralPtr. It
' reads the whole file into one string, splits that into lines and each line into fields, then
' copies the first three fields of line N into row N+1. Lines past the twentieth are read but fill
' nothing, and rows beyond the file's last line keep their earlier text. Exceptions outside the
' file-open step go to General.ErrorHandler.
Imports System.IO

Partial Public Class FormCDMA1X_Diag3
    Inherits System.Windows.Forms.Form

    Private Sub ButtonOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpenFile.Click

        Try

            Dim strFile As String = ""
            Dim strInput As String = ""
            Dim strLines() As String = Nothing
            Dim strItems() As String = Nothing
            Dim strReader As StreamReader
            Dim i As Integer = 0

            'Init openfile dialog settings
            FormGeneralPtr.OpenFileDialog1.Filter = "TXT Files (*.TXT)|*.TXT"
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
            ' Clearing the name before showing the dialog means a cancelled dialog leaves it
            ' empty, which the check below treats as no file chosen.
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"

            ' The dialog's return value is not checked, so an empty file name is the only sign
            ' that the user cancelled.
            FormGeneralPtr.OpenFileDialog1.ShowDialog()
            strFile = FormGeneralPtr.OpenFileDialog1.FileName

            If strFile = "" Then
                Exit Sub
            End If

            Try
                ' A failure to open, such as a missing or locked file, is reported here, and the
                ' handler returns before any text box changes.
                strReader = New StreamReader(strFile)

            Catch
                MessageBox.Show("Error while attempting to open input file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            'Read input file
            Do While strReader.Peek <> -1
                ' ReadToEnd consumes the rest of the stream, so the loop body runs at most once.
                ' For an empty file, Peek returns -1 at once and strInput stays empty.
                strInput = strReader.ReadToEnd
            Loop
            strReader.Close()

            'Split the string into an array per new line
            strLines = Split(strInput, vbNewLine)

            'loop through the lines
            For i = 0 To UBound(strLines)

                ' An empty last line, left by a trailing newline, fills no row.
                If i = UBound(strLines) AndAlso strLines(i) = "" Then Exit For

                'Split the string of each line into an array per comma
                strItems = Split(strLines(i), ",")

                ' The line index picks the row: index 0 fills row 1 and index 19 fills row 20. Any
                ' higher index matches no case, so those lines are dropped without error. Fields
                ' map in order, so the line "0100,4A,J" puts 0100 in the address box, 4A in the
                ' data box and J in the ASCII box. Fields after the third are ignored.
                Select Case i
                    Case 0
                        ' A line with fewer than three fields throws at the missing index. The
                        ' outer handler reports it, and the boxes filled before the throw keep
                        ' their new text.
                        txtAddress1.Text = strItems(0)
                        txtData1.Text = strItems(1)
                        txtAscii1.Text = strItems(2)

                    Case 1
                        txtAddress2.Text = strItems(0)
                        txtData2.Text = strItems(1)
                        txtAscii2.Text = strItems(2)

                    Case 2
                        txtAddress3.Text = strItems(0)
                        txtData3.Text = strItems(1)
                        txtAscii3.Text = strItems(2)

                    Case 3
                        txtAddress4.Text = strItems(0)
                        txtData4.Text = strItems(1)
                        txtAscii4.Text = strItems(2)

                    Case 4
                        txtAddress5.Text = strItems(0)
                        txtData5.Text = strItems(1)
                        txtAscii5.Text = strItems(2)

                    Case 5
                        txtAddress6.Text = strItems(0)
                        txtData6.Text = strItems(1)
                        txtAscii6.Text = strItems(2)

                    Case 6
                        txtAddress7.Text = strItems(0)
                        txtData7.Text = strItems(1)
                        txtAscii7.Text = strItems(2)

                    Case 7
                        txtAddress8.Text = strItems(0)
                        txtData8.Text = strItems(1)
                        txtAscii8.Text = strItems(2)

                    Case 8
                        txtAddress9.Text = strItems(0)
                        txtData9.Text = strItems(1)
                        txtAscii9.Text = strItems(2)

                    Case 9
                        txtAddress10.Text = strItems(0)
                        txtData10.Text = strItems(1)
                        txtAscii10.Text = strItems(2)

                    Case 10
                        txtAddress11.Text = strItems(0)
                        txtData11.Text = strItems(1)
                        txtAscii11.Text = strItems(2)

                    Case 11
                        txtAddress12.Text = strItems(0)
                        txtData12.Text = strItems(1)
                        txtAscii12.Text = strItems(2)

                    Case 12
                        txtAddress13.Text = strItems(0)
                        txtData13.Text = strItems(1)
                        txtAscii13.Text = strItems(2)

                    Case 13
                        txtAddress14.Text = strItems(0)
                        txtData14.Text = strItems(1)
                        txtAscii14.Text = strItems(2)

                    Case 14
                        txtAddress15.Text = strItems(0)
                        txtData15.Text = strItems(1)
                        txtAscii15.Text = strItems(2)

                    Case 15
                        txtAddress16.Text = strItems(0)
                        txtData16.Text = strItems(1)
                        txtAscii16.Text = strItems(2)

                    Case 16
                        txtAddress17.Text = strItems(0)
                        txtData17.Text = strItems(1)
                        txtAscii17.Text = strItems(2)

                    Case 17
                        txtAddress18.Text = strItems(0)
                        txtData18.Text = strItems(1)
                        txtAscii18.Text = strItems(2)

                    Case 18
                        txtAddress19.Text = strItems(0)
                        txtData19.Text = strItems(1)
                        txtAscii19.Text = strItems(2)

                    Case 19
                        txtAddress20.Text = strItems(0)
                        txtData20.Text = strItems(1)
                        txtAscii20.Text = strItems(2)

                End Select

            Next i

        Catch ex As Exception
            ' Any exception thrown after the file is open ends the handler here, and rows after
            ' the failing line keep their previous text.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
