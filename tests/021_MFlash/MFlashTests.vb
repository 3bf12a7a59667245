Imports System.Windows.Forms

' 021_MFlash as a user starts it (mono out/MFlash.exe with its options), over the M-FlashAPI
' stand-in; its device comes from the setting MFLASH_DEVICE.
Public Class MFlashTests

    Private Const Device As String = "DEVID=1|DEVTYPE=07|DEVPRODSTRDESC=Test phone|DEVSN=35123|DEVBPSWVERS=R1|"

    ' This machine has the J# redistributable that M-Flash looks for (stubs/vjslib stands in for it).
    Shared Sub New()
        Using Key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\VJSharpRedist")
            Key.SetValue("DisplayName", "Microsoft Visual J# 2.0 Redistributable Package")
        End Using
    End Sub

    Private Shared Function FlashFile() As String
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "mf" & Guid.NewGuid.ToString("N") & ".sbf")
        IO.File.WriteAllBytes(File, Enumerable.Range(0, 3000).Select(Function(I) CByte(I Mod 251)).ToArray())
        Return File
    End Function

    ' Runs M-Flash with Args; returns what it wrote on its standard output.
    Private Shared Function RunMFlash(ByVal DeviceSetting As String, ByVal ParamArray Args() As String) As String
        Dim Start As New ProcessStartInfo("mono", "MFlash.exe " & String.Join(" ", Args)) With {.WorkingDirectory = OutDir, .UseShellExecute = False, .RedirectStandardOutput = True}
        Start.EnvironmentVariables("MONO_IOMAP") = "all"
        Start.EnvironmentVariables("MFLASH_DEVICE") = DeviceSetting
        Using P As Process = Process.Start(Start)
            Dim Output As Threading.Tasks.Task(Of String) = P.StandardOutput.ReadToEndAsync()
            If Not P.WaitForExit(40000) Then P.Kill()
            Return Output.Result
        End Using
    End Function

    <Fact>
    Public Sub CommandLineFlashesTheConnectedDevice()
        Assert.Contains("ANS=1|MSG_1=SUCCESS", RunMFlash(Device, "-f", FlashFile(), "-cf"))
    End Sub

    <Fact>
    Public Sub MissingFlashFileIsReportedAndEndsTheRun()
        Dim Missing As String = IO.Path.Combine(IO.Path.GetTempPath(), "none" & Guid.NewGuid.ToString("N") & ".sbf")
        Assert.Equal("ANS=0|ERROR_1=Flashfile: " & Missing & " has either invalid permissions or cannot be loaded.", RunMFlash(Device, "-f", Missing, "-cf"))
    End Sub

    <Fact>
    Public Sub WithoutADeviceTheRunTimesOut()
        Assert.Equal("ANS=0|ERROR_1=Enumeration Timeout Occured of 10 seconds", RunMFlash("", "-f", FlashFile(), "-cf"))
    End Sub

    ' In-process: FormImageSelect as M-Flash opens it. Message boxes met on the way (the test
    ' runner is not M-Flash, so its version lookup complains) are closed; the file dialog is answered.
    <Fact>
    Public Sub SelectImagesShowsTheChosenFileAndTheDevices()
        Dim File As String = FlashFile()
        Dim Failure As Exception = Nothing
        Dim T As New Threading.Thread(Sub()
                                          Dim F As Form = Nothing
                                          Dim Answer As New Timer With {.Interval = 200}
                                          AddHandler Answer.Tick, Sub()
                                                                      For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(X) X IsNot F AndAlso X.Visible AndAlso Not X.GetType.FullName.StartsWith("System.Windows.Forms.CommonDialog")).ToList()
                                                                          Box.Close()
                                                                      Next
                                                                  End Sub
                                          Answer.Start()
                                          Try
                                              Dim Asm As Reflection.Assembly = Reflection.Assembly.LoadFrom(IO.Path.Combine(OutDir, "MFlash.exe"))
                                              SetMember(ModuleType(Asm, "ModuleGlobalVariables"), "AllDeviceList", Device)
                                              F = Activator.CreateInstance(Asm.GetType("M_Flash.FormImageSelect"))
                                              F.Show()
                                              AnswerFileDialog(File)
                                              Click(F, "ButtonBrowse1")
                                              Assert.Equal(File, Ctl(F, "TextBoxImage1").Text)
                                              Assert.Equal(Device, Ctl(F, "TextBoxImage2").Text)
                                              Click(F, "ButtonOK")
                                              Assert.False(F.Visible)
                                          Catch ex As Exception
                                              Failure = ex
                                          End Try
                                      End Sub)
        T.SetApartmentState(Threading.ApartmentState.STA)
        T.Start()
        Assert.True(T.Join(60000))
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

End Class
