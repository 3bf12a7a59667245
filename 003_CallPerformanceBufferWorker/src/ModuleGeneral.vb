''' <summary>
''' Loads a file from a folder into fileData, appending one Dec2Hex string per byte for files whose
''' part after the first dot is BIN, and reading other files as text.
''' </summary>
Module ModuleGeneral
    Private sharedValue As Short

    Private Sub ReadFileInfo(ByVal thePath As String, ByVal theFile As String, ByRef fileData As String, ByRef shouldReturn As Boolean)
        shouldReturn = False
        ' Only the segment after the first dot counts, so "a.bin.txt" takes the byte path and
        ' "a.b.bin" the text path.
        If UBound(Split(theFile, ".")) > 0 AndAlso Split(theFile, ".")(1).ToUpper() = "BIN" Then
            Dim fileStream As New System.IO.FileStream(thePath & "\" & theFile, IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader As New System.IO.BinaryReader(fileStream)
            Dim byteValue As Byte
            Cursor.Current = Cursors.WaitCursor
            ' ReadByte throws at end of stream, and that exception is what ends the loop.
            While (True)
                Try
                    byteValue = reader.ReadByte
                    fileData &= Dec2Hex(byteValue, 1)
                Catch
                    Exit While
                End Try
            End While
            reader.Close()
            fileStream.Close()
        Else
            Try
                Dim textReader As New System.IO.StreamReader(thePath & "\" & theFile)
                While textReader.Peek <> -1
                    ' This assigns rather than appends, so any earlier fileData content is
                    ' replaced.
                    fileData = textReader.ReadToEnd()
                End While
                textReader.Close()
            Catch
                MessageBox.Show("Error in opening file." & thePath & "\" & theFile, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Set only when opening or reading a text file fails.
                shouldReturn = True
                Return
            End Try
        End If
    End Sub

End Module
