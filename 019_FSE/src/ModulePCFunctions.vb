Option Strict Off
Option Explicit On


Imports System.Math
Imports System.IO

Module ModulePCFunctions

       ''' <summary>
       ''' When OpenMsgBox is False the file is deleted without asking; otherwise it is deleted only
       ''' after the user answers Yes. Any exception goes to ErrorHandler instead of the caller.
       ''' </summary>
       Function PC_Delete(ByVal FileName As String, ByVal OpenMsgBox As Boolean) As Integer
           Dim Msg As String

           Try
               Msg = "Are you sure you want to delete the file?" & CRLF & CRLF & "'" & FileName & "'"
               If OpenMsgBox = False Then
                   File.Delete(FileName)
               Else
                   If MsgBox(Msg, MsgBoxStyle.YesNo, "Confirm File Delete") = MsgBoxResult.Yes Then
                       File.Delete(FileName)
                   End If
               End If


           Catch ex As Exception
               ErrorHandler(ex, "", Nothing, Nothing)
           End Try

       End Function

       ''' <summary>
       ''' Writes all of BinaryReadData to FileName, and FileMode.Create truncates any existing
       ''' file. An empty buffer has upper bound -1 and gives a zero-length file. Returns 1 on
       ''' success and 0 if writing throws; the stream is opened before Try, so a failure to open
       ''' reaches the caller.
       ''' </summary>
       Function PC_Paste(ByVal FileName As String) As Integer
           Dim i As Integer
           
           ' Create a new stream to write to the file
           Dim fs As New FileStream(FileName, FileMode.Create)
           Try

               ' Create a writer for writing binary data.
               Dim w As New BinaryWriter(fs)

               ' Write the data to the file, byte by byte.
               For i = 0 To BinaryReadData.GetUpperBound(0)
                   w.Write(BinaryReadData(i))
               Next i

               ' Clean up.
               w.Close()
               PC_Paste = 1
           Catch ex As Exception
               ErrorHandler(ex, "", Nothing, Nothing)
           Finally
               fs.Close()
           End Try

       End Function

       Function PC_Copy(ByVal FromName As String, ByVal ToName As String) As Short
           
           Try
               Try
                   ' The copy is first tried without overwrite. An IOException, such as an
                   ' existing target, leads to the overwrite prompt, and answering No leaves the
                   ' target unchanged.
                   File.Copy(FromName, ToName)
               Catch ex As IOException
                   Dim Msg As String = "Are you sure you want to overwrite the file?" & CRLF & CRLF & "'" & ToName & "'"
                   If MsgBox(Msg, MsgBoxStyle.YesNo, "Confirm File Overwrite") = MsgBoxResult.Yes Then
                       File.Copy(FromName, ToName, True)
                   End If

               End Try
           Catch ex As Exception
               ErrorHandler(ex, "", Nothing, Nothing)
           End Try

       End Function

       Function PC_Read(ByVal FileName As String) As Short
           Dim i As Integer
           ' The reader is opened before Try, so a missing or locked file throws to the caller
           ' instead of reaching ErrorHandler.
           Dim Fsi As New BinaryReader(New FileStream(FileName, FileMode.Open, FileAccess.Read))

           Try
               ReDim BinaryReadData(0)

               While True
                   Try
                       ' The array grows by one slot before each read, and at end of file ReadByte
                       ' throws so the spare slot is trimmed. A 3-byte file fills 0..2, adds slot
                       ' 3, fails, and is cut back to upper bound 2; an empty file ends at upper
                       ' bound -1, a zero-length array.
                       ReDim Preserve BinaryReadData(i)
                       BinaryReadData(i) = Fsi.ReadByte
                       i = i + 1
                   Catch Ex As Exception
                       ReDim Preserve BinaryReadData(CInt(i - 1))
                       Exit While
                   End Try
               End While

               Fsi.Close()

               PC_Read = 1
           Catch ex As Exception
               ErrorHandler(ex, "", Nothing, Nothing)
           Finally
               Fsi.Close()
           End Try
       End Function

   End Module
