' The applet's start, which RadioComm's loader creates as
' CallPerformanceBufferGUI.ClassStartUp; shaped like 014_CommonBackupRestoreGUI's ClassStartUp.
Option Explicit On
Imports System
Imports CallPerformanceBufferGUI.ModuleGeneral
Imports CallPerformanceBufferGUI.ModuleGlobalVariables
Imports System.Threading
Imports System.Windows.Forms


Public Class ClassStartUp

    Function GetApplicationDetails() As String
        '-----------------------------------------------------------------------------------------------
        'Purpose:   To display the application name and description
        'Inputs:    None
        'Outputs:   The application name and description
        'Notes:     None
        '-----------------------------------------------------------------------------------------------
        Try
            GetApplicationDetails = "Call Performance Buffer Reader|This application will download the call performance buffer of a phone and convert it, or buffer files on disk, to text and CSV reports."
        Catch objException As Exception
            Dim strCallingFunction As String = ""
            ErrorHandler(objException, strCallingFunction, Nothing, Nothing)
            GetApplicationDetails = ""
        End Try
    End Function

    Function Initialize(ByVal EnginePointer As Object) As Double
        '-----------------------------------------------------------------------------------------------
        'Purpose:   To initialize the application
        'Inputs:    The engine pointer
        'Outputs:   None
        'Notes:     None
        '-----------------------------------------------------------------------------------------------
        Try
            Engine = EnginePointer
            RunAs = UCase(Engine.RunningAs)
            CPBAppPath = Engine.GetEngineAppPath
            FormMainPtr.ShowDialog()
        Catch objException As ThreadAbortException
            'This consumes an exception breaking out of the ShowDialog
            'If the thread is killed whilst in the ShowDialog
        Catch objException As Exception
            Dim strCallingFunction As String = ""
            ErrorHandler(objException, strCallingFunction, Nothing, Nothing)
        End Try
    End Function

End Class
