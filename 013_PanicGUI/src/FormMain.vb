Public Class FormMain

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            If RunAs = "RADIOCOMM" Then

                'Create the COMMP2K object.

                CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)

                ' A zero Found means the COMMP2K reference was not returned. The form closes and
                ' Exit Sub stops the DLL from loading without it.
                If Found = 0 Then
                    'Prompt the user with an error message and preferably list the directions the user 
                    'should take to correct the issue.  If that fails to correct the problem and the
                    'application cannot continue, then quit the application.

                    IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")

                    FormMainPtr.Close()

                    Exit Sub

                End If

                'Get the temporary global variables stored in RADIOCOMM.

                MA = Val(GetSetting("RadioComm", "Settings", "LastMA", ""))
                SubMA = Val(GetSetting("RadioComm", "Settings", "LastSubMA", ""))

                ' For CDMA1X, every sub-type except the two i510x ones starts with a 32550-byte
                ' size, 512-byte reads and raw output. The user can still change these.
                If MA = MAType.CDMA1X Then
                    Select Case SubMA
                        Case SubMAType.i510x, SubMAType.i510x_iden

                        Case Else
                            txtSize.Text = "32550"
                            TxtInterval.Text = "512"
                            optPanicDataRaw.Checked = True
                    End Select
                End If

            Else

                'Started as a stand-alone; therefore, set a few global variables
                'that RADIOCOMM would normally set.

                PGUIAppPath = Application.StartupPath

            End If

            PGUIVersion = StripVersion()

            FormMainPtr.Text = "Panic GUI v" & PGUIVersion

            FormMainPtr.StartPosition = FormStartPosition.CenterScreen

            'Dynamically load PanicWorker.dll to use.

            If RunAs = "RADIOCOMM" Then

                'DLL is located in the project's application path.

                PanicWorkerPtr = LoadDll(PGUIAppPath, "PanicWorker.dll", "ClassPanic")

            Else

                'Not called from RADIOCOMM, DLL is located in PanicGUI.exe's \dll path.

                PanicWorkerPtr = LoadDll(PGUIAppPath.Remove(PGUIAppPath.LastIndexOf("\")) & "\dll", "PanicWorker.dll", "ClassPanic")

            End If

            'Class variables are initialized within ClassPanic's
            'New() function.

        Catch ex As Exception

            ' No extra text is added to the reported error.
            Dim addMsg As String = ""

            ErrorHandler(ex, addMsg, Nothing, Nothing)

        End Try

    End Sub


    Private Sub cmdErsPanic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdErsPanic.Click

        'Module: frmErsPanic / cmdErsPanic (Visual Basic)
        'Purpose: Call PanicWorker's ErasePanic() method.
        'Design Date: 11/14/06

        txtStatus.Text = ""

        'Erase panic data.

        PanicWorkerPtr.ErasePanic("METHOD=P2K|PROCESSOR_SELECT=", CommP2KPtr, FormMainPtr)

    End Sub


    Private Sub cmdErsPanicBP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdErsPanicBP.Click

        'Module: frmErsPanic / cmdErsPanicBP (Visual Basic)
        'Purpose: Call PanicWorker's ErasePanic() method.
        'Design Date: 12/13/06

        txtStatus.Text = ""

        'Erase panic data.

        PanicWorkerPtr.ErasePanic("METHOD=P2K|PROCESSOR_SELECT=BP", CommP2KPtr, FormMainPtr)

    End Sub


    Private Sub cmdErsPanicAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdErsPanicAP.Click

        'Module: frmErsPanic / cmdErsPanicAP (Visual Basic)
        'Purpose: Call PanicWorker's ErasePanic() method.
        'Design Date: 12/13/06

        txtStatus.Text = ""

        'Erase panic data.

        PanicWorkerPtr.ErasePanic("METHOD=P2K|PROCESSOR_SELECT=AP", CommP2KPtr, FormMainPtr)

    End Sub


    Private Sub cmdGetPanic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetPanic.Click

        'Module: frmGetPanic / cmdGetPanic (Visual Basic)
        'Purpose: Call PanicWorker's GetSpecificPanicData() method.
        'Design Date: 11/14/06
        'Revision History:
        '   01/25/08 - Added support for selecting either 65k, or 4.2T max size formats.

        Dim CommandString As String = ""

        'Clear the screen.

        txtBytesReturned.Text = ""
        ' Output is cleared before the call, so old results are not left on screen if the call
        ' fails.
        txtScreen.Text = ""
        txtStatus.Text = ""

        'Get the panic data.

        CommandString = CommandString & "OFFSET=" & txtOffset.Text
        CommandString = CommandString & "|SIZE=" & txtSize.Text
        CommandString = CommandString & "|INTERVAL=" & TxtInterval.Text

        'Set the max size format.

        If chk65kFormat.Checked = True Then

            CommandString = CommandString & "|FIELD_SIZE=2"

        ElseIf chk42TFormat.Checked = True Then

            CommandString = CommandString & "|FIELD_SIZE=4"

        End If

        'Set the processor.

        If chkBP.Checked = True Then

            CommandString = CommandString & "|PROCESSOR_SELECT=BP"

        ElseIf chkAP.Checked = True Then

            CommandString = CommandString & "|PROCESSOR_SELECT=AP"

        ElseIf chkDontUse.Checked = True Then

            CommandString = CommandString & "|PROCESSOR_SELECT="

        End If

        'Set the data format.

        If optPanicDataRaw.Checked = True Then
            CommandString = CommandString & "|PARSE_METHOD=RAW"
        ElseIf optPanicDataBlockedRaw.Checked = True Then
            CommandString = CommandString & "|PARSE_METHOD=BLOCKED"
        ElseIf optPanicDataParsed.Checked = True Then
            CommandString = CommandString & "|PARSE_METHOD=PARSED"
        End If

        'Specify the method.

        CommandString = CommandString & "|METHOD=P2K"

        'Get the data.

        Dim strTempCommand2 As String

        ' The reply is a "|"-separated list of NAME=value tokens. RESULTS fills the screen, and
        ' BYTES_RETURNED fills the count box.
        strTempCommand2 = PanicWorkerPtr.GetSpecificPanicData(CommandString, CommP2KPtr, FormMainPtr)

        txtScreen.Text = GetTokenValue(strTempCommand2, "RESULTS", "|", "", "=")
        txtBytesReturned.Text = GetTokenValue(strTempCommand2, "BYTES_RETURNED", "|", "", "=")

    End Sub


    Private Sub CmdPanicSaveToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPanicSaveToFile.Click

        'Module: frmGetPanic / CmdPanicSaveToFile (Visual Basic)
        'Purpose: Save the results of GET_PANIC to a file.
        'Design Date: 11/14/06

        SaveDisplayToFileRTF(FormMainPtr.txtScreen, 2, "")

    End Sub


    Private Sub cmdClearScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearScreen.Click

        'Module: frmGetPanic / cmdClearScreen (Visual Basic)
        'Purpose: Clear the screen.
        'Design Date: 11/14/06

        txtScreen.Text = ""
        txtStatus.Text = ""

    End Sub


    Private Sub ButtonEraseAllPanic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEraseAllPanic.Click

        'Module: Form3GSM / ButtonEraseAllPanic (Visual Basic)
        'Purpose: Erase all panic data immediately.
        'Design Date: 01/08/08

        'Clear the screen.

        txtStatus.Text = ""

        'Erase the panic data.

        PanicWorkerPtr.ErasePanic("METHOD=LJ", CommP2KPtr, FormMainPtr)

    End Sub


    Private Sub ButtonGetPanicData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetPanicData.Click

        'Module: Form3GSM / ButtonGetPanicData (Visual Basic)
        'Purpose: Get specific panic data.
        'Design Date: 01/08/08

        Dim CommandString As String = ""
        Dim GetSpecificPanicDataResults As String

        'Clear the screen.

        txtStatus.Text = ""

        'Get the panic data.

        CommandString = CommandString & "BYTE01=" & Val(TextBoxGetPanicDataPanicType.Text)
        CommandString = CommandString & "|BYTE23=" & Val(TextBoxGetPanicDataPanicID.Text)
        CommandString = CommandString & "|BYTE47=" & Val(TextBoxGetPanicDataOffset.Text)
        CommandString = CommandString & "|BYTE811=" & Val(TextBoxGetPanicDataSize.Text)
        ' The four numeric boxes map to fixed keys in this order: type, ID, offset, size.
        CommandString = CommandString & "|METHOD=LJ"

        GetSpecificPanicDataResults = PanicWorkerPtr.GetSpecificPanicData(CommandString, CommP2KPtr, FormMainPtr)

        'Show the result.

        TextBoxGetPanicDataResult.Text = GetTokenValue(GetSpecificPanicDataResults, "RESULTS", "|", "", "=")

    End Sub


    Private Sub Button3GSMClearScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3GSMClearScreen.Click

        'Module: Form3GSM / Button3GSMClearScreen (Visual Basic)
        'Purpose: Clear the screen.
        'Design Date: 01/08/08

        RichTextBox3GSMPanic.Clear()
        txtStatus.Text = ""

    End Sub


    Private Sub Button3GSMSavetoFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3GSMSavetoFile.Click

        'Module: Form3GSM / Button3GSMSavetoFile (Visual Basic)
        'Purpose: Save the panic data on the screen to a file.
        'Design Date: 01/08/08

        SaveDisplayToFileRTF(FormMainPtr.RichTextBox3GSMPanic, 2, "")

    End Sub


    Private Sub Button3GSMGetAllPanic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3GSMGetAllPanic.Click

        'Module: Form3GSM / Button3GSMGetAllPanic (Visual Basic)
        'Purpose: Get all panic data immediately.
        'Design Date: 01/08/08

        'Clear the screen.

        RichTextBox3GSMPanic.Clear()
        txtStatus.Text = ""

        'Get the panic data.

        RichTextBox3GSMPanic.Text = Mid(PanicWorkerPtr.GetAllPanicData("METHOD=LJ", CommP2KPtr, FormMainPtr), 7)

    End Sub


    Private Sub ButtonGET_PANIC_STATUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGET_PANIC_STATUS.Click

        'Module: Form3GSM / ButtonGET_PANIC_STATUS (Visual Basic)
        'Purpose: Get the Panic status.
        'Design Date: 01/08/08

        'Clear the screen.

        RichTextBox3GSMPanic.Clear()
        txtStatus.Text = ""

        'Get the panic data.

        RichTextBox3GSMPanic.Text = Mid(PanicWorkerPtr.GetPanicCount("METHOD=LJ", CommP2KPtr, FormMainPtr), 7)

    End Sub


    Private Sub ButtonGET_PANIC_DESCRIPTORS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGET_PANIC_DESCRIPTORS.Click

        'Module: Form3GSM / ButtonGET_PANIC_DESCRIPTORS (Visual Basic)
        'Purpose: Get the panic descriptors.
        'Design Date: 01/08/08

        'Clear the screen.

        RichTextBox3GSMPanic.Clear()
        txtStatus.Text = ""

        'Get the panic data.

        RichTextBox3GSMPanic.Text = Mid(PanicWorkerPtr.GetPanicDescriptors("", CommP2KPtr, FormMainPtr), 7)

    End Sub


    Private Sub ButtonGetPanicCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetPanicCount.Click

        'Module: frmGetPanic / ButtonGetPanicCount (Visual Basic)
        'Purpose: Call PanicWorker's GetPanicCount() method.

        Dim strTempCommand2 As String
        Dim CommandString As String = ""

        'Clear the screen.

        txtScreen.Text = ""
        txtStatus.Text = ""

        'Set the max size format.

        If chk65kFormat.Checked = True Then

            CommandString = CommandString & "|FIELD_SIZE=2"

        ElseIf chk42TFormat.Checked = True Then

            CommandString = CommandString & "|FIELD_SIZE=4"

        End If

        'Send the multi-processor command?

        If chkBP.Checked = True Or chkAP.Checked Then

            'Get Panic counts from both MSM and DSP

            CommandString = CommandString & "|MULTI_PROCESSOR=YES"

        Else

            'Get Panic count from MSM only.

            CommandString = CommandString & "|MULTI_PROCESSOR=NO"

        End If

        'Specify the method.

        CommandString = CommandString & "|METHOD=P2K"

        'Get the data.
        strTempCommand2 = PanicWorkerPtr.GetPanicCount(CommandString, CommP2KPtr, FormMainPtr)

        'Return the result here.

        txtScreen.Text = Mid(strTempCommand2, 7)

    End Sub


    Private Sub ButtonGetAllPanic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetAllPanic.Click

        'Module: frmGetPanic / ButtonGetAllPanic (Visual Basic)
        'Purpose: Get all panic data immediately.
        'Design Date: 01/08/08

        Dim GetAllPanicDataCMD As String = ""

        'Clear the screen.

        txtBytesReturned.Text = ""
        txtScreen.Text = ""
        txtStatus.Text = ""

        'Get the panic data.

        GetAllPanicDataCMD = GetAllPanicDataCMD & "SIZE=" & txtSize.Text
        GetAllPanicDataCMD = GetAllPanicDataCMD & "|INTERVAL=" & TxtInterval.Text

        'Set the max size format.

        If chk65kFormat.Checked = True Then

            GetAllPanicDataCMD = GetAllPanicDataCMD & "|FIELD_SIZE=2"

        ElseIf chk42TFormat.Checked = True Then

            GetAllPanicDataCMD = GetAllPanicDataCMD & "|FIELD_SIZE=4"

        End If

        'Set the processor.

        If chkBP.Checked = True Then

            GetAllPanicDataCMD = GetAllPanicDataCMD & "|PROCESSOR_SELECT=BP"

        ElseIf chkAP.Checked = True Then

            GetAllPanicDataCMD = GetAllPanicDataCMD & "|PROCESSOR_SELECT=AP"

        ElseIf chkDontUse.Checked = True Then

            GetAllPanicDataCMD = GetAllPanicDataCMD & "|PROCESSOR_SELECT="

        End If

        'Specify the method.

        GetAllPanicDataCMD = GetAllPanicDataCMD & "|METHOD=P2K"

        ' The first six characters of the reply are dropped here as on the 3GSM tab.
        txtScreen.Text = Mid(PanicWorkerPtr.GetAllPanicData(GetAllPanicDataCMD, CommP2KPtr, FormMainPtr), 7)

    End Sub

End Class
