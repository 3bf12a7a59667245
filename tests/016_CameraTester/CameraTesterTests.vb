Imports System.Windows.Forms

' 016_CameraTester started as RadioComm starts it: take a picture, download one, save it.
Public Class CameraTesterTests

    Private Boxes As New List(Of String)
    Private SaveAs As String

    ' Runs Act on the applet's form while Initialize holds it open (ShowDialog), then closes it.
    ' A message box that opens meanwhile is closed and its text kept in Boxes; a file dialog gets
    ' SaveAs as the file the user picked.
    Private Sub WhileShown(ByVal Act As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Ran As Boolean = False
        Dim Closed As New List(Of Form)
        Dim DialogTicks As Integer = 0
        Dim Ticker As New Timer With {.Interval = 50}
        Dim Watcher As New Timer With {.Interval = 50}
        ' Mono does not re-enter a timer's Tick, so a second timer closes what Act opens.
        AddHandler Watcher.Tick,
            Sub()
                Dim Open As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
                Dim Box As Form = Open.Skip(1).LastOrDefault()
                If Box Is Nothing Then Return
                If Box.GetType().Name = "MessageBoxForm" Then
                    Boxes.Add(CStr(GetMember(Box, "msgbox_text")))
                Else
                    ' The file dialog lists its folder on a worker thread: let it finish first.
                    Ctl(Open(0), "SaveFileDialog1").FileName = SaveAs
                    DialogTicks += 1
                    If DialogTicks < 20 Then Return
                End If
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
        StartApplet("CameraTester.dll")
        Ticker.Dispose()
        Watcher.Dispose()
        Closed.ForEach(Sub(Box) Box.Dispose())
        If Failure IsNot Nothing Then Throw New Exception("In the form", Failure)
        Assert.True(Ran)
    End Sub

    ' External camera, BP side, path /a/temp.jpg, download by FSAC dump, no waits.
    Private Sub Prepare(ByVal F As Form)
        SetMember(ModuleType(F.GetType().Assembly, "ModuleGlobalVariables"), "MA", 2)
        Ctl(F, "comboCameraResolution").SelectedIndex = 1
        Ctl(F, "txtViewfinderTime").Text = "0"
        Ctl(F, "txtStoreTime").Text = "0"
        Ctl(F, "checkExternal").Checked = True
        Ctl(F, "checkBP").Checked = True
        Ctl(F, "chkUseDefaultLocation").Checked = False
        Ctl(F, "txtPathFile").Text = "/a/temp.jpg"
        Ctl(F, "chkFSACDump").Checked = True
        Reply("TST_CAMERA", "", 8, "00")
        Reply("FSAC", "0000000C", 8, "00" & New String("0"c, 14) & "00000001")
        ' The dump's one block comes back as unsolicited data: header, block number 01, the picture.
        Dim Jpeg As New IO.MemoryStream
        Using Picture As New Drawing.Bitmap(8, 8)
            Picture.Save(Jpeg, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Assert.InRange(Jpeg.Length, 1, 1024)
        Phone.AddReply("POLL", "", 0, "04A040200000001" & BitConverter.ToString(Jpeg.ToArray()).Replace("-", ""))
    End Sub

    Private Shared ReadOnly PathHex As String = "2F612F74656D702E6A7067"

    <Fact>
    Public Sub TakePictureDownloadsAndShowsIt()
        WhileShown(
            Sub(F)
                Prepare(F)
                ClearLog()
                Click(F, "cmdCameraTakePicture")
                Assert.Equal({"P2K|SUSPEND|00", "P2K|TST_CAMERA|000101", "P2K|TST_CAMERA|0100" & PathHex & "00", "P2K|FSAC|0000000C00000400" & PathHex & "00", "P2K|FSAC|00000005" & PathHex & "00", "P2K|TST_CAMERA|000000"}, Sent().Where(Function(L) L.Split("|"c)(1).ToUpper() = L.Split("|"c)(1)).ToArray())
                Assert.Equal(New Drawing.Size(8, 8), Ctl(F, "CameraPicture").Image.Size)
                Assert.True(Ctl(F, "SaveToFile").Enabled)
                Assert.Single(Boxes)
            End Sub)
    End Sub

    ' The code reads an earlier run's temp.txt first.
    Private Sub DownloadOnly(ByVal F As Form)
        Dim TempTxt As String = IO.Path.Combine(OutDir, "temp.txt")
        If Not IO.File.Exists(TempTxt) Then IO.File.WriteAllText(TempTxt, "")
        Click(F, "cmdDownloadOnly")
    End Sub

    <Fact>
    Public Sub DownloadOnlyFetchesThePictureAgain()
        WhileShown(
            Sub(F)
                Prepare(F)
                ClearLog()
                DownloadOnly(F)
                Assert.Equal({"P2K|SUSPEND|00", "P2K|FSAC|0000000C00000400" & PathHex, "P2K|FSAC|00000005" & PathHex}, Sent().Where(Function(L) L.Split("|"c)(1).ToUpper() = L.Split("|"c)(1)).ToArray())
                Assert.Equal(New Drawing.Size(8, 8), Ctl(F, "CameraPicture").Image.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveToFileWritesThePictureShown()
        SaveAs = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "ct" & Guid.NewGuid.ToString("N"))).FullName, "picture.jpg")
        WhileShown(
            Sub(F)
                Prepare(F)
                DownloadOnly(F)
                Click(F, "SaveToFile")
            End Sub)
        Using Saved As Drawing.Image = Drawing.Image.FromFile(SaveAs)
            Assert.Equal(New Drawing.Size(8, 8), Saved.Size)
        End Using
        IO.File.Delete(SaveAs)
    End Sub

    <Fact>
    Public Sub FailuresStopThePictureWithAMessage()
        WhileShown(
            Sub(F)
                Prepare(F)
                ClearLog()
                Ctl(F, "comboCameraResolution").SelectedIndex = -1
                Click(F, "cmdCameraTakePicture")
                Assert.Empty(Sent().Where(Function(L) L.Contains("TST_CAMERA")))
                Ctl(F, "comboCameraResolution").SelectedIndex = 1
                Reply("TST_CAMERA", "0001", 6, "")
                Click(F, "cmdCameraTakePicture")
                Assert.DoesNotContain(Sent(), Function(L) L.Contains("FSAC"))
                Reply("TST_CAMERA", "", 8, "00")
                Reply("FSAC", "00000001", 8, "")
                Ctl(F, "chkFSACDump").Checked = False
                Click(F, "cmdCameraTakePicture")
                Assert.Equal({"Select a resolution to use and try again.", "TST_CAMERA command to Start Viewfinder failed.", "FSAC read command is no longer returning data and is also not sending the EOF notice."}, Boxes.Where(Function(B) Not B.StartsWith("Position")).ToArray())
                Assert.Null(Ctl(F, "CameraPicture").Image)
            End Sub)
    End Sub

End Class
