Imports System.Windows.Forms

' 012_TouchScreenSimulator started as RadioComm starts it; a click on the display panel touches the phone.
Public Class TouchScreenSimulatorTests

    Private Boxes As New List(Of String)

    ' Runs Act on the applet's form while Initialize holds it open (ShowDialog), then closes it.
    ' A message box that opens meanwhile is closed and its text kept in Boxes.
    Private Sub WhileShown(ByVal Act As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Ran As Boolean = False
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick,
            Sub()
                Dim Open As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
                Dim Box As Form = Open.FirstOrDefault(Function(F) F.GetType().Name = "MessageBoxForm")
                If Box IsNot Nothing Then Boxes.Add(CStr(GetMember(Box, "msgbox_text"))) : Box.Close() : Return
                If Ran Or Open.Count = 0 Then Return
                Ran = True
                Try
                    Act(Open.Last())
                Catch ex As Exception
                    Failure = ex
                End Try
                Open.Last().Close()
            End Sub
        Ticker.Start()
        StartApplet("TouchScreenSimulator.dll")
        Ticker.Dispose()
        If Failure IsNot Nothing Then Throw New Exception("In the form", Failure)
        Assert.True(Ran)
    End Sub

    <Fact>
    Public Sub AClickOnThePanelSendsItsPoint()
        WhileShown(
            Sub(F)
                ClearLog()
                Invoke(Ctl(F, "PictureBox1"), "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 300, 0))
                Assert.Contains("P2K|TOUCH_SCREEN|02000A012C", Sent())
                Assert.Equal("10", Ctl(F, "TextBoxXValue").Text)
                Assert.Equal("300", Ctl(F, "TextBoxYValue").Text)
            End Sub)
    End Sub

End Class
