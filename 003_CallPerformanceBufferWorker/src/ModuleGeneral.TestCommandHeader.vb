Imports System.Net.Sockets
Imports System.Text
Partial Module ModuleGeneral
    '****************************************************************************************************
    'Parse Care Request and Command Transaction commands.               
    '****************************************************************************************************
    Public Function ParseTestCommandheader(ByVal CommandType As String, ByVal Inputstring As String, ByVal DisplayResult As Boolean) As String

        ' "PARSEASCII" is the only non-empty result. An empty return means the reply is not shown
        ' as plain text.
        Dim TestCommand As String = ""
        Dim Command As String
        Dim UseTestCommandMap As Boolean
        Dim tStrOutput As String
        Dim temp As String
        Dim BinData1 As String
        Dim ByteNum As Integer

        ' This returns "" before any Mid or Hex2Dec call. In VB, Nothing = "" is True, so the
        ' first test already covers Nothing.
        If Inputstring = "" Or Inputstring Is Nothing Then
            Return TestCommand
        End If

        ' Only the exact texts "P2K" and "P2K05" are parsed. Any other CommandType returns "".
        If CommandType = "P2K" Then
            Command = Inputstring
            UseTestCommandMap = False

            'Get first nibble of command
            temp = Mid(Command, 1, 4)
            ' Characters 1 to 4 are the first two bytes of the hex command. When the binary text
            ' is longer than 16 characters, the tested bit is taken from position 17 instead of 1.
            BinData1 = Dec2Bin(CType(Hex2Dec(temp), Int64))
            If Len(BinData1) > 16 Then
                ByteNum = 17
            Else
                ByteNum = 1
            End If

            Select Case Mid(BinData1, ByteNum, 1)
                Case "0"
                    ' Only a "0" bit switches to the test command map. "1" or any other text keeps
                    ' the code table in the Else branch.
                    UseTestCommandMap = True
                Case "1"
            End Select

            'Get second byte
            temp = Mid(Command, 5, 4)
            ' Characters 5 to 8 are the third and fourth bytes. The same 16-character rule picks
            ' the start position.
            BinData1 = Dec2Bin(CType(Hex2Dec(temp), Int64))
            If Len(BinData1) > 16 Then
                ByteNum = 17
            Else
                ByteNum = 1
            End If

            'Use test command map or not.
            If UseTestCommandMap = True Then
                Select Case Mid(BinData1, ByteNum, 4)
                    Case "0000"
                    Case "0001"

                End Select
            Else

                ' Eight bits from ByteNum are turned back into hex and compared as text with the
                ' codes below.
                temp = Mid(BinData1, ByteNum, 8)
                tStrOutput = Dec2Hex(Bin2Dec(temp), 1)
                ' Only 80, 83, 84, 85, 87, 8A, 8C and 91 mark the reply as ASCII. The other listed
                ' codes match but leave the result empty.
                Select Case (tStrOutput)
                    Case "00" 'Set Receiver Command
                    Case "01" 'Read Receiver Command
                    Case "02" 'Simulation and Trace command
                    Case "03" 'Service Indicator Display
                    Case "04"
                    Case "05"
                    Case "06"
                    Case "07" 'Generic I2C Command
                    Case "08" 'Channel Control Command
                    Case "09" 'Resource Usage Command
                    Case "0A" 'Software Download
                    Case "0B"
                    Case "0C"
                    Case "0D"
                    Case "0E"
                    Case "0F" 'Common Control Command
                    Case "80" 'Enter Selftest Mode
                        TestCommand = "PARSEASCII"
                    Case "83" 'Return Selftest Results
                        TestCommand = "PARSEASCII"
                    Case "84" 'RF PLL Programming
                        TestCommand = "PARSEASCII"
                    Case "85" 'Initialize RFIC
                        TestCommand = "PARSEASCII"
                    Case "87" 'Actuate Relay
                        TestCommand = "PARSEASCII"
                    Case "8A" 'Enable NIDD
                        TestCommand = "PARSEASCII"
                    Case "8C" 'Get NIDD ID
                        TestCommand = "PARSEASCII"
                    Case "91" 'Attach NIDD Device
                        TestCommand = "PARSEASCII"
                End Select
            End If
        ElseIf CommandType = "P2K05" Then

            ' Characters 1 and 2 pick the branch by position 9 of their binary text. Only branch
            ' "1" can produce a result.
            Command = Inputstring

            'Get first byte
            temp = Mid(Command, 1, 2)
            '** Look at first bit in byte
            Select Case Mid(Dec2Bin(CType(Hex2Dec(temp), Int64)), 9, 1)

                Case "0"
                    'Get second nibble
                    temp = Mid(Command, 9, 4)
                    '** Look at first bit in nibble
                    Select Case Mid(Dec2Bin(CType(Hex2Dec(temp), Int64)), 16, 1)

                        Case "0"
                            '00-7F Reserved   

                        Case "1"
                            '80-FF Manufacturer Specific Command

                    End Select
                Case "1"
                    'Get first byte
                    temp = Mid(Command, 1, 2)
                    '** Look at the remaining 7 bits in byte
                    BinData1 = Dec2Bin(CType(Hex2Dec(temp), Int64))
                    ' These three bit checks only classify the command in comments and change no
                    ' state. The result depends solely on characters 11 and 12 below.
                    Select Case Mid(BinData1, 14, 1)

                        Case "0"
                            'x00xxxxx = 10xxxxxx = 80-BF Receive Software Command

                        Case "1"
                            'x01xxxxx = 11xxxxxx = C0-FF Transmit Software Command

                    End Select
                    Select Case Mid(BinData1, 15, 1)

                        Case "0"
                            'xx0xxxxx = 100xxxxx = 80-9F TDMA Software Command

                        Case "1"
                            'xx1xxxxx = 101xxxxx = A0-BF GSM Software Command

                    End Select
                    Select Case Mid(BinData1, 16, 1)

                        Case "0"
                            'xxx0xxxx = 1010xxxx Channel Type = GW TCH
                        Case "1"
                            'xxx1xxxx = 1011xxxx Channel Type = GW BCH

                    End Select
                    ' Characters 11 and 12 are the sixth byte, compared as text without
                    ' conversion. For "001122334480" they give "80". A command shorter than 12
                    ' characters yields a short or empty string, which matches nothing.
                    temp = Mid(Command, 11, 2)
                    ' Only 80, 83, 84, 85, 87, 8A, 8C and 91 set PARSEASCII, the same set as the
                    ' P2K branch.
                    Select Case temp
                        Case "00"
                            'GSM Layer1 Software Command --> xxx00000 = 1010-1011 0000xxxx
                            'SET_GSM_CHANNEL_TYPE(CURRENT)
                        Case "01"
                            'xxx00001 = 1010-1011 0000xxxx REGISTER_GSM_SOFTWARE_OBJECT (GSMLayer1_CallBack, GSM_LAYER126_OBJ)
                        Case "02"
                            'xxx00010 = 1010-1011 0000xxxx REGISTER_GSM_SOFTWARE_OBJECT (Interrupt_Handler_CallBack, GSM_INTERRUP_ONT_HANDLER_OBJ)
                        Case "03"
                            'xxx00011 = 1010-1011 0000xxxx UNREGISTER_GSM_SOFTWARE_OBJECT
                        Case "04"
                            'xxx00100 = 1010-1011 0000xxxx GSM_LAYER1_COMMON_COMMAND 
                        Case "05"
                            'xxx00101 = 1010-1011 0000xxxx RESERVED
                        Case "06"
                            'xxx00110 = 1010-1011 0000xxxx RESERVED
                        Case "07"
                            'xxx00111 = 1010-1011 0000xxxx GSM_LAYER1_DBB_IMPLEMENT_VERSION
                        Case "08", "09"
                            'xxx01000 = 1010-1011 0000xxxx GSM_RETURN_COM0_FLASH_CHANGE_VER
                            'xxx01001 = 1010-1011 0000xxxx GSM_LAYER1_RAM_IMG_VERSION
                        Case "0A"
                            'xxx01010 = 1010-1011 0000xxxx RESERVED
                        Case "0B"
                            'xxx01011 = 1010-1011 0000xxxx RESERVED
                        Case "0C"
                            'xxx01100 = 1010-1011 0000xxxx RESERVED
                        Case "0D"
                            'xxx01101 = 1010-1011 0000xxxx RESERVED
                        Case "0E"
                            'xxx01110 = 1010-1011 0000xxxx RESERVED
                        Case "0F"
                            'xxx01111 = 1010-1011 0000xxxx RESERVED
                        Case "10"
                            'xxx10000 = 1010-1011 0000xxxx GPRS_INTERRUPT_ENABLE

                        Case "11"
                            'xxx10001 = 1010-1011 0000xxxx GPRS ISR Data Event
                        Case "80"
                            'x00000000 = 1000-1111 0000xxxx ENTER_SELFTEST_MODE_COMMAND
                            TestCommand = "PARSEASCII"
                        Case "83"
                            'x00000011 = 1000-1111 0000xxxx RETURN_SELFTEST_RESULTS_COMMAND
                            TestCommand = "PARSEASCII"
                        Case "84"
                            'x00000100 = 1000-1111 0000xxxx RF_PLL_PROGRAMMING_COMMAND
                            TestCommand = "PARSEASCII"
                        Case "85"
                            'x00000101 = 1000-1111 0000xxxx INITIALIZE_RFIC_COMMAND
                            TestCommand = "PARSEASCII"
                        Case "87"
                            'x00000111 = 1000-1111 0000xxxx ACTUATE_RELAY_COMMAND
                            TestCommand = "PARSEASCII"
                        Case "8A"
                            'x00001010 = 1000-1111 0000xxxx ENABLE_NIDD_COMMAND
                            TestCommand = "PARSEASCII"
                        Case "8C"
                            'x00001100 = 1000-1111 0000xxxx GET_NIDD_DEVICE_ID_COMMAND
                            TestCommand = "PARSEASCII"
                        Case "91"
                            'x00010001 = 1000-1111 0000xxxx ATTACH_NIDD_DEVICE_COMMAND
                            TestCommand = "PARSEASCII"
                    End Select
            End Select

        End If
        Return TestCommand

    End Function

    Private Sub SendToBRPC(ByVal InputString As String, ByRef OutputString As String)
        Dim BufferPtr As Long = 0
        Dim objClient As TcpClient
        Dim stream As NetworkStream
        Dim cnt As Integer
        Dim status As String
        Dim numRead As Long = 0
        Dim ExpectedNumBytes As String
        Dim Remaining As Long
        Dim RxData2 As Byte()
        Dim CurrentBytesRead As Long = 0
        Dim t As Integer

        ExpectedNumBytes = ""
        Remaining = 0
        status = ""
        objClient = New TcpClient
        Try
            objClient.Connect("127.0.0.1", "13000")
            stream = objClient.GetStream
            If (Not stream.CanRead) Or (Not stream.CanWrite) Then
                objClient.Close()
                Exit Sub
            End If

            'Send Start Send Byte
            InputString = EnsureStringLength(Len(InputString), 4, -1) + InputString
            ' The payload is the length prefix from EnsureStringLength followed by the command.
            ' Each character becomes one byte, so a code above 255 does not fit and ends in the
            ' outer Catch. TxData and RxData are shared module buffers, replaced on every call.
            ReDim TxData(InputString.Length - 1)
            For cnt = 0 To InputString.Length - 1
                TxData(cnt) = CType(AscW(InputString.Chars(cnt)), Byte)
            Next cnt
            stream.Write(TxData, 0, TxData.GetLength(0))

            objClient.ReceiveBufferSize = 1000
            ' Upper bound 1000 gives 1001 elements, of which 1000 are read. This first reply is
            ' not inspected and is overwritten below.
            ReDim RxData(objClient.ReceiveBufferSize)
            ' 10000 ms covers this read and the count read after EXEC. A timeout throws and ends
            ' in the outer Catch.
            stream.ReadTimeout = 10000
            'Read Response into rx[] array.
            stream.Read(RxData, 0, objClient.ReceiveBufferSize)

            'Send Start Send Byte
            ReDim TxData(3)
            ' The answer to EXEC starts with an eight-character ASCII decimal byte count.
            TxData(0) = AscW("E"c)
            TxData(1) = AscW("X"c)
            TxData(2) = AscW("E"c)
            TxData(3) = AscW("C"c)
            stream.Write(TxData, 0, TxData.GetLength(0))
            'Send Byte
            ReDim RxData(8)
            ' RxData has nine elements but only eight are read, so the last stays 0.
            stream.Read(RxData, 0, 8)
            ExpectedNumBytes = System.Text.Encoding.ASCII.GetString(RxData)
            ' The count includes its own eight bytes: a header of "00000108" leaves 100 bytes to
            ' read. Text that is not a number throws into the outer Catch.
            Remaining = CType(ExpectedNumBytes, Long) - 8
            ' A count below 8 stops without setting OutputString.
            If Remaining < 0 Then
                objClient.Close()
                Exit Sub
            End If
            ' Each body read may wait up to 256000 ms, that is 256 s.
            stream.ReadTimeout = 256000
            Using Received As New System.IO.MemoryStream()
                Do
                    ' At most 5000 bytes are read per call, and never more than is still owed.
                    ' With Remaining at zero the body still runs once, and the zero-byte read
                    ' returns 0 and ends the loop.
                    CurrentBytesRead = Math.Min(5000, Remaining)
                    ReDim RxData2(CType(CurrentBytesRead, Integer))
                    Try
                        numRead = stream.Read(RxData2, 0, CType(CurrentBytesRead, Integer))
                    Catch Ex As SocketException
                        PrintStatus(Ex.Message)
                    End Try
                    ' A return of 0 means the service closed the connection. Data received so far
                    ' is kept.
                    If numRead <= 0 Then
                        Exit Do
                    End If
                    Received.Write(RxData2, 0, CType(numRead, Integer))
                    Remaining -= numRead
                    BufferPtr += numRead
                Loop While Remaining > 0
                RxData = Received.ToArray()
            End Using
            ExpectedNumBytes = System.Text.Encoding.ASCII.GetString(RxData)
            status = ""
            For t = 0 To ExpectedNumBytes.Length - 1
                ' The reply text ends at the first NUL byte. ASCII decoding turns bytes above 127
                ' into "?".
                If ExpectedNumBytes.Chars(t) = Chr(0) Then
                    Exit For
                End If
                status = status & ExpectedNumBytes.Chars(t)
            Next
            objClient.Close()
            OutputString = status
        Catch Ex As Exception
            objClient.Close()
        End Try

    End Sub

