Imports System.Windows.Forms

' 023's CDMA1X P2K pages (P2K1-P2K5, P2K_Tests1, 4G_P2K2/3) and the old CDMA screens, each built
' as FormMDIMain.FamilyForm builds it (header and page created, their Ptr fields set, the page
' shown), a button pressed, then what the PhoneComm stand-in received and what the page shows.
Public Class RadioCommCdmaATests

    Private Shared ReadOnly Property G As Type
        Get
            Return Engine.GetType().Assembly.GetType("RadioComm.ModuleGlobalVariables")
        End Get
    End Property

    Private Header As Form

    ' MA 4 = CDMA1X (its header is the status window), 1 = the old CDMA screens. TCP/IP, no USB check.
    Private Function Page(ByVal Name As String, Optional ByVal MA As Integer = 4) As Form
        SetMember(G, "MA", MA)
        SetMember(G, "CommMode", 4)
        Dim HeaderName As String = If(MA = 4, "FormCDMA1X_Header", "FormCDMA_Header")
        Header = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm." & HeaderName)), Form)
        SetMember(G, HeaderName & "Ptr", Header)
        Header.Show()
        Dim P As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm." & Name)), Form)
        If G.GetField(Name & "Ptr") IsNot Nothing Then SetMember(G, Name & "Ptr", P)
        P.Show()
        ClearLog()
        Return P
    End Function

    Private Function Cmds() As String()
        Return Sent().Where(Function(L) L.StartsWith("P2K|") OrElse L.StartsWith("QC|")).Where(Function(L) L.Split("|"c)(1).ToUpper() = L.Split("|"c)(1)).ToArray()
    End Function

    Private Function Status() As String
        Return CStr(Ctl(Header, "txtStatus").Text)
    End Function

    <Fact>
    Public Sub P2K1SwitchesAnLedWithItsBrightness()
        Dim P As Form = Page("FormCDMA1X_P2K1")
        Ctl(P, "ComboBoxLEDS").SelectedIndex = 3
        Ctl(P, "TextBoxLEDSBrightness").Text = "200"
        Click(P, "ButtonLEDSOn")
        Click(P, "ButtonLEDSOff")
        Assert.Equal({"P2K|LEDS|03C8", "P2K|LEDS|0300"}, Cmds())
        Assert.Contains("Sending 'LEDS' command with data '0300'", Status())
        ' The PM6x50 drivers take the setup; the keypad driver is 05 (not the keypad's 00).
        Ctl(P, "ComboBoxLEDS").SelectedIndex = 5
        Assert.True(Ctl(P, "ButtonLEDSetup").Enabled)
        Ctl(P, "ComboBoxLEDSPulseSkipPeriod").SelectedIndex = 1
        Ctl(P, "ComboBoxLEDSDutyCycle").SelectedIndex = 2
        Ctl(P, "ComboBoxLEDSPulseCurrent").SelectedIndex = 3
        ClearLog()
        Click(P, "ButtonLEDSetup")
        Assert.Equal({"P2K|LEDS|0502010203"}, Cmds())
    End Sub

    <Fact>
    Public Sub P2K1ReadsTheFlipAndSetsIt()
        Dim P As Form = Page("FormCDMA1X_P2K1")
        Reply("FLIP", "80", 8, "01")
        Click(P, "cmdGetFlipState")
        Assert.Equal("Flip State: OPEN", Ctl(P, "lblFlipState").Text)
        Reply("FLIP", "40", -4, "")
        Click(P, "cmdSetFlipOpen")
        Assert.Equal({"P2K|FLIP|80", "P2K|FLIP|40"}, Cmds().Take(2).ToArray())
        Assert.Equal(Drawing.Color.Red, Ctl(P, "cmdSetFlipOpen").BackColor)
    End Sub

    <Fact>
    Public Sub P2K1ReadsAnElementFromDecimalEntries()
        Dim P As Form = Page("FormCDMA1X_P2K1")
        Ctl(P, "optELEMDec").Checked = True
        Ctl(P, "txtElemElementID").Text = "121"
        Ctl(P, "txtElemRecordNumber").Text = "1"
        Ctl(P, "txtElemRecordOffset").Text = "0"
        Ctl(P, "txtElemLength").Text = "4"
        Reply("RDELEM", "0079", 8, "0412345678")
        Click(P, "cmdRdelemExecute")
        Assert.Equal({"P2K|RDELEM|0079000100000004"}, Cmds())
        Assert.Equal("12345678", Ctl(P, "txtElemData").Text)
        Assert.Equal("8", Ctl(P, "txtELEMStatus").Text)
    End Sub

    <Fact>
    Public Sub P2K1GeneratesOneToneAndBuildsTheAudioPath()
        Dim P As Form = Page("FormCDMA1X_P2K1")
        Ctl(P, "opt1Freq").Checked = True
        Ctl(P, "txtFirstFreq").Text = "2000"
        Click(P, "cmdGenerateTone")
        Assert.StartsWith("P2K|AUD_TN_GEN|81", Cmds().Single())
        Assert.EndsWith("7FFF0000000000000000", Cmds().Single())
        Ctl(P, "chkTxMute").Checked = True
        Ctl(P, "comboAudPathOutput").SelectedIndex = 1
        ClearLog()
        Click(P, "cmdSetAudPath")
        Assert.Equal({"P2K|AUD_PATH|8002"}, Cmds())
        Assert.Equal("8002", Ctl(P, "txtAudPath").Text)
    End Sub

    <Fact>
    Public Sub FourGPage2SendsDisplayPatternsAndReadsAD()
        Dim P As Form = Page("FormCDMA1X_4G_P2K2")
        Ctl(P, "ComboTstDisp").SelectedIndex = 2
        Click(P, "cmdTstDispPreset")
        Click(P, "cmdSetTstDispExternal")
        Ctl(P, "ComboAD").SelectedIndex = 1
        Reply("AD_CONV", "0A", 8, "00FF")
        Click(P, "cmdAD")
        Assert.Equal({"P2K|TST_DISP|0202", "P2K|TST_DISP|0102", "P2K|AD_CONV|0A"}, Cmds())
        Assert.Equal("255", Ctl(P, "txtADData").Text)
    End Sub

    <Fact>
    Public Sub FourGPage3ReadsAnIOSignalAndSwitchesClocks()
        Dim P As Form = Page("FormCDMA1X_4G_P2K3")
        Ctl(P, "ComboIOAction").SelectedIndex = 0
        Ctl(P, "ComboIOSignal").SelectedIndex = 4
        Reply("RDWR_IO", "00", 8, "01")
        Click(P, "cmdSPIExecute")
        Click(P, "ButtonCLKSWBP")
        Assert.Equal({"P2K|RDWR_IO|00000300", "P2K|CLKSW|01"}, Cmds())
        Assert.Equal("01", Ctl(P, "txtIOReadData").Text)
        Assert.False(Ctl(P, "txtIOWriteData").Enabled)
    End Sub

    <Fact>
    Public Sub SubsidyLockSendsTheCodeOnlyWhenItApplies()
        Dim P As Form = Page("FormCDMA1X_4G_P2K3")
        Ctl(P, "ComboSBSDY_LCK").SelectedIndex = 1
        Ctl(P, "txtSBSDYData").Text = "1234"
        Reply("SBSDY_LCK", "01", 8, "00")
        Click(P, "cmdSBSDY_LCK")
        Ctl(P, "ComboSBSDY_LCK").SelectedIndex = 0
        Click(P, "cmdSBSDY_LCK")
        Assert.Equal({"P2K|SBSDY_LCK|0131323334", "P2K|SBSDY_LCK|00"}, Cmds())
        Assert.False(Ctl(P, "txtSBSDYData").Enabled)
    End Sub

    <Fact>
    Public Sub P2K2SplitsTheLongStatusAndWritesAPhonebookEntry()
        Dim P As Form = Page("FormCDMA1X_P2K2")
        Reply("LONG_STAT", "", 8, "0A0180FF0000000000")
        Click(P, "cmdLongStat")
        Assert.Equal("0A", Ctl(P, "txtLongStatHex0").Text)
        Assert.Equal("10000000", Ctl(P, "txtLongStatBin1").Text)
        Ctl(P, "txtWR_PBKLocation").Text = "3"
        Ctl(P, "ComboWR_PBK").SelectedIndex = 1
        Ctl(P, "txtWR_PBKNumber").Text = "12"
        Ctl(P, "txtWR_PBKName").Text = "A"
        Click(P, "cmdWR_PBK")
        Assert.Equal({"P2K|LONG_STAT|", "P2K|WR_PBK|00030102313201" & "41"}, Cmds())
    End Sub

    <Fact>
    Public Sub P2K3SetsUsbEnumerationAndLdoLevel()
        Dim P As Form = Page("FormCDMA1X_P2K3")
        Click(P, "ButtonUSBENUMForceFS")
        Ctl(P, "comboLDOLevel").SelectedIndex = 2
        Ctl(P, "comboLDOLevelSelection").SelectedIndex = 3
        Click(P, "cmdLDOLevel")
        Assert.Equal({"P2K|USB_ENUM|01", "P2K|LDO_LEVEL|0202"}, Cmds())
        Assert.Equal(GetMember(G, "ButtonColorGreen"), Ctl(P, "ButtonUSBENUMForceFS").BackColor)
    End Sub

    <Fact>
    Public Sub P2K5ReadsTheFuelGaugeAndSetsTvOut()
        Dim P As Form = Page("FormCDMA1X_P2K5")
        Reply("FUEL_GAUGE", "01", 8, "0E10")
        Click(P, "Button1ButtonFuelGaugeVoltage")
        Assert.Equal("3600", Ctl(P, "TextBoxFuelGauge").Text)
        Ctl(P, "ComboBoxTV_OUTAction").SelectedIndex = 1
        Ctl(P, "ComboBoxTV_OUTOption").SelectedIndex = 1
        Click(P, "ButtonTV_OUT")
        Assert.Equal({"P2K|FUEL_GAUGE|01", "P2K|TV_OUT|0110"}, Cmds())
    End Sub

    <Fact>
    Public Sub P2KTestsDrivesGpioLinesAndTheTxLimitTable()
        Dim P As Form = Page("FormCDMA1X_P2K_Tests1")
        Click(P, "cmdDTRHigh6x00")
        Click(P, "cmdRIHigh")
        Assert.Equal({"P2K|GPIO_TEST|0202000800000100", "P2K|GPIO_TEST|0102000800080000", "P2K|GPIO_TEST|0201800000000100", "P2K|GPIO_TEST|0101800080000000"}, Cmds())
        Ctl(P, "optTxLim1900").Checked = True
        Reply("TX_LIM_VS_TEMP", "8001", 8, "0102030405060708")
        Click(P, "cmdTxLimRead")
        ClearLog()
        Click(P, "cmdTxLimBumpUp")
        Assert.Equal({"P2K|TX_LIM_VS_TEMP|00010203040506070809"}, Cmds())
    End Sub

    <Fact>
    Public Sub OldCITScreenSendsDisplayPatternsAndFactoryByte()
        Dim P As Form = Page("FormCDMA_CIT", 1)
        Click(P, "cmdTstDispCheckerboardA")
        Reply("FACTORY_BYTE", "80", 8, "01")
        Click(P, "cmdFactoryByteGet")
        Assert.Equal({"P2K|TST_DISP|0202", "P2K|FACTORY_BYTE|80"}, Cmds())
        Assert.NotEqual(Ctl(P, "cmdFactoryByteSetIn").BackColor, Ctl(P, "cmdFactoryByteSetOut").BackColor)
    End Sub

    <Fact>
    Public Sub OldTestsScreenDrivesModuleBusAndPMIN()
        Dim P As Form = Page("FormCDMA_Tests", 1)
        Ctl(Header, "txtLoadSyn").Text = "384"
        Click(P, "cmdMDTRHigh")
        Click(P, "cmdClLpPMIN800")
        Assert.Equal({"P2K|GPIO_TEST|0203000400000100", "P2K|GPIO_TEST|0103000400040000", "P2K|SUSPEND|00", "P2K|CP_MODE|01", "P2K|LOAD_SYN|018000", "P2K|SET_RF_PWR|07", "P2K|CARRIER|01"}, Cmds())
    End Sub

    <Fact>
    Public Sub OldHeaderWritesTheUpid()
        Page("FormCDMA_Tests", 1)
        Ctl(Header, "txtUpidData").Text = "1234"
        Click(Header, "cmdSetUpid")
        Assert.Equal({"P2K|PHASE|005A0012", "P2K|PHASE|00590034"}, Cmds())
    End Sub

    <Fact>
    Public Sub TabHostShowsTheChosenPageAndItsCommandSet()
        ' The 6100 family as FormMDIMain.formMDIMain_Load lists it, then its "P2K 2" and "Tests (P2K)" tabs.
        Page("FormCDMA1X_P2K1")
        For Each N As String In "Diag1 Diag3 FTM16 FTM1 FTM2 FTM4 FTM5 FTM_Tests1 P2K2 P2K3 P2K_Tests1 6100_Tab".Split(" "c)
            Dim F As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_" & N)), Form)
            SetMember(G, "FormCDMA1X_" & N & "Ptr", F)
            F.Show()
        Next
        SetMember(G, "FormRCUpdatesPtr", Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormRCUpdates")))
        Dim T As Form = GetMember(G, "FormCDMA1X_6100_TabPtr")
        Dim P2K2 As Form = GetMember(G, "FormCDMA1X_P2K2Ptr")
        Ctl(T, "TabMain").SelectedIndex = 7
        Assert.Equal("P2K 2", Ctl(T, "TabMain").SelectedTab.Text)
        Assert.True(P2K2.Visible)
        Assert.False(CType(GetMember(G, "FormCDMA1X_P2K1Ptr"), Form).Visible)
        Assert.Equal(T.Top + 28, P2K2.Top)
        Assert.Equal("P2K", GetMember(G, "MasterMode"))
        Ctl(T, "TabMain").SelectedIndex = 9
        Assert.False(P2K2.Visible)
        Assert.True(CType(GetMember(G, "FormCDMA1X_P2K_Tests1Ptr"), Form).Visible)
    End Sub

    <Fact>
    Public Sub WlanAndBatchPagesSendTheirCommands()
        Dim P As Form = Page("FormCDMA1X_P2K4")
        Reply("WLAN", "0003", 8, "0011223344AA")
        Click(P, "ButtonWLANMACAddrRead")
        Assert.Equal("AA", Ctl(P, "TextBoxWLANMacAddr6").Text)
        ' The output power comes in tenths of a dB.
        Reply("WLAN", "0006", 8, "00000001" & "00000006" & "0000007B" & "00000000")
        Click(P, "ButtonWLANGetAttributes")
        Assert.Equal("Power: 12.3", Ctl(P, "LabelWLANGetAttrOutputPower").Text)
        P = Page("FormCDMA1X_P2K6")
        Ctl(P, "ComboBoxBatchAction").SelectedIndex = 3
        Ctl(P, "TextBoxBatchData").Text = "A"
        Reply("BATCH", "0003", 8, "01")
        Click(P, "ButtonBatch")
        Assert.Equal({"P2K|BATCH|000300410000"}, Cmds())
        Assert.Equal("01", Ctl(P, "TextBoxBatchReturnData").Text)
        Assert.False(Ctl(P, "TextBoxBatchRepeatCount").Enabled)
    End Sub

End Class
