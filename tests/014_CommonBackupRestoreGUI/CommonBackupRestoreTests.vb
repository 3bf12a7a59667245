Imports System.Windows.Forms

' 014's screen started from out/Applications through RadioComm's ClassEngine; its buttons hand
' the work to 004's CommonBackupRestoreWorker.dll, which talks to the PhoneComm stand-in. The
' phone answers in P2K05 format, with 6 also for replies that carry data.
Public Class CommonBackupRestoreTests

    ' "/udd/backup.cbf", the phone's backup file, as FSAC sends it (two bytes a character).
    Private Shared ReadOnly PhoneFile As String = String.Concat("/udd/backup.cbf".Select(Function(C) "00" & Hex(AscW(C))))

    Private Shared Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "cbr" & Guid.NewGuid.ToString("N"))).FullName
    End Function

    ' Starts the applet as RadioComm does; Body runs while its modal form is up, then closes it.
    Private Shared Sub WithForm(ByVal Body As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Starter As New Timer With {.Interval = 50}
        AddHandler Starter.Tick, Sub()
                                     Dim Main As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.GetType.FullName = "CommonBackupRestoreGUI.FormMain" AndAlso F.Visible)
                                     If Main Is Nothing Then Exit Sub
                                     Starter.Stop()
                                     Try
                                         Phone.SetCommandFormat("P2K05")
                                         ClearLog()
                                         Body(Main)
                                     Catch ex As Exception
                                         Failure = ex
                                     End Try
                                     Phone.SetCommandFormat("P2K")
                                     Main.Close()
                                 End Sub
        Starter.Start()
        StartApplet("CommonBackupRestoreGUI.dll")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Private Shared Function Commands() As String()
        Return Sent().Where(Function(L) L.StartsWith("P2K|UDD_BACKUP|") Or L.StartsWith("P2K|OPCODE=")).ToArray()
    End Function

    <Fact>
    Public Sub BacksUpThePhoneToALocalFile()
        Dim Target As String = IO.Path.Combine(NewFolder(), "phone.cbf")
        WithForm(Sub(Main)
                     Assert.False(Ctl(Main, "CheckBoxBackuptoServer").Checked)
                     ' Two elements stored, one missing, one secured.
                     Reply("UDD_BACKUP", "0000", 6, "0000100000" & "0000100100" & "0000800101" & "0000900002")
                     Reply("OPCODE=004A", "0001000007070707", 6, "")
                     Reply("OPCODE=004A", "0001000100000400", 6, "0102030405")
                     Reply("OPCODE=004A", "00010004", 6, "")
                     ' The phone sends its file in one piece, then the end mark (the worker lets
                     ' timers run while it prints its status).
                     Dim Ender As New Timer With {.Interval = 1}
                     AddHandler Ender.Tick, Sub()
                                                If Not Sent().Any(Function(L) L.EndsWith("|0001000100000400")) Then Exit Sub
                                                Ender.Stop()
                                                Reply("OPCODE=004A", "0001000100000400", 6, "08")
                                            End Sub
                     Ender.Start()
                     AnswerFileDialog(Target)
                     Click(Main, "ButtonFullBackup")
                     Assert.Equal("PASS", Ctl(Main, "txtStatus").Text)
                     Assert.Equal("2", Ctl(Main, "TextBoxBackupNumberElemsBackedUp").Text)
                     Assert.Equal("00001000 - GSM PA Cal Record 1" & vbCrLf & "00001001 - GSM PA Cal Record 2", Ctl(Main, "TextBoxBackupListBackedup").Text)
                     Assert.Equal("1", Ctl(Main, "TextBoxBackupNumberElemsMissing").Text)
                     Assert.Equal("00008001 - IMEI Datablock", Ctl(Main, "TextBoxBackupListMissing").Text)
                     Assert.Equal("1", Ctl(Main, "TextBoxBackupNumberElemsSecured").Text)
                     Assert.Equal("00009000 - BT MAC Address", Ctl(Main, "TextBoxBackupListSecured").Text)
                 End Sub)
        Dim Log() As String = Commands()
        Assert.Equal("P2K|UDD_BACKUP|0000", Log(0))
        Assert.Equal("P2K|OPCODE=004A|0001000007070707" & PhoneFile & "00", Log(1))
        Assert.Equal("P2K|OPCODE=004A|0001000100000400", Log(2))
        Assert.Equal("P2K|OPCODE=004A|00010004", Log.Last())
        Assert.Equal(New Byte() {1, 2, 3, 4, 5}, IO.File.ReadAllBytes(Target))
    End Sub

    <Fact>
    Public Sub RestoresABackupFileToThePhone()
        Dim Source As String = IO.Path.Combine(NewFolder(), "phone.cbf")
        IO.File.WriteAllBytes(Source, New Byte() {1, 2, 3, 4, 5})
        WithForm(Sub(Main)
                     ' One element of each kind: restored, missing, extra, secured.
                     Reply("UDD_BACKUP", "0001", 6, "0000100000" & "0000100101" & "0000200002" & "0000900003")
                     Reply("OPCODE=004A", "", 6, "")
                     AnswerFileDialog(Source)
                     Click(Main, "ButtonRestore")
                     Assert.Equal("PASS", Ctl(Main, "txtStatus").Text)
                     Assert.Equal("1", Ctl(Main, "TextBoxRestoreNumberElemsRestoredOk").Text)
                     Assert.Equal("00001000 - GSM PA Cal Record 1", Ctl(Main, "TextBoxRestoreListRestoredOk").Text)
                     Assert.Equal("00001001 - GSM PA Cal Record 2", Ctl(Main, "TextBoxRestoreListMissing").Text)
                     Assert.Equal("00002000 - LTE 2G All Bands", Ctl(Main, "TextBoxRestoreListExtra").Text)
                     Assert.Equal("1", Ctl(Main, "TextBoxRestoreNumberElemsSecured").Text)
                     Assert.Equal("00009000 - BT MAC Address", Ctl(Main, "TextBoxRestoreListSecured").Text)
                 End Sub)
        Assert.Equal({"P2K|OPCODE=004A|0001000007070707" & PhoneFile & "00",
                      "P2K|OPCODE=004A|00010002000000050102030405",
                      "P2K|OPCODE=004A|00010004",
                      "P2K|UDD_BACKUP|0001"}, Commands())
    End Sub

    <Fact>
    Public Sub AFileThatIsNoBackupIsRefused()
        Dim Source As String = IO.Path.Combine(NewFolder(), "notes.txt")
        IO.File.WriteAllText(Source, "not a backup")
        WithForm(Sub(Main)
                     AnswerFileDialog(Source)
                     Click(Main, "ButtonRestore")
                     Assert.StartsWith("FAIL", Ctl(Main, "txtStatus").Text)
                     Assert.Contains(Source & " is not a common backup file.", Ctl(Main, "txtStatus").Text)
                     Assert.Equal("FAIL", Ctl(Main, "TextBoxRestoreNumberElemsRestoredOk").Text)
                 End Sub)
        Assert.Empty(Commands())
    End Sub

    <Fact>
    Public Sub ABackupThePhoneRefusesFails()
        WithForm(Sub(Main)
                     Reply("UDD_BACKUP", "0000", -6, "")
                     AnswerFileDialog(IO.Path.Combine(NewFolder(), "phone.cbf"))
                     Click(Main, "ButtonFullBackup")
                     Assert.Equal("FAIL" & vbLf & "UDD_BACKUP backup command failed.", Ctl(Main, "txtStatus").Text.Replace(vbCr, ""))
                     Assert.Equal("FAIL", Ctl(Main, "TextBoxBackupListSecured").Text)
                 End Sub)
        Assert.Equal({"P2K|UDD_BACKUP|0000"}, Commands())
    End Sub

End Class
