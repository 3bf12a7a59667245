Module ModulePhoneFunctions

    ''' <summary>
    ''' Returns 1 on success, -1 when the reply length is not 6, and 0 after an exception.
    ''' </summary>
    Public Function SuspendPhone() As Integer
        'Put the phone into suspend mode. This allows faster processing when sending and
        'receiving data.

        Dim TempString As String
        Dim ResponseString As String
        Dim Length As Integer

        Try

            TempString = "" : ResponseString = ""
            ' NOTE: Bytes 3 and 2 accept values of 00 - FF. Byte 1 can only accept 00 - 02. (3 Byte WORD)

            ' Increase response timeout for the suspend command.
            IntResponse = CommP2KPtr.SetCmdTimeout(35)
            ' The parameter "00" selects suspend on opcode 0036, and NormalMode sends "01" on the
            ' same opcode.
            TempString = "00"
            Call CommP2K("OPCODE=0036", Length, TempString, ResponseString, True)

            ' The BVall value of 6 or "control sub field" translates to the following functionality:
            '  - Go to suspend mode
            If Length <> 6 Then
                ' The Finally block restores the default timeout on this early return.
                Call PrintStatusLocal("Radio failed to Suspend.")
                Return -1
            End If
            ' Change command response timeout back to default.
            IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
            Return TCStatusP2K.GenericSuccessP2K

        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)

        Finally
            ' Change command response timeout back to default on every exit path.
            IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout)
        End Try
    End Function

    ''' <summary>
    ''' Returns 1, -1 or 0 like SuspendPhone. It overwrites the globals Ans, HexIn and HexOut and
    ''' does not change the timeout.
    ''' </summary>
    Public Function NormalMode() As Integer

        Try
            ' Returns phone to user level (normal) mode.
            HexIn = "01"
            Call CommP2K("OPCODE=0036", Ans, HexIn, HexOut, True)
            If Ans <> TCStatusP2K.TCSuccess_NoDataP2K Then
                Call PrintStatusLocal("Radio failed to be put back into Normal Mode.")
                Return -1
            End If

            Return TCStatusP2K.GenericSuccessP2K

        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)

        End Try
    End Function

End Module
