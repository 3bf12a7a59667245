' The applet's start, which RadioComm's loader creates as
' PanicGUI.ClassStartUp; shaped like 014_CommonBackupRestoreGUI's ClassStartUp.
Option Explicit On
Imports System
Imports PanicGUI.ModuleGeneral
Imports PanicGUI.ModuleGlobalVariables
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
            GetApplicationDetails = "Panic GUI|This application will read, save and erase the panic data of a phone."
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
            PGUIAppPath = Engine.GetEngineAppPath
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
