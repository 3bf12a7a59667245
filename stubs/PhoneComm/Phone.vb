' Stand-in for the phone and its USB/serial driver PhoneComm.dll, which can't be had here.
' A plain simulated phone shared by CommP2K and CommQC: it keeps what it is told, logs every
' call as a line in PhoneComm.log beside this dll, and answers test commands from a reply table
' (PhoneCommReplies.txt beside this dll, one reply a line: Cmd|HexInPrefix|Status|HexOut, and
' the replies a tester adds with AddReply; the newest matching reply wins). With no matching
' reply a command succeeds with no data.
Friend Module Phone

    Friend Class Reply
        Public Cmd As String
        Public HexInPrefix As String
        Public Status As Integer
        Public HexOut As String
    End Class

    Friend ReadOnly Added As New List(Of Reply)
    Friend ReadOnly Unsolicited As New Queue(Of String)
    Friend ReadOnly LogData As New Queue(Of String)
    Friend ScriptRecording As Boolean
    Friend ReadOnly ScriptEntries As New List(Of String)
    Friend ReadOnly Lock As New Object

    Friend ReadOnly Property Folder() As String
        Get
            Return IO.Path.GetDirectoryName(GetType(Phone).Assembly.Location.Replace("\"c, "/"c))
        End Get
    End Property

    Friend Sub Log(ByVal Line As String)
        SyncLock Lock
            IO.File.AppendAllText(IO.Path.Combine(Folder, "PhoneComm.log"), Line & Environment.NewLine)
        End SyncLock
    End Sub

    Friend Sub AddReply(ByVal Cmd As String, ByVal HexInPrefix As String, ByVal Status As Integer, ByVal HexOut As String)
        Dim R As New Reply With {.Cmd = Cmd, .HexInPrefix = UCase(HexInPrefix), .Status = Status, .HexOut = UCase(HexOut)}
        SyncLock Lock
            ' POLL and LOG replies are unsolicited data, handed out once each.
            Select Case UCase(Cmd)
                Case "POLL" : Unsolicited.Enqueue(R.HexOut)
                Case "LOG" : LogData.Enqueue(R.HexOut)
                Case Else : Added.Add(R)
            End Select
        End SyncLock
    End Sub

    ' The newest matching reply: those added by AddReply first, then the file's, last line first.
    Friend Function FindReply(ByVal Cmd As String, ByVal HexIn As String) As Reply
        Dim Candidates As New List(Of Reply)
        Dim FileName As String = IO.Path.Combine(Folder, "PhoneCommReplies.txt")
        If IO.File.Exists(FileName) Then
            For Each Line As String In IO.File.ReadAllLines(FileName)
                Dim Fields() As String = Line.Split("|"c)
                If Fields.Length >= 4 AndAlso Not Line.StartsWith("#") Then
                    Candidates.Add(New Reply With {.Cmd = Fields(0).Trim, .HexInPrefix = UCase(Fields(1).Trim), .Status = CInt(Fields(2).Trim), .HexOut = UCase(Fields(3).Trim)})
                End If
            Next
        End If
        SyncLock Lock
            Candidates.AddRange(Added)
        End SyncLock
        For i As Integer = Candidates.Count - 1 To 0 Step -1
            Dim R As Reply = Candidates(i)
            If String.Equals(R.Cmd, Cmd, StringComparison.OrdinalIgnoreCase) AndAlso UCase(HexIn).StartsWith(R.HexInPrefix) Then Return R
        Next
        Return Nothing
    End Function

    Friend Function NextOf(ByVal Source As Queue(Of String)) As String
        SyncLock Lock
            If Source.Count = 0 Then Return ""
            Return Source.Dequeue()
        End SyncLock
    End Function

    Friend Sub Record(ByVal Kind As String, ByVal Cmd As String, ByVal HexIn As String)
        If ScriptRecording Then ScriptEntries.Add(Kind & "|" & Cmd & "|" & HexIn)
    End Sub

    Friend Function LengthHex(ByVal Data As String, ByVal Digits As Integer) As String
        Return Hex(Data.Length \ 2).PadLeft(Digits, "0"c)
    End Function

End Module
