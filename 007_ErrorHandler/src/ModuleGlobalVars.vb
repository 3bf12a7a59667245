''' <summary>
''' Shared state linking the helpers and ClassErrorHandler: instance, mail settings, separator
''' characters.
''' </summary>
Module ModuleGlobalVars
    Public ErrorHandlerPtr As ClassErrorHandler
    Public EMAILNOTIFIER As Object
    Public SendEmail As Boolean = False
    Public Const CRLF = ControlChars.CrLf
    Public Const TAB = ControlChars.Tab
    Public Const SEPERATOR = "Û"c
End Module
