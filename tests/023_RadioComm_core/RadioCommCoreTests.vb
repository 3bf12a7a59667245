Imports System.Windows.Forms

' 023's program core: the start, the main window's menus and the engine, each through
' the running program (Start.Main) and the PhoneComm stand-in.
Public Class RadioCommCoreTests

    <Fact>
    Public Sub StartOpensTheMainWindowWithTheSavedSettingsShown()
        Dim F As Form = Main
        ' a first run saves the defaults and shows them: PST USB, 15 s, no retries, P2K format
        Assert.Equal(" Mode: PST USB | CT: 15 | CR: 0 |CF: P2K|TrueTrue|5|15", AtStart)
        Assert.StartsWith("RadioComm v", F.Text)
        Assert.True(CType(GetMember(G, "FormCustomButtonsPtr"), Form).Visible)
        Assert.NotNull(GetMember(G, "ErrorHandlerPtr"))
    End Sub

    <Fact>
    Public Sub EachFamilyShowsItsHeaderTabAndFirstPageAndIsKeptForTheNextStart()
        ' (families whose tabs hold FormCDMA1X_FTM16 are left out: building it crashes libgdiplus now and then)
        Dim Families = {("mnuMainMAGSM", "FormGSM_Header", "FormGSM_Tab", 2, 16), ("mnuMainMA3GSMAllOther", "Form3GSM_Header", "Form3GSM_Tab", 6, 16),
                        ("mnuMainMACDMA1X4G", "FormCDMA1X_Header", "FormCDMA1X_4G_Tab", 4, 10)}
        Messages.Clear()
        For Each Fam In Families
            Menu(Fam.Item1)
            Dim Header As Form = GetMember(G, Fam.Item2 & "Ptr"), Tab As Form = GetMember(G, Fam.Item3 & "Ptr")
            Assert.True(Header.Visible AndAlso Tab.Visible, Fam.Item1)
            Assert.Equal(Fam.Item4 & "/" & Fam.Item5, Setting("LastMA") & "/" & Setting("LastSubMA"))
            ' the first tab's page shows under the tab, and the status window is this header's
            Assert.True(Main.MdiChildren.Any(Function(C) C.Visible AndAlso C.Top = Tab.Top + 28 AndAlso C IsNot Tab), Fam.Item1)
            OnUi(Sub() Invoke(G.Assembly.GetType("RadioComm.General"), "PrintStatus", "family " & Fam.Item1, CShort(0)))
            Assert.Contains("family " & Fam.Item1, UiText(Function() Ctl(Header, "txtStatus").Text))
        Next
        Assert.Equal("", String.Join(vbLf, Messages))
    End Sub

    <Fact>
    Public Sub CommModeMenusSetUpTheDriverLinkShowItAndSaveIt()
        Dim F As Form = Main
        SetMember(G, "MasterMode", "QC")
        ClearLog()
        Menu("MenuMLinkTCPIPUSB")
        Assert.Equal(" Mode: M-Link USB LAN ", Panel("StatusBarCM"))
        Assert.Equal("8", Setting("CommMode"))
        Assert.Contains("P2K|SetSocketsInfo|192.168.0.254|11008", Log())
        Assert.Contains("P2K|SetCommMode|MLINKTCPIPUSB", Log())
        Assert.Equal(" Port: 11008 ", Panel("StatusBarNetworkSocketsPort"))
        Menu("MenuGNPOUSB")
        Assert.Contains("P2K|SetCommMode|USBMODEM", Log())
        Assert.True(Ctl(F, "MenuGNPOUSB").Checked And Not Ctl(F, "MenuMLinkTCPIPUSB").Checked)
        Menu("MenuRS232")
        Assert.Contains("P2K|SetupComPort|1|19200", Log())
        Assert.Equal(" Mode: RS232 ", Panel("StatusBarCM"))
        Assert.Equal("1", Setting("CommMode"))
        ' a rate set on the handset, then the port reopened at it (General.SetBaudRate, PhoneT 2)
        ClearLog()
        Dim General As Type = G.Assembly.GetType("RadioComm.General")
        OnUi(Sub() Invoke(General, "SetBaudRate", 115200, True))
        OnUi(Sub() Invoke(General, "SetBaudRate", 19200, True))
        OnUi(Sub()
                 Dim T2 As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_PhoneT2")), Form)
                 T2.Show()
                 For Each I As Integer In {5, 2}
                     Ctl(T2, "comboSetBaudRate").SelectedIndex = I
                     Click(T2, "cmdSetBaudRate")
                 Next
                 T2.Close()
             End Sub)
        Assert.Equal({"QC|PhoneT_SetBaudRate|0500", "P2K|SetupComPort|1|115200", "QC|PhoneT_SetBaudRate|0200", "P2K|SetupComPort|1|19200",
                      "QC|PhoneT_SetBaudRate|0500", "P2K|SetupComPort|1|115200", "QC|PhoneT_SetBaudRate|0200", "P2K|SetupComPort|1|19200"},
                     Sent().Where(Function(L) L.Contains("BaudRate|") OrElse L.Contains("SetupComPort")).ToArray())
        ClearLog()
        Menu("MenuToggleOnOff")
        Assert.Contains("P2K|ToggleDTRLine|", Log())
        Menu("MenuTCPIP")
        Assert.Contains("P2K|CloseComPort|", Log())
        Assert.Contains("P2K|SetCommMode|TCPIP", Log())
        Assert.Equal("4", Setting("CommMode"))
    End Sub

    <Fact>
    Public Sub CommandSettingsAreSavedShownAndHandedToTheDriver()
        Dim F As Form = Main
        ClearLog()
        Menu("MenuCmdTimeout5")
        Menu("MenuCmdRetries2")
        Menu("MenuCmdFormatP2K05")
        Menu("MenuItemExcludeSPPT")
        Assert.Contains("P2K|SetCmdTimeout|5", Log())
        Assert.Contains("P2K|SetCommandFormat|P2K05", Log())
        Assert.Equal({"5", "2", "P2K05", "FALSE"}, {Setting("CommandTimeout"), Setting("CommandRetries"), Setting("CommandFormat"), Setting("SPPTState")})
        Assert.Equal({" CT: 5 ", " CR: 2 ", "CF: P2K05"}, {Panel("StatusBarCT"), Panel("StatusBarCR"), Panel("StatusBarCF")})
        Menu("MenuCmdFormatP2K")
        ' virtual port: kept per mode and handed to the driver
        SetMember(G, "MasterMode", "P2K")
        OnUi(Sub() F.GetType().GetMethod("SetVirtualPort").Invoke(F, {CShort(7)}))
        Assert.Equal("7", Setting("VirtualPortP2K"))
        Assert.Equal("7", Phone.Virtual_Port)
        Menu("mnuDisableVirtualPort")
        Assert.Equal("0", Phone.Virtual_Port)
        ' test command logging: each command is added to TestCommandLog.txt
        Dim LogFile As String = IO.Path.Combine(OutDir, "TestCommandLog.txt")
        IO.File.Delete(LogFile)
        Menu("MenuTestCommandLogging")
        Assert.Equal("TRUE", Setting("TestCommandLogging"))
        OnUi(Sub() Invoke(G.Assembly.GetType("RadioComm.Comm_P2K"), "CommP2K", "VERSION", 0, "FFFF", "", True))
        Menu("MenuTestCommandLogging")
        Assert.Contains(",P2K,VERSION,FFFF,", IO.File.ReadAllText(LogFile))
    End Sub

    <Fact>
    Public Sub SearchDriverDetailsAboutAndUpdatesShowWhatTheyFind()
        Menu("mnuMainMACDMA1X4G")
        ClearLog()
        Menu("MenuSearchForDevices")
        Assert.Contains("P2K|USB_GetInterfaceHandle|False", Log())
        Assert.Equal(" USB: PhoneComm stand-in device 1 ", Panel("StatusBarUSB"))
        Menu("MenuItemDriverDetails")
        Assert.Contains("Command Format: P2K", UiText(Function() Ctl(GetMember(G, "FormCDMA1X_HeaderPtr"), "txtStatus").Text))
        Menu("MenuAbout")
        Dim About As Form = GetMember(G, "FormAboutPtr")
        Assert.True(About.Visible)
        Assert.StartsWith("Version ", Ctl(About, "lblVersion").Text)
        OnUi(Sub() About.Close())
        ' no flags page can be reached here: the updates page says so
        Menu("MenuCheckforProgramUpdates")
        Menu("MenuCheckforProgramUpdates")
        Assert.Equal("TRUE", Setting("CheckForProgramUpdates"))
        Assert.Equal("Information not available on RadioComm Updates.", Ctl(GetMember(G, "FormRCUpdatesPtr"), "lblRCUpdatesHeader").Text)
    End Sub

    <Fact>
    Public Sub CommonApplicationsListsTheAppletsAndStartsTheOneClicked()
        Dim F As Form = Main
        Dim Apps As Object = Ctl(F, "mnu3rdPartyApps")
        Dim Titles As String() = CType(Apps.MenuItems, Menu.MenuItemCollection).Cast(Of MenuItem).Select(Function(M) M.Text).ToArray()
        Assert.NotEmpty(Titles)
        Assert.Contains(Titles(0) & " - ", CStr(GetMember(G, "ThirdPartyAppDetails")))
        ' the applets ask the engine for RadioComm's utilities
        Assert.Equal("ClassUtilities", Engine.GetObjectReference("Utilities").GetType().Name)
        ' clicking an item starts that applet with RadioComm's engine; ATLAS Reader's window scrolls while it is shown
        Dim Shown As Func(Of Form) = Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(X) X.Visible AndAlso X.Text.StartsWith("ATLAS Reader"))
        F.BeginInvoke(New MethodInvoker(Sub() Apps.MenuItems(Array.IndexOf(Titles, "ATLAS Reader")).PerformClick()))
        Assert.True(Threading.SpinWait.SpinUntil(Function() UiText(Function() Shown() IsNot Nothing) = "True", 60000))
        ' under Mono on the program's UI thread: X11 hangs a second UI thread when its window scrolls
        Assert.Equal("False", UiText(Function() Shown().InvokeRequired))
        OnUi(Sub() Shown().Close())
    End Sub

    <Fact>
    Public Sub AnErrorInAHandlerReachesTheErrorLogAndTheOutbox()
        Dim Outbox As String = IO.Path.Combine(OutDir, "outbox")
        Dim Mails As Integer = If(IO.Directory.Exists(Outbox), IO.Directory.GetFiles(Outbox).Length, 0)
        Dim Driver As Object = GetMember(G, "CommP2KPtr")
        SetMember(G, "CommP2KPtr", New Version())
        Try
            Menu("MenuSearchForDevices")
        Finally
            SetMember(G, "CommP2KPtr", Driver)
        End Try
        Assert.Contains("USB_GetInterfaceHandle", IO.File.ReadAllText(IO.Path.Combine(OutDir, "ErrHandler.txt")))
        Assert.Equal(Mails + 1, IO.Directory.GetFiles(Outbox).Length)
    End Sub

    ' 64 binary digits are a 64-bit two's complement: sixty-four 1s give -1.
    <Fact>
    Public Sub Bin2DecReadsA64DigitNegative()
        Dim Value As Object = Nothing
        Messages.Clear()
        OnUi(Sub() Value = Invoke(G.Assembly.GetType("RadioComm.Conversions"), "Bin2Dec", New String("1"c, 64)))
        Assert.Equal(-1, Value)
        Assert.Equal("", String.Join(vbLf, Messages))
    End Sub

End Class
