Public Class ClassStartUp

#Region "Constructors"
    Public Sub New()
        MyBase.New()

    End Sub
#End Region

#Region "Member Methods"
    ''' <summary>
    ''' The text before "|" is the library name and the text after it is its description.
    ''' </summary>
    Public Function GetApplicationDetails() As String
        Try
            Return "Keys|This application will press the phone's keys, open and close its flip and test its keypad."
        Catch ex As System.Exception
            Dim sText As String = ""
            ErrorHandler(ex, sText, Nothing, Nothing)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' ShowDialog is modal, so this call blocks until the main window closes; errors go to
    ''' ErrorHandler instead of reaching the host.
    ''' </summary>
    Public Function Initialize(ByVal EnginePointer As Object) As Double
        Try
            Engine = EnginePointer
            RunAs = UCase(Engine.RunningAs)

            KSAppPath = Engine.GetEngineAppPath


            FormMainPtr.ShowDialog()

        Catch ex As System.Threading.ThreadAbortException

        Catch ex As Exception
            Dim sText As String = ""
            ErrorHandler(ex, sText, Nothing, Nothing)

        End Try
    End Function
#End Region

End Class
