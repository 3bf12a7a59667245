Imports System.Net.Sockets
Imports System.Net
Imports System.Text
Imports System.IO.Ports


Public Class ClassTorlalioInterface

    Public SocketConnected As Boolean    'state of socket 
    Public DataRead As Boolean  'data read from socket
    Public ReadData As String    'data read from tools command
    Public Answer As String 'answer string to tool
    Public Finished As Boolean  'Interface ready to exit

    Private Ans As Integer
    Private TempArr() As String     '5 elemnts Answer string, Binary Index, Source Address (Register decimal number), HexInput, 

    ''' <summary>
    ''' Handles exactly one request per call. It blocks until the tool connects, answers once and
    ''' stops listening, so each new request needs a new call.
    ''' </summary>
    Public Sub MainSocket()
        SocketConnected = False
        ReadData = ""
        Answer = ""
        Finished = False
        DataRead = False
        ' Listens on the loopback address only, port 55555.
        Listener = New TcpListener(Dns.GetHostAddresses("127.0.0.1")(0), "55555")
        Listener.Start()

        Try
            ' If StopListener runs while this waits, Accept throws and the sub returns here with
            ' Finished still False and no answer sent.
            CliConnect = Listener.AcceptTcpClient 'accept the connection
        Catch e As Exception
            Exit Sub
        End Try

        SocketConnected = True  'client connected
        Dim index As Integer 'used by for loops

        CliStream = CliConnect.GetStream
        Dim buffer(CliConnect.ReceiveBufferSize) As Byte  'buffer 
        CliStream.ReadTimeout = 3600000 'timeout  3600000 = 1 hour 
        ' Only a single Read is made, so the whole request must arrive in one piece.
        CliStream.Read(buffer, 0, CliConnect.ReceiveBufferSize)   'read the message
        ReadData = Encoding.ASCII.GetString(buffer)  'convert message to string
        ' The buffer is zero-filled, so the unused tail decodes as null characters and is removed
        ' here.
        ReadData = ReadData.TrimEnd(vbNullChar)

        DataRead = True

        ' Field 1 picks read ("00") or write ("01"). Field 2 is the register and field 3 is the
        ' data. Mid(Trim(x),3) drops the first two characters, so " 0x1A" becomes "1A".
        TempArr = Split(ReadData, ",")   'split the string from the tools command


        If UBound(TempArr) < 3 Then
            Answer = "Not enough data from TI tool to operate on."
            GoTo PROGRAM_END
        End If

        ' "00" is tested first. A request matching neither is echoed back unchanged.
        If TempArr(1).Contains("00") = True Then
            'readCommand
            If FormMainPtr.RadioButtonLJMethod.Checked = True Then
                'Note this is wrong in a practical sense.  The mask doesn't work for only -1 bit.  The mask for bit 0 will be FFFFFFFE.  It won't be this.
                'This technique was used for the demo, but will not work other than for bit 0 on a write command
                'AND doesn't work for read/modify/write.
                CommP2K("RDWR_SPI", Ans, "00" & EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1) & "FF00" & EnsureStringLength(Mid(Trim(TempArr(3)), 3), 2, -1), HexOut, True)
            ElseIf FormMainPtr.RadioButtonAndroidMethodFFFFMask.Checked = True Then
                ' For register "1A" this sends "0000001AFFFF0000".
                CommP2K("RDWR_SPI", Ans, "000000" & EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1) & "FFFF0000", HexOut, True)
            ElseIf FormMainPtr.RadioButtonAndroidMethodLookupTableMask.Checked = True Then
                Dim MaskToUse As String = ""
                Try
                    ' Each table entry is "writeMask,readMask". A missing register or a malformed
                    ' entry falls back to FFFF.
                    MaskToUse = Split(MaskLookupCollection.Item(EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1)), ",")(1)
                Catch ex As Exception
                    MaskToUse = "FFFF"
                End Try
                CommP2K("RDWR_SPI", Ans, "000000" & EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1) & MaskToUse & "0000", HexOut, True)
            End If
            
            ' Only 6 and 8 count as success. Any other result replaces the data field with ERROR.
            If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K Then
                If FormMainPtr.RadioButtonLJMethod.Checked = True Then
                    TempArr(3) = " 0x" & EnsureStringLength(Mid(HexOut, 7), 2, -1)
                ElseIf FormMainPtr.RadioButtonAndroidMethodFFFFMask.Checked = True Then
                    TempArr(3) = " 0x" & EnsureStringLength(HexOut, 2, -1)
                ElseIf FormMainPtr.RadioButtonAndroidMethodLookupTableMask.Checked = True Then
                    TempArr(3) = " 0x" & EnsureStringLength(HexOut, 2, -1)
                End If
            Else
                TempArr(3) = "ERROR"
            End If
        ElseIf TempArr(1).Contains("01") = True Then
            'writeCommand
            If FormMainPtr.RadioButtonLJMethod.Checked = True Then
                CommP2K("RDWR_SPI", Ans, "01" & EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1) & "FF00" & EnsureStringLength(Mid(Trim(TempArr(3)), 3), 2, -1), HexOut, True)
            ElseIf FormMainPtr.RadioButtonAndroidMethodFFFFMask.Checked = True Then
                CommP2K("RDWR_SPI", Ans, "000001" & EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1) & "FFFF" & EnsureStringLength(Mid(Trim(TempArr(3)), 3), 2, -1), HexOut, True)
            ElseIf FormMainPtr.RadioButtonAndroidMethodLookupTableMask.Checked = True Then
                Dim MaskToUse As String = ""
                Try
                    MaskToUse = Split(MaskLookupCollection.Item(EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1)), ",")(0)
                Catch ex As Exception
                    MaskToUse = "FFFF"
                End Try
                CommP2K("RDWR_SPI", Ans, "000001" & EnsureStringLength(Mid(Trim(TempArr(2)), 3), 2, -1) & MaskToUse & EnsureStringLength(Mid(Trim(TempArr(3)), 3), 2, -1), HexOut, True)

            End If
            If Ans = TCStatusP2K.TCSuccess_NoDataP2K Or Ans = TCStatusP2K.TCSuccess_DataP2K Then
                'successful write.  no action needed.
            Else
                TempArr(3) = "ERROR"
            End If
        End If
        ' The reply keeps the request's fields, with field 3 holding the read value or ERROR.
        Answer = Join(TempArr, ",")

PROGRAM_END:
        ' One byte per character, matching the ASCII decoding of the request.
        Dim binary_string((Answer.Length - 1)) As Byte
        For index = 0 To Answer.Length - 1
            binary_string(index) = AscW(Answer(index))
        Next
        CliStream.Write(binary_string, 0, binary_string.GetLength(0))
        Listener.Stop()
        Finished = True
    End Sub

    Public Sub StopListener()
        Listener.Stop()
    End Sub
End Class
