Imports System.Windows.Forms

' 023's 3G, 3GSM, GSM, Common and TDMA pages (and the old tool screens), each built as
' FormMDIMain.FamilyForm builds it (its header and page created, their Ptr fields set, the page
' shown), a button pressed, then what the PhoneComm stand-in received and what the page shows.
Public Class RadioCommOtherTests

    Private Shared ReadOnly Property G As Type
        Get
            Return Engine.GetType().Assembly.GetType("RadioComm.ModuleGlobalVariables")
        End Get
    End Property

    Private Header As Form

    ' MA: 2 GSM, 3 TDMA, 5 3G, 6 3GSM, 7 Common. Commands go over TCP/IP (no USB check).
    Private Function Page(ByVal MA As Integer, ByVal HeaderName As String, ByVal Name As String) As Form
        SetMember(G, "MA", MA)
        SetMember(G, "CommMode", 4)
        Header = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm." & HeaderName)), Form)
        SetMember(G, HeaderName & "Ptr", Header)
        Dim P As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm." & Name)), Form)
        If G.GetField(Name & "Ptr") IsNot Nothing Then SetMember(G, Name & "Ptr", P)
        P.Show()
        ClearLog()
        Return P
    End Function

    ' The test commands of these names that the phone received (other parts' runs share the log).
    Private Function Cmds(ByVal ParamArray Names() As String) As String()
        Return Sent().Where(Function(L) L.StartsWith("P2K|") AndAlso Names.Contains(L.Split("|"c)(1))).ToArray()
    End Function

    Private Function Status() As String
        Return CStr(Ctl(Header, "txtStatus").Text)
    End Function

    <Fact>
    Public Sub GSM2ReadsAnElementFromDecimalOrHexEntries()
        Dim P As Form = Page(6, "Form3GSM_Header", "Form3GSM_GSM_2")
        Ctl(P, "RadioButtonSTELEMRDELEMDecEntries").Checked = True
        Ctl(P, "TextBoxSTELEMRDELEMElementID").Text = "22"
        Ctl(P, "TextBoxSTELEMRDELEMRecordNumber").Text = "1"
        Ctl(P, "TextBoxSTELEMRDELEMOffset").Text = "0"
        Ctl(P, "TextBoxSTELEMRDELEMLength").Text = "128"
        Reply("RDELEM", "0016", 8, "08ABCD")
        Click(P, "ButtonRDELEM")
        Assert.Equal({"P2K|RDELEM|0016000100000080"}, Cmds("RDELEM"))
        Assert.Equal("ABCD", Ctl(P, "TextBoxSTELEMRDELEMData").Text)
        Assert.Contains("RDELEM", Status())
        Ctl(P, "RadioButtonSTELEMRDELEMHexEntries").Checked = True
        Ctl(P, "TextBoxSTELEMRDELEMElementID").Text = "22"
        ClearLog()
        Click(P, "ButtonRDELEM")
        Assert.Equal("P2K|RDELEM|0022000100000128", Cmds("RDELEM").Single())
    End Sub

    <Fact>
    Public Sub ThreeGPage4SwitchesTheVibratorAndMarksTheState()
        Dim P As Form = Page(5, "Form3G_Header", "Form3G_4")
        Click(P, "cmdVibOn")
        Assert.Equal({"P2K|AUD_CTRL|01"}, Cmds("AUD_CTRL"))
        Assert.NotEqual(Ctl(P, "cmdVibOn").BackColor, Ctl(P, "cmdVibOff").BackColor)
    End Sub

    <Fact>
    Public Sub CIT1LedBoxesSendOnAndOff()
        Dim P As Form = Page(6, "Form3GSM_Header", "Form3GSM_CIT_1")
        Ctl(P, "CheckBoxLEDSFunLightsBlue").Checked = True
        Ctl(P, "CheckBoxLEDSFunLightsBlue").Checked = False
        Ctl(P, "CheckBoxLEDSExtKeypad").Checked = True
        Ctl(P, "CheckBoxLEDSExtKeypad").Checked = False
        Assert.Equal({"P2K|LEDS|1401", "P2K|LEDS|1400", "P2K|LEDS|0501", "P2K|LEDS|0500"}, Cmds("LEDS"))
    End Sub

    <Fact>
    Public Sub ThreeGPage1SendsL1TCommandsPerRadioAccess()
        Dim P As Form = Page(5, "Form3G_Header", "Form3G_1")
        Ctl(P, "txtL1T_TRRCOffset").Text = "16"
        Reply("L1T_TRRC", "01", 8, "55AA")
        Click(P, "cmdL1T_TRRCWCDMA")
        Assert.Equal({"P2K|L1T_TRRC|010010"}, Cmds("L1T_TRRC"))
        Assert.Equal("55AA", Ctl(P, "txtL1T_TRRCResponse").Text)
    End Sub

    <Fact>
    Public Sub ThreeGPage2JoinsItsDspSpiTriggerAndGpioChoices()
        Dim P As Form = Page(5, "Form3G_Header", "Form3G_2")
        Ctl(P, "optGpioWrite").Checked = True
        Ctl(P, "optGpioRead").Checked = True
        Assert.False(Ctl(P, "txtGpioPinValues").Enabled)
        Ctl(P, "optGpioWrite").Checked = True
        Assert.True(Ctl(P, "txtGpioPinValues").Enabled)
    End Sub

    <Fact>
    Public Sub ThreeGPage2ReadsMemoryWithoutTheLastReply()
        Dim P As Form = Page(5, "Form3G_Header", "Form3G_2")
        Ctl(P, "optMEMACSBinary").Checked = True
        Ctl(P, "comboMemacsDevice").SelectedIndex = 1
        Ctl(P, "txtMemacsAddress").Text = "00001000"
        Ctl(P, "txtMemacsNumberDataBytes").Text = "2"
        Reply("MEMACS", "00001000", 8, "ABCD")
        Click(P, "cmdMemacsExecute")
        Click(P, "cmdMemacsExecute")
        Assert.Equal({"P2K|MEMACS|000010000002", "P2K|MEMACS|000010000002"}, Cmds("MEMACS"))
        Assert.Equal("ABCD", Ctl(P, "txtMemacsData").Text)
    End Sub

    <Fact>
    Public Sub CommonPage4ReadsBatteryData()
        Dim P As Form = Page(7, "FormCommon_Header", "FormCommon_P2K_4")
        Reply("BATT", "00", 8, "0123")
        Click(P, "ButtonBATTReadData")
        Assert.Equal({"P2K|BATT|00"}, Cmds("BATT"))
        Assert.Equal("0123", Ctl(P, "TextBoxBATTOutput").Text)
    End Sub

    <Fact>
    Public Sub CommonPage6SetsTheDmbFrequency()
        Dim P As Form = Page(7, "FormCommon_Header", "FormCommon_P2K_6")
        Ctl(P, "TextBoxDMBFrequency").Text = "1000"
        Click(P, "ButtonDMBSetFreq")
        Assert.Equal({"P2K|DMB|03000003E8"}, Cmds("DMB"))
    End Sub

    <Fact>
    Public Sub GSMPage1StartsLoopbackOnChannelLevelAndSlot()
        Dim P As Form = Page(2, "FormGSM_Header", "FormGSM_1")
        Ctl(P, "txtTLPBChannel").Text = "62"
        Ctl(P, "UpDownTLPBPALev").Value = 5
        Ctl(P, "txtTimeSlot").Text = "3"
        Reply("TLPB", "40", 6, "")
        Click(P, "cmdTLPBStart")
        Assert.Equal({"P2K|TLPB|40003E0503"}, Cmds("TLPB"))
        Click(P, "cmdTLPBStop")
        Assert.Equal("P2K|TLPB|0000000000", Cmds("TLPB").Last())
    End Sub

    <Fact>
    Public Sub GSMPage2WritesThenReadsI2C()
        Dim P As Form = Page(2, "FormGSM_Header", "FormGSM_2")
        Ctl(P, "ComboBoxRDWR_I2CBus").SelectedIndex = 0
        Ctl(P, "TextBoxRDWR_I2CSlaveAddress").Text = "A0"
        Ctl(P, "TextBoxRDWR_I2CLength").Text = "2"
        Ctl(P, "TextBoxRDWR_I2CData").Text = "BEEF"
        Ctl(P, "RadioButtonRDWR_I2CWrite").Checked = True
        Click(P, "ButtonRDWR_I2C")
        Ctl(P, "RadioButtonRDWR_I2CRead").Checked = True
        Ctl(P, "TextBoxRDWR_I2CReadLength").Text = "2"
        Reply("RDWR_I2C", "0000", 8, "1234")
        Click(P, "ButtonRDWR_I2C")
        Assert.Equal({"P2K|RDWR_I2C|0001A00002BEEF", "P2K|RDWR_I2C|0000A000020002"}, Cmds("RDWR_I2C"))
        Assert.Equal("1234", Ctl(P, "TextBoxRDWR_I2CData").Text)
        Assert.False(Ctl(P, "TextBoxRDWR_I2CData").Enabled)
    End Sub

    <Fact>
    Public Sub GSMPage3AsksTheHardDiskForItsStatus()
        Dim P As Form = Page(2, "FormGSM_Header", "FormGSM_3")
        Reply("TST_HDD", "03", 8, "0F")
        Click(P, "ButtonTST_HDDGetFSStatus")
        Assert.Equal({"P2K|TST_HDD|03"}, Cmds("TST_HDD"))
        Assert.Equal("0F", Ctl(P, "TextBoxTST_HDDResults").Text)
    End Sub

    <Fact>
    Public Sub GSMCitShowsTheFlipState()
        Dim P As Form = Page(2, "FormGSM_Header", "FormGSM_CIT")
        Reply("FLIP", "80", 8, "01")
        Click(P, "cmdGetFlipState")
        Assert.Equal({"P2K|FLIP|80"}, Cmds("FLIP"))
        Assert.NotEqual(Ctl(P, "cmdSetFlipOpen").BackColor, Ctl(P, "cmdSetFlipClosed").BackColor)
    End Sub

    <Fact>
    Public Sub TDMACitSplitsLongStatusIntoBits()
        Dim P As Form = Page(3, "FormTDMA_Header", "FormTDMA_CIT")
        Reply("LONG_STAT", "00", 8, "A5")
        Click(P, "cmdLongStat")
        Assert.Equal({"P2K|LONG_STAT|00"}, Cmds("LONG_STAT"))
        Assert.Equal("10100101", String.Concat(Enumerable.Range(0, 8).Reverse().Select(Function(I) Ctl(P, "txtLongStatBin" & I).Text)))
        Click(P, "cmdClearLongStat")
        Assert.Equal("", Ctl(P, "txtLongStatBin7").Text)
    End Sub

    <Fact>
    Public Sub GSM3GSMPage3ChecksEfuseReadyToShip()
        Dim P As Form = Page(6, "Form3GSM_Header", "Form3GSM_GSM_3")
        Reply("VERIFY_EFUSE", "01", 8, "00")
        Click(P, "ButtonVERIFY_EFUSEReady2Ship")
        Assert.Equal({"P2K|VERIFY_EFUSE|01"}, Cmds("VERIFY_EFUSE"))
        Assert.Contains("VERIFY_EFUSE", Status())
    End Sub

    <Fact>
    Public Sub TDMATestsSetUpRxResponseOnTheHeaderChannel()
        Dim P As Form = Page(3, "FormTDMA_Header", "FormTDMA_Tests")
        Ctl(Header, "txtLoadSyn").Text = "1000"
        Ctl(P, "txtAudioChannel").Text = "991"
        Click(P, "cmdRxResponse")
        Assert.Equal({"P2K|SUSPEND|00", "P2K|LOAD_SYN|03E800", "P2K|CARRIER|01"}, Cmds("SUSPEND", "LOAD_SYN", "CARRIER", "CP_MODE"))
        Assert.Equal("991", Ctl(Header, "txtLoadSyn").Text)
    End Sub

    <Fact>
    Public Sub TDMATestsSendNothingForAChannelAbove65535()
        Dim P As Form = Page(3, "FormTDMA_Header", "FormTDMA_Tests")
        Ctl(P, "txtAudioChannel").Text = "70000"
        Click(P, "cmdSinad")
        Assert.Empty(Cmds("SUSPEND", "LOAD_SYN"))
    End Sub

    <Fact>
    Public Sub OldGPSScreenStartsSeemLogging()
        Dim P As Form = Page(2, "FormGSM_Header", "FormGPS")
        Ctl(P, "txtGPSLoggingModeUpdateRate").Text = "5"
        Ctl(P, "txtGPSLoggingModeNumberUpdates").Text = "600"
        Reply("GPS", "0200", 8, "00")
        Click(P, "cmdGPSLoggingModeSEEM")
        Assert.Equal({"P2K|GPS|0200050258"}, Cmds("GPS"))
        Assert.NotEqual(Ctl(P, "cmdGPSLoggingModeSEEM").BackColor, Ctl(P, "cmdGPSLoggingModeMMC").BackColor)
    End Sub

    <Fact>
    Public Sub OldKeysScreenPressesAndReleasesAKey()
        Dim P As Form = Page(2, "FormGSM_Header", "FormKeys")
        Ctl(P, "optMotorolaCommands").Checked = True
        Ctl(P, "optPressOnlyReleaseOnly").Checked = True
        Click(P, "cmdKeysVolUp")
        Click(P, "cmdKeysVolUp")
        Assert.Equal({"P2K|KEY_PRESS|8017", "P2K|KEY_PRESS|0017"}, Cmds("KEY_PRESS"))
    End Sub

    <Fact>
    Public Sub OldFactoryInfoScreenReadsTheFactoryElement()
        Dim P As Form = Page(2, "FormGSM_Header", "FormFactoryInfo")
        Ctl(P, "optFromPhone").Checked = True
        Reply("RDELEM", "0016", 8, "08414243")
        Click(P, "cmdFactoryInfo")
        Assert.Equal({"P2K|SUSPEND|00", "P2K|RDELEM|0016000100000080"}, Cmds("SUSPEND", "RDELEM"))
        Assert.Equal("ABC", Ctl(P, "txtFactoryData").Text)
    End Sub

End Class
