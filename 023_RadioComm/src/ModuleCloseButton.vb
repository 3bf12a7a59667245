''' <summary>
''' Removes the last entry from a form's window system menu by position and redraws the menu bar,
''' throwing an exception if either Win32 call fails. FormatMessage turns the captured Win32 error
''' code into the system's message text, or "Error n" when no text is found.
''' </summary>
Module ModuleCloseButton
Private Declare Function GetSystemMenu Lib "user32" (ByVal hwnd As Integer, _
                                                ByVal revert As Integer) As Integer
Private Declare Function GetMenuItemCount Lib "user32" (ByVal menu As Integer) As Integer
Private Declare Function RemoveMenu Lib "user32" (ByVal menu As Integer, _
                                                ByVal position As Integer, _
                                                ByVal flags As Integer) As Integer
Private Declare Function DrawMenuBar Lib "user32" (ByVal hwnd As Integer) As Integer
Private Declare Function FormatMessageA Lib "kernel32" (ByVal flags As Integer, _
                                                  ByRef source As Object, _
                                                  ByVal messageID As Integer, _
                                                  ByVal languageID As Integer, _
                                                  ByRef buffer As String, _
                                                  ByVal size As Integer, _
                                                  ByRef arguments As Integer) _
                                                  As Integer

Const MF_BYPOSITION As Integer = &H400&
Const MF_DISABLED As Integer = &H2&

Public Sub DisableCloseButton(ByVal form As System.Windows.Forms.Form)
    Dim hSysMenu As Integer
    Dim nCnt As Integer

    ' Revert 0 returns the form's own system menu rather than restoring the default one.
    hSysMenu = GetSystemMenu(form.Handle.ToInt32, 0)
    nCnt = GetMenuItemCount(hSysMenu)
    ' Positions are zero-based, so nCnt - 1 is the last item. A zero result signals failure, and
    ' Err.LastDllError then holds that call's error code.
    If RemoveMenu(hSysMenu, nCnt - 1, MF_DISABLED Or MF_BYPOSITION) = 0 Then
        Throw New Exception(FormatMessage(Err.LastDllError))
    End If
    ' The menu bar is redrawn so the change to the system menu shows at once.
    If DrawMenuBar(form.Handle.ToInt32) = 0 Then
        Throw New Exception(FormatMessage(Err.LastDllError))
    End If
End Sub

Public Function FormatMessage(ByVal [error] As Integer) As String
    Dim strBuff As String
    Dim flags As Integer
    Dim source As Object
    Dim messageID As Integer
    Dim languageID As Integer
    Dim size As Integer
    Dim arguments As Integer

    ' The space-filled string acts as a 999-character buffer that the API writes its text into.
    strBuff = Space(999)
    ' &H1000 takes the text from the system message table and &H200 leaves any insert placeholders
    ' unexpanded.
    flags = &H1000 Or &H200
    source = 0
    messageID = [error]
    languageID = 0
    size = 999
    arguments = 0
    If FormatMessageA(flags, source, messageID, languageID, strBuff, size, arguments) = 0 Then
        Return "Error " & [error].ToString()
    End If
    ' CR and LF are stripped so the message fits on one line, then the text is cut at the first
    ' null character the API wrote.
    strBuff = Replace(Replace(strBuff, Chr(13), ""), Chr(10), "")
    Return strBuff.Substring(0, strBuff.IndexOf(Chr(0)))
End Function

End Module
