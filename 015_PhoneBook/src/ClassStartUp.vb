Public Class ClassStartUp

        ''' <summary>
        ''' Returns the name, a |, then the description in one string. Any error gives an empty
        ''' string instead.
        ''' </summary>
        Public Function GetApplicationDetails() As String
            Try
                Return "PhoneBook|This application will read/write a phone book from/to any Motorola phone.  Note: This is basic phone book control.  This does not do categories or funlight settings or any advanced features."

            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
                Return ""

            Finally


            End Try

        End Function


        Public Function Initialize(ByVal EnginePointer) As Double
            ' The main form is shown modally at the end, so this call does not return until the
            ' user closes it.
            Try
                ' Engine is set first because every following line calls through it.
                Engine = EnginePointer 'Do not remove.  This is the engine interface with the application.
                ' Stored upper-cased so later checks only need to compare against upper-case
                ' values.
                RunAs = UCase(Engine.RunningAs) 'You can use this variable to determine if you are
                'running as STANDALONE, COMMAND LINE, or FROM ENGINE
                Utilities = Engine.GetObjectReference("Utilities")
                PBAppPath = CType(Engine.GetEngineAppPath(), String)


                'Option:  You can instantiate external classes from 
                'within Here.  This could be the actual work that the plugin does.
                'by calling "GetObjectRefernce"
                'See the Exterior Plugin Demo code for more information.


                'Option: If you wish, you can set project constants here that can be used by all code.


                'DO NOT FORGET TO MANUALLY EDIT THIS FILE TO MAKE SURE THINGS ARE INSTANTIATED IN 
                'THE RIGHT ORDER.  LIKE THE FORM FOR EXAMPLE, MUST BE INSTANTIATED *AFTER* ANY ITEMS
                'IT USES.  IF THINGS ARE NOT IN ORDER HERE, STRANGE THINGS CAN HAPPEN WHEN THE FORM INITIALIZE ENGINE ROUTINE
                'CALLS OTHER MODULES TO INITIALIZE.  A COMMON PROBLEM IS THAT MODULES GET "event masked" OUT OF
                'EXISTANCE BECAUSE THEY WERE NOT YET INSTANTIATED TO ACCEPT THE EVENTS.

                FormMainPtr.ShowDialog()

            Catch ex As System.Threading.ThreadAbortException
                'do nothing
            Catch ex As Exception
                ' A thread abort while the dialog is open is caught above and ignored. Other
                ' errors are reported here.
                ErrorHandler(ex, "", Nothing, Nothing)

            Finally

            End Try
        End Function

End Class
