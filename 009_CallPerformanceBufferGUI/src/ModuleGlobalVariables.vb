' The globals that FormMain uses, taken from
' 014_CommonBackupRestoreGUI's ModuleGlobalVariables under this applet's names.
Module ModuleGlobalVariables

    Public FormMainPtr As New FormMain
    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    Public Engine As Object

    Public CPBAppPath As String
    Public CPBVersion As String

    Public Found As Integer
    Public VBNetDll As Boolean
    Public NewInstance As Boolean
    Public IntResponse As Integer
    Public CallPerformanceBufferWorkerPtr As Object

    '--Radio communication parameters
    Public RunAs As String
    Public CommP2KPtr As Object
End Module
