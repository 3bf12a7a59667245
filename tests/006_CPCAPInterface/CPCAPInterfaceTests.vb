Imports System.Windows.Forms

' 006_CPCAPInterface started as RadioComm starts it; a client on this machine sends register
' requests to its listener (127.0.0.1:55555, as the code names it) and gets the answers.
Public Class CPCAPInterfaceTests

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
        StartApplet("CPCAP_Interface.dll")
        Ticker.Dispose()
        If Failure IsNot Nothing Then Throw New Exception("In the form", Failure)
        Assert.True(Ran)
    End Sub

    ' One request on one connection, as the TI tool sends it; retried while the listener is not up.
    Private Function Ask(ByVal Request As String) As String
        For Attempt As Integer = 1 To 100
            Try
                Using Client As New Net.Sockets.TcpClient("127.0.0.1", 55555)
                    Dim Stream As Net.Sockets.NetworkStream = Client.GetStream()
                    Stream.ReadTimeout = 5000
                    Stream.Write(Text.Encoding.ASCII.GetBytes(Request), 0, Request.Length)
                    Dim Buffer(1023) As Byte
                    Dim Count As Integer = Stream.Read(Buffer, 0, Buffer.Length)
                    If Count > 0 Then Return Text.Encoding.ASCII.GetString(Buffer, 0, Count)
                End Using
            Catch ex As Exception When TypeOf ex Is Net.Sockets.SocketException Or TypeOf ex Is IO.IOException
            End Try
            Threading.Thread.Sleep(50)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ReadAndWriteRequestsBecomeRegisterCommands()
        WhileShown(
            Sub(F)
                Reply("RDWR_SPI", "00001A", 8, "0000001234")
                ClearLog()
                Assert.Equal("x, 00, 0x1A, 0x1234", Ask("x, 00, 0x1A, 0x00"))
                Reply("RDWR_SPI", "01001A", 6, "")
                Assert.Equal("x, 01, 0x1A, 0x5C", Ask("x, 01, 0x1A, 0x5C"))
                Assert.Equal({"P2K|RDWR_SPI|00001AFF000000", "P2K|RDWR_SPI|01001AFF00005C"}, Sent().Where(Function(L) L.StartsWith("P2K|RDWR_SPI")).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub ShortRequestsAndFailedCommandsAreAnsweredAsErrors()
        WhileShown(
            Sub(F)
                ClearLog()
                Assert.Equal("Not enough data from TI tool to operate on.", Ask("x, 00, 0x1A"))
                Reply("RDWR_SPI", "010020", 3, "")
                Assert.Equal("x, 01, 0x20,ERROR", Ask("x, 01, 0x20, 0x01"))
                Assert.Equal({"P2K|RDWR_SPI|010020FF000001"}, Sent().Where(Function(L) L.StartsWith("P2K|RDWR_SPI")).ToArray())
            End Sub)
    End Sub

    ' The Android methods send a 16-bit mask: FFFF, or the register's entry in CPCAPMaskLookup.txt.
    <Fact>
    Public Sub AndroidMethodsSendTheRegisterMask()
        Dim MaskFile As String = IO.Path.Combine(AppsDir, "CPCAPMaskLookup.txt")
        Dim Shipped As String = IO.File.ReadAllText(MaskFile)
        IO.File.WriteAllText(MaskFile, Shipped & "001A,00F0,0F00" & vbNewLine)
        Try
            WhileShown(
                Sub(F)
                    Reply("RDWR_SPI", "00000", 8, "0BCD")
                    ClearLog()
                    Ctl(F, "RadioButtonAndroidMethodFFFFMask").Checked = True
                    Assert.Equal("x, 00, 0x1A, 0x0BCD", Ask("x, 00, 0x1A, 0x00"))
                    Ask("x, 01, 0x1A, 0x5C")
                    Ctl(F, "RadioButtonAndroidMethodLookupTableMask").Checked = True
                    Ask("x, 00, 0x1A, 0x00")
                    Ask("x, 01, 0x1A, 0x5C")
                    Ask("x, 00, 0x1B, 0x00")
                    Ctl(F, "RadioButtonLJMethod").Checked = True
                    Assert.Equal({"000000001AFFFF0000", "000001001AFFFF005C", "000000001A0F000000", "000001001A00F0005C", "000000001BFFFF0000"}, Sent().Where(Function(L) L.StartsWith("P2K|RDWR_SPI")).Select(Function(L) L.Substring(13)).ToArray())
                End Sub)
        Finally
            IO.File.WriteAllText(MaskFile, Shipped)
        End Try
    End Sub

End Class