#Region "Print To Status Message"
    ''' <summary>
    ''' Appends DatatoSend on a new line unless it is CLEAR, NEW, LINEFEED or COLOR. PassFail 0, 1
    ''' and 2 set white, green and red, and other values keep the colour. As 0 is the default, a
    ''' call without PassFail resets the box to white.
    ''' </summary>
    Private Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)
        Dim OldString As String
        Try
            Select Case DatatoSend
                Case "CLEAR"
                    ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text = ""
                ' COLOR prints nothing; only the PassFail colour below takes effect.
                Case "COLOR"
                    'Don't process this.
                Case "NEW"
                    ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text = ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text & vbCrLf
                Case Else
                    'Print new status
                    OldString = ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text
                    ' This avoids a leading blank line in an empty box.
                    If OldString = "" Then
                        ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text = DatatoSend
                    Else
                        ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text = ModuleGlobalVariables.StatusBoxPtr.txtStatus.Text & vbCrLf & DatatoSend
                    End If
            End Select

            Select Case PassFail
                Case 0
                    ModuleGlobalVariables.StatusBoxPtr.txtStatus.BackColor = System.Drawing.Color.White
                Case 1
                    ModuleGlobalVariables.StatusBoxPtr.txtStatus.BackColor = System.Drawing.Color.LawnGreen
                Case 2
                    ModuleGlobalVariables.StatusBoxPtr.txtStatus.BackColor = System.Drawing.Color.Red
            End Select
            ' Lets the box repaint while the caller keeps the UI thread busy.
            Application.DoEvents()

        Catch Ex As Exception
            ' Any failure, such as StatusBoxPtr not yet being set, is ignored so status output
            ' never interrupts the caller.
            Dim dummy As String = ""
        End Try
    End Sub
#End Region
End Module
