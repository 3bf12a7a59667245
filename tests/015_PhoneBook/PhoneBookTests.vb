Imports System.Windows.Forms

' 015_PhoneBook as RadioComm starts it: ClassEngine.LoadDll + ClassStartUp.Initialize(Engine),
' the form's buttons pressed while its dialog is up, the phone answered by the PhoneComm stand-in.
Public Class PhoneBookTests

    Private Shared Asm As Reflection.Assembly

    ' Hex of an AT command line as the applet sends it.
    Private Shared Function At(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) Asc(C).ToString("X2"))) & "0D0A"
    End Function

    Private Shared Function Hx(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) Asc(C).ToString("X2")))
    End Function

    ' Starts the applet and runs Steps on its open form; the dialog is closed afterwards.
    Private Shared Sub WithApplet(ByVal Steps As Action(Of Form))
        ModalUi.Run(Sub()
                        Dim StartUp As Object = Engine.LoadDll(AppsDir, "PhoneBook.dll", "ClassStartUp")
                        Asm = StartUp.GetType().Assembly
                        ModalUi.WhileModal(Sub() StartUp.Initialize(Engine), Sub() Steps(GetMember(ModuleType(Asm, "ModuleGlobalVariables"), "FormMainPtr")))
                    End Sub)
    End Sub

    Private Shared Sub PhoneAnswersReads()
        For Each Cmd As String In {"AT+MODE=0", "AT+MODE=2", "ATE0", "AT+CPBS=""ME""", "AT+CSCS=""UCS2""", "AT+MAPV"}
            Reply("RAW_DATA", At(Cmd), 8, Hx("OK"))
        Next
        Reply("RAW_DATA", At("AT+MAID"), 6, "")
        Reply("RAW_DATA", At("AT+CPBS=?"), 8, Hx("+CPBS: (""ME"",""SM"")" & vbCrLf & "OK"))
        Reply("RAW_DATA", At("AT+MPBR=?"), 8, Hx("+MPBR: 1-2,32,16,0" & vbCrLf & "OK"))
        Reply("RAW_DATA", At("AT+MPBR=1,2"), 8, Hx("+MPBR: 1,""5551234"",129,0041004C,1,0" & vbCrLf & "+MPBR: 2,""777"",129,0042,3,0" & vbCrLf & "OK"))
    End Sub

    <Fact>
    Public Sub ReadFillsTheGridAndWriteSendsTheEntriesBack()
        PhoneAnswersReads()
        Reply("RAW_DATA", Hx("AT+MPBW="), 8, Hx("OK"))
        ClearLog()
        WithApplet(Sub(F)
                       Click(F, "cmdPhoneBookRead")
                       Dim Grid As Object = Ctl(F, "DataGridPhoneBook")
                       Assert.Equal("AL", CStr(Grid(0, 1)))
                       Assert.Equal("5551234", CStr(Grid(0, 2)))
                       Assert.Equal("Home", CStr(Grid(0, 3)))
                       Assert.Equal("Mobile", CStr(Grid(1, 3)))
                       Grid(1, 1) = "Bo"
                       Click(F, "cmdPhoneBookWrite")
                   End Sub)
        Dim Log As String = String.Join(vbLf, Sent())
        Assert.Contains("P2K|USB_SetupModem", Log)
        Assert.Contains("P2K|RAW_DATA|" & At("AT+MPBR=1,2"), Log)
        Assert.Contains("P2K|RAW_DATA|" & Hx("AT+MPBW=2,""777"""), Log)
        Assert.Empty(ModalUi.Messages)
    End Sub

    <Fact>
    Public Sub FailedCommandStopsTheReadWithItsMessage()
        PhoneAnswersReads()
        Reply("RAW_DATA", At("AT+MPBR=?"), 6, "")
        ClearLog()
        WithApplet(Sub(F)
                       Click(F, "cmdPhoneBookRead")
                       Assert.Equal(0, Ctl(F, "DataGridPhoneBook").DataSource.Table.Rows.Count)
                   End Sub)
        Assert.Equal({"AT+MPBR=? failed."}, ModalUi.Messages)
        Assert.DoesNotContain(Sent(), Function(L) L.Contains(At("AT+MPBR=1,2")))
    End Sub

    <Fact>
    Public Sub SavedPhoneBookLoadsBack()
        Dim File As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pb" & Guid.NewGuid.ToString("N"))).FullName, "book.RPB")
        PhoneAnswersReads()
        WithApplet(Sub(F)
                       Click(F, "cmdPhoneBookRead")
                       AnswerFileDialog(File)
                       Click(F, "cmdPhoneBookSave")
                       Ctl(F, "DataGridPhoneBook")(0, 1) = "changed"
                       AnswerFileDialog(File)
                       Click(F, "cmdPhoneBookOpen")
                       Assert.Equal("AL", CStr(Ctl(F, "DataGridPhoneBook")(0, 1)))
                       Assert.Equal("777", CStr(Ctl(F, "DataGridPhoneBook")(1, 2)))
                   End Sub)
        Assert.Equal("1,""AL"",5551234,Home", IO.File.ReadAllLines(File)(0))
        Assert.Empty(ModalUi.Messages)
    End Sub

End Class
