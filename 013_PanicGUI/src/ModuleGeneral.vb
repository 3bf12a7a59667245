' The routines that FormMain uses, taken from
' 014_CommonBackupRestoreGUI's ModuleGeneral under this applet's names.
Module ModuleGeneral

    ''' <summary>
    ''' Returns the plugin's result, or 0 when no handler could be loaded or this function itself
    ''' fails.
    ''' </summary>
    Public Function ErrorHandler(ByVal ex As Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        Dim tmpAnswer As DialogResult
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
            Rtn = ERR_HANDLER.SetAppDetails("AppName=" + RunAs + ":PanicGUI|AppVersion=" + tmp, "")
            Rtn = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")

            '
            ' specific error handle for FlashLogger GUI
            '
            Rtn = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)

            Return (Rtn)
            ' -- End Edit Here --
        Catch errEx As Exception
            tmpAnswer = MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & If(errEx.InnerException IsNot Nothing, errEx.InnerException.Message, errEx.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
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
            ' plugins from PGUIAppPath.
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
                EMAILNOTIFIER = LoadDll(PGUIAppPath, "EmailNotifier.dll", "ClassSendEmail")
                '
                ' Set reference to Error Handler in an external DLL
                '
                ERR_HANDLER = LoadDll(PGUIAppPath, "ErrorHandler.dll", "ClassErrorHandler")
            End If

        Catch ex As Exception

            Dim DataIn As String = ""
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(ex, DataIn)

        End Try
    End Sub

    ''' <summary>
    ''' Names match case-insensitively after trimming, and only the first match is used. Example:
    ''' "|a=1|Date=x=y" with field "date" gives "x=y".
    ''' </summary>
    Public Function GetTokenValue(ByVal cString As String, ByVal field As String, Optional ByVal Delimiter As String = "|", Optional ByVal DefaultReturn As String = "", Optional ByVal Equals As String = "=") As String

        '
        ' Delimiter is being passed to handle names like "Date" that may need to contain a "|"
        ' ex:  "DateFormat="DBMMMCYY|HHMMSS""
        '
        ' Parse name value pairs
        ' can handle the following return types:
        '   fieldname = 1:value <delim> 1:value <delim> 2:value <delim> 3:value <delim> etc.
        '   fieldname = value <delim> value2 <delim> value3 <delim> etc.
        '   fieldname = value<delim>value2<delim>value3<delim>etc.
        ' where in name value pairs, all field names are terminated with '='
        '
        ' Returns:  string::
        '           if valid, then the value parsed from within the string
        '           if invalid, "" or the DefaultReturn
        '           if the line isn't terminated, then the remainder of the values will be returned.
        '           for example, refer to example in remarks above.

        Dim i As Integer, j As Integer
        Dim aString() As String, aString1() As String
        Dim TokenValue As String = DefaultReturn

        Try

            ' Dropping a leading delimiter keeps the first entry from being empty.
            If Left(cString, 1) = Delimiter Then cString = Mid(cString, 2)

            aString = Split(cString, Delimiter)

            For i = 0 To UBound(aString)
                aString1 = Split(aString(i), Equals)
                If Trim(UCase(aString1(0))) = Trim(UCase(field)) Then
                    ' A value that contains the equals text is split into several parts, so the
                    ' later parts are joined back with "=".
                    For j = 1 To UBound(aString1)
                        If j = 1 Then
                            TokenValue = Trim(aString1(j))
                        Else
                            TokenValue &= "=" & Trim(aString1(j))
                        End If
                    Next
                    Exit For
                End If
            Next

        Catch ex As Exception

        End Try

        Return TokenValue

    End Function

    Public Function StripVersion() As String

        Try

            Dim tmpPathName As String
            Dim tmpVersion As FileVersionInfo
            ' RADIOCOMM reads the version from the DLL in the Applications folder; other modes
            ' read it from the exe.
            If RunAs = "RADIOCOMM" Then
                tmpPathName = PGUIAppPath + "\Applications\PanicGUI.dll"
            Else
                tmpPathName = PGUIAppPath + "\PanicGUI.exe"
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

            ' No ErrorHandler here: ErrorHandler calls this function.
            StripVersion = ""

        End Try

    End Function

    'Purpose: Save rich text box or box's gui dialog faster and cleaner
    Public Sub SaveDisplayToFileRTF(ByVal HeaderForm As Object, Optional ByVal FilterIndex As Integer = 3, Optional ByRef FileNamee As String = "")
        ' HeaderForm is late-bound and must expose Text, and also SaveFile when writing rich text.
        ' Plain text is chosen by FilterIndex 2 or ".txt" anywhere in the name.
        Dim FileName As String

        Try 'don't display your errors, handle them with grace

            If FileNamee = "" Then

                FormMainPtr.SaveFileDialog1.Filter = "All Files (*.*)|*.*|Text Files (*.txt)|*.txt|Rich Text Files (*.rtf)|*.rtf"
                FormMainPtr.SaveFileDialog1.FilterIndex = FilterIndex
                FormMainPtr.SaveFileDialog1.DefaultExt = ".rtf"
                FormMainPtr.SaveFileDialog1.FileName = ""
                FormMainPtr.SaveFileDialog1.Title = "Save to File"
                FormMainPtr.SaveFileDialog1.OverwritePrompt = True
                FormMainPtr.SaveFileDialog1.ShowDialog()

                FileName = FormMainPtr.SaveFileDialog1.FileName
                ' FileName was cleared before the dialog, so it is still empty when the user
                ' cancels.
                If FileName = "" Then Exit Sub  'wasnt a valid answer

                Try ' IN CASE NOT A VALID 'RTB' DOCUMENT
                    If InStr(1, UCase(FileName), ".TXT") > 0 Or FilterIndex = 2 Then 'is text
                        ' File number 1 is fixed, so no other code may hold it open while this
                        ' runs; PrintLine writes the text without formatting.
                        FileOpen(1, FileName, OpenMode.Output)
                        PrintLine(1, HeaderForm.Text)
                        FileClose(1)
                    Else
                        HeaderForm.SaveFile(FileName)
                    End If
                Catch
                    IntResponse = MsgBox("Error while saving data to file.", vbCritical, "Error")
                    Exit Sub
                End Try
            Else

                FileName = FileNamee

                Try 'don't display your errors, handle them with grace
                    If InStr(1, UCase(FileName), ".TXT") > 0 Or FilterIndex = 2 Then 'is text
                        FileOpen(1, FileName, OpenMode.Output)
                        PrintLine(1, HeaderForm.Text)
                        FileClose(1)
                    Else
                        HeaderForm.SaveFile(FileName)
                    End If
                Catch
                    IntResponse = MsgBox("Error while saving data to file.", vbCritical, "Error")
                    Exit Sub
                End Try

            End If

        Catch ex As Exception

            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)

        End Try

    End Sub

End Module
