Imports System.Windows.Forms

' 023's tool screens, opened from the running program's menus as its users open them.
Public Class RadioCommToolTests

    Private Shared Function Temp(ByVal Name As String, ByVal Text As String) As String
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "rc_core_" & Name)
        IO.File.WriteAllText(Path, Text)
        Return Path
    End Function

    Private Shared Function Tool(ByVal MenuName As String, ByVal Ptr As String) As Form
        Menu(MenuName)
        Return CType(GetMember(G, Ptr), Form)
    End Function

    <Fact>
    Public Sub BackupReadsTheRadiosNvItemsAndRestoreWritesThemBack()
        Menu("MenuGNPOUSB")
        Dim F As Form = Tool("MenuBackupRestore", "FormSeemPtr")
        Dim Grid As Object = Ctl(F, "DataGridSEEM")
        Assert.Equal("NV_ESN_I", UiText(Function() Grid(0, 0)))
        PhoneQC.AddReply("NVRead", "0000", 8, "0000" & "12345678" & New String("0"c, 248) & "0000")
        PhoneQC.AddReply("NVRead", "5500", 8, "5500" & New String("0"c, 256) & "0500")
        PhoneQC.AddReply("RawData", "41", 8, "4101")
        PhoneQC.AddReply("NVWrite", "", 8, "270000" & New String("0"c, 256) & "0000")
        ClearLog()
        OnUi(Sub() Click(F, "cmdSEEMRead"))
        Assert.Equal("12345678|Not Programmed", UiText(Function() Grid(0, 4) & "|" & Grid(1, 4)))
        Assert.Contains("QC|NVRead|C501", Log())
        ClearLog()
        OnUi(Sub() Click(F, "cmdSEEMWrite"))
        ' the SPC unlocks the radio, then each programmed item goes back; the unprogrammed one is skipped
        Assert.Contains("QC|RawData|41303030303030", Log())
        Assert.Contains("QC|NVWrite|000012345678", Log())
        Assert.DoesNotContain("QC|NVWrite|5500", Log())
        ' a write whose set-up fails gives back the command timeout and the grid's checking
        Dim Timeout As Object = GetMember(G, "CmdTimeout")
        PhoneQC.AddReply("ChangeMode", "0100", 2, "")
        OnUi(Sub() Click(F, "cmdSEEMWrite"))
        PhoneQC.AddReply("ChangeMode", "0100", 8, "")
        Assert.Contains("Could not change radio to Offline Digital mode.", String.Join("|", Messages))
        Assert.Equal(Timeout & "|False|False", GetMember(G, "CmdTimeout") & "|" & GetMember(G, "StopRowColChecking") & "|" & UiText(Function() Ctl(F, "CmdSEEMStop").Enabled))
        ' a table of the wrong form loads nothing: reading then asks for a valid table
        OnUi(Sub()
                 Invoke(F, "cmdTableClear_Click", F, EventArgs.Empty)
                 Invoke(F, "LoadGrid", Temp("bad.RBU", "123,4,0,1," & vbCrLf), "FromFile")
             End Sub)
        Messages.Clear()
        OnUi(Sub() Click(F, "cmdSEEMRead"))
        Assert.Contains("A valid SEEM Table must be chosen first.", String.Join("|", Messages))
        ' a table that ends with its end-marker line loads up to the marker
        OnUi(Sub() Invoke(F, "LoadGrid", Temp("end.RBU", "NV_A,5,0,1,07," & vbCrLf & "-999" & vbCrLf), "FromFile"))
        Assert.Equal("NV_A|07|1", UiText(Function() Grid(0, 0) & "|" & Grid(0, 4) & "|" & GetMember(F, "NumRows")))
        OnUi(Sub() F.Close())
    End Sub

    <Fact>
    Public Sub TheGraphShowsTheSelectedItemsBytes()
        Dim F As Form = Tool("MenuBackupRestore", "FormSeemPtr")
        OnUi(Sub()
                 Ctl(F, "DataGridSEEM")(0, 4) = "0102FF"
                 Ctl(F, "DataGridSEEM").CurrentCell = New DataGridCell(0, 0)
                 Invoke(F, "cmdGraphData_Click", F, EventArgs.Empty)
             End Sub)
        Dim Chart As Object = Ctl(GetMember(G, "FormGraphingPtr"), "Pego1")
        Assert.Equal("NV_ESN_I", Chart.PeString.MainTitle)
        Assert.Equal({1.0, 2.0, -1.0}, {Chart.PeData.Y(0, 0), Chart.PeData.Y(0, 1), Chart.PeData.Y(0, 2)})
        Assert.Equal("Compare Data", Chart.PeString.SubsetLabels(1))
        OnUi(Sub() F.Close())
    End Sub

    <Fact>
    Public Sub ScriptRunsItsCommandsLogsThemAndFailsAnUnknownLine()
        Dim Script As String = Temp("run.tcs", "P2K,VERSION,FFFF" & vbCrLf & "WAIT,10," & vbCrLf & "QC,NVRead,0000" & vbCrLf & "VERSION,0001," & vbCrLf)
        Dim F As Form = Tool("MenuTestCommandScript", "FormTestCommandScriptPtr")
        ClearLog()
        OnUi(Sub()
                 SetMember(F, "ScriptPath", Script)
                 Ctl(F, "optCompleteLogFile").Checked = True
                 Ctl(F, "cmdRunScript").Enabled = True
                 Click(F, "cmdRunScript")
             End Sub)
        Assert.Equal({"P2K|VERSION|FFFF", "QC|NVRead|0000", "P2K|VERSION|0001"}, Sent().Where(Function(L) L.Split("|"c)(1).StartsWith("VERSION") OrElse L.StartsWith("QC|")).ToArray())
        Assert.Contains("PASS, WAIT,10,", IO.File.ReadAllText(IO.Path.ChangeExtension(Script, ".log")))
        ' with no script type an unknown line fails, and the basic log keeps only the failure
        OnUi(Sub()
                 Ctl(F, "optScriptP2K").Checked = False
                 Ctl(F, "optBasicLogFile").Checked = True
                 Ctl(F, "chkStopOnFail").Checked = False
                 Click(F, "cmdRunScript")
             End Sub)
        Assert.Equal("FAIL, VERSION,0001,, " & vbCrLf & "Failures: 1" & vbCrLf, IO.File.ReadAllText(IO.Path.ChangeExtension(Script, ".log")).Substring(IO.File.ReadAllText(IO.Path.ChangeExtension(Script, ".log")).IndexOf("FAIL")))
        OnUi(Sub() F.Close())
    End Sub

    <Fact>
    Public Sub CustomButtonsAreSetUpSavedRecreatedAndRunTheirScript()
        Dim Script As String = Temp("button.tcs", "P2K,RESTART," & vbCrLf)
        Dim Buttons As Form = GetMember(G, "FormCustomButtonsPtr")
        OnUi(Sub() Click(Buttons, "cmdSetupCustomButtons"))
        Dim Entry As Form = GetMember(G, "FormCustomButtonsEntryPtr")
        OnUi(Sub()
                 Ctl(Entry, "optCustomButton2").Checked = True
                 Ctl(Entry, "txtCustomButtonName").Text = "Restart"
                 Ctl(Entry, "txtButtonScript").Text = Script
                 Ctl(Entry, "optGreen").Checked = True
                 Click(Entry, "cmdSet")
                 Entry.Close()
             End Sub)
        Assert.Equal("Restart", GetSetting("RadioComm", "CustomButtons", "Button2_Name"))
        Dim Two As Button = CType(GetMember(G, "Button"), Button())(2)
        Assert.Equal("Restart", Two.Text)
        Assert.Equal(Drawing.Color.LawnGreen, Two.BackColor)
        ClearLog()
        OnUi(Sub() Two.PerformClick())
        Assert.Contains("P2K|RESTART|", Log())
        ' recording a new script clears the buttons; cancel brings them back
        OnUi(Sub() Click(Buttons, "cmdNewScript"))
        Assert.Null(CType(GetMember(G, "Button"), Button())(2))
        OnUi(Sub()
                 Click(Buttons, "cmdAddWait")
                 Click(Buttons, "cmdCancel")
             End Sub)
        Assert.Equal("WAIT|1000|", Phone.GetScriptBuffer())
        Assert.Equal("Restart", CType(GetMember(G, "Button"), Button())(2).Text)
    End Sub

    <Fact>
    Public Sub CommandCalculatorDecodesAHeader()
        Dim F As Form = Tool("MenuItemP2KCommandCalc", "FormP2KCommandCalcPtr")
        OnUi(Sub()
                 Ctl(F, "TextBoxTestCommandHeaderInput").Text = "8001000000000004"
                 Click(F, "ButtonDecodeTestCommandHeader")
             End Sub)
        Assert.Contains("Cmd / Rsp: 1 (Response)", UiText(Function() Ctl(F, "RichTextBoxHeaderParsing").Text))
        OnUi(Sub() F.Close())
    End Sub

    <Fact>
    Public Sub FlashSendsTheFileToTheDriverAndShowsTheResult()
        Menu("MenuPSTUSB")
        Dim F As Form = Tool("MenuFlash", "FormFlashPtr")
        ClearLog()
        OnUi(Sub()
                 Ctl(F, "txtFlash").Text = Temp("phone.shx", "S0")
                 Click(F, "cmdFlash")
             End Sub)
        Assert.Contains("P2K|USB_FlashFile|" & Ctl(F, "txtFlash").Text, Log())
        Assert.Equal("Flashing Passed.", Ctl(F, "lblStatus").Text)
        Messages.Clear()
        OnUi(Sub()
                 Ctl(F, "txtFlash").Text = "/nonexistent.shx"
                 Click(F, "cmdFlash")
             End Sub)
        Assert.Equal("Flashing Failed.", Ctl(F, "lblStatus").Text)
        Assert.Contains("Error while flashing phone.  Error: 2", String.Join("|", Messages))
        OnUi(Sub() F.Close())
        Assert.Null(GetMember(G, "FormFlashPtr"))
    End Sub

End Class
