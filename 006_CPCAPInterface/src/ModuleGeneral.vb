' Sends P2K commands to the radio through the shared CommP2KPtr object and shows progress and
' pass/fail either in FormMainPtr's status box or through Engine, depending on RunAs. It also
' switches the USB communication mode and pads or trims hex strings. All state is shared
' module-level globals such as ERR_HANDLER, CommP2KPtr, FullSendData and RunAs. Every method
' catches its own exceptions and passes them to ErrorHandler. ErrorHandler in turn gets its
' handler objects through InitializeObjects, and that nested path is stopped by a per-thread flag.
Option Strict Off
Option Explicit On

Imports System.Net.Sockets

Module ModuleGeneral
' Per thread: the socket thread's reports are not dropped while the form thread reports.
<ThreadStatic> Private InErrorHandler As Boolean
''' <summary>
''' Returns the external handler's result, or 0 when a report is already running on this thread,
''' when no handler object can be obtained, or when reporting itself throws (the Catch shows a
''' message box and falls through to the Integer default). The Finally clears the flag, so the next
''' report on this thread is handled normally.
''' </summary>
Function ErrorHandler(ByVal ex As Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer

    ' A call made while a report is already in progress returns 0.
    If InErrorHandler Then
        Return 0
    End If
    ' Set before InitializeObjects and StripVersion run, because both pass their own failures back
    ' here; those nested calls then return 0 at once instead of recursing.
    InErrorHandler = True
    Try

        Dim Ans As Integer
        If ERR_HANDLER Is Nothing Then
            InitializeObjects()

            If ERR_HANDLER Is Nothing Then
                MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in ModuleGeneral.ErrorHandler function" & vbNewLine _
                       & vbNewLine & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
                Return 0
            End If
        End If
        Dim Version As String = StripVersion()
        ' Application details and e-mail notification are re-sent on every report. If StripVersion
        ' fails, the version part is empty.
        Ans = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":Sample|AppVersion=" & Version, "")

        Ans = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")
        Ans = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
        Return Ans

    Catch ErrEx As Exception
        MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine _
               & If(ErrEx.InnerException IsNot Nothing, ErrEx.InnerException.Message, ErrEx.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
    Finally
        InErrorHandler = False
    End Try

End Function
Sub InitializeObjects()

    Try
        ' Both references are looked up by name from Engine. If Engine is Nothing, the late-bound
        ' call throws and is reported through ErrorHandler.
        ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")
        EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")

    Catch ex As Exception
        Dim DataIn As String = ""
        ErrorHandler(ex, DataIn)
    End Try

End Sub
Function StripVersion() As String

    Try
        Dim FileVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo(AppPath & "\Applications\CPCAP_Interface.dll")
        Dim dots1, dots2, dots3 As Integer
        Dim FormattedVersion As String
        With FileVersion
            FormattedVersion = .FileVersion
            dots1 = InStr(1, FormattedVersion, ".")
            dots2 = InStr(dots1 + 1, FormattedVersion, ".")
            dots3 = InStr(dots2 + 1, FormattedVersion, ".")
            Return Mid(FormattedVersion, 1, Len(FormattedVersion) - Len(Mid(FormattedVersion, dots3)))
        End With

    Catch Ex As Exception
        Dim DataIn As String = ""
        ErrorHandler(Ex, DataIn)
        Return ""
    End Try

End Function
''' <summary>
''' Cans receives the TESTCMD status. HexOut holds the reply when WritePort is True, but the sent
''' frame when it is False. WritePort only controls status output, not whether the command is sent.
''' </summary>
Sub CommP2K(ByRef Cmd As String _
            , ByRef Cans As Int32 _
            , ByRef HexIn As String _
            , ByRef HexOut As String _
            , Optional ByRef WritePort As Boolean = True)

    Try

        Dim ResponseStr As String = ""
        HexOut = ""
        FullSendData = ""
        FullReturnData = ""

        Dim Ans As TCStatusP2K

        If WritePort Then
            PrintStatus("NEW")
        End If
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim Nans As Short = 0
        ' HexIn is ByRef, so the caller's variable is upper-cased too.
        HexIn = UCase(HexIn)

        If RunAs = "RADIOCOMM" Then
            If WritePort Then
                PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")
            End If
        Else 'P2KFLASHTOOL
            If WritePort Then
                PrintStatus("Sending '" & Cmd & "' command to the radio...")
            End If
        End If

        ' Only FSAC changes the timeout. Data "0000000600" gets 1200 until ResetTimeout restores
        ' CmdTimeout. Any other FSAC data gets CmdTimeout, and every other command keeps whatever
        ' timeout is already set.
        If Cmd = "FSAC" And HexIn = "0000000600" Then
            'special for FSAC, it needs to not timeout until the user selects the 1st command button from display screen
            IntResponse = CommP2KPtr.SetCmdTimeout(1200)
        ElseIf Cmd = "FSAC" And HexIn <> "0000000600" Then
            IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout) ' Set Command Timeout to default value
        End If
        Try

            ' HexOut, FullSendData and FullReturnData are filled by reference, which is why they
            ' are cleared at the start.
            Ans = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)
        Catch
            If RunAs = "RADIOCOMM" Then
                PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2)

            Else
                PrintStatus("Error occured while sending '" & Cmd & "'.", 2)

            End If
            PrintStatus("Error number is: " & Err.Number, 2)
            PrintStatus("Error description is: " & Err.Description, 2)
            PrintStatus("LINEFEED", 2)
            Cans = Ans
            ' Jumps past the result reporting but still restores the FSAC timeout and the cursor.
            GoTo ResetTimeout

        End Try
        If WritePort Then
            If RunAs = "RADIOCOMM" Then
                PrintStatus("Sent to radio: " & FullSendData)
                PrintStatus("Returned from radio: " & FullReturnData)
            End If

            ' Only 8 (data) and 6 (no data) count as success, so a status such as
            ' GenericSuccessP2K (1) is reported as FAILED with a red box.
            If (Ans <> CPCAP_Interface.TCStatusP2K.TCSuccess_DataP2K) And (Ans <> CPCAP_Interface.TCStatusP2K.TCSuccess_NoDataP2K) Then
                PrintStatus(Cmd & " ==>FAILED", 2)
                PrintStatus("LINEFEED", 2)
                Cans = Ans
            Else
                PrintStatus(Cmd & " ==>SUCCESSFUL", 1)
                PrintStatus("LINEFEED", 1)
                Cans = Ans
            End If
        Else
            HexOut = FullSendData
            Cans = Ans
        End If

