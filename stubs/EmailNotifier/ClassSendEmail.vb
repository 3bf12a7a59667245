' Stand-in for EmailNotifier.ClassSendEmail: there is no mail server here, so each message is
' written as a file into the folder "outbox" beside this dll.
Public Class ClassSendEmail

    ' Returns 1 when the message was written, 0 when it could not be.
    Public Function SendEmail(ByVal RecipientList As String, ByVal FromAddress As String, ByVal Subject As String, ByVal Body As String, ByVal Attachments As String) As Integer
        Try
            Dim Outbox As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ClassSendEmail).Assembly.Location), "outbox")
            IO.Directory.CreateDirectory(Outbox)
            Dim FileName As String = IO.Path.Combine(Outbox, Now.ToString("yyyyMMdd_HHmmss_fff") & "_" & Guid.NewGuid.ToString("N").Substring(0, 6) & ".eml")
            IO.File.WriteAllText(FileName, "To: " & RecipientList & vbCrLf & "From: " & FromAddress & vbCrLf & "Subject: " & Subject & vbCrLf & "Attachments: " & Attachments & vbCrLf & vbCrLf & Body & vbCrLf)
            Return 1
        Catch
            Return 0
        End Try
    End Function

End Class
