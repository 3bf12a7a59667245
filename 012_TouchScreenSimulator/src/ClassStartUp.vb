Imports Microsoft.VisualBasic
''' <summary>
''' The host engine calls into this class: first for the name and description, then to start the
''' form.
''' </summary>
Public Class ClassStartUp

    ' Returns the RIB Name, Version Number, Description
    Public Function GetApplicationDetails() As String
        Try
            ' The text before the pipe is the name and the text after it is the description, so
            ' neither part may contain a pipe.
            Return "Touch Screen Simulator|This application will allow you to simulate the touch screen on a phone and click within the display to send X/Y coordinates to the phone."
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Engine and TSSAppPath must be set before ShowDialog, because the form's Load reads both.
    ''' ShowDialog blocks, so this call does not return until the form closes.
    ''' </summary>
    Public Function Initialize(ByVal EnginePointer As Object) As Double
        Try

            ' Declare & populate the global object pointer to the iDEN Engine
            Engine = EnginePointer

            ' [Required] Runtime Mode (Following startup, the engine will be in either
            ' TEST or LIVE mode.  LIVE mode is what will be used during normal operations.
            ' TEST mode is a semi-disabled state where a telephone is not required to be
            ' on-line in order to start the engine.  It is used for testing quikly without
            ' tieing up an actual live telephone in a rack.
            RunAs = UCase(Engine.RunningAs())

            ' Populate the Utilities Pointer.  This will help to send messages in the Telephone
            Utilities = Engine.GetObjectReference("Utilities")

            ' Perform a check for the AppPath which will set the user DLL folder where the 
            ' DLL files are that will enable code in the telephone testing application.
            TSSAppPath = Engine.GetEngineAppPath()

            ' Initialize the main form here
            FormMainPtr.ShowDialog()

        Catch erEx As System.Threading.ThreadAbortException
            ' Thread abort errors: do nothing

        Catch ex As Exception
            ' Failures inside the form's Load handler are caught there, so they never reach this
            ' handler.
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Function

End Class
