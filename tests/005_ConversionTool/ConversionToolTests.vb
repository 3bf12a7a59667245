' 005_ConversionTool as RadioComm starts it: ClassEngine.LoadDll + ClassStartUp.Initialize, which
' shows the modal main window; each check runs on that window while it is shown.
Public Class ConversionToolTests

    Private Sub Run(ByVal Check As Action(Of Object))
        Dim Failure As Exception = Nothing
        Dim T As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               T.Stop()
                               Dim Form As Windows.Forms.Form = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().LastOrDefault(Function(F) F.GetType().Assembly.GetName().Name = "ConversionTool")
                               Try
                                   Check(Form)
                               Catch ex As Exception
                                   Failure = ex
                               Finally
                                   If Form IsNot Nothing Then Form.Close()
                               End Try
                           End Sub
        T.Start()
        StartApplet("ConversionTool.dll")
        T.Dispose()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ' A button answers PerformClick only while its tab page is shown.
    Private Sub Tab(ByVal F As Object, ByVal Page As String)
        Ctl(F, "TabControl").SelectedTab = Ctl(F, Page)
    End Sub

    Private Sub Band(ByVal F As Object, ByVal Name As String)
        Ctl(F, "cmboBandSelect").Text = Name
    End Sub

    <Fact>
    Public Sub ChannelToFrequencyAndBackPerBand()
        Run(Sub(F)
                Tab(F, "TabPageChanFreq")
                Band(F, "GSM 850")
                Ctl(F, "txtChan2FreqChan").Text = "130"
                Click(F, "cmdChan2Freq")
                Assert.Equal(" 869.6", Ctl(F, "txtChan2FreqRx").Text)
                Assert.Equal(" 824.6", Ctl(F, "txtChan2FreqTx").Text)
                Ctl(F, "txtFreq2ChanFreq").Text = "824.6"
                Ctl(F, "optTx").Checked = True
                Click(F, "cmdFreq2Chan")
                Assert.Equal(" 130", Ctl(F, "txtFreq2ChanResult").Text)
                ' GSM 1800 channel 512 is 1710.2 TX, so 1711 is channel 516.
                Band(F, "GSM 1800")
                Ctl(F, "txtFreq2ChanFreq").Text = "1711"
                Click(F, "cmdFreq2Chan")
                Assert.Equal(" 516", Ctl(F, "txtFreq2ChanResult").Text)
                ' Each band family goes to its own conversion.
                Band(F, "W850 Band 5")
                Ctl(F, "txtChan2FreqChan").Text = "4357"
                Click(F, "cmdChan2Freq")
                Assert.Equal(" 871.4", Ctl(F, "txtChan2FreqRx").Text)
                Band(F, "iDEN")
                Ctl(F, "txtFreq2ChanFreq").Text = "806.025"
                Click(F, "cmdFreq2Chan")
                Assert.Equal(" 2", Ctl(F, "txtFreq2ChanResult").Text)
                Band(F, "CDMA 1900")
                Ctl(F, "optRx").Checked = True
                Ctl(F, "txtFreq2ChanFreq").Text = "1931.25"
                Click(F, "cmdFreq2Chan")
                Assert.Equal(" 25", Ctl(F, "txtFreq2ChanResult").Text)
                ' The combo's own text names no band: nothing is converted.
                Band(F, "Select Band")
                Ctl(F, "txtChan2FreqChan").Text = "5"
                Click(F, "cmdChan2Freq")
                Assert.Equal(" 871.4", Ctl(F, "txtChan2FreqRx").Text)
                Click(F, "cmdClear")
                Assert.Equal("", Ctl(F, "txtChan2FreqChan").Text & Ctl(F, "txtChan2FreqRx").Text & Ctl(F, "txtFreq2ChanResult").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MediaFLOChannelAndFrequency()
        Run(Sub(F)
                Tab(F, "TabPageChanFreq")
                Ctl(F, "txtMFChan2FreqChan").Text = "100"
                Click(F, "cmdMFChan2Freq")
                Assert.Equal(" 475", Ctl(F, "txtMFChan2FreqFreq").Text)
                Ctl(F, "txtFreq2MFChanFreq").Text = "520.02"
                Click(F, "cmdFreq2MFChan")
                Assert.Equal(" 1000", Ctl(F, "txtFreq2MFChanChan").Text)
                ' Switching to hex shows the result again in hex.
                Ctl(F, "rbFreq2MFChanHex").Checked = True
                Assert.Equal("3E8", Ctl(F, "txtFreq2MFChanChan").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FixedPointFormatsToAndFromDecimal()
        Run(Sub(F)
                Tab(F, "TabPageGeneral")
                Dim Rows = {New String() {"5_2", "3", "0C", "F8", "-2"}, New String() {"6_9", "1", "0200", "0400", "2"},
                            New String() {"11_4", "-1", "FFF0", "0030", "3"}, New String() {"4_11", "20", "7FFF", "0800", "1"}}
                For Each R In Rows
                    Ctl(F, "txtDec" & R(0)).Text = R(1)
                    Click(F, "cmdGo" & R(0))
                    Assert.Equal(R(2), Ctl(F, "txtResult" & R(0)).Text)
                    Ctl(F, "txt" & R(0) & "Dec").Text = R(3)
                    Click(F, "cmdGo" & R(0) & "Dec")
                    Assert.Equal(R(4), Ctl(F, "txtResult" & R(0) & "Dec").Text)
                    Click(F, "cmdClear" & R(0))
                    Assert.Equal("", Ctl(F, "txtDec" & R(0)).Text & Ctl(F, "txtResult" & R(0)).Text & Ctl(F, "txt" & R(0) & "Dec").Text & Ctl(F, "txtResult" & R(0) & "Dec").Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub StringFunctionsAndBaseConversion()
        Run(Sub(F)
                Tab(F, "TabPageStrings")
                Ctl(F, "txtString1").Text = "AB"
                Ctl(F, "cmboFunction").SelectedIndex = 4
                Click(F, "cmdExecute")
                Assert.Equal("4142", Ctl(F, "txtDisplay").Text)
                Ctl(F, "cmboFunction").SelectedIndex = 5
                Click(F, "cmdExecute")
                Assert.Equal("00410042", Ctl(F, "txtDisplay").Text)
                Ctl(F, "cmboFunction").SelectedIndex = 0
                Click(F, "cmdExecute")
                Assert.Equal("", Ctl(F, "txtString1").Text & Ctl(F, "txtDisplay").Text)
                ' The box is read in the base that was checked and shown in the new one.
                Ctl(F, "txtBaseConv").Text = "255"
                Ctl(F, "optBaseHex").Checked = True
                Assert.Equal("FF", Ctl(F, "txtBaseConv").Text)
                Ctl(F, "optBaseBin").Checked = True
                Assert.Equal("0000000011111111", Ctl(F, "txtBaseConv").Text)
                Ctl(F, "optBaseDec").Checked = True
                Assert.Equal("255", Ctl(F, "txtBaseConv").Text)
            End Sub)
    End Sub

    ' Values beyond 32 bits take 64 binary digits and come back, a negative one as its two's
    ' complement.
    <Fact>
    Public Sub BaseConversionKeeps64BitValues()
        ModalUi.Run(Sub() ModalUi.WhileModal(Sub() StartApplet("ConversionTool.dll"),
                                             Sub()
                                                 Dim F As Object = Windows.Forms.Application.OpenForms(0)
                                                 Tab(F, "TabPageStrings")
                                                 For Each V As Long In {5000000000, -5000000000}
                                                     Ctl(F, "txtBaseConv").Text = CStr(V)
                                                     Ctl(F, "optBaseBin").Checked = True
                                                     Assert.Equal(Convert.ToString(V, 2).PadLeft(64, "0"c), Ctl(F, "txtBaseConv").Text)
                                                     Ctl(F, "optBaseDec").Checked = True
                                                     Assert.Equal(CStr(V), Ctl(F, "txtBaseConv").Text)
                                                 Next
                                             End Sub))
        Assert.Empty(ModalUi.Messages)
    End Sub

End Class
