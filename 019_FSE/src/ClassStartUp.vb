''' <summary>
''' Start of the FSE applet, shaped like the sibling applets':
''' RadioComm lists it by GetApplicationDetails and starts it with Initialize(its ClassEngine).
''' </summary>
Public Class ClassStartUp

    Public Function GetApplicationDetails() As String
        Try
            Return "FSE - File System Explorer|File System Explorer: browse, copy, open and delete the files of the phone and the PC."
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function

    Public Function Initialize(ByVal EnginePointer As Object) As Double
        Try
            Engine = EnginePointer
            RunAs = UCase(Engine.RunningAs)
            FSEAppPath = Engine.GetEngineAppPath

            FormFSEPtr.ShowDialog()

        Catch ex As System.Threading.ThreadAbortException

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

End Class
