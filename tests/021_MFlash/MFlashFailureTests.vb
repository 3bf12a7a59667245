' A flash that fails (here: a damaged .sbf.gz, so no flash file) is reported as a failure with the
' stand-in's reason, not as a success.
Partial Public Class MFlashTests

    <Fact>
    Public Sub DamagedCompressedFileFailsTheFlash()
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "mf" & Guid.NewGuid.ToString("N") & ".sbf.gz")
        ' No gzip data; its last four bytes, which M-Flash reads as the unpacked length, give 16.
        IO.File.WriteAllBytes(File, {100, 97, 109, 97, 103, 101, 100, 16, 0, 0, 0})
        Assert.Equal("ANS=0|MSG_1=Flash failed: No device or no flash file", RunMFlash(Device, "-f", File, "-cf"))
    End Sub

End Class
