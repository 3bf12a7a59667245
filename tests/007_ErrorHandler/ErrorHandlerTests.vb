Imports System.Reflection

' 007_ErrorHandler as its callers use it: Initialize, then ErrorHandler(ex, notes).
Public Class ErrorHandlerTests

    Private Function NewHandler(ByVal LogFolder As String) As Object
        Dim Handler As Object = Assembly.LoadFrom(IO.Path.Combine(OutDir, "ErrorHandler.dll")).CreateInstance("ErrorHandler.ClassErrorHandler")
        Assert.Equal(1, Handler.Initialize("AppName=Tester|AppVersion=1.2|SuppressNotification=YES|FilePath=" & LogFolder & "|RecipientList=user01,b@corp.example", ""))
        Return Handler
    End Function

    <Fact>
    Public Sub ErrorReportIsWrittenToTheLogFile()
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "eh" & Guid.NewGuid.ToString("N"))).FullName
        Dim Handler As Object = NewHandler(Folder)
        Assert.Equal(1, Handler.ErrorHandler(New InvalidOperationException("boom"), "first note" & "Û" & "second note"))
        Dim Report As String = IO.File.ReadAllText(IO.Path.Combine(Folder, "ErrHandler.txt"))
        Assert.Contains("Tester", Report)
        Assert.Contains("boom", Report)
        Assert.Contains("first note", Report)
        Assert.Contains("second note", Report)
    End Sub

    <Fact>
    Public Sub WithEmailOnTheReportGoesToTheNotifier()
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "eh" & Guid.NewGuid.ToString("N"))).FullName
        Dim Handler As Object = NewHandler(Folder)
        ' "ON" without a notifier is refused and leaves e-mail off.
        Assert.Equal(0, CInt(Handler.SetEmailNotificationState(Nothing, "EmailState=ON", "")))
        Dim Notifier As Object = Assembly.LoadFrom(IO.Path.Combine(OutDir, "EmailNotifier.dll")).CreateInstance("EmailNotifier.ClassSendEmail")
        Assert.Equal(1, CInt(Handler.SetEmailNotificationState(Notifier, "EmailState=ON", "")))
        Dim Outbox As String = IO.Path.Combine(OutDir, "outbox")
        Dim Before As Integer = If(IO.Directory.Exists(Outbox), IO.Directory.GetFiles(Outbox).Length, 0)
        Assert.Equal(1, Handler.ErrorHandler(New InvalidOperationException("mailed"), "note"))
        Dim Mail As String = IO.File.ReadAllText(IO.Directory.GetFiles(Outbox).OrderBy(Function(F) IO.File.GetLastWriteTime(F)).Last())
        Assert.Equal(Before + 1, IO.Directory.GetFiles(Outbox).Length)
        Assert.Contains("user01@corp.example;b@corp.example", Mail)
        Assert.Contains("RunTime Error in Tester", Mail)
        Assert.Contains("mailed", Mail)
    End Sub

End Class
