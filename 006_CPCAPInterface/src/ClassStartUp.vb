Imports System
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports System.Xml.XPath
Imports System.Security.Permissions

''' <summary>
''' Entry points called by the test engine.
''' </summary>
Public Class ClassStartUp
    'Application Information Function
    Function GetApplicationDetails() As String
        'Required function - Returns application information separated by a |

        'Returns Application Name|Application Description
        Try
            ' The engine expects the name and the description separated by "|".
            Return "CPCAP Interface" & "|" & _
            "This is an application that allows the TI CPCAP control program to control registers in the CPCAP chip via RadioComm and Test Commands."
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Returns the Double default 0 on success, or 2 after an error has been handled so that the
    ''' engine calls the aborted exit.
    ''' </summary>
    Function Initialize(ByVal EnginePointer) As Double
        'Required function - Called after application verification and before execution
        'Add code to initialize application, reset global variables, etc.
        'You may access components through their component ID's

        'ABORTED EXIT (Will be called if Initialize return 2)
        'Place code to clean up partial initalizations

        'FAILED EXIT (If Initialize returns anything other than 0, Aborted or Failed Exit will be called)

        Try
            Engine = EnginePointer

            'get engine path
            RunAs = UCase(Engine.RunningAs) 'indicates engine is running as engine or tools software


            Utilities = Engine.GetObjectReference("Utilities")   'object reference for the utility object
            AppPath = Engine.GetEngineAppPath


            ' Modal, so Initialize does not return until the form is closed.
            FormMainPtr.ShowDialog()


        Catch ex As ThreadAbortException
        Catch ex As Exception
            'Error handling - extend ErrorHandler as necessary
            ErrorHandler(ex, "", Nothing, Nothing)
            'end - leave this command in this location 
            Return 2
        End Try
    End Function

End Class
