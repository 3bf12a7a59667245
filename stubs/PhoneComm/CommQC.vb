' Stand-in for PhoneComm.CommQC, the QC (diagnostic) side of the phone driver (see Phone.vb).
Public Class CommQC

    Private VirtualPort As String = "0"
    Private ClearBuffer As Boolean = True
    Private ExecutionTime As Double

    ' The one member a tester uses to give the phone a reply (Cmd "LOG" queues log data,
    ' "POLL" unsolicited data).
    Public Sub AddReply(ByVal Cmd As String, ByVal HexInPrefix As String, ByVal Status As Integer, ByVal HexOut As String)
        Phone.AddReply(Cmd, HexInPrefix, Status, HexOut)
    End Sub

    Public Function TESTCMD(ByVal Cmd As String, ByRef HexIn As String, ByRef HexOut As String, ByRef FullSendData As String, ByRef FullReturnData As String, Optional ByVal Flag As Boolean = True) As Integer
        Dim Started As Date = Now
        Dim Data As String = UCase(HexIn & "")
        FullSendData = Escape(Data) & "7E"
        Phone.Log("QC|" & Cmd & "|" & Data)
        Phone.Record("QC", Cmd, Data)
        Dim Answer As Phone.Reply = Phone.FindReply(Cmd, Data)
        Dim Status As Integer = 8
        HexOut = ""
        If Answer IsNot Nothing Then
            Status = Answer.Status
            HexOut = Answer.HexOut
        End If
        FullReturnData = Escape(HexOut) & "7E"
        ExecutionTime = (Now - Started).TotalSeconds
        Return Status
    End Function

    ' HDLC-style escaping of a hex text frame: 7E and 7D are sent as 7D followed by the byte XOR 20.
    Private Function Escape(ByVal Data As String) As String
        Dim Result As New System.Text.StringBuilder
        For i As Integer = 1 To Len(Data) - 1 Step 2
            Dim Pair As String = Mid(Data, i, 2)
            If Pair = "7E" Or Pair = "7D" Then
                Result.Append("7D" & Hex(CInt("&H" & Pair) Xor &H20).PadLeft(2, "0"c))
            Else
                Result.Append(Pair)
            End If
        Next
        Return Result.ToString
    End Function

    Public Function Convert_From_Escape(ByRef InData As String, ByRef OutData As String) As Integer
        Dim Source As String = UCase(InData & "")
        Dim Result As New System.Text.StringBuilder
        Dim i As Integer = 1
        While i <= Len(Source) - 1
            Dim Pair As String = Mid(Source, i, 2)
            If Pair = "7D" And i + 2 <= Len(Source) - 1 Then
                Result.Append(Hex(CInt("&H" & Mid(Source, i + 2, 2)) Xor &H20).PadLeft(2, "0"c))
                i += 4
            Else
                Result.Append(Pair)
                i += 2
            End If
        End While
        OutData = Result.ToString
        Return 1
    End Function

    ' Log data queued by a tester counts as arriving after the clear, so it stays.
    Public Sub ClearGlobalTempBuffer()
        Phone.Log("QC|ClearGlobalTempBuffer|")
    End Sub

    ' Log data the phone sent, queued with AddReply("LOG", ...); "" when there is none.
    Public Function GetGlobalTempBuffer() As String
        Dim Result As New System.Text.StringBuilder
        Dim Piece As String = Phone.NextOf(Phone.LogData)
        While Piece <> ""
            Result.Append(Piece)
            Piece = Phone.NextOf(Phone.LogData)
        End While
        Return Result.ToString
    End Function

    Public Sub SetClearBufferState(ByVal State As Boolean)
        ClearBuffer = State
        Phone.Log("QC|SetClearBufferState|" & State)
    End Sub

    Public Function Port_Polling(ByRef Data As String) As Integer
        Data = Phone.NextOf(Phone.Unsolicited)
        Return If(Data = "", 0, 8)
    End Function

    Public ReadOnly Property Command_Execution_Time() As String
        Get
            Return CStr(ExecutionTime)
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

End Class
