''' <summary>
''' Acts as the entry object that a host engine calls. GetApplicationDetails returns the application
''' name and a description joined by a pipe. Initialize stores the engine, its run mode in upper
''' case, its Utilities object and its app path in shared variables, then shows the main form
''' modally.
''' </summary>
Public Class ClassStartUp

#Region "Constructors"
    Public Sub New()
        MyBase.New()

    End Sub
#End Region

#Region "Member Methods"
    Public Function GetApplicationDetails() As String
        Try
            Return "FactoryInformation|This application will allow you to obtain and decode the factory information stored in the phone."
        Catch ex As System.Exception
            Dim sText As String = ""
            ErrorHandler(ex, sText, Nothing, Nothing)
            Return ""
        End Try
    End Function

    Public Function Initialize(ByVal EnginePointer As Object) As Double
        Try
            Engine = EnginePointer
            RunAs = UCase(Engine.RunningAs)

            Utilities = Engine.GetObjectReference("Utilities")
            FIAppPath = Engine.GetEngineAppPath


            ' Runs last, so those values are already set when the form opens; the call blocks
            ' until the form closes.
            FormMainPtr.ShowDialog()

        Catch ex As System.Threading.ThreadAbortException

        Catch ex As Exception
            Dim sText As String = ""
            ErrorHandler(ex, sText, Nothing, Nothing)

        End Try
    End Function
#End Region

#Region "Member Variables"

#End Region

End Class
