Imports System.Drawing

' 010_GPSTester as RadioComm starts it (ClassEngine.LoadDll + ClassStartUp.Initialize, modal main
' window); each check presses the window's buttons and reads what the PhoneComm stand-in got.
Public Class GPSTesterTests

    Private Sub Run(ByVal Check As Action(Of Object))
        Dim Failure As Exception = Nothing
        Dim T As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               T.Stop()
                               Dim Form As Windows.Forms.Form = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().LastOrDefault(Function(F) F.GetType().Assembly.GetName().Name = "GPSTester")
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
        StartApplet("GPSTester.dll")
        T.Dispose()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Function Press(ByVal F As Object, ByVal Button As String, ByVal HexIn As String, ByVal HexOut As String) As Color
        Reply("GPS", HexIn, 8, HexOut)
        ClearLog()
        Click(F, Button)
        Assert.Equal({"P2K|GPS|" & HexIn}, Sent().Where(Function(L) L.StartsWith("P2K|GPS|")).ToArray())
        Return Ctl(F, Button).BackColor
    End Function

    <Fact>
    Public Sub PowerAndTestMode()
        Run(Sub(F)
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGPSNormalPowerControl", "0000", "00"))
                Assert.Equal(Color.Red, Press(F, "cmdGPSBatteryPowerControl", "0002", "01"))
                Assert.Equal(SystemColors.Control, Ctl(F, "cmdGPSNormalPowerControl").BackColor)
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGPSTestModeEnter", "05", "00"))
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGPSTestModeExit", "06", "00"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LoggingOnAndOff()
        Run(Sub(F)
                Ctl(F, "txtGPSLoggingModeUpdateRate").Text = "10"
                Ctl(F, "txtGPSLoggingModeNumberUpdates").Text = "600"
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGPSLoggingModeSEEM", "02000A0258", "00"))
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGPSLoggingModeMMC", "02010A0258", "00"))
            End Sub)
    End Sub

    <Fact>
    Public Sub GeolocationRequestShowsTheFix()
        Run(Sub(F)
                ' Metres: 10 m is k = ln(2) / ln(1.1) = 7.
                Ctl(F, "optGeolocationM").Checked = True
                Ctl(F, "txtGPSGeolocationAccuracy").Text = "10"
                Ctl(F, "txtGPSGeolocationResponseTime").Text = "30"
                Press(F, "cmdGPSGeolocationBasic", "0101071E", "00" & "01" & "0000000A" & "00000014" & "01" & "0064" & "05060708" & "09" & "000A000B000C")
                Assert.Equal("Success|South|10|20|Depth|100|9|12", String.Join("|", {"Result", "Direction", "Latitude", "Longitude", "DirectionofAltitude", "Altitude", "Confidence", "GPSTime"}.Select(Function(N) CStr(Ctl(F, "txtGPSGeolocation" & N).Text))))
                ' 3GPP sends the accuracy as it is; a failed fix shows its status and clears the fields.
                Ctl(F, "optGeolocation3GPP").Checked = True
                Ctl(F, "txtGPSGeolocationAccuracy").Text = "20"
                Press(F, "cmdGPSGeolocationMinimal", "0100141E", "05")
                Assert.Equal("Fail w/: 05", Ctl(F, "txtGPSGeolocationResult").Text)
                Assert.Equal("", Ctl(F, "txtGPSGeolocationLatitude").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub GAMGeolocationSessionTypes()
        Run(Sub(F)
                Ctl(F, "txtGAMStartGeolocationHorAcc").Text = "5"
                Ctl(F, "txtReportingInterval").Text = "60"
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGAMStartGEolocation", "0C00050000003C00", "00"))
                ' Motion protection enables its interval and threshold choices.
                Ctl(F, "chkMotionProtection").Checked = True
                Assert.True(Ctl(F, "comboMeasurementInterval").Enabled)
                Assert.False(Ctl(F, "txtReportingInterval").Enabled)
                Ctl(F, "comboMeasurementInterval").SelectedIndex = 2
                Ctl(F, "comboChangeThreshold").SelectedIndex = 10
                Ctl(F, "chkEmergencyPriority").Checked = True
                Press(F, "cmdGAMStartGEolocation", "0C0105020A01", "00")
                Ctl(F, "chkPeriodic").Checked = True
                Assert.False(Ctl(F, "comboMeasurementInterval").Enabled)
                Assert.Equal(Color.Red, Press(F, "cmdGAMStopGeolocation", "0D", "01"))
            End Sub)
    End Sub

    <Fact>
    Public Sub GAMAssistDataAndLogging()
        Run(Sub(F)
                Ctl(F, "comboGPSAssistData").SelectedIndex = 3
                Ctl(F, "txtGAMGPSAssistData").Text = "0102030405060708"
                Press(F, "cmdGAMGPSAssistData", "0B030102030405060708", "00")
                Ctl(F, "txtGAMLoggingMessageType").Text = "0000ABCD"
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGAMLoggingRTA", "02000000ABCD", "00"))
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGAMLoggingStop", "02030000ABCD", "00"))
                Press(F, "cmdGAMGPSReset", "0A", "00")
            End Sub)
    End Sub

    <Fact>
    Public Sub TCXOAndColdStart()
        Run(Sub(F)
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGAMReadTCXO", "0E", "001234"))
                Assert.Equal("1234", Ctl(F, "txtTCXO").Text)
                Press(F, "cmdGAMStoreTCXO", "0F1234", "00")
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGAMColdStartEnable", "1001", "00"))
                Assert.Equal(Color.LawnGreen, Press(F, "cmdGAMColdStartOneShot", "1000", "00"))
                Assert.Equal(SystemColors.Control, Ctl(F, "cmdGAMColdStartEnable").BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankInputIsRefusedWithItsMessage()
        Run(Sub(F)
                Dim Boxes As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler Boxes.Tick, Sub() ModalUi.AnswerBoxes()
                Boxes.Start()
                ModalUi.Messages.Clear()
                Ctl(F, "txtGPSLoggingModeUpdateRate").Text = ""
                Click(F, "cmdGPSLoggingModeMMC")
                Ctl(F, "txtGPSCNOTrackingFrequency").Text = "x"
                Click(F, "cmdGPSCNOTrackingTest")
                Boxes.Dispose()
                Assert.Equal({"Incorrect Update Rate.", "Incorrect Frequency."}, ModalUi.Messages.ToArray())
                Assert.Empty(Sent().Where(Function(L) L.StartsWith("P2K|GPS|")))
            End Sub)
    End Sub

End Class
