' The routines that FormMain uses, taken from
' 014_CommonBackupRestoreGUI's ModuleGeneral under this applet's names.
Module ModuleGeneral

    Private ErrorHandlerActive As Boolean

    ''' <summary>
    ''' Returns the plugin's result, or 0 when no handler could be loaded, this function itself
    ''' fails, or it is called again while already running.
    ''' </summary>
    Public Function ErrorHandler(ByVal ex As Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        Dim tmpAnswer As DialogResult
        If ErrorHandlerActive Then Return (0)
        ErrorHandlerActive = True
        Try
            ' -- Begin Edit Here --

            Dim Rtn As Integer
            Dim tmp As String

            '
            ' must have if To access any Dll
            '
            If ERR_HANDLER Is Nothing Then
                ' The handler is loaded on first use, so errors can be reported before any
                ' explicit setup.
                InitializeObjects()

                If ERR_HANDLER Is Nothing Then
                    tmpAnswer = MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
                    Return (0)
                End If

            End If

            tmp = StripVersion()
            ' App details and e-mail state are sent again on every call, not once at load.
            Rtn = ERR_HANDLER.SetAppDetails("AppName=" + RunAs + ":CallPerformanceBufferGUI|AppVersion=" + tmp, "")
            Rtn = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")

            '
            ' specific error handle for FlashLogger GUI
            '
            Rtn = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)

            Return (Rtn)
            ' -- End Edit Here --
        Catch errEx As Exception
            tmpAnswer = MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & If(errEx.InnerException IsNot Nothing, errEx.InnerException.Message, errEx.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
        Finally
            ErrorHandlerActive = False
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing when neither a .NET type nor a COM object can be created; VBNetDll records
    ''' which kind was loaded.
    ''' </summary>
    Public Function LoadDll(ByVal PathName As String, ByVal DllName As String, ByVal DllClass As String) As Object

        Dim DllPath As String = ""
        Dim DllObjectName As String = ""
        Dim splitDllName() As String = Nothing
        Const NEW_INSTANCE As Boolean = True
        Dim DllPtr As Object = Nothing

        VBNetDll = True

        splitDllName = Split(DllName, ".")
        DllPath = PathName + "\" + DllName
        ' The type name is the file name up to its first dot plus the class, e.g.
        ' "ErrorHandler.dll" and "ClassErrorHandler" give "ErrorHandler.ClassErrorHandler".
        DllObjectName = splitDllName(0) + "." + DllClass

        '
        ' try loading VBNet Dll
        '
        Try

            Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.LoadFrom(DllPath)
            ' GetType yields Nothing for an unknown name; CreateInstance then throws and the COM
            ' path is tried.
            Dim t As Type = asm.GetType(DllObjectName)
            DllPtr = System.Activator.CreateInstance(t)

        Catch

            '
            ' loading VBNet Dll failled. Check if it is a VB 6 DCom.
            ' if still cannot find object then return Nothing.
            '
            Try

                Select Case NewInstance
                    Case False
                        DllPtr = GetObject("", splitDllName(0) + "." + DllClass)
                    Case NEW_INSTANCE
                        DllPtr = CreateObject(splitDllName(0) + "." + DllClass, "")
                End Select

                VBNetDll = False

            Catch

                DllPtr = Nothing
                VBNetDll = False

            End Try

        End Try

        Return DllPtr

    End Function

    Public Sub InitializeObjects()

        Try

            ' RADIOCOMM needs Engine to be set beforehand; any other RunAs value loads both
            ' plugins from CPBAppPath.
            If RunAs = "RADIOCOMM" Then
                '
                ' Set reference to Error Handler within the same AppDomain
                '
                ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")
                '
                ' Set reference to EmailNotifier within the same AppDomain
                '
                EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")
            Else
                '
                ' Set reference to Email Notifier in an external DLL
                '
                EMAILNOTIFIER = LoadDll(CPBAppPath, "EmailNotifier.dll", "ClassSendEmail")
                '
                ' Set reference to Error Handler in an external DLL
                '
                ERR_HANDLER = LoadDll(CPBAppPath, "ErrorHandler.dll", "ClassErrorHandler")
            End If

        Catch ex As Exception

            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)

        End Try
    End Sub

    Public Function StripVersion() As String

        Try

            Dim tmpPathName As String
            Dim tmpVersion As FileVersionInfo
            ' RADIOCOMM reads the version from the DLL in the Applications folder; other modes
            ' read it from the exe.
            If RunAs = "RADIOCOMM" Then
                tmpPathName = CPBAppPath + "\Applications\CallPerformanceBufferGUI.dll"
            Else
                tmpPathName = CPBAppPath + "\CallPerformanceBufferGUI.exe"
            End If
            tmpVersion = FileVersionInfo.GetVersionInfo(tmpPathName)

            Dim dot1, dot2, dot3 As Integer
            Dim tmpStr As String
            tmpStr = tmpVersion.FileVersion
            dot1 = InStr(1, tmpStr, ".")
            dot2 = InStr(dot1 + 1, tmpStr, ".")
            dot3 = InStr(dot2 + 1, tmpStr, ".")
            ' Removing the text from the third dot onward drops the fourth part: with dot3 = 6,
            ' Mid gives ".40" (3 chars) and 8 - 3 = 5 chars remain.
            StripVersion = Mid(tmpStr, 1, Len(tmpStr) - Len(Mid(tmpStr, dot3)))

        Catch ex As Exception

            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
            StripVersion = ""

        End Try

    End Function

End Module
