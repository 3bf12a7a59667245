' Reads, writes, copies and deletes files on the PC. PC_Read loads a whole file into the shared
' BinaryReadData array one byte at a time, and PC_Write writes that array back out, so a read
' followed by a write copies a file through memory. Errors caught inside each routine go to
' ErrorHandler instead of being thrown. The copy and delete routines can ask the user to confirm
' through a message box.
Option Strict On
Option Explicit On

Imports System
Imports System.IO
Imports System.IO.FileStream
Imports System.IO.File
Imports Microsoft.VisualBasic.FileIO
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports Microsoft.VisualBasic.MsgBoxStyle

Module ModulePCFunctions

    ''' <summary>
    ''' Returns 1 once every byte is written. After a caught error the result keeps its default of
    ''' 0. FileMode.Create truncates an existing file before any byte is written.
    ''' </summary>
    Public Function PC_Write(ByVal FileName As String) As Integer

        Dim FileStreamWriter As New FileStream(FileName, FileMode.Create)
        Try
            Dim bw As New BinaryWriter(FileStreamWriter)
            ' If BinaryReadData is Nothing, GetUpperBound throws and the error goes to
            ' ErrorHandler, leaving the new file empty.
            For is_code = 0 To BinaryReadData.GetUpperBound(0)
                bw.Write(BinaryReadData(is_code))
            Next is_code
            bw.Close()

            PC_Write = 1
        Catch PC_Write_ex As Exception
            Dim arg As String = ""

            ErrorHandler(PC_Write_ex, arg, Nothing, Nothing)
        Finally
            FileStreamWriter.Close()
        End Try
    End Function

    Public Function PC_Copy(ByVal FromName As String, ByVal ToName As String) As Short
        Try
            ' A missing source is first created empty, so the copy then yields an empty target
            ' instead of failing.
            If Not System.IO.File.Exists(FromName) Then
                Dim FileStreamCreator As FileStream
                FileStreamCreator = System.IO.File.Create(FromName)
                FileStreamCreator.Close()
            End If
            Try
                ' Without the overwrite flag this throws an IOException when the target exists.
                ' Any IOException here leads to the overwrite prompt, and answering No leaves the
                ' target as it was.
                System.IO.File.Copy(FromName, ToName)
            Catch eIO As System.IO.IOException
                Dim normMessage As String = String.Format("Are you sure you want to overwrite the file?{0}{0}'{1}'", _
                                                          CRLF, ToName)
                If MsgBox(normMessage, vbYesNo, "Confirm File Overwrite") = MsgBoxResult.Yes Then
                    System.IO.File.Copy(FromName, ToName, True)
                End If
            End Try
        Catch PC_Copy_ex As Exception
            Dim arg As String = ""

            ErrorHandler(PC_Copy_ex, arg, Nothing, Nothing)
        End Try
    End Function

    Public Function PC_Read(ByVal FileName As String) As Short
        Dim BinaryReadData_idx As Integer

        ' Create a new stream to read from a file
        Dim FileStreamReader As New BinaryReader(New FileStream(FileName, FileMode.Open, FileAccess.Read))

        ' The reader is opened before this Try, so a missing or locked file throws to the caller
        ' instead of reaching ErrorHandler.
        Try
            ReDim BinaryReadData(0)
            ' The array grows by one element per byte until ReadByte throws at end of stream, and
            ' the catch then drops the slot added for that failed read. Example: for a 3-byte
            ' file, indexes 0 to 2 are filled, the fourth read fails after slot 3 is added, and
            ' the array is trimmed back to 0 to 2. An empty file is trimmed to ReDim (-1), a
            ' zero-length array.
            Do
                Try
                    ReDim Preserve BinaryReadData(BinaryReadData_idx)
                    BinaryReadData(BinaryReadData_idx) = FileStreamReader.ReadByte
                    BinaryReadData_idx = BinaryReadData_idx + 1
                Catch
                    ReDim Preserve BinaryReadData(BinaryReadData_idx - 1)
                    Exit Do
                End Try
            Loop

            FileStreamReader.Close()

            PC_Read = 1
        Catch PC_Read_ex As Exception
            Dim arg As String = ""

            ErrorHandler(PC_Read_ex, arg, Nothing, Nothing)
        Finally
            FileStreamReader.Close()
        End Try
    End Function

    Public Function PC_Delete(ByVal FileName As String, ByVal OpenMsgBox As Boolean) As Integer
        Dim stMessage As String

        Try
            stMessage = String.Format("Are you sure you want to delete the file?{0}{0}'{1}'", CRLF, FileName)

            ' When OpenMsgBox is False the file is deleted without asking, and Exit Try skips the
            ' prompt below.
            If Not OpenMsgBox Then
                System.IO.File.Delete(FileName)
                Exit Try
            End If

            ' File.Delete does not throw when the file is absent from an existing folder, so
            ' confirming a missing file does nothing.
            If MsgBox(stMessage, vbYesNo, "Confirm File Delete") = MsgBoxResult.Yes Then
                System.IO.File.Delete(FileName)
            End If
        Catch PC_Delete_ex As Exception
            Dim arg As String = ""
            ErrorHandler(PC_Delete_ex, arg, Nothing, Nothing)
        End Try
    End Function

End Module
