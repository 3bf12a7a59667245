' Holds program-wide constants and shared state, including a single FormMain instance and helper
' objects typed as Object.
Option Strict On
Option Explicit On

Module ModuleGlobalVars
    Public Const CRLF As String = Constants.vbCrLf
    Public Const TAB As Char = ChrW(9)
    Public Const SEPERATOR As Char = "Û"c

    Public FormMainPtr As New FormMain
    ''' <summary>
    ''' Option Strict On forbids late binding, so callers must cast these fields before calling
    ''' members on them.
    ''' </summary>
    Public EMAILNOTIFIER, ERR_HANDLER, Engine As Object
    Public RunAs As String
    Public CTAppPath As String
    Public CTVersion As String
    Public IntResponse As Integer

End Module
