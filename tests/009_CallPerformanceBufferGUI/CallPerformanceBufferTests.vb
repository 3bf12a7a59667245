Imports System.Windows.Forms

' 009's screen started from out/Applications through RadioComm's ClassEngine; its buttons hand
' the work to 003's CallPerformanceBufferWorker.dll, which talks to the PhoneComm stand-in.
Public Class CallPerformanceBufferTests

    ' A P2K version 2 call drop log as hex text (the .cpb the download writes): slot 1 counts
    ' reason 1 three times, the other 31 slots are unused (FFFF), and one layer 1 event follows.
    Private Shared ReadOnly P2KLog As String = "43616C6C44726F704C6F675F30303120" & "53575F523120202020202020202020202020202020202020202020202020" & "00010003" & String.Concat(Enumerable.Repeat("FFFF0000", 31)) &
        "0001" & "00000001" & "00000004" & "00000005" & "00000002" & "00000001" &
        "0001" & "32F4" & "F1" & "3412" & "00" & "00000E10" & "00010203" & "0032" & "07" & "00" & "0010" & "05" & "01" & "01" & "01" & "ABCD" & "0000000000000000000000000000000000000000"

    ' An LJ statistic file (version 1 header), one record: event 5, MCC 234, channel 50.
    Private Const LJLog As String = "01000000" & "7374617469737469635F66696C650000" & "00000000" & "4C4A53572020202020202020202020202020202020202020202020202020202020202020202020202020202020202020" &
        "01000000" & "64000000" & "2E000000" & "01000000" &
        "00010203" & "05" & "1234" & "32F4" & "F1" & "3412" & "0032" & "07" & "05" & "F6" & "F6" & "01" & "00" & "01" & "00" & "00" & "0000000000000000000000000000000000000000000000" & "00000000"

    Private Shared Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "cpb" & Guid.NewGuid.ToString("N"))).FullName
    End Function

    ' Starts the applet as RadioComm does; Body runs while its modal form is up, then closes it.
    Private Shared Sub WithForm(ByVal Body As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Starter As New Timer With {.Interval = 50}
        AddHandler Starter.Tick, Sub()
                                     Dim Main As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.GetType.FullName = "CallPerformanceBufferGUI.FormMain" AndAlso F.Visible)
                                     If Main Is Nothing Then Exit Sub
                                     Starter.Stop()
                                     Try
                                         Body(Main)
                                     Catch ex As Exception
                                         Failure = ex
                                     End Try
                                     Main.Close()
                                 End Sub
        Starter.Start()
        StartApplet("CallPerformanceBufferGUI.dll")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    <Fact>
    Public Sub ConvertsAP2KFileOnDiskToItsReport()
        Dim Folder As String = NewFolder()
        IO.File.WriteAllText(IO.Path.Combine(Folder, "drop.cpb"), P2KLog & vbCrLf)
        WithForm(Sub(Main)
                     Ctl(Main, "optViewSingle").Checked = True
                     Ctl(Main, "txtSource").Text = IO.Path.Combine(Folder, "drop.cpb")
                     Ctl(Main, "cmdConvert").Enabled = True
                     Click(Main, "cmdConvert")
                     Assert.Equal("ANSWER=PASS", Ctl(Main, "TextBoxStatus").Text)
                     Assert.False(Ctl(Main, "cmdConvert").Enabled)
                 End Sub)
        Dim Report As String = IO.File.ReadAllText(IO.Path.Combine(Folder, "drop.txt"))
        Assert.Contains("Format Version : 2", Report)
        Assert.Contains("Drop Reason: 1 - L1_COMMON_CALL_DROP_EVENT_L2_FAILURE", Report)
        ' The unused FFFF slots are skipped and the report goes on to the events.
        Assert.DoesNotContain("Drop Reason: 65535", Report)
        Assert.Contains("MO Calls Attemped: 4", Report)
        Assert.Contains("Call Drop Event ID: 1 - L1_COMMON_CALL_DROP_EVENT_L2_FAILURE", Report)
        Assert.Contains("MCC: 234", Report)
        Assert.Contains("L1 Channel Number: 50", Report)
        Assert.Contains("Cell ID: ABCD", Report)
    End Sub

    <Fact>
    Public Sub ConvertsAnLJFileOnDiskRecordByRecord()
        ' Two records of the 46 bytes the header gives, with ISR state 0C (TCH full rate) and
        ' channel mode 21 in hex, as the phone writes them.
        Dim Rec As Func(Of String, String) = Function(Id) "00010203" & Id & "1234" & "32F4" & "F1" & "3412" & "0032" & "07" & "05" & "F6" & "F6" & "0C" & "00" & "21" & "00" & "00" & New String("0"c, 46)
        Dim Folder As String = NewFolder()
        IO.File.WriteAllText(IO.Path.Combine(Folder, "stat.cpb"), LJLog.Substring(0, LJLog.IndexOf("2E000000") + 8) & "02000000" & Rec("05") & Rec("06") & vbCrLf)
        WithForm(Sub(Main)
                     Ctl(Main, "optViewSingle").Checked = True
                     Ctl(Main, "txtSource").Text = IO.Path.Combine(Folder, "stat.cpb")
                     Ctl(Main, "cmdConvertLJ").Enabled = True
                     Click(Main, "cmdConvertLJ")
                     Assert.Equal("ANSWER=PASS", Ctl(Main, "TextBoxStatus").Text)
                 End Sub)
        Dim Report As String = IO.File.ReadAllText(IO.Path.Combine(Folder, "stat.txt"))
        Assert.Contains("EVENT ID: 5", Report)
        Assert.Contains("EVENT ID: 6", Report)
        Assert.Contains("TD CHANST ISR STATE: 0C ISR_TCH_FULL_RATE", Report)
        Assert.Contains("TD CHANNEL MODE: STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_2", Report)
    End Sub

    <Fact>
    Public Sub BatchConvertPutsEveryFileOfTheFolderInOneCsv()
        Dim Folder As String = NewFolder()
        IO.File.WriteAllText(IO.Path.Combine(Folder, "a.cpb"), P2KLog & vbCrLf)
        IO.File.WriteAllText(IO.Path.Combine(Folder, "b.cpb"), P2KLog & vbCrLf)
        IO.File.WriteAllText(IO.Path.Combine(Folder, "notes.txt"), "not a log")
        WithForm(Sub(Main)
                     Ctl(Main, "optBatch").Checked = True
                     Assert.Equal("Source Directory", Ctl(Main, "lblSourceFile").Text)
                     Ctl(Main, "optOnlyCpb").Checked = True
                     Ctl(Main, "txtSource").Text = Folder
                     Ctl(Main, "cmdConvert").Enabled = True
                     Click(Main, "cmdConvert")
                     Assert.Equal("ANSWER=PASS", Ctl(Main, "TextBoxStatus").Text)
                     Ctl(Main, "optViewSingle").Checked = True
                 End Sub)
        Dim Csv() As String = IO.File.ReadAllLines(IO.Directory.GetFiles(Folder, "*.csv").Single())
        Assert.Equal(3, Csv.Length)
        Assert.StartsWith("MagicHdr,SW Ver,LoggedEventID_1,LoggedEventCnt_ 1", Csv(0))
        For Each Row As String In Csv.Skip(1)
            ' Every row has the header's columns: the file's values, then its event's.
            Assert.Equal(Csv(0).Split(","c).Length, Row.Split(","c).Length)
            Assert.StartsWith("CallDropLog_001 ,SW_R1", Row)
            Assert.Contains(",1,3,65535,0,", Row)
            Assert.Contains(",1,1,4,5,2,1,1,234,01,1234,", Row)
            Assert.EndsWith(",50,7,16,5,1,1,1,ABCD,,,,,,,", Row)
        Next
    End Sub

    <Fact>
    Public Sub EmptyBatchFolderIsReported()
        Dim Folder As String = NewFolder()
        WithForm(Sub(Main)
                     Ctl(Main, "optBatch").Checked = True
                     Ctl(Main, "txtSource").Text = Folder
                     Ctl(Main, "cmdConvertLJ").Enabled = True
                     Click(Main, "cmdConvertLJ")
                     Assert.Equal("ANSWER=BATCH Operation failed.  thisfile is empty", Ctl(Main, "TextBoxStatus").Text)
                     Ctl(Main, "optViewSingle").Checked = True
                 End Sub)
    End Sub

    <Fact>
    Public Sub DownloadsAnAndroidBufferAndConvertsIt()
        Dim Folder As String = NewFolder()
        Dim PhonePath As String = "/data/cpb/stat.bin"
        Dim Shown As String = ""
        ' An LJ/Android phone answers in P2K05 format, with 6 also for replies that carry data.
        Phone.SetCommandFormat("P2K05")
        ClearLog()
        Reply("OPCODE=0036", "", 6, "")
        Reply("OPCODE=004A", "0001000007070707", 6, "")
        Reply("OPCODE=004A", "0001000100000400", 6, LJLog)
        Reply("OPCODE=004A", "00010004", 6, "")
        WithForm(Sub(Main)
                     ' The phone sends the file in one piece, then its end mark (the worker lets
                     ' timers run while it prints its status).
                     Dim Ender As New Timer With {.Interval = 1}
                     AddHandler Ender.Tick, Sub()
                                                If Not Sent().Any(Function(L) L.EndsWith("|0001000100000400")) Then Exit Sub
                                                Ender.Stop()
                                                Shown = Ctl(Main, "TextBoxStatusDC").Text
                                                Reply("OPCODE=004A", "0001000100000400", 6, "08")
                                            End Sub
                     Ender.Start()
                     ' A path typed in that is not in the list is read as an Android one.
                     Ctl(Main, "Cb_FileName").SelectedIndex = -1
                     Ctl(Main, "Cb_FileName").Text = "AND-" & PhonePath
                     AnswerFileDialog(Folder & "/stat.cpb")
                     Click(Main, "cmdDownloadandConvert")
                     Assert.Equal("ANSWER=PASS", Ctl(Main, "TextBoxStatusDC").Text)
                 End Sub)
        Phone.SetCommandFormat("P2K")
        Assert.Equal("stat", OfferedFileName)
        ' While it works, the worker's command log shows in the phone section's status box.
        Assert.StartsWith("Sending 'OPCODE=004A' command with data '0001000100000400'", Shown)
        Dim Log() As String = Sent().Where(Function(L) L.Contains("|OPCODE=")).ToArray()
        Dim HexName As String = String.Concat(PhonePath.Select(Function(C) "00" & Hex(AscW(C))))
        Assert.Equal("P2K|OPCODE=0036|00", Log(0))
        Assert.Equal("P2K|OPCODE=004A|0001000007070707" & HexName & "00", Log(1))
        Assert.Equal("P2K|OPCODE=004A|0001000100000400", Log(2))
        ' The file is closed once, after the end mark.
        Assert.Equal("P2K|OPCODE=004A|00010004", Log.Last())
        Assert.Equal(1, Log.Count(Function(L) L.EndsWith("|00010004")))
        Assert.StartsWith(LJLog, IO.File.ReadAllText(IO.Path.Combine(Folder, "stat.cpb")))
        Dim Report As String = IO.File.ReadAllText(IO.Path.Combine(Folder, "stat.txt"))
        Assert.Contains("statistic_file", Report)
        Assert.Contains("EVENT ID: 5", Report)
        Assert.Contains("MCC: 234", Report)
        Assert.Contains("Layer 1 channel: 50 (ARFCN = 0 EGSM)", Report)
    End Sub

    <Fact>
    Public Sub DownloadStopsWhenThePhoneRefusesTheSuspend()
        ClearLog()
        Reply("OPCODE=0036", "", 8, "")
        WithForm(Sub(Main)
                     Ctl(Main, "Cb_FileName").SelectedIndex = 1
                     Click(Main, "cmdDownloadandConvert")
                     Assert.Equal("ANSWER=FAIL|ERROR=SUSPEND command failed.", Ctl(Main, "TextBoxStatusDC").Text)
                 End Sub)
        Assert.Equal({"P2K|OPCODE=0036|00"}, Sent().Where(Function(L) L.Contains("|OPCODE=")).ToArray())
        Reply("OPCODE=0036", "", 6, "")
    End Sub

End Class
