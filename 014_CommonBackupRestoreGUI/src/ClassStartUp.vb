Option Explicit On
Imports System
Imports CommonBackupRestoreGUI.ModuleGeneral
Imports CommonBackupRestoreGUI.ModuleGlobalVariables
Imports System.Security.Permissions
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
            ' The name and the description are returned as one string, split by a "|".
            GetApplicationDetails = "Common Backup/Restore Handler|This application will allow you to backup and restore complete phasing data of a phone."
        Catch objException As Exception
            Dim strCallingFunction As String = ""
            ErrorHandler(objException, strCallingFunction, Nothing, Nothing)
            ' On failure the caller gets an empty string instead of the details.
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
            ' The run mode is upper-cased so later comparisons do not depend on the case the
            ' engine reports. Both engine calls bind late on an Object, so a missing member
            ' fails only at run time and lands in the general handler below.
            RunAs = UCase(Engine.RunningAs)
            CBRGUIAppPath = Engine.GetEngineAppPath
            ' ShowDialog blocks until the main window closes, so Initialize returns only after
            ' that. Engine, RunAs and CBRGUIAppPath are set first so they are ready before the
            ' window opens.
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