ResetTimeout:
        If Cmd = "FSAC" And HexIn = "0000000600" Then
            'special for FSAC, it needs to not timeout until the user selects the 1st command button from display screen
            IntResponse = CommP2KPtr.SetCmdTimeout(CmdTimeout) ' Set Command Timeout to default value
        End If
        Cursor.Current = System.Windows.Forms.Cursors.Default

    Catch Ex As Exception
        Dim DataIn As String = ""
        ErrorHandler(Ex, DataIn)
    End Try

End Sub
''' <summary>
''' May be called from a non-UI thread. BeginInvoke queues the same call on the form's thread and
''' returns without waiting, and the re-entered call then finds InvokeRequired False.
''' </summary>
Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0, Optional ByVal Alwaysshow As Integer = 0)

    Try

        ' The socket thread answers requests through here; the status boxes are edited on the UI
        ' thread only, in the order sent, without holding up the answer to the client.
        If FormMainPtr.InvokeRequired Then
            FormMainPtr.BeginInvoke(New MethodInvoker(Sub() PrintStatus(DatatoSend, PassFail, Alwaysshow)))
            Return
        End If

        If RunAs <> "RADIOCOMM" Then
            PrintStatusLocal(DatatoSend, PassFail)
        Else
            Engine.DisplayData(DatatoSend, PassFail)
        End If

    Catch ex As Exception
        Dim DataIn As String = ""
        ErrorHandler(ex, DataIn)
    End Try

