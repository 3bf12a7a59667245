''' <summary>
''' Start of this program as a RadioComm applet, shaped like the sibling applets': RadioComm
''' lists it by GetApplicationDetails and starts it with
''' Initialize(its ClassEngine). Standalone, Sub Main starts the same form.
''' </summary>
Public Class ClassStartUp

    Public Function GetApplicationDetails() As String
        Try
            Return "TCMD_Batch_ApplicationTool|Create, edit, save and run batch files of test commands on the phone."
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function

    Public Function Initialize(ByVal EnginePointer As Object) As Double
        Try
            Engine = EnginePointer
            RunAs = UCase(Engine.RunningAs)
            TCMD_Batch_Application_ToolAppPath = Engine.GetEngineAppPath

            FormMainPtr.ShowDialog()

        Catch ex As System.Threading.ThreadAbortException

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

End Class
