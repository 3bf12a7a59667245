Imports System.Drawing

' 026_WLANTester as RadioComm starts it (ClassEngine.LoadDll + ClassStartUp.Initialize, modal main
' window); each check presses the window's buttons and reads what the PhoneComm stand-in got.
' Handlers that judge a data reply by AnsP2K = 6 get it with status 9 (success, data-present bit
' not set), which the applet's CommP2K reports as 6.
Public Class WLANTesterTests

    Private Sub Run(ByVal Check As Action(Of Object))
        Dim Failure As Exception = Nothing
        Dim T As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               T.Stop()
                               Dim Form As Windows.Forms.Form = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().LastOrDefault(Function(F) F.GetType().Assembly.GetName().Name = "WLANTester")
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
        StartApplet("WLANTester.dll")
        T.Dispose()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ' Presses Button with the phone answering Status/HexOut to HexIn; checks that exactly HexIn went
    ' out as a WLAN command and returns the button's colour.
    Private Function Press(ByVal F As Object, ByVal Button As String, ByVal HexIn As String, Optional ByVal HexOut As String = "00", Optional ByVal Status As Integer = 8) As Color
        Reply("WLAN", HexIn, Status, HexOut)
        ClearLog()
        Click(F, Button)
        Assert.Equal({"P2K|WLAN|" & HexIn}, Sent().Where(Function(L) L.StartsWith("P2K|WLAN|")).ToArray())
        Return Ctl(F, Button).BackColor
    End Function

    Private Sub SetText(ByVal F As Object, ByVal ParamArray NameValue() As String)
        For i As Integer = 0 To NameValue.Length - 1 Step 2
            Ctl(F, NameValue(i)).Text = NameValue(i + 1)
        Next
    End Sub

    Private Function Hex(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) Conversion.Hex(AscW(C))))
    End Function

    <Fact>
    Public Sub FirmwareDownloadAndReset()
        ' The family RadioComm saved last decides how the result is read.
        Dim LastSubMA As String = GetSetting("RadioComm", "Settings", "LastSubMA", "")
        Try
            Run(Sub(F)
                    SaveSetting("RadioComm", "Settings", "LastSubMA", "5")
                    ' Without polling a delivered command passes; each download colours its own button.
                    Assert.Equal(Color.LawnGreen, Press(F, "ButtonFWDLNormal", "00010001", "", 6))
                    Assert.Equal(SystemColors.Control, Ctl(F, "ButtonFWDLTest").BackColor)
                    ' With polling the 19th byte of the polled data is the result.
                    Ctl(F, "CheckBoxFWDownloadPoll").Checked = True
                    SetText(F, "TextBoxFWDLFilename", "fw.bin")
                    Reply("POLL", "", 8, New String("0"c, 36) & "00")
                    Assert.Equal(Color.LawnGreen, Press(F, "ButtonFWDLTestFile", "00010002" & Hex("fw.bin"), "", 6))
                    Reply("POLL", "", 8, New String("0"c, 36) & "01")
                    Assert.Equal(Color.Red, Press(F, "ButtonFWDLNormalFile", "00010003" & Hex("fw.bin"), "", 6))
                    ' For the WLAN family (17) the reply byte itself must be 00.
                    SaveSetting("RadioComm", "Settings", "LastSubMA", "17")
                    Assert.Equal(Color.Red, Press(F, "ButtonFWDLTest", "00010000", "", 6))
                    Assert.Equal(Color.LawnGreen, Press(F, "ButtonHardReset", "00020000"))
                    Assert.Equal(Color.Red, Press(F, "ButtonSoftReset", "00020001", "01"))
                    Assert.Equal(SystemColors.Control, Ctl(F, "ButtonHardReset").BackColor)
                End Sub)
        Finally
            SaveSetting("RadioComm", "Settings", "LastSubMA", LastSubMA)
        End Try
    End Sub

    ' A fresh home, no family picked in RadioComm yet: a download goes out as for a family other
    ' than WLAN, with no error box.
    <Fact>
    Public Sub FirmwareDownloadBeforeAFamilyIsPicked()
        If GetSetting("RadioComm", "Settings", "LastSubMA", "?") <> "?" Then DeleteSetting("RadioComm", "Settings", "LastSubMA")
        ModalUi.Messages.Clear()
        Run(Sub(F)
                Dim Boxes As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler Boxes.Tick, Sub() ModalUi.AnswerBoxes()
                Boxes.Start()
                SetText(F, "TextBoxFWDLFilename", "fw.bin")
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonFWDLTestFile", "00010002" & Hex("fw.bin"), "", 6))
                Boxes.Dispose()
            End Sub)
        Assert.Empty(ModalUi.Messages)
    End Sub

    <Fact>
    Public Sub MacAddress()
        Run(Sub(F)
                Press(F, "ButtonMACAddressRead", "0003", "0011223344AA")
                Assert.Equal("0011223344AA", Ctl(F, "TextBoxMacAddress").Text)
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonMACAddressWrite", "00040011223344AA"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PacketCountersAndRSSI()
        Run(Sub(F)
                SetText(F, "TextBoxStartPacketCounterChannel", "6", "TextBoxStartRSSIChannel", "11")
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonStartPacktCounter", "000700000006"))
                Press(F, "ButtonGetPacketCounter", "0008", "0000000A00000002")
                Assert.Equal("10/2", Ctl(F, "TextBoxGetPacketCounterGood").Text & "/" & Ctl(F, "TextBoxGetPacketCounterBad").Text)
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonStartRSSI", "00090000000B"))
                Press(F, "ButtonGetRSSI", "000A", "00000064" & "00000030" & "0000000C" & "00000005")
                Assert.Equal("100/48/12/5", String.Join("/", {"NmbrSamples", "CalcRSSI", "AvgSNR", "AvgNF"}.Select(Function(N) CStr(Ctl(F, "TextBoxGetRSSI" & N).Text))))
            End Sub)
    End Sub

    <Fact>
    Public Sub PowerAndELPMode()
        Run(Sub(F)
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonPowerDownBoth", "000B02"))
                SetText(F, "TextBoxNumberFrames", "300")
                Press(F, "ButtonSetNumberFrames", "000E012C")
                ' Get lights the button of the level the phone reports.
                Press(F, "ButtonPowerLevelGet", "0010", "01")
                Assert.Equal(Color.LawnGreen, Ctl(F, "ButtonPowerLevelPD").BackColor)
                Assert.Equal(Color.Red, Press(F, "ButtonPowerLevelAwake", "001102", "01"))
                Press(F, "ButtonELPModeGet", "0012", "03")
                Assert.Equal(Color.LawnGreen, Ctl(F, "ButtonELPModeLong").BackColor)
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonELPModeShort", "001302"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ChipRegisters()
        Run(Sub(F)
                SetText(F, "TextBoxChipRegisterAddress", "0000ABCD")
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonChipRegisterQuery", "00150000ABCD", "12345678", 9))
                Assert.Equal("12345678", Ctl(F, "TextBoxChipRegisterValue").Text)
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonChipRegisterWrite", "00140000ABCD12345678"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationAndGain()
        Run(Sub(F)
                Press(F, "ButtonSaveCalNVS", "0022")
                SetText(F, "TextBoxStartRadioTuneChannel", "00000007")
                Press(F, "ButtonStartRadioTune", "001800000007")
                Press(F, "ButtonTXCalibrationStart", "001700")
                Press(F, "ButtonTXCalibrationStop", "001701")
                Press(F, "ButtonGainGet", "0020", "0000FFEE")
                Assert.Equal("0000FFEE", Ctl(F, "TextBoxGainData").Text)
                Press(F, "ButtonGainSet", "00210000FFEE")
            End Sub)
    End Sub

    <Fact>
    Public Sub AttributesAndRawData()
        Run(Sub(F)
                Press(F, "ButtonGetAttributes", "0006", "00000001" & "00000006" & "00000010" & "00000003")
                Assert.Equal("Modulated WF|Channel: 6|Power: 16|11M", String.Join("|", {"Waveform", "Channel", "OutputPower", "DataRate"}.Select(Function(N) CStr(Ctl(F, "LabelGetAttr" & N).Text))))
                Ctl(F, "ComboBoxSetAttributesWaveform").SelectedIndex = 1
                Ctl(F, "ComboBoxSetAttributesDataRate").SelectedIndex = 3
                Ctl(F, "ComboBoxSetAttributesFramePattern").SelectedIndex = 1
                Ctl(F, "ComboBoxSetAttributesPreambleType").SelectedIndex = 6
                Ctl(F, "ComboBoxSetAttributesBand").SelectedIndex = 1
                SetText(F, "TextBoxSetAttributesChannel", "6", "TextBoxSetAttributesOutputPower", "16", "TextBoxSetAttributesDutyCycle", "50")
                ' No Preamble (FF) still holds the preamble place when a band follows it.
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonSetAttributes", "0005" & "00000001" & "00000006" & "00000010" & "0032" & "0003" & "00000002" & "FF" & "01"))
                SetText(F, "TextBoxRawDataToRadioData", "ABCD")
                Press(F, "ButtonRawData", "0000ABCD", "0102")
                Assert.Equal("0102", Ctl(F, "TextBoxRawDataFromRadioData").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ScanAndAssociate()
        Run(Sub(F)
                Ctl(F, "ComboBoxScanBSSType").SelectedIndex = 1
                SetText(F, "TextBoxScanChanList1", "1", "TextBoxScanChanList2", "6")
                Dim Block As String = "0014" & "AABBCCDDEEFF" & "02" & "06" & Hex("HomeNet") & "000000"
                Press(F, "ButtonScan", "000C" & "010203040506" & "00000002" & "00000000" & "00000000" & "00000096" & "0106" & New String("0"c, 24), "0001" & Block, 9)
                Dim Shown As String = Ctl(F, "RichTextBoxScan").Text
                For Each Line As String In {"AP Info Block Size: 20", "BSSID - MAC Addr: AA.BB.CC.DD.EE.FF", "BSS Type - Infrastructure", "Channel Number: 6", "SSID: HomeNet"}
                    Assert.Contains(Line, Shown)
                Next
                SetText(F, "TextBoxScanMacAddrorSSID", "AABBCCDDEEFF")
                Assert.Equal(Color.LawnGreen, Press(F, "ButtonScanandAssociate", "000D" & "AABBCCDDEEFF", "00" & "AABBCCDDEEFF" & "02" & "06" & "C8" & "1E" & Hex("HomeNet")))
                Assert.Contains("BSSID: AABBCCDDEEFF", Ctl(F, "RichTextBoxScan").Text)
                Assert.Contains("SSID: HomeNet", Ctl(F, "RichTextBoxScan").Text)
            End Sub)
    End Sub

End Class
