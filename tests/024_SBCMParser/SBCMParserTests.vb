Imports System.Drawing

' 024_SBCMParser as RadioComm starts it (ClassEngine.LoadDll + ClassStartUp.Initialize, modal main
' window); each check presses the window's buttons and reads what the PhoneComm stand-in got.
Public Class SBCMParserTests

    Private Sub Run(ByVal Check As Action(Of Object))
        Dim Failure As Exception = Nothing
        Dim T As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               T.Stop()
                               Dim Form As Windows.Forms.Form = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().LastOrDefault(Function(F) F.GetType().Assembly.GetName().Name = "SBCMParser")
                               Try
                                   ClearLog()
                                   Check(Form)
                               Catch ex As Exception
                                   Failure = ex
                               Finally
                                   If Form IsNot Nothing Then Form.Close()
                               End Try
                           End Sub
        T.Start()
        StartApplet("SBCMParser.dll")
        T.Dispose()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ' A file in a folder of its own: the file dialog opens where the last answer was, and Mono's
    ' dialog fails on a folder as full as the temp folder.
    Private Function NewLogFile() As String
        Return IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "sbcm" & Guid.NewGuid.ToString("N"))).FullName, "log.SBM")
    End Function

    Private Function FSAC(ByVal HexIn As String) As String
        Return "P2K|FSAC|" & HexIn
    End Function

    Private Function Hex(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) Conversion.Hex(AscW(C))))
    End Function

    <Fact>
    Public Sub EnableDisableAndCheckLogging()
        Run(Sub(F)
                Dim EnableFile As String = Hex("/a/mobile/SBCM_enable_logging")
                Click(F, "cmdEnableLogging")
                Assert.Equal({FSAC("0000000000000000" & EnableFile), FSAC("000000020000002954686973206973206A757374206120706C616365686F6C64657220616E6420666C7566662064617461"), FSAC("00000004")}, Sent().Where(Function(L) L.StartsWith("P2K|FSAC")).ToArray())
                Assert.Equal(Color.LawnGreen, Ctl(F, "cmdEnableLogging").BackColor)
                Assert.StartsWith("Logging is enabled.", Ctl(F, "lblStatus").Text)
                ClearLog()
                Click(F, "cmdDisableLogging")
                Assert.Equal({"P2K|SUSPEND|00", FSAC("00000005" & EnableFile)}, Sent().Where(Function(L) L.StartsWith("P2K|FSAC") Or L.StartsWith("P2K|SUSPEND")).ToArray())
                Assert.StartsWith("Logging is disabled.", Ctl(F, "lblStatus").Text)
                ' The status shows Enable green when the enable file opens, Disable green when not.
                Click(F, "ButtonCheckLoggingStatus")
                Assert.Equal(Color.LawnGreen, Ctl(F, "cmdEnableLogging").BackColor)
                Reply("FSAC", "0000000000000000", 8, "01")
                Click(F, "ButtonCheckLoggingStatus")
                Assert.Equal(Color.LawnGreen, Ctl(F, "cmdDisableLogging").BackColor)
                Assert.Equal(SystemColors.Control, Ctl(F, "cmdEnableLogging").BackColor)
                ' A failed step stops enabling and shows red.
                Click(F, "cmdEnableLogging")
                Assert.Equal(Color.Red, Ctl(F, "cmdEnableLogging").BackColor)
                Reply("FSAC", "0000000000000000", 8, "00")
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteLogInPhone()
        Run(Sub(F)
                Reply("FSAC", "00000005", 8, "01")
                Click(F, "cmdDeleteFile")
                Assert.Equal({FSAC("00000005" & Hex("/a/mobile/SBCM_logfile.bin"))}, Sent().Where(Function(L) L.StartsWith("P2K|FSAC")).ToArray())
                Assert.Equal("Could not delete log file in radio.", Ctl(F, "lblStatus").Text)
                Reply("FSAC", "00000005", 8, "00")
                Click(F, "cmdDeleteFile")
                Assert.Equal("Log file deleted in radio.", Ctl(F, "lblStatus").Text)
            End Sub)
    End Sub

    ' Header (comment, version 1.2, GSM, type, software, flex, chipset, power IC), then records.
    Private Const Header As String = "414200" & "00010002" & "00" & "50310000" & "53320000" & "463100FFFFFF" & "FF" & "00" & "2000"

    ' A power-up, a buffer overflow (a record with no body) and a charger reset.
    Private Const Records As String = "0000" & "01" & "00" & "11223344" & "55667788" & "FFFF" & "0001" & "0203" & "0001D4C0" & "04"

    ' A chunk that reads as a header and, line after line, as whole records (FFFF, 0003, FFFF,
    ' 0000, FFFF): the phone may hand it out any number of times before it answers 08.
    Private Const Chunk As String = "FFFF00" & "0301000200" & "FFFF0000" & "530000" & "4600FFFFFF" & "FF00" & "FFFF"

    <Fact>
    Public Sub DownloadAndParseLog()
        Dim File As String = NewLogFile()
        Dim Read As String = "0000000100000FA0"
        Run(Sub(F)
                Reply("FSAC", Read, 8, Chunk)
                ' The file ends (08) once chunks have reached the .SBM file.
                Dim Watch As New Threading.Thread(Sub()
                                                      Dim Deadline As Date = Now.AddSeconds(20)
                                                      Do Until (IO.File.Exists(File) AndAlso New IO.FileInfo(File).Length > 0) OrElse Now > Deadline
                                                          Threading.Thread.Sleep(1)
                                                      Loop
                                                      Reply("FSAC", Read, 8, "08")
                                                  End Sub)
                Watch.Start()
                AnswerFileDialog(File)
                Click(F, "cmdDownloadandParse")
                Watch.Join()
                Assert.Equal(FSAC("00000004"), Sent().Last(Function(L) L.StartsWith("P2K|FSAC")))
                Assert.StartsWith("Downloaded and parse successfull", Ctl(F, "lblStatus").Text)
                Assert.All(IO.File.ReadAllLines(File), Sub(L) Assert.Equal(Chunk, L))
                Dim Report As String = IO.File.ReadAllText(IO.Path.ChangeExtension(File, ".txt"))
                Assert.Contains("Phone Flex:" & vbTab & "F", Report)
                Assert.Contains("SBCM_DIAG_RECORD_CALC_THRESHOLDS", Report)
                Assert.Contains("Done parsing data at", Report)
            End Sub)
    End Sub

    ' A battery indication (type and nine one-byte fields) with a buffer overflow after it.
    Private Const Battery As String = "0005" & "050102030405060701" & "FFFF"

    <Fact>
    Public Sub ParseLogFromComputer()
        Dim File As String = NewLogFile()
        IO.File.WriteAllLines(File, {Header, Records, Battery})
        Run(Sub(F)
                AnswerFileDialog(File)
                Click(F, "cmdParsefromComputer")
                Assert.StartsWith("Open and parse successfull", Ctl(F, "lblStatus").Text)
                Dim Report As String = IO.File.ReadAllText(IO.Path.ChangeExtension(File, ".txt"))
                For Each Line As String In {"AB", "Logger Version:" & vbTab & "1.2", "Phone MA:" & vbTab & "GSM", "Phone Flex:" & vbTab & "F1", "Phone Chipset:" & vbTab & "Neptune LT", "Phone Power IC:" & vbTab & "PCAP",
                                            "SBCM_DIAG_RECORD_PHONE_POWERUP", "Charger Attached:" & vbTab & "Fast Rate Charger", "timestamp field:" & vbTab & "55667788",
                                            "SBCM_DIAG_RECORD_LOG_BUFFER_OVERFLOW", "SBCM_DIAG_RECORD_CHARGER_RESET", "Timestamp:" & vbTab & "0h 2m 0.0s", "Done parsing data at"}
                    Assert.Contains(Line, Report)
                Next
                ' The record after the 11-byte battery indication is read from its first byte.
                Dim Indication As Integer = Report.IndexOf("SBCM_DIAG_RECORD_BATTERY_INDICATION")
                Assert.Contains("ext pwr present:" & vbTab & "0x01", Report.Substring(Indication))
                Assert.Contains("SBCM_DIAG_RECORD_LOG_BUFFER_OVERFLOW", Report.Substring(Indication))
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadStoppedByUser()
        Dim File As String = NewLogFile()
        Run(Sub(F)
                SetMember(ModuleType(F.GetType().Assembly, "ModuleGlobalVariables"), "StopDownloading", True)
                AnswerFileDialog(File)
                Click(F, "cmdDownloadandParse")
                Assert.Equal({"P2K|SUSPEND|00", FSAC("0000000000000000" & Hex("/a/mobile/SBCM_logfile.bin")), FSAC("00000004")}, Sent().Where(Function(L) L.StartsWith("P2K|FSAC") Or L.StartsWith("P2K|SUSPEND")).ToArray())
                Assert.Equal("Downloading aborted by user.", Ctl(F, "lblStatus").Text)
                Assert.True(IO.File.Exists(File))
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadFailures()
        Dim File As String = NewLogFile()
        Dim Boxes As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler Boxes.Tick, Sub() AnswerBoxes()
        Run(Sub(F)
                ' A failed chunk read closes the phone file and tells of a download error.
                Reply("FSAC", "0000000100000FA0", -3, "")
                AnswerFileDialog(File)
                Click(F, "cmdDownloadandParse")
                Assert.Equal(FSAC("00000004"), Sent().Last(Function(L) L.StartsWith("P2K|FSAC")))
                Assert.Equal("Error during download and parse of log file.", Ctl(F, "lblStatus").Text)
                ' A save file that cannot be written: the phone file is closed, buttons and menu come back.
                ClearLog()
                Confirm = True
                Boxes.Start()
                Using Busy As New IO.FileStream(File, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
                    AnswerFileDialog(File)
                    Click(F, "cmdDownloadandParse")
                End Using
                Boxes.Stop()
                Confirm = False
                Assert.Equal(FSAC("00000004"), Sent().Last(Function(L) L.StartsWith("P2K|FSAC")))
                Assert.True(Ctl(F, "cmdDownloadandParse").Enabled And Ctl(F, "cmdEnableLogging").Enabled And Ctl(F, "MenuSettings").Enabled)
            End Sub)
        Boxes.Dispose()
    End Sub

    <Fact>
    Public Sub CommModeAndCommandFormatMenus()
        Run(Sub(F)
                Ctl(F, "MenuGNPOBLAN").PerformClick()
                Ctl(F, "MenuCmdFormatP2K05").PerformClick()
                Assert.Equal({"P2K|USB_Shutdown|", "P2K|SetSocketsInfo|169.1.2.2|11000", "P2K|SetCommMode|TCPIPUSB", "P2K|SetCommandFormat|P2K05"}, Sent())
                Assert.True(Ctl(F, "MenuGNPOBLAN").Checked)
                Assert.Equal("TCPIPUSB|P2K05", GetSetting("SBCM", "Settings", "CommMode") & "|" & GetSetting("SBCM", "Settings", "CmdFormat"))
                Ctl(F, "MenuMLinkUSB").PerformClick()
                Assert.False(Ctl(F, "MenuGNPOBLAN").Checked)
                Assert.Equal("P2K|SetCommMode|MLINKUSB", Sent().Last())
                Ctl(F, "MenuCmdFormatP2K").PerformClick()
            End Sub)
    End Sub

End Class
