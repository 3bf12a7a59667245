Imports System.Drawing

' 020_Keys as RadioComm starts it (ClassEngine.LoadDll + ClassStartUp.Initialize, modal main
' window); each check presses the window's buttons and reads what the PhoneComm stand-in got.
Public Class KeysTests

    Private Sub Run(ByVal Check As Action(Of Object))
        Dim Failure As Exception = Nothing
        Dim T As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               T.Stop()
                               Dim Form As Windows.Forms.Form = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().LastOrDefault(Function(F) F.GetType().Assembly.GetName().Name = "Keys")
                               Try
                                   Check(Form)
                               Catch ex As Exception
                                   Failure = ex
                               Finally
                                   If Form IsNot Nothing Then Form.Close()
                               End Try
                           End Sub
        T.Start()
        StartApplet("Keys.dll")
        T.Dispose()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ' The commands that reached the phone when Button was pressed.
    Private Function Press(ByVal F As Object, ByVal Button As String) As String()
        ClearLog()
        Click(F, Button)
        Return Sent().Where(Function(L) L.StartsWith("QC|") OrElse L.Split("|"c)(1) = UCase(L.Split("|"c)(1))).ToArray()
    End Function

    <Fact>
    Public Sub KeysArePressedOnThePhone()
        Run(Sub(F)
                Assert.Equal({"P2K|KEYS|05"}, Press(F, "cmdKeys5"))
                Assert.Equal({"P2K|KEYS|01"}, Press(F, "Button3GSM1"))
                Ctl(F, "txtKeyCode").Text = "3e"
                Assert.Equal({"P2K|KEYS|3E"}, Press(F, "cmdKeyCode"))
                ' Press only / release only: one click holds the key, the next lets it go.
                Ctl(F, "optPressOnlyReleaseOnly").Checked = True
                Assert.Equal({"P2K|KEY_PRESS|800E"}, Press(F, "cmdKeysSoftkeyLeft"))
                Assert.Equal(Color.LawnGreen, Ctl(F, "cmdKeysSoftkeyLeft").BackColor)
                Assert.Equal({"P2K|KEY_PRESS|000E"}, Press(F, "cmdKeysSoftkeyLeft"))
                Assert.Equal(SystemColors.Control, Ctl(F, "cmdKeysSoftkeyLeft").BackColor)
                ' The browser key shows its hold on its own button.
                Assert.Equal({"P2K|KEY_PRESS|803D"}, Press(F, "ButtonBrowser"))
                Assert.Equal(Color.LawnGreen, Ctl(F, "ButtonBrowser").BackColor)
                Assert.Equal(SystemColors.Control, Ctl(F, "cmdKeysMessages").BackColor)
                Assert.Equal({"P2K|KEY_PRESS|003D"}, Press(F, "ButtonBrowser"))
                Assert.Equal(SystemColors.Control, Ctl(F, "ButtonBrowser").BackColor)
                Ctl(F, "optPressRelease").Checked = True
                ' With the QC commands chosen the key goes out as a QC key press.
                Ctl(F, "optQCCommands").Checked = True
                Assert.Equal({"QC|KeyPress|0009"}, Press(F, "cmdKeysSoftkeyLeft"))
                Ctl(F, "optMotorolaCommands").Checked = True
                Assert.Equal({"P2K|KEYS|0E"}, Press(F, "cmdKeysSoftkeyLeft"))
            End Sub)
    End Sub

    <Fact>
    Public Sub FlipOpenCloseAndQuery()
        Run(Sub(F)
                Assert.Equal({"P2K|FLIP|40"}, Press(F, "ButtonFLIPOpen"))
                Assert.Equal(Color.LawnGreen, Ctl(F, "ButtonFLIPOpen").BackColor)
                ' Only a plain acknowledgement (6) confirms the flip command.
                Reply("FLIP", "00", 8, "01")
                Assert.Equal({"P2K|FLIP|00"}, Press(F, "ButtonFLIPClosed"))
                Assert.Equal(Color.Red, Ctl(F, "ButtonFLIPClosed").BackColor)
                Assert.Equal(SystemColors.Control, Ctl(F, "ButtonFLIPOpen").BackColor)
                Reply("FLIP", "80", 8, "01")
                Assert.Equal({"P2K|FLIP|80"}, Press(F, "cmdGetFlipState"))
                Assert.Equal(Color.LawnGreen, Ctl(F, "ButtonFLIPOpen").BackColor)
                Assert.Equal(SystemColors.Control, Ctl(F, "ButtonFLIPClosed").BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub DiagMode()
        Run(Sub(F)
                Assert.Equal({"QC|AT_MODE|4154245143444D470D0A"}, Press(F, "ButtonDiagMode"))
            End Sub)
    End Sub

    <Fact>
    Public Sub KeyTestPollsUntilStopped()
        Run(Sub(F)
                Reply("KEY_TEST", "01", 8, "0E")
                ' Stop is pressed while Start is polling.
                Dim T As New Windows.Forms.Timer With {.Interval = 200}
                AddHandler T.Tick, Sub()
                                       T.Stop()
                                       Click(F, "CmdKeyTestStop")
                                   End Sub
                T.Start()
                Dim Polls As String() = Press(F, "cmdKeyTestStart")
                T.Dispose()
                Assert.NotEmpty(Polls)
                Assert.All(Polls, Sub(L) Assert.Equal("P2K|KEY_TEST|01", L))
                Assert.StartsWith("0E" & vbCrLf, Ctl(F, "txtKEY_TEST").Text)
            End Sub)
    End Sub

End Class
