' Exposes entry points a host calls to start the program with a version string and application
' path, and to hide or show its main window.
Option Strict Off
Option Explicit On
Public Class PTEInterface
    Public Function StartRC(ByVal RCVersion1 As String, ByVal RCPath1 As String) As Integer
        RCVersionfromPTE = RCVersion1
        RunFromPTENET = True
        RunFromPTE = True
        RCAppPath = RCPath1
        ' The version, run flags and path are assigned first so they already hold these values
        ' when Main runs.
        Main()
    End Function

    Public Function Minimize() As Integer
        FormMDIMainPtr.Hide()
    End Function

    Public Function Maximize() As Integer
        FormMDIMainPtr.Show()
    End Function
End Class
