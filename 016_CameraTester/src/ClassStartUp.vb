' Written for this build: the part shipped without its start class. Shaped like the sibling
' applets' ClassStartUp (011_FactoryInformation).
Public Class ClassStartUp

    ''' <summary>
    ''' The text before "|" is the application name and the text after it is its description.
    ''' </summary>
    Public Function GetApplicationDetails() As String
        Try
            Return "Camera Tester|This application will allow you to take pictures with the phone's camera, download them from the phone and save them to a file."
        Catch ex As System.Exception
            Dim sText As String = ""
            ErrorHandler(ex, sText, Nothing, Nothing)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' ShowDialog is modal, so this call blocks until the main window closes.
    ''' </summary>
    Public Function Initialize(ByVal EnginePointer As Object) As Double
        Try
            Engine = EnginePointer
            RunAs = UCase(Engine.RunningAs)
            CTAppPath = Engine.GetEngineAppPath

            FormMainPtr.ShowDialog()

        Catch ex As System.Threading.ThreadAbortException

        Catch ex As Exception
            Dim sText As String = ""
            ErrorHandler(ex, sText, Nothing, Nothing)
        End Try
    End Function

End Class
