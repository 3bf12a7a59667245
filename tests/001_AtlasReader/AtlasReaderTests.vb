Imports System.Windows.Forms

' 001_AtlasReader started as RadioComm starts it: read and write the chip's registers.
Public Class AtlasReaderTests

    Private Boxes As New List(Of String)

    ' Runs Act on the applet's form while Initialize holds it open (ShowDialog), then closes it.
    ' A message box that opens meanwhile is closed and its text kept in Boxes.
    Private Sub WhileShown(ByVal Act As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Ran As Boolean = False
        Dim Closed As New List(Of Form)
        Dim Ticker As New Timer With {.Interval = 50}
        Dim Watcher As New Timer With {.Interval = 50}
        ' Mono does not re-enter a timer's Tick, so a second timer closes what Act opens.
        AddHandler Watcher.Tick,
            Sub()
                Dim Open As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
                Dim Box As Form = Open.Skip(1).LastOrDefault()
                If Box Is Nothing Then Return
                If Box.GetType().Name = "MessageBoxForm" Then Boxes.Add(CStr(GetMember(Box, "msgbox_text")))
                Box.Close()
                Closed.Add(Box)
            End Sub
        AddHandler Ticker.Tick,
            Sub()
                Dim Open As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
                If Ran Or Open.Count = 0 Then Return
                Ran = True
                Try
                    Act(Open(0))
                Catch ex As Exception
                    Failure = ex
                End Try
                Open(0).Close()
            End Sub
        Watcher.Start()
        Ticker.Start()
        StartApplet("AtlasReader.dll")
        Ticker.Dispose()
        Watcher.Dispose()
        Closed.ForEach(Sub(Box) Box.Dispose())
        If Failure IsNot Nothing Then Throw New Exception("In the form", Failure)
        Assert.True(Ran)
    End Sub

    ' The group box of register Index: Read/Write/Clear buttons, value box and its bit rows.
    Private Function Register(ByVal F As Form, ByVal Index As Integer) As Object
        Return GetMember(GetMember(F, "_ChipsetDisplay"), "_RegDisplay")(Index)
    End Function

    Private Function Bit(ByVal F As Form, ByVal Index As Integer, ByVal Field As Integer) As TextBox
        Return Ctl(GetMember(Register(F, Index), "ElementDisplayList")(Field), "ElementValue")
    End Function

    <Fact>
    Public Sub ReadShowsTheRegisterAndItsFields()
        WhileShown(
            Sub(F)
                Reply("RDWR_SPI", "0000FF00", 8, "0000001234")
                ClearLog()
                Ctl(Register(F, 0), "ReadButton").PerformClick()
                Assert.Equal({"P2K|RDWR_SPI|0000FF00"}, Sent())
                Assert.Equal("001234", Ctl(Register(F, 0), "RecordValuesDisplay").Text)
                Assert.Equal("0010110001001000", String.Concat(Enumerable.Range(0, 16).Select(Function(I) Bit(F, 0, I).Text)))
            End Sub)
    End Sub

    <Fact>
    Public Sub WriteSendsTheFieldsSetAndReadsBack()
        WhileShown(
            Sub(F)
                Reply("RDWR_SPI", "0001FF00", 8, "0000000000")
                Ctl(Register(F, 1), "ReadButton").PerformClick()
                Bit(F, 1, 2).Text = "1"
                Assert.Equal("000004", Ctl(Register(F, 1), "RecordValuesDisplay").Text)
                Reply("RDWR_SPI", "0101FF00", 6, "")
                Reply("RDWR_SPI", "0001FF00", 8, "0000000004")
                ClearLog()
                Ctl(Register(F, 1), "WriteButton").PerformClick()
                Assert.Equal({"P2K|RDWR_SPI|0101FF0000000004", "P2K|RDWR_SPI|0001FF00"}, Sent())
                Assert.Equal("000004", Ctl(Register(F, 1), "RecordValuesDisplay").Text)
                Assert.Empty(Boxes)
            End Sub)
    End Sub

    ' Only answer 6 counts as a written register, 6 or 8 as a read; read-only registers have no Write.
    <Fact>
    Public Sub OnlyTheAnswersTakenAsSuccessCount()
        WhileShown(
            Sub(F)
                Reply("RDWR_SPI", "0001FF00", 8, "0000000000")
                Ctl(Register(F, 1), "ReadButton").PerformClick()
                Reply("RDWR_SPI", "0101FF00", 8, "00000000")
                Bit(F, 1, 3).Text = "1"
                ClearLog()
                Ctl(Register(F, 1), "WriteButton").PerformClick()
                Reply("RDWR_SPI", "0003FF00", 3, "")
                Ctl(Register(F, 3), "ReadButton").PerformClick()
                Assert.Equal({"P2K|RDWR_SPI|0101FF0000000008", "P2K|RDWR_SPI|0003FF00"}, Sent())
                Assert.Equal({"TCMD Error, Unable to perform action.", "TCMD Error, Unable to perform action."}, Boxes)
                Assert.DoesNotContain(DirectCast(Ctl(Register(F, 2), "WriteButton"), Control), DirectCast(Ctl(Register(F, 2), "GroupBox"), GroupBox).Controls.Cast(Of Control))
                Assert.Contains(DirectCast(Ctl(Register(F, 1), "WriteButton"), Control), DirectCast(Ctl(Register(F, 1), "GroupBox"), GroupBox).Controls.Cast(Of Control))
            End Sub)
    End Sub

    ' A hex field drops what is not a hex digit: "0x1F" pasted in the 8-bit Power Cut Timer.
    <Fact>
    Public Sub AHexFieldKeepsOnlyItsHexDigits()
        WhileShown(
            Sub(F)
                Dim Box As TextBox = Ctl(GetMember(Register(F, 14), "ElementDisplayList")(0), "ElementValue")
                Box.Text = "0x1F"
                Assert.Equal("1F", Box.Text)
            End Sub)
    End Sub

End Class
