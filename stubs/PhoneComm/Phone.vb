' Stand-in for the phone and its USB/serial driver PhoneComm.dll, which can't be had here.
' A plain simulated phone shared by CommP2K and CommQC: it keeps what it is told, logs every
' call as a line in PhoneComm.log beside this dll, and answers test commands from a reply table
' (PhoneCommReplies.txt beside this dll, one reply a line: Cmd|HexInPrefix|Status|HexOut, and
' the replies a tester adds with AddReply; the newest matching reply wins). Lines of the file with
' the same Cmd and HexInPrefix are given in the order they stand, one per command, the last one
' staying (a paged answer: a file listing, a file read); the file is read afresh when it changes.
' POLL and LOG lines, in the file or added, are unsolicited data, queued and handed out once each.
' With no matching reply a command succeeds with no data.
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
            If Not Queued(R) Then Added.Add(R)
        End SyncLock
    End Sub

    ' POLL and LOG replies are unsolicited data, handed out once each: True when R is one.
    Private Function Queued(ByVal R As Reply) As Boolean
        Select Case UCase(R.Cmd)
            Case "POLL" : Unsolicited.Enqueue(R.HexOut)
            Case "LOG" : LogData.Enqueue(R.HexOut)
            Case Else : Return False
        End Select
        Return True
    End Function

    ' The reply file as last read (its text and time), its replies, and how many of each
    ' Cmd|HexInPrefix have been given.
    Private FileAsRead As String = ""
    Private ReadOnly FileReplies As New List(Of Reply)
    Private ReadOnly FileTurns As New Dictionary(Of String, Integer)

    Private Sub ReadReplyFile()
        Dim FileName As String = IO.Path.Combine(Folder, "PhoneCommReplies.txt")
        Dim Text As String = ""
        If IO.File.Exists(FileName) Then Text = IO.File.GetLastWriteTimeUtc(FileName).Ticks & vbLf & IO.File.ReadAllText(FileName)
        If Text = FileAsRead Then Exit Sub
        FileAsRead = Text
        FileReplies.Clear()
        FileTurns.Clear()
        For Each Line As String In Text.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
            Dim Fields() As String = Line.Split("|"c)
            If Fields.Length >= 4 AndAlso Not Line.StartsWith("#") Then
                Dim R As New Reply With {.Cmd = Fields(0).Trim, .HexInPrefix = UCase(Fields(1).Trim), .Status = CInt(Fields(2).Trim), .HexOut = UCase(Fields(3).Trim)}
                If Not Queued(R) Then FileReplies.Add(R)
            End If
        Next
    End Sub

    Private Function Fits(ByVal R As Reply, ByVal Cmd As String, ByVal HexIn As String) As Boolean
        Return String.Equals(R.Cmd, Cmd, StringComparison.OrdinalIgnoreCase) AndAlso UCase(HexIn).StartsWith(R.HexInPrefix)
    End Function

    ' The newest matching reply: those added by AddReply first, then the file's, last line first;
    ' of the file's, the next one of that line's Cmd|HexInPrefix.
    Friend Function FindReply(ByVal Cmd As String, ByVal HexIn As String) As Reply
        SyncLock Lock
            ReadReplyFile()
            Dim Last As Reply = Added.FindLast(Function(R) Fits(R, Cmd, HexIn))
            If Last IsNot Nothing Then Return Last
            Last = FileReplies.FindLast(Function(R) Fits(R, Cmd, HexIn))
            If Last Is Nothing Then Return Nothing
            Dim Key As String = UCase(Last.Cmd) & "|" & Last.HexInPrefix
            Dim Same As List(Of Reply) = FileReplies.FindAll(Function(R) UCase(R.Cmd) & "|" & R.HexInPrefix = Key)
            Dim Turn As Integer = 0
            FileTurns.TryGetValue(Key, Turn)
            FileTurns(Key) = Math.Min(Turn + 1, Same.Count - 1)
            Return Same(Turn)
        End SyncLock
    End Function

    Friend Function NextOf(ByVal Source As Queue(Of String)) As String
        SyncLock Lock
            ReadReplyFile()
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
