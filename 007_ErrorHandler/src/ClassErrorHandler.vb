''' <summary>
''' Records an exception to a text log, optionally mails it, and tells the user what to do next.
''' Initialize must run first: it stores this instance in the shared ErrorHandlerPtr, which the
''' module helpers call when they fail, and it reads the pipe-separated name=value settings that the
''' setters also parse through GetTokenValue. SetEmailNotificationState supplies the late-bound mail
''' object and the shared SendEmail flag, which ErrorHandler checks after writing the log.
''' Initialize, UnInitialize and each setter catch their own exceptions and pass them to
''' ErrorHandler, so a failing call returns the numeric default 0 instead of throwing.
''' </summary>
Public Class ClassErrorHandler
    ''' <summary>
    ''' Settings filled by Initialize. An empty FilePath sends the log to the application's startup
    ''' folder, and RecipientList holds the semicolon-joined form built by BuildRecipientList.
    ''' </summary>
    Private AppDefaultDrive, AppName, AppVersion, RecipientList, FilePath As String
    ''' <summary>
    ''' Only a value equal to YES, ignoring case, silences the final message box. Initialize
    ''' overwrites this default, and a missing token leaves an empty string, which still lets
    ''' messages show.
    ''' </summary>
    Private SuppressNotification As String = "NO"
    ''' <summary>
    ''' Expects DataIn like "AppName=Tool|AppVersion=2.1|FilePath=C:\Logs|RecipientList=ops,qa".
    ''' Token names match without regard to case, and any missing token leaves its field empty.
    ''' DataOut is never set. On an exception the function falls through and returns 0.
    ''' </summary>
    Public Function Initialize(ByVal DataIn As String, ByRef DataOut As String) As Integer
        Try
            ''==========================================================================================================
            '' Function		: Initialize
            '' Type			: Public Function
            '' Returns		:  1 successful preparation of operations
            ''				:  0 successful preparation of operations, but some aspet(s) did not 
            ''				   initialize properly and may not work as expected
            '' Description	: This is the initialization that should be called once every.  It is used to allocate resources or setups
            '' Input		: DataIn -  
            ''				: DataOut -
            '' Changes		:
            ''==========================================================================================================

            ErrorHandlerPtr = Me
            ' Used as the log folder whenever FilePath is empty.
            AppDefaultDrive = System.Windows.Forms.Application.StartupPath
            AppName = GetTokenValue(DataIn, "AppName")
            AppVersion = GetTokenValue(DataIn, "AppVersion")
            SuppressNotification = GetTokenValue(DataIn, "SuppressNotification")
            FilePath = GetTokenValue(DataIn, "FilePath")
            RecipientList = BuildRecipientList(GetTokenValue(DataIn, "RecipientList"))

            Return 1

        Catch ex As Exception
            Call ErrorHandler(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Has nothing to release and returns 1.
    ''' </summary>
    Public Function UnInitialize(ByVal DataIn As String, ByRef DataOut As String) As Integer
        Try
            ''===============================================================================
            '' Function(): UnInitialize() 
            '' Type(): Public Function
            '' Returns(): 1 = no errors
            '' Output: DataOut - None
            ''===============================================================================
            Return 1
        Catch ex As Exception
            Call ErrorHandler(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Writes a report of ex to ErrHandler.txt, optionally mails it with extra attachments, then
    ''' shows the user a message. DataIn is turned into text and split on SEPERATOR, and each piece
    ''' is logged as additional information; the callers here pass False, which logs the single line
    ''' "False". DataIn_2 carries ATTACHMENT=path pieces, and Datain_3 is not read. Returns the mail
    ''' call's result when SendEmail is on, 1 when it is off, and 0 if this method itself fails.
    ''' </summary>
    Public Function ErrorHandler(ByVal ex As System.Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        Const FILENAME = "\ErrHandler.txt"

        Dim Results As String
        ' Declared outside the Try so the outer Catch can close a writer that was left open.
        Dim IoFile As System.IO.StreamWriter = Nothing
        ' This becomes True only once the log has been written. It decides whether the user is told
        ' to forward the file.
        Dim TargetFileExisted As Boolean = False
        Dim TargetFileName As String
        Try
            '===============================================================================
            ' Function(): ErrorHandler
            ' Type(): Function 
            '===============================================================================
            ' Pass the exception information which listed below to the Recepient group
            '===============================================================================
            '==============================================================================
            ' Internal Variables Needed 
            Dim strExInnerMessage As String
            Dim strExToString As String
            Dim CurTimeString As String
            Dim UserName, UserDomainName, MachineName, OSVersion As String
            Dim EmailFromAddress As String
            Dim TargetFile() As String
            Dim LocalIP As String
            Dim LocalHostName As String
            Dim HostEntry As System.Net.IPHostEntry
            Dim IPAddresses() As System.Net.IPAddress
            Dim i_HostEntry As Int16
            UserName = Environment.UserName
            UserDomainName = Environment.UserDomainName
            MachineName = Environment.MachineName
            OSVersion = Environment.OSVersion.ToString
            ' The sender address is the Windows user name at a fixed mail domain.
            EmailFromAddress = String.Format("{0}@mail.corp.example", UserName)
            CurTimeString = Date.Now.ToString("MM/dd/yyyy HH:mm:ss")
            LocalIP = ""
            LocalHostName = Net.Dns.GetHostName()
            ' Resolves the local host's own name, and each address it returns is appended as "|IP
            ' address n=addr". Two addresses give two such segments, numbered 0 and 1. If the
            ' lookup fails, control jumps to the outer Catch before any log is written.
            HostEntry = Net.Dns.GetHostEntry(LocalHostName)
            IPAddresses = HostEntry.AddressList
            For i_HostEntry = 0 To IPAddresses.GetUpperBound(0)
                LocalIP = String.Concat(LocalIP, "|IP address ", CStr(i_HostEntry), "=", IPAddresses(i_HostEntry).ToString)
            Next
            strExToString = ex.ToString
            ' Stays "Unknown" when ex has no inner exception.
            strExInnerMessage = "Unknown"
            If ex.InnerException IsNot Nothing Then
                strExInnerMessage = ex.InnerException.Message
            End If

            If FilePath = "" Then
                TargetFileName = AppDefaultDrive & FILENAME
            Else
                TargetFileName = FilePath & FILENAME
            End If
            TargetFile = Split(CStr(DataIn), SEPERATOR)
            '=========================================================================
            ' write information to the FILE-Bug
            '=========================================================================
            Try
                ' Both branches open the file for writing from its start. The StreamWriter path
                ' constructor replaces an existing file's contents, so the log holds only the
                ' latest report.
                If System.IO.File.Exists(TargetFileName) Then
                    IoFile = New System.IO.StreamWriter(TargetFileName)
                Else
                    IoFile = System.IO.File.CreateText(TargetFileName)
                End If
                IoFile.WriteLine(String.Format("RunTime Error in {0}, v{1} at {2}", AppName, AppVersion, CurTimeString))
                IoFile.WriteLine(CRLF)
                IoFile.WriteLine("UserName: " & UserName)
                IoFile.WriteLine("UserDomainName: " & UserDomainName)
                IoFile.WriteLine("MachineName: " & MachineName)
                IoFile.WriteLine("IP Address: " & LocalIP)
                IoFile.WriteLine("OSVersion: " & OSVersion)
                IoFile.WriteLine(CRLF)
                IoFile.WriteLine("ex.TargetSite")
                IoFile.WriteLine(ex.TargetSite)
                IoFile.WriteLine(CRLF)
                IoFile.WriteLine("ex.InnerException.Message")
                IoFile.WriteLine(strExInnerMessage)
                IoFile.WriteLine(CRLF)
                IoFile.WriteLine("ex.ToString")
                IoFile.WriteLine(strExToString)
                IoFile.WriteLine(CRLF)
                IoFile.WriteLine("Environment.StackTrace")
                IoFile.WriteLine(Environment.StackTrace)
                IoFile.WriteLine(CRLF)
                IoFile.WriteLine("Additional Information")

                Dim i As Int16
                For i = 0 To UBound(TargetFile)
                    IoFile.WriteLine(TAB & TargetFile(i) & CRLF)
                Next i
                IoFile.Close()
                ' Reached only when every write has succeeded.
                TargetFileExisted = True
            Catch tempError As Exception
                ' A failed open or write closes what it can and warns the user whatever
                ' SuppressNotification says. It then clears TargetFileName so no log path is
                ' offered as an attachment, and processing goes on to the notification step.
                If IoFile IsNot Nothing Then
                    Try
                        IoFile.Close()
                    Catch
                    End Try
                    IoFile = Nothing
                End If
                Dim MessageText, MessageTitle As String
                MessageText = "Error while creating file for error logging.  Error: " & Err.Description
                MessageTitle = "Error!"

                MsgBox(MessageText, vbCritical, MessageTitle)
                TargetFileName = ""
                TargetFileExisted = False
            End Try

            Results = "An error has occured during your testing process and saved." & CRLF & CRLF
            'Prapare to send attachements if any to the Recepient group
            If DataIn_2 <> Nothing Then
                Dim strArrayAttachment() As String
                strArrayAttachment = Split(CStr(DataIn_2), SEPERATOR)
                Dim j As Int16
                For j = 0 To UBound(strArrayAttachment)
                    ' InStr returns the match position, and any non-zero position counts as True.
                    ' A piece such as "ATTACHMENT=C:\run.log" appends "|C:\run.log", so
                    ' TargetFileName ends up as the log path and every attachment joined by pipes.
                    ' If the log was not written, the result starts with a pipe.
                    If InStr(strArrayAttachment(j), "ATTACHMENT") Then
                        TargetFileName = TargetFileName & "|" & GetTokenValue(strArrayAttachment(j), "ATTACHMENT")
                    End If
                Next j
            End If
            ' SendEmail and EMAILNOTIFIER are shared module state set by
            ' SetEmailNotificationState.
            If SendEmail Then 'If Email Notification state is enabled then send file components.
                Dim SUBJECT As String
                Dim RETVALUE As Int16

                SUBJECT = String.Format("RunTime Error in {0}, v{1} at {2}", AppName, AppVersion, CurTimeString)
                Results = Results & String.Format("UserName: {0}{1}", UserName, CRLF)
                Results = Results & String.Format("UserDomainName: {0}{1}", UserDomainName, CRLF)
                Results = Results & String.Format("MachineName: {0}{1}", MachineName, CRLF)
                Results = Results & String.Format("IP Address: {0}{1}", LocalIP, CRLF)
                Results = Results & String.Format("OSVersion: {0}{1}", OSVersion, CRLF)
                ' The mail body ends with two blank lines followed by the full exception text.
                Results = Results & String.Format("{0}{1}", CRLF & CRLF, strExToString)

                ' A late-bound call on the notifier object, resolved at run time. A non-zero
                ' result selects the "forwarded" message, while zero falls back to asking the user
                ' to send the file.
                RETVALUE = CShort(EMAILNOTIFIER.SendEmail(RecipientList, EmailFromAddress, SUBJECT, Results, TargetFileName))
                If RETVALUE <> 0 Then
                    Results = String.Format("An error has occured during your testing process and fowarded to")
                    Results = Results & String.Format(" the PDO-{0} group for evaluation.{1}", AppName, CRLF & CRLF)
                    Results = Results & String.Format("Please follow up with the PDO-{0} group for final resolution", AppName, CRLF & CRLF)
                Else
                    ' With a zero result and no log file, the message shown is the mail body built
                    ' above.
                    If TargetFileExisted = True Then
                        Results = String.Format("An error has occurred  during your testing process and saved.{0}", CRLF & CRLF)
                        Results = Results & String.Format("Please forward the following file to {0}, {1}" & _
                        " along with a brief description as to when it occured.", RecipientList, CRLF)
                        ' Points the user to the same folder the log was written to.
                        Results = Results & String.Format("{0}{1}\ErrHandler.txt", CRLF & CRLF, If(FilePath = "", AppDefaultDrive, FilePath))
                    End If

                End If
                If UCase(SuppressNotification) <> "YES" Then
                    MsgBox(Results, vbOKOnly, "Exception Error")
                End If
                ' Returns the notifier's value, so callers get 0 when the mail call reported 0.
                Return CInt(RETVALUE)

            Else 'If Email Notification state is disabled then only tell the user to send the error file manually.

                ' Without mail the user is told only about the file, and only when it was actually
                ' written.
                If TargetFileExisted = True Then
                    Results = Results & String.Format("Please forward the following file to {0}, {1}" & _
                    " along with a brief description as to when it occured.", RecipientList, CRLF)
                    Results = Results & String.Format("{0}{1}\ErrHandler.txt", CRLF & CRLF, If(FilePath = "", AppDefaultDrive, FilePath))
                End If
                If UCase(SuppressNotification) <> "YES" Then
                    MsgBox(Results, vbOKOnly, "Exception Error")
                End If

                Return 1
            End If
        Catch tempError1 As Exception
            ' This message appears even when SuppressNotification is YES, and the function then
            ' returns 0.
            If IoFile IsNot Nothing Then
                IoFile.Close()
            End If
            Results = String.Format("An error has occured in ErrorHandler.{0}", CRLF & CRLF)
            If TargetFileExisted = True Then
                Results = Results & String.Format("Please forward the following file to {0}, {1}" & _
                " along with a brief description as to when it occured.", RecipientList, CRLF)
                Results = Results & String.Format("{0}{1}\ErrHandler.txt", CRLF & CRLF, If(FilePath = "", AppDefaultDrive, FilePath))
            End If
            MsgBox(Results, vbOKOnly, "ErrorHandler Exception Error")
        End Try
    End Function
    ''' <summary>
    ''' Replaces only the name and version used in the log header and mail subject. Absent tokens
    ''' become empty.
    ''' </summary>
    Public Function SetAppDetails(ByVal DataIn As String, ByRef DataOut As String) As Integer
        Try
            AppName = GetTokenValue(DataIn, "AppName")
            AppVersion = GetTokenValue(DataIn, "AppVersion")
            Return 1
        Catch ex As Exception
            Call ErrorHandler(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Accepts "RecipientList=ops,qa" and stores the expanded semicolon list. Returns 0 if an
    ''' exception occurs.
    ''' </summary>
    Public Function SetRecipientList(ByVal DataIn As String, ByRef DataOut As String) As Short
        Try
            RecipientList = BuildRecipientList(GetTokenValue(DataIn, "RecipientList"))

            Return 1

        Catch ex As Exception
            Call ErrorHandler(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Stores ObjectPtr in EMAILNOTIFIER before checking the state, so the object is kept even when
    ''' mail ends up disabled. Only an EmailState of exactly ON, in capitals, enables mail. ON
    ''' without an object returns 0 and leaves mail off, and any other value turns mail off and
    ''' returns 1.
    ''' </summary>
    Public Function SetEmailNotificationState(ByVal ObjectPtr As Object, ByVal DataIn As String, ByRef DataOut As String) As Short
        Try
            EMAILNOTIFIER = ObjectPtr
            Dim GetEmailState As String

            GetEmailState = GetTokenValue(DataIn, "EmailState")
            If GetEmailState = "ON" Then
                If EMAILNOTIFIER Is Nothing Then
                    SendEmail = False
                    Return CShort(0)
                End If
                SendEmail = True
            Else
                SendEmail = False
            End If
            Return 1
        Catch ex As Exception
            Call ErrorHandler(ex, False)
        End Try
    End Function
End Class
