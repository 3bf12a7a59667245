Imports System.Windows.Forms

' 023's CDMA1X FTM, Diag and PhoneT pages (FormCDMA1X_FTM*, _Diag1/3/4, _LoadCAGC, _PhoneT*), each
' built as its tab builds it (the CDMA1X header and the page created, their Ptr fields set, the
' page shown), a button pressed, then what the PhoneComm stand-in received and what the page shows.
Public Class RadioCommCdmaBTests

    Private Shared ReadOnly Property G As Type
        Get
            Return Engine.GetType().Assembly.GetType("RadioComm.ModuleGlobalVariables")
        End Get
    End Property

    Private Header As Form

    Private Function Page(ByVal Name As String) As Form
        SetMember(G, "MA", 4)
        SetMember(G, "CommMode", 4)
        Header = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_Header")), Form)
        SetMember(G, "FormCDMA1X_HeaderPtr", Header)
        Dim P As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_" & Name)), Form)
        If G.GetField("FormCDMA1X_" & Name & "Ptr") IsNot Nothing Then SetMember(G, "FormCDMA1X_" & Name & "Ptr", P)
        P.Show()
        ClearLog()
        Return P
    End Function

    Private Function Cmds() As String()
        Return Sent().Where(Function(L) L.StartsWith("QC|") AndAlso Not L.Contains("Buffer")).ToArray()
    End Function

    Private Function Status() As String
        Return CStr(Ctl(Header, "txtStatus").Text)
    End Function

    ' One button of each remaining FTM page, with what it sends.
    <Theory>
    <InlineData("FTM3", "cmdGetCAGCRX", "QC|FTM_GSM_GET_RSSI|00000000")>
    <InlineData("FTM7", "ButtonWLANDLNormalFW", "QC|FTM_WLAN_DL_FW|0100")>
    <InlineData("FTM9", "ButtonMBPGetRSSI", "QC|FTM_MF_GET_RSSI|")>
    <InlineData("FTM10", "ButtonLoadRFNV", "QC|FTM_LOAD_RF_NV|FFFF")>
    <InlineData("FTM11", "ButtonStartGSMMode", "QC|FTM_GSM_BER_START_GSM_MODE|00000000")>
    <InlineData("FTM12", "cmdGetSynthLockState", "QC|FTM_WCDMA_GET_SYNTH_LOCK|00")>
    <InlineData("FTM13", "ButtonStopWCDMAMode", "QC|FTM_WCDMA_BER_STOP_WCDMA_MODE|00000000")>
    <InlineData("FTM14", "ButtonEnableRefCalEnable", "QC|FTM_POLAR_ENABLE_POLAR_REF_CAL|01")>
    <InlineData("FTM15", "ButtonReset_All_PLP_Stats", "QC|FTM_MF_NS_RESET_ALL_PLP_STATS|")>
    <InlineData("FTM16", "cmdBTOff", "QC|FTM_BT|00")>
    <InlineData("FTM17", "ButtonAGPSDisableTestMode", "QC|FTM_AGPS_SET_TEST_MODE|00")>
    <InlineData("FTM18", "ButtonRTCStop", "QC|FTM_PMIC_TEST_RTC_RTC_STOP|")>
    <InlineData("FTM20", "ButtonDSPLoopbackOn", "QC|FTM_AUDIO_DSP_LOOPBACK|01")>
    <InlineData("FTM_Tests1", "cmdSetupDTMFDev", "QC|FTM_SET_MODE|0100")>
    Public Sub PageButtonSendsItsCommand(ByVal Name As String, ByVal Button As String, ByVal Expected As String)
        Dim P As Form = Page(Name)
        Click(P, Button)
        Assert.Equal(Expected, Cmds().First())
        Assert.Contains("SUCCESSFUL", Status())
    End Sub

    <Fact>
    Public Sub FTM1SetsTxAgcAndReadsRxAgc()
        Dim P As Form = Page("FTM1")
        Ctl(P, "UpDownSetTxAGC").Value = 300
        Reply("FTM_GET_RX_AGC", "", 8, "0A02")
        Click(P, "cmdGetCAGCRX")
        Assert.Equal({"QC|FTM_SET_PDM|02002C01", "QC|FTM_GET_RX_AGC|0000"}, Cmds())
        Assert.Equal("522", Ctl(P, "txtCAGCRX").Text)
        Assert.Equal("10", Ctl(P, "txtRxAGCNrmlzd").Text)
    End Sub

    <Fact>
    Public Sub FTM1SecondaryReceiverSendsTheSecondaryPathCommands()
        Dim P As Form = Page("FTM1")
        Ctl(P, "RadioButtonSecondaryReceiver").Checked = True
        Ctl(P, "comboLNARange").SelectedIndex = 2
        Click(P, "cmdSetLNARange")
        Ctl(P, "RadioButtonPrimaryReceiver").Checked = True
        Click(P, "cmdSetLNARange")
        Assert.Equal({"QC|FTM_SET_LNA_RANGE_SECPATH|0200", "QC|FTM_SET_LNA_RANGE|0200"}, Cmds())
    End Sub

    <Fact>
    Public Sub FTM2ReadsAndWritesAnNVItem()
        Dim P As Form = Page("FTM2")
        Ctl(P, "comboNVAccess").Items.Add("453, NV_FTM_MODE_I")
        Ctl(P, "comboNVAccess").SelectedIndex = 0
        Reply("NVRead", "C501", 8, "C50101" & New String("0"c, 258))
        Click(P, "cmdReadNVData")
        Assert.Equal("01" & New String("0"c, 254), Ctl(P, "txtNVData").Text)
        Ctl(P, "txtNVData").Text = "02"
        Click(P, "cmdWriteNVData")
        Assert.Equal("QC|NVWrite|C50102" & New String("0"c, 258), Cmds().Last())
    End Sub

    <Fact>
    Public Sub FTM4SetsTheTxDtmfLevelLowByteFirstAndIgnoresTooLargeLevels()
        Dim P As Form = Page("FTM4")
        Ctl(P, "txtTxDTMFLevel").Text = "300"
        Click(P, "cmdSetTxDTMFLevel")
        Ctl(P, "txtTxDTMFLevel").Text = "70000"
        Click(P, "cmdSetTxDTMFLevel")
        Assert.Equal({"QC|FTM_SET_TX_DTMF_LEVEL|2C01"}, Cmds())
    End Sub

    <Fact>
    Public Sub FTM5AssignsTheDedicatedControlChannelAndLogsUntilTheTabStopsIt()
        Dim P As Form = Page("FTM5")
        Ctl(P, "comboRadioCFGFDCC").SelectedIndex = 0
        Click(P, "cmdAssignFDCC")
        Assert.StartsWith("QC|FTM_ASGN_FDCC|030000000A", Cmds().Single())
        Click(P, "cmdEnableLogging")
        Assert.True(Ctl(P, "Timer1").Enabled)
        Assert.True(Ctl(P, "txtTotalFrames").Visible)
        Assert.Contains("QC|SetClearBufferState|False", Sent())
        Invoke(P, "cmdDisableLogging_Click", P, EventArgs.Empty)
        Assert.False(Ctl(P, "Timer1").Enabled)
        Assert.Equal("QC|SetClearBufferState|True", Sent().Last())
    End Sub

    <Fact>
    Public Sub FTM6LogsTheStatsOfTheRevisionLastSetUp()
        Dim P As Form = Page("FTM6")
        Click(P, "cmdEnableLogging")
        Assert.True(Ctl(P, "Timer1").Enabled)
        Assert.NotNull(Ctl(P, "DataGridTCStats").DataSource)
        Click(P, "cmdDisableLogging")
        Ctl(P, "ComboBoxModRTCRevAAckMode").SelectedIndex = 0
        Click(P, "cmdModRTCRevA")
        Click(P, "cmdEnableLogging")
        Assert.True(Ctl(P, "Timer2").Enabled)
        Assert.False(Ctl(P, "Timer1").Enabled)
        Click(P, "cmdModRTC")
        Click(P, "cmdEnableLogging")
        Assert.True(Ctl(P, "Timer1").Enabled)
        Click(P, "cmdDisableLogging")
        Assert.StartsWith("QC|FTM_MOD_RTC_REVA|", Cmds()(0))
        Assert.StartsWith("QC|FTM_MOD_RTC|0401", Cmds()(1))
    End Sub

    ' A Rev 0 packet cut short by the next marker is dropped also after leading data, and the
    ' next whole packet is shown.
    <Fact>
    Public Sub FTM6DropsACutShortRevOPacketAfterLeadingData()
        Dim P As Form = Page("FTM6")
        Click(P, "cmdEnableLogging")
        Dim Marker As String = "1000900190018410"
        Reply("LOG", "", 0, New String("0"c, 800) & Marker & New String("0"c, 400) & Marker & New String("0"c, 48) & "05000000" & New String("0"c, 740))
        Invoke(P, "Timer1_Tick", P, EventArgs.Empty)
        Click(P, "cmdDisableLogging")
        Assert.Equal(5, CInt(Ctl(P, "DataGridTCStats").Item(0, 1)))
    End Sub

    <Fact>
    Public Sub Diag1ShowsThePhoneStatusAndSendsDirectedTestParameters()
        Dim P As Form = Page("Diag1")
        Reply("Status", "", 8, "000000" & "78563412" & New String("0"c, 54) & "1B01" & New String("0"c, 18) & "3200" & "05")
        Click(P, "cmdStatus")
        Assert.Equal("12345678", Ctl(P, "txtStatusESN").Text)
        Assert.Equal("283", Ctl(P, "txtStatusCurrentChan").Text)
        Assert.Equal("50", Ctl(P, "txtStatusRSSI").Text)
        Ctl(P, "comboDirectedTestCode").SelectedIndex = 2
        Ctl(P, "txtDirectedTestParameters").Text = "283"
        Click(P, "cmdDirectedTest")
        Assert.Equal("QC|DirectedTest|02001B0100000000", Cmds().Last())
    End Sub

    ' A word cut short on the line is poked as four bytes, its last ones "00".
    <Fact>
    Public Sub Diag3PeeksTheMemoryViewerAddressesAndPokesAnEditedWord()
        Dim P As Form = Page("Diag3")
        Ctl(P, "txtAddress1").Text = "12345678"
        Reply("Peek", "78563412", 8, "000000000000" & "4142434445464748494A4B4C4D4E4F50")
        Click(P, "cmdMemoryViewer")
        Assert.Equal("QC|Peek|785634121000", Cmds().First())
        Assert.StartsWith("41 42 43", Ctl(P, "txtData1").Text)
        Ctl(P, "txtData1").Text = "41 42 43 44 45 46 47 48 49 4A 4B 4C 4D 4E 4F"
        Click(P, "cmdMemoryViewerSet")
        Assert.Equal("QC|Poke|84563412044D4E4F00", Cmds().Last())
    End Sub

    <Fact>
    Public Sub Diag4ShowsTheFloVersion()
        Dim P As Form = Page("Diag4")
        Reply("MediaFlo_Get_FLO_Version", "", 8, "030201" & "07060504")
        Click(P, "ButtonGet_FLO_Version")
        Assert.Contains("HW Version: 1.2.3", Ctl(P, "RichTextBoxResults").Text)
        Assert.Contains("SW Version: 4.5.6.7", Ctl(P, "RichTextBoxResults").Text)
    End Sub

    <Fact>
    Public Sub LoadCAGCSendsTheStraightLineOrTheSavedCustomTable()
        Dim P As Form = Page("LoadCAGC")
        Click(P, "cmdLoadCAGC")
        Assert.Equal("QC|PhoneT_LoadCAGC|00000000" & String.Concat(Enumerable.Repeat("10", 32)) & "0000" & "0000" & String.Concat(Enumerable.Repeat("10", 16)), Sent().Last())
        Ctl(P, "optLoadCustom").Checked = True
        Assert.True(Ctl(P, "txtTxSlp5").Enabled)
        Ctl(P, "txtTxSlp5").Text = "9"
        Click(P, "cmdSaveValues")
        Ctl(P, "optLoadStraightLine").Checked = True
        Assert.Equal("16", Ctl(P, "txtTxSlp5").Text)
        Ctl(P, "optLoadCustom").Checked = True
        Assert.Equal("9", Ctl(P, "txtTxSlp5").Text)
    End Sub

    <Fact>
    Public Sub PhoneT2SetsTheGpioLevelAndTristate()
        Dim P As Form = Page("PhoneT2")
        Ctl(P, "comboGPIO").SelectedIndex = 3
        Ctl(P, "comboGPIOTristate").SelectedIndex = 2
        Click(P, "cmdSetGPIOHigh")
        Click(P, "cmdSetGPIOLowTristate")
        Click(P, "cmdSetDVTOptionVibOn")
        Assert.Equal({"QC|PhoneT_SetGPIO|030001", "QC|PhoneT_SetGPIOTristate|020000", "QC|PhoneT_SetDVTOption|0600BCBC0333"}, Cmds())
    End Sub

    <Fact>
    Public Sub PhoneT1ReadsTheRssi()
        Dim P As Form = Page("PhoneT1")
        Reply("PhoneT_GetRSSI", "", 8, "2C01")
        Click(P, "cmdGetRSSI")
        Assert.Equal("300", Ctl(P, "txtGetRSSI").Text)
    End Sub

    <Fact>
    Public Sub PhoneTTests1RunsTheTxMuteSetupOnTheChannel()
        Dim P As Form = Page("PhoneT_Tests1")
        Ctl(P, "txtAudioChannel").Text = "383"
        Click(P, "cmdTxMute1")
        Assert.Equal("QC|SetMode|0100", Sent().First(Function(L) L.StartsWith("QC|")))
        Assert.Contains("QC|PhoneT_SetChannel|7F01", Sent())
    End Sub

    ' A self-test code outside the listed ones is shown as a failure, not the last run's text.
    <Fact>
    Public Sub FTM17ShowsAFailedSelfTestAfterAPassedOne()
        Dim P As Form = Page("FTM17")
        Reply("FTM_AGPS_SELF_TEST", "", 8, "00")
        Click(P, "ButtonAGPSSelfTest")
        Assert.Equal("All tests passed", Ctl(P, "TextBoxAGPSSelfTest").Text)
        Reply("FTM_AGPS_SELF_TEST", "", 8, "03")
        Click(P, "ButtonAGPSSelfTest")
        Assert.Equal("Self test failed, code 03", Ctl(P, "TextBoxAGPSSelfTest").Text)
    End Sub

End Class
