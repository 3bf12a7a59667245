' Stand-in for PhoneComm.CommP2K, the P2K side of the phone driver (see Phone.vb). Over RS232
' its frames follow RadioComm's own setting SPPTState, read for each command: "TRUE" (Include, as a
' first start sets it) wraps them in SPPT frames, anything else sends header and data bare.
Public Class CommP2K

    Private CmdTimeout As Double = 5
    Private CmdFormat As String = "P2K"
    Private CommMode As String = "USB"
    Private PortNumber As Integer = 1
    Private BaudRate As Integer = 115200
    Private PortOpen As Boolean
    Private ModeBeforePort As String = "RS232"
    Private DTRLine As Boolean = True
    Private SocketsIP As String = ""
    Private SocketsPort As String = ""
    Private VirtualPort As String = "0"
    Private DeviceNumber As Integer = 1
    Private ExecutionTime As Double
    Private SequenceTag As Integer

    ' The one member a tester uses to give the phone a reply (Cmd "POLL" queues unsolicited data).
    Public Sub AddReply(ByVal Cmd As String, ByVal HexInPrefix As String, ByVal Status As Integer, ByVal HexOut As String)
        Phone.AddReply(Cmd, HexInPrefix, Status, HexOut)
    End Sub

    Public Function TESTCMD(ByVal Cmd As String, ByRef HexIn As String, ByRef HexOut As String, ByRef FullSendData As String, ByRef FullReturnData As String, Optional ByVal Flag As Boolean = True) As Integer
        Dim Started As Date = Now
        Dim Opcode As String = "0000"
        Dim Data As String = UCase(HexIn & "")
        If UCase(Cmd).StartsWith("OPCODE=") Then Opcode = Mid(Cmd, 8, 4)
        SequenceTag = (SequenceTag + 1) And &HFFF
        Dim Tag As String = Hex(SequenceTag).PadLeft(4, "0"c)
        Dim Transport As String = If(CommMode = "RS232", "", "0000000000000000")
        If UCase(Cmd) = "RAW_DATA" Or Data.StartsWith("4154") Then
            FullSendData = Data
        ElseIf CmdFormat = "P2K05" Then
            FullSendData = Transport & Tag & Opcode & "00000000" & Phone.LengthHex(Data, 8) & Data
        Else
            FullSendData = Transport & Tag & Opcode & "0000" & Phone.LengthHex(Data, 4) & Data
        End If
        If Not Flag Then
            ' Only the frame is wanted (test command script files): nothing goes to the phone.
            HexOut = ""
            FullReturnData = ""
            Return 6
        End If
        Dim Sppt As Boolean = CommMode = "RS232" AndAlso GetSetting("RadioComm", "Settings", "SPPTState", "TRUE") = "TRUE"
        If Sppt And FullSendData <> Data Then FullSendData = SpptFrame(FullSendData) ' not RAW_DATA or AT
        Phone.Log("P2K|" & Cmd & "|" & Data)
        Phone.Record("P2K", Cmd, Data)
        Dim Answer As Phone.Reply = Phone.FindReply(Cmd, Data)
        Dim Status As Integer = 6
        HexOut = ""
        If Answer IsNot Nothing Then
            Status = Answer.Status
            HexOut = Answer.HexOut
        ElseIf CommMode = "RS232" And Not PortOpen Then
            Status = -1
        End If
        ' A P2K phone answers 8 when it sends data; a P2K05 phone answers 6 either way.
        If Status = 6 And HexOut <> "" And CmdFormat <> "P2K05" Then Status = 8
        If Data.StartsWith("4154") Then
            FullReturnData = HexOut
        Else
            If CmdFormat = "P2K05" Then
                FullReturnData = "8" & Mid(Tag, 2) & Opcode & "00000000" & Phone.LengthHex(HexOut, 8) & HexOut
            Else
                FullReturnData = "8" & Mid(Tag, 2) & Opcode & "0000" & Phone.LengthHex(HexOut, 4) & HexOut
            End If
            ' Over RS232 the reply comes bare, or in SPPT after the phone's acknowledgement (an
            ' empty SPPT frame); other links put 12 characters of their own in front.
            If Sppt Then
                FullReturnData = SpptFrame("") & SpptFrame(FullReturnData)
            ElseIf CommMode <> "RS232" Then
                FullReturnData = "000000000000" & FullReturnData
            End If
        End If
        ExecutionTime = (Now - Started).TotalSeconds
        Return Status
    End Function

    ' An SPPT frame as RadioComm's command calculator builds one for RS232: sync AAB0, 3000, the
    ' body's length in bytes, the body, then the sum of the bytes after the sync (last 4 digits).
    Private Function SpptFrame(ByVal Body As String) As String
        Dim Frame As String = "3000" & Phone.LengthHex(Body, 4) & Body
        Dim Sum As Integer = 0
        For i As Integer = 1 To Len(Frame) Step 2
            Sum += CInt(Val("&H" & Mid(Frame, i, 2)))
        Next
        Return "AAB0" & Frame & Hex(Sum And &HFFFF).PadLeft(4, "0"c)
    End Function

    Public Function SetCmdTimeout(ByVal Seconds As Double) As Integer
        CmdTimeout = Seconds
        Phone.Log("P2K|SetCmdTimeout|" & Seconds)
        Return 1
    End Function

    Public Function SetCommandFormat(ByVal Format As String) As Integer
        CmdFormat = UCase(Format)
        Phone.Log("P2K|SetCommandFormat|" & CmdFormat)
        Return 1
    End Function

    Public ReadOnly Property Command_Format() As String
        Get
            Return CmdFormat
        End Get
    End Property

    Public Function SetCommMode(ByVal Mode As String) As Integer
        Phone.Log("P2K|SetCommMode|" & Mode)
        Select Case UCase(Mode)
            Case "BEGINTCSTOHS", "ENDTCSTOHS", "SHUTDOWN"
            Case Else
                CommMode = UCase(Mode)
        End Select
        Return 1
    End Function

    Public ReadOnly Property Com_Mode() As String
        Get
            Return CommMode
        End Get
    End Property

    Public Function SetupComPort(ByVal Port As Integer, ByVal Baud As Integer) As Integer
        PortNumber = Port
        BaudRate = Baud
        PortOpen = True
        ' The link goes over the COM port while it is open; closing it gives the link back to the
        ' mode the driver was set to before (Toggle On/Off Line opens it only for the toggle).
        If CommMode <> "RS232" Then ModeBeforePort = CommMode
        CommMode = "RS232"
        Phone.Log("P2K|SetupComPort|" & Port & "|" & Baud)
        Return 1
    End Function

    Public Function CloseComPort() As Integer
        PortOpen = False
        CommMode = ModeBeforePort
        Phone.Log("P2K|CloseComPort|")
        Return 1
    End Function

    Public Function ToggleDTRLine() As Integer
        DTRLine = Not DTRLine
        Phone.Log("P2K|ToggleDTRLine|" & DTRLine)
        Return 1
    End Function

    ' The simulated phone raises DSR while the DTR line is up.
    Public ReadOnly Property COM_DSRState() As Boolean
        Get
            Return DTRLine
        End Get
    End Property

    Public ReadOnly Property COM_PortNumber() As Integer
        Get
            Return PortNumber
        End Get
    End Property

    Public ReadOnly Property COM_BaudRate() As Integer
        Get
            Return BaudRate
        End Get
    End Property

    Public ReadOnly Property COM_CmdTimeout() As Double
        Get
            Return CmdTimeout
        End Get
    End Property

    Public Function SetSocketsInfo(ByVal IP As String, ByVal Port As Integer) As Integer
        SocketsIP = IP
        SocketsPort = CStr(Port)
        Phone.Log("P2K|SetSocketsInfo|" & IP & "|" & Port)
        Return 1
    End Function

    Public ReadOnly Property Sockets_IP() As String
        Get
            Return SocketsIP
        End Get
    End Property

    Public ReadOnly Property Sockets_Port() As String
        Get
            Return SocketsPort
        End Get
    End Property

    Public ReadOnly Property COM_IP_PORT() As String
        Get
            Return SocketsIP & "|" & SocketsPort
        End Get
    End Property

    Public Property Virtual_Port() As String
        Get
            Return VirtualPort
        End Get
        Set(ByVal Value As String)
            VirtualPort = Value
        End Set
    End Property

    Public Function USB_Shutdown() As Integer
        Phone.Log("P2K|USB_Shutdown|")
        Return 1
    End Function

    ' 1: the simulated phone is attached.
    Public Function USB_GetInterfaceHandle(Optional ByVal Wait As Boolean = False) As Integer
        Phone.Log("P2K|USB_GetInterfaceHandle|" & Wait)
        Return 1
    End Function

    Public Function USB_SetupModem() As Integer
        Phone.Log("P2K|USB_SetupModem|")
        Return 1
    End Function

    Public Function USB_GetDeviceDescriptor(ByRef Descriptor As String) As Integer
        Descriptor = "PhoneComm stand-in device " & DeviceNumber
        Return 1
    End Function

    Public Function USB_SetDeviceNumber(ByVal Number As Integer) As Integer
        DeviceNumber = Number
        Phone.Log("P2K|USB_SetDeviceNumber|" & Number)
        Return 1
    End Function

    ' Reads the file for real; 1 = flashed, else an error number (2: file not found or empty).
    Public Function USB_FlashFile(ByVal FileName As String) As Integer
        Phone.Log("P2K|USB_FlashFile|" & FileName)
        If Not IO.File.Exists(FileName) Then Return 2
        If New IO.FileInfo(FileName).Length = 0 Then Return 2
        Return 1
    End Function

    Public Function USB_GetLastDriverError(ByVal Status As Integer) As String
        Select Case Status
            Case -1 : Return "Port not open"
            Case -2 : Return "Failed to send to the device"
            Case -3 : Return "Failed to receive from the device"
            Case -4 : Return "Command could not be validated"
            Case -5 : Return "No OK response"
            Case -6 : Return "Not enough data returned"
            Case -7 : Return "Sequence tag mismatch"
            Case Else : Return "Driver status " & Status
        End Select
    End Function

    ' Unsolicited data queued with AddReply("POLL", ...); "" when there is none.
    Public Function Port_Polling(ByRef Data As String) As Integer
        Data = Phone.NextOf(Phone.Unsolicited)
        Return If(Data = "", 0, 8)
    End Function

    Public ReadOnly Property Command_Execution_Time() As String
        Get
            Return CStr(ExecutionTime)
        End Get
    End Property

    ' Script buffer: entries of three "|"-separated fields, joined by "|".
    Public Sub AddtoScriptBuffer(ByVal Entry As String)
        Phone.ScriptEntries.Add(Entry)
    End Sub

    Public Sub SetScriptBufferState(ByVal State As Boolean)
        If State Then Phone.ScriptEntries.Clear()
        Phone.ScriptRecording = State
    End Sub

    Public Function GetScriptBuffer() As String
        Return String.Join("|", Phone.ScriptEntries)
    End Function

End Class
