Imports System.Windows.Forms

' 013's screen started from out/Applications through RadioComm's ClassEngine; its buttons hand
' the work to 022's PanicWorker.dll, which talks to the PhoneComm stand-in.
Public Class PanicTests

    ' Starts the applet as RadioComm does; Body runs while its modal form is up, then closes it.
    Private Shared Sub WithForm(ByVal Body As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Starter As New Timer With {.Interval = 50}
        AddHandler Starter.Tick, Sub()
                                     Dim Main As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.GetType.FullName = "PanicGUI.FormMain" AndAlso F.Visible)
                                     If Main Is Nothing Then Exit Sub
                                     Starter.Stop()
                                     Try
                                         ClearLog()
                                         Ctl(Main, "TabControl1").SelectedIndex = 0
                                         Body(Main)
                                     Catch ex As Exception
                                         Failure = ex
                                     End Try
                                     Phone.SetCommandFormat("P2K")
                                     Main.Close()
                                 End Sub
        Starter.Start()
        StartApplet("PanicGUI.dll")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Private Shared Function Commands() As String()
        Return Sent().Where(Function(L) L.StartsWith("P2K|OPCODE=")).ToArray()
    End Function

    ' One P2K panic packet: length 16 bytes, code, time stamp, version, 4 bytes of extra data.
    Private Const Packet As String = "0010" & "00001234" & "5F5E1000" & "0001" & "AABBCCDD"

    <Fact>
    Public Sub ReadsTheP2KPanicCountAndRecordsParsed()
        WithForm(Sub(Main)
                     ' One count entry, then the end mark FFFF.
                     Reply("OPCODE=000E", "00000002", 6, "000002")
                     Reply("OPCODE=000E", "00020002", 6, "00FFFF")
                     Ctl(Main, "chk65kFormat").Checked = True
                     Ctl(Main, "chkDontUse").Checked = True
                     Click(Main, "ButtonGetPanicCount")
                     Assert.Equal("TOTAL_PANIC_COUNT=1", Ctl(Main, "txtScreen").Text)
                     Assert.Equal({"P2K|OPCODE=000E|00000002", "P2K|OPCODE=000E|00020002"}, Commands())

                     ClearLog()
                     Reply("OPCODE=000E", "00000010", 6, "00" & Packet)
                     Ctl(Main, "txtOffset").Text = "0"
                     Ctl(Main, "txtSize").Text = "16"
                     Ctl(Main, "TxtInterval").Text = "0"
                     Ctl(Main, "optPanicDataParsed").Checked = True
                     Click(Main, "cmdGetPanic")
                     Assert.Equal({"P2K|OPCODE=000E|00000010"}, Commands())
                     Assert.Equal("16", Ctl(Main, "txtBytesReturned").Text)
                     Dim Screen As String = Ctl(Main, "txtScreen").Text
                     Assert.Contains("Length:  0x0010", Screen)
                     Assert.Contains("Panic Code:  0x00001234", Screen)
                     Assert.Contains("Time Stamp:  0x5F5E1000", Screen)
                     Assert.Contains("Version:  0x0001", Screen)
                     Assert.Contains("Extra Data (If Applicable):  AABBCCDD", Screen)
                     ' The worker's command log goes to the screen's status box.
                     Assert.Contains("Sending 'OPCODE=000E' command with data '00000010'", Ctl(Main, "txtStatus").Text)
                 End Sub)
    End Sub

    ' With a processor chosen, the counts of processor 0000 and then 0002 are read, in both field
    ' sizes; only 0000 has a panic here.
    <Fact>
    Public Sub CountsThePanicsOfBothProcessors()
        WithForm(Sub(Main)
                     Reply("OPCODE=000E", "00000000000000020000", 6, "000001")
                     Reply("OPCODE=000E", "00000001000000020000", 6, "00FFFF")
                     Reply("OPCODE=000E", "00000000000000020002", 6, "00FFFF")
                     Reply("OPCODE=000E", "000000020000", 6, "000001")
                     Reply("OPCODE=000E", "000100020000", 6, "00FFFF")
                     Reply("OPCODE=000E", "000000020002", 6, "00FFFF")
                     Ctl(Main, "chkBP").Checked = True
                     Ctl(Main, "chk42TFormat").Checked = True
                     Click(Main, "ButtonGetPanicCount")
                     Assert.Equal("TOTAL_PANIC_COUNT=1", Ctl(Main, "txtScreen").Text)
                     Ctl(Main, "chk65kFormat").Checked = True
                     Click(Main, "ButtonGetPanicCount")
                     Assert.Equal("TOTAL_PANIC_COUNT=1", Ctl(Main, "txtScreen").Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub GetPanicRefusesAnOffsetThatIsNotDecimal()
        WithForm(Sub(Main)
                     Ctl(Main, "txtOffset").Text = "1A"
                     Click(Main, "cmdGetPanic")
                     Assert.Equal("The Offset must be in decimal format", Ctl(Main, "txtScreen").Text)
                     Assert.Empty(Commands())
                 End Sub)
    End Sub

    <Fact>
    Public Sub ReadsTheLJPanicStatusAndData()
        WithForm(Sub(Main)
                     ' An LJ phone answers in P2K05 format, with 6 also for replies that carry data.
                     Phone.SetCommandFormat("P2K05")
                     Ctl(Main, "TabControl1").SelectedIndex = 1
                     Reply("OPCODE=006E", "0000", 6, "0002" & "00000001" & "00020001")
                     Click(Main, "ButtonGET_PANIC_STATUS")
                     Assert.Equal("TOTAL_PANIC_COUNT=2|PANIC_DETAILS=;Panic Type 1: 0000;Panic Count 1: 0001;Panic Type 2: 0002;Panic Count 2: 0001", Ctl(Main, "RichTextBox3GSMPanic").Text)

                     Reply("OPCODE=006E", "0002", 6, "00" & "00000004" & "DEADBEEF")
                     Ctl(Main, "TextBoxGetPanicDataPanicType").Text = "2"
                     Ctl(Main, "TextBoxGetPanicDataPanicID").Text = "1"
                     Ctl(Main, "TextBoxGetPanicDataOffset").Text = "0"
                     Ctl(Main, "TextBoxGetPanicDataSize").Text = "4"
                     Click(Main, "ButtonGetPanicData")
                     Assert.Equal("DEADBEEF", Ctl(Main, "TextBoxGetPanicDataResult").Text)
                 End Sub)
        Assert.Equal({"P2K|OPCODE=006E|0000", "P2K|OPCODE=006E|0002000200010000000000000004"}, Commands())
    End Sub

    <Fact>
    Public Sub SavesTheScreenToATextFile()
        Dim Target As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pan" & Guid.NewGuid.ToString("N"))).FullName, "panic.txt")
        WithForm(Sub(Main)
                     Ctl(Main, "txtScreen").Text = "Panic Code:  0x00001234"
                     AnswerFileDialog(Target)
                     Click(Main, "CmdPanicSaveToFile")
                 End Sub)
        Assert.Equal("Panic Code:  0x00001234", IO.File.ReadAllText(Target).TrimEnd())
    End Sub

    <Fact>
    Public Sub ErasesThePanicsOfTheChosenProcessor()
        WithForm(Sub(Main)
                     Click(Main, "cmdErsPanicBP")
                     Click(Main, "cmdErsPanicAP")
                     Click(Main, "cmdErsPanic")
                     Ctl(Main, "TabControl1").SelectedIndex = 1
                     Click(Main, "ButtonEraseAllPanic")
                     Assert.Contains("Sending 'OPCODE=006E' command with data '0003FFFF'", Ctl(Main, "txtStatus").Text)
                 End Sub)
        Assert.Equal({"P2K|OPCODE=000C|0000", "P2K|OPCODE=000C|0001", "P2K|OPCODE=000C|", "P2K|OPCODE=006E|0003FFFF"}, Commands())
    End Sub

End Class
