' Written for this build: the part shipped without this module. Its routines are shaped after
' 011_FactoryInformation's ModuleGeneral, with only what this part calls.
Module ModuleGeneral

    ''' <summary>
    ''' Forwards an exception to the external ERRORHANDLER object and returns its result. It returns
    ''' 0 when that object cannot be reached or when this function itself throws.
    ''' </summary>
    Function ErrorHandler(ByVal ex As Exception, _
    ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, _
    Optional ByVal Datain_3 As Object = Nothing) As Integer
        Try
            'Check to make sure the pointer have been assigned
            If ERR_HANDLER Is Nothing Then
                InitializeObjects()
                If ERR_HANDLER Is Nothing Then
                    MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in ModuleGeneral.ErrorHandler function" & _
                        vbNewLine & vbNewLine & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), MsgBoxStyle.Critical, _
                        "ClassUtilities.ErrorHandler Function Error")
                    ErrorHandler = 0
                    Exit Function
                End If
            End If
            Dim strVer As String = StripVersion()
            Dim Cans As Integer
            'Set the application name for the Error Handler.
            Cans = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":TouchScreenSimulator|" & _
            "AppVersion=" & strVer, "")
            'Turn on the email notification so if the E-mail flag is set, it will E-mail the logs.
            Cans = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")
            Cans = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            ErrorHandler = Cans
        Catch e As Exception
            MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & _
                If(e.InnerException IsNot Nothing, e.InnerException.Message, e.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
        End Try
    End Function

    Sub InitializeObjects()
        Try
            ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")
            EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")
        Catch ex As Exception
            Dim DataIn As String = ""
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(ex, DataIn)
        End Try
    End Sub

    Function StripVersion() As String
        Try
            Dim MyDel As String = "."
            Dim VerMajor As Integer
            Dim VerMinor As Integer
            Dim VerBuild As Integer
            Dim vi As FileVersionInfo = FileVersionInfo.GetVersionInfo(TSSAppPath & "\Applications\TouchScreenSimulator.dll")
            Dim VersionString As String = vi.FileVersion
            VerMajor = InStr(1, VersionString, MyDel)
            VerMinor = InStr(VerMajor + 1, VersionString, MyDel)
            VerBuild = InStr(VerMinor + 1, VersionString, MyDel)
            StripVersion = Mid(VersionString, 1, Len(VersionString) - Len(Mid(VersionString, VerBuild)))
        Catch ex As Exception
            ' No ErrorHandler here: ErrorHandler calls this function.
            StripVersion = ""
        End Try
    End Function

    ''' <summary>
    ''' Sends one P2K test command, reports progress through PrintStatus and returns the raw status
    ''' in Cans. With WritePort False nothing is printed and HexOut gets the full frame sent.
    ''' </summary>
    Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)
        Try
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""
            If WritePort Then PrintStatus("NEW")
            Cursor.Current = Cursors.WaitCursor
            Dim CmdStatus As TCStatusP2K

            'P2K requires that all Hexadecimal values are uppercase
            HexIn = UCase(HexIn)

            If WritePort Then PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")
            Try
                CmdStatus = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
            Catch ex As Exception
                PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)
                PrintStatus("Error number is: " & Err.Number, 2)
                PrintStatus("Error description is: " & Err.Description, 2)
                PrintStatus("LINEFEED", 2)
                Cans = CmdStatus
                Cursor.Current = Cursors.Default
                Exit Sub
            End Try

            If WritePort Then
                PrintStatus("Sent to radio: " & FullSendData)
                PrintStatus("Returned from radio: " & FullReturnData)
                If CmdStatus <> TCStatusP2K.TCSuccess_DataP2K And CmdStatus <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    PrintStatus(Cmd & " ==>FAILED", 2)
                    PrintStatus("LINEFEED", 2)
                Else
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                    PrintStatus("LINEFEED", 1)
                End If
                Cans = CmdStatus
            Else
                HexOut = FullSendData
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' This form has no status box, so status goes to the engine's display. PassFail 1 marks
    ''' success and 2 failure.
    ''' </summary>
    Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)
        Try
            Engine.DisplayData(DatatoSend, PassFail)
        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try
    End Sub

    Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Integer) As String
        ' Dec2Hex(10, 2) gives "000A"; longer results keep their rightmost digits.
        Dec2Hex = Hex(DecimalNumber)
        If Len(Dec2Hex) = NumberofBytesRequired * 2 Or NumberofBytesRequired = -1 Then

        ElseIf Len(Dec2Hex) > NumberofBytesRequired * 2 Then
            Dec2Hex = Microsoft.VisualBasic.Right(Dec2Hex, NumberofBytesRequired * 2)
        Else
            Dec2Hex = New String("0"c, NumberofBytesRequired * 2 - Len(Dec2Hex)) & Dec2Hex
        End If
    End Function

End Module