End Sub
Sub PrintStatusLocal(ByRef InputString As String, Optional ByRef Success As Short = 0)

    Try
        Dim Temp As String

        ' CLEAR and NEW both empty the box, COLOR only recolours it, and LINEFEED adds a blank
        ' line. Any other text becomes the box content when the box is empty, or is appended after
        ' CRLF otherwise.
        Select Case InputString

            Case "CLEAR"
                FormMainPtr.txtStatus.Text = ""

            Case "COLOR"
                GoTo ColorPort

            Case "NEW"
                FormMainPtr.txtStatus.Text = ""
            Case "LINEFEED"
                FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & ChrW(13) & ChrW(10)

            Case Else
                Temp = FormMainPtr.txtStatus.Text
                Select Case Temp
                    Case "" 'no current data in the list box
                        FormMainPtr.txtStatus.Text = InputString
                    Case Else 'text found in the list box, append it
                        FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & ChrW(13) & ChrW(10) & InputString
                End Select

        End Select

ColorPort:
        ' Runs for every input. A Success value other than 0, 1 or 2 leaves the current colour
        ' unchanged.
        Select Case Success
            Case 0 'info
                FormMainPtr.txtStatus.BackColor = System.Drawing.Color.White
            Case 1 'success
                FormMainPtr.txtStatus.BackColor = System.Drawing.Color.LawnGreen
            Case 2 'fail
                FormMainPtr.txtStatus.BackColor = System.Drawing.Color.Red
        End Select

        ' Lets the box repaint while a long command is still running on this thread.
        System.Windows.Forms.Application.DoEvents()

    Catch ex As Exception
        Dim DataIn As String = ""
        ErrorHandler(ex, DataIn)
    End Try

End Sub
''' <summary>
''' USB is always shut down first. SHUTDOWN stops there. Any other Mode is mapped to CommMode and
''' passed as the same string to SetCommMode. An unknown string leaves CommMode unchanged but is
''' still passed on.
''' </summary>
Public Sub SetupUSBMode(ByVal Mode As String)

    Try

        AnsGeneral = CommP2KPtr.USB_Shutdown()
        Select Case Mode
            Case "SHUTDOWN" 'no need for AnsUSBP2K or anything
                Exit Sub
            Case "TCPIPUSB"
                CommMode = CommModeType.TCPIPUSB
            Case "PSTTCPIPUSB"
                CommMode = CommModeType.PSTTCPIPUSB
            Case "MLINKTCPIPUSB"
                CommMode = CommModeType.MLINKTCPIPUSB

            Case "PSTUSB", "PSTUSBMODEM"
                CommMode = CommModeType.PSTUSB
            Case "USB", "USBMODEM"
                CommMode = CommModeType.GNPOUSB
            Case "MLINKUSB", "MLINKUSBMODEM"
                CommMode = CommModeType.MLINKUSB

        End Select

        AnsGeneral = CommP2KPtr.SetCommMode(Mode)


    Catch ex As Exception
        Dim DataIn As String = ""
        ErrorHandler(ex, DataIn)
    End Try

End Sub
Public Function EnsureStringLength(ByVal InputString As String, ByVal NumberofBytesRequired As Integer, Optional ByVal Length As Integer = -1) As String

    'routine returns the exact design length specified ignoring the length of the input.
    Try

        ' Length -1 means the target is NumberofBytesRequired*2 hex characters; any other Length
        ' is used as the character count directly. Longer input keeps its rightmost characters,
        ' and shorter input is left-padded with "0". For example, "ABC" with 2 bytes becomes
        ' "0ABC", and "12345" with 2 bytes becomes "2345".
        Select Case Length
            Case -1
                'this converts StringLen to bytes
                If Len(InputString) = NumberofBytesRequired * 2 Then
                    Return InputString
                ElseIf Len(InputString) > (NumberofBytesRequired * 2) Then
                    'number is too BIG
                    'remove characters
                    Return Right(InputString, NumberofBytesRequired * 2)
                Else
                    'add pad zeros
                    Return New String("0", (NumberofBytesRequired * 2) - Len(InputString)) & InputString
                End If
            Case Else
                If Len(InputString) = Length Then
                    Return InputString
                ElseIf Len(InputString) > Length Then
                    'number is too BIG
                    'remove characters
                    Return Right(InputString, Length)
                Else
                    'add pad zeros
                    Return New String("0", (Length) - Len(InputString)) & InputString
                End If
        End Select


    Catch ex As Exception
        ErrorHandler(ex, "")
        Return ""
    End Try

End Function

End Module
