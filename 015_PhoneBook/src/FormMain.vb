' Drives a phonebook tool form that reads, writes and erases a phone's phonebook through a shared
' communications object fetched at load time, and saves or loads the grid contents as files. Load
' saves the communications settings (mode, port, baud rate and timeout) into shared variables,
' then may switch the link to a USB modem mode. Both close handlers use those saved values to put
' the link back. Each long-running button handler is guarded by the shared InProcess flag and
' raises the command timeout to 30 for its run. It puts back the saved timeout when it finishes or
' fails.
Option Explicit On

Imports System.IO

Partial Public Class FormMain
#Region "  Declarations  "
    ''' <summary>
    ''' Number of grid rows that the save and export loops walk, using 1-based counts over the
    ''' grid's 0-based row index; the loops here only read it.
    ''' </summary>
    Public NumberofRows As Integer
#End Region

    ''' <summary>
    ''' Restores the link only when Found = 1, meaning Load obtained the communications reference;
    ''' otherwise CommP2KPtr cannot be relied on.
    ''' </summary>
    Private Sub FormMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            If Found = 1 Then
                ' For RS232 the USB link is shut down and the serial port is reopened with the
                ' port and baud rate saved at load, then the saved timeout is reapplied.
                If CM = "RS232" Then
                    AnsGeneral = CType(CommP2KPtr.USB_Shutdown(), Short)
                    AnsGeneral = CType(CommP2KPtr.SetupComPort(CommPort, BaudRate), Short)
                    AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
                Else
                    ' Modem modes were never switched by Load, so only non-modem modes need USB
                    ' shut down and the original mode restored.
                    If (CM.Contains("MODEM") = False) Then
                        AnsGeneral = CType(CommP2KPtr.USB_Shutdown(), Short)
                        AnsGeneral = CType(CommP2KPtr.SetCommMode(CM), Short)
                    End If
                End If
            End If
        Catch ex As Exception
            Call ErrorHandler(ex)
        End Try

    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PBVersion = StripVersion()
            ' The version string returned by StripVersion goes into the window title, e.g.
            ' "PhoneBook Tool v" followed by that string.
            FormMainPtr.Text = "PhoneBook Tool v" + PBVersion
            FormMainPtr.StartPosition = FormStartPosition.CenterScreen

            'Dont want to complain about P2K being on at this point
            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
            ' Found = 0 means no reference was returned; every later step needs CommP2KPtr, so the
            ' form closes at once.
            If Found = 0 Then
                IntResponse = CInt(MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", vbCritical Or vbOKOnly, "Error"))
                FormMainPtr.Close()
                Exit Sub
            End If

            ' All five images are read from the application folder; if any file is missing, the
            ' exception skips the rest of Load and goes to ErrorHandler.
            ImageRed = Image.FromFile(IO.Path.Combine(PBAppPath, "Red.gif"))
            ImageBlue = Image.FromFile(IO.Path.Combine(PBAppPath, "Blue.gif"))
            ImageGreen = Image.FromFile(IO.Path.Combine(PBAppPath, "Green.gif"))
            ImagePink = Image.FromFile(IO.Path.Combine(PBAppPath, "Pink.gif"))
            ImageYellow = Image.FromFile(IO.Path.Combine(PBAppPath, "Yellow.gif"))
            'Convert it to a thumbnail.
            ImageBlue = ShrinkImage(ImageBlue)
            ' ShrinkImage disposes each full-size image, so the variable must be replaced by the
            ' returned thumbnail and not used in between.
            ImageRed = ShrinkImage(ImageRed)
            ImageGreen = ShrinkImage(ImageGreen)
            ImagePink = ShrinkImage(ImagePink)
            ImageYellow = ShrinkImage(ImageYellow)

            'Reestablish pointer incase reset loses it
            If RunAs = "RADIOCOMM" Then
                ' In RADIOCOMM mode the reference is fetched a second time with the same Found
                ' check as above.
                CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
                If Found = 0 Then
                    IntResponse = CInt(MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", vbCritical Or vbOKOnly, "Error"))
                    FormMainPtr.Close()
                    Exit Sub
                End If
            End If

            ' These values are read before any mode change below, so they hold the user's original
            ' settings that the close handlers restore.
            CmdTimeout = CType(CommP2KPtr.COM_CmdTimeout, Single)
            CM = CType(CommP2KPtr.COM_Mode(), String)
            CommPort = CType(CommP2KPtr.COM_PortNumber(), Short)
            BaudRate = CType(CommP2KPtr.COM_BaudRate(), Integer)

            'Delay between entries = 1 second, to allow all 0x57 entries to transmit
            DisableResultsDisplay = True

            'Must unkey phone
            If (CM.Contains("MODEM") = False) Then
                ' A 1 second timeout keeps the restart command below from blocking long while the
                ' phone is being unkeyed.
                AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(1), Short)

                ' Restart, close port, USB shutdown and then the mode switch must run in this
                ' order: the phone is released and the old channel closed before the link moves to
                ' PSTUSBMODEM.
                CommP2K("RESTART", AnsP2K, "", "", True)
                AnsGeneral = CType(CommP2KPtr.CloseComPort(), Short)
                AnsGeneral = CType(CommP2KPtr.USB_Shutdown(), Short)
                AnsGeneral = CType(CommP2KPtr.SetCommMode("PSTUSBMODEM"), Short)
                CommMode = CommModeType.PSTUSB
                'Restore P2K settings
            End If
            ' Runs for every mode, putting back the timeout read earlier whether or not it was
            ' lowered to 1 above.
            AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)

            DisableResultsDisplay = False

        Catch ex As Exception
            Call ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a 20 by 20 thumbnail; the Finally disposes the source image even if thumbnail
    ''' creation throws, so callers must not use the image they passed in.
    ''' </summary>
    Private Function ShrinkImage(ByVal Full As Image) As Image
        Try
            Return Full.GetThumbnailImage(20, 20, dummyCallBack, IntPtr.Zero)
        Finally
            Full.Dispose()
        End Try
    End Function

#Region "FromFile Drop Down Menu"
    Private Sub cmdPhoneBookRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoneBookRead.Click
        ' This guard is needed because Application.DoEvents below lets further clicks be handled
        ' while a read is still running.
        If InProcess = True Then Exit Sub
        Dim DebugIndex As Short = 0
        Dim Success As Integer = 0
        Dim TimeOutTemp As Single = CmdTimeout
        Try
            ' The timeout is saved before it is raised to 30, and the saved value is put back on
            ' both the normal and the error path.
            StopRowColChecking = True   'Don't check for Col/Row lost focus when in this subroutine
            InProcess = True
            StopPressed = False
            TimeOutTemp = CmdTimeout
            CmdTimeout = 30
            AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
            TextBoxModel.Text = ""
            TextBoxEnhancedPhonebook.Text = ""
            ' The grid is emptied before any phone traffic, so a failed read leaves an empty grid
            ' instead of stale entries.
            DataGridPhoneBook.DataSource = CreateDataSource(0)
            DebugIndex = 1
            'Not in the middle of streaming from phone
            Call PrintStatus("CLEAR", 0, True)
            If chkDisableResults.Checked Then DisableResultsDisplay = True

            Enhancedpb = 0
            Dim TempString As String = "Phone supports 'Enhanced PhoneBook' services, allowing additional data recovery." + vbCrLf
            TempString += vbCrLf
            TempString += "Note:" + vbCrLf
            TempString += " " + "1. Enhanced phonebook data may not be writable to all phone types." + vbCrLf
            TempString += " " + "2. Enhanced phonebook data currently can not be edited." + vbCrLf + " " + "3. Requires phonebook to be empty before writing data to phone." + vbCrLf + vbCrLf + "Continue to use in 'Enhanced Mode'?"

            ' With And, not AndAlso, DeterminePhoneBookType queries the phone even when the phone
            ' location option is not selected; enhanced mode is offered only when it returns 1 and
            ' the user answers Yes.
            If DeterminePhoneBookType() = 1 And optPhoneBookPhone.Checked = True Then 'Eventually constant.
                If MsgBox(TempString, vbYesNo, "Enhanced PhoneBook' Type") = MsgBoxResult.Yes Then Enhancedpb = 1
            End If
            Application.DoEvents()

            DebugIndex = 2
            ' Each branch turns result display back on just long enough to print its status line,
            ' so the user sees the message even when results are disabled.
            Select Case Enhancedpb
                Case 0
                    TextBoxEnhancedPhonebook.Text = "Standard Phonebook"
                    If chkDisableResults.Checked Then DisableResultsDisplay = False
                    Call PrintStatus("Reading 'Standard PhoneBook', Please Stand-By.", 3, True)
                    If chkDisableResults.Checked Then DisableResultsDisplay = True
                    DataGridPhoneBook.DataSource = CreateDataSource(0)
                    DebugIndex = 3
                    Call ReadPhoneBook(Success)
                    If chkDisableResults.Checked Then DisableResultsDisplay = False
                    Call PrintStatus("CLEAR", 0, True)
                    Call PrintStatus("Reading of 'Standard PhoneBook' Finished.", 1, True)
                Case 1
                    TextBoxEnhancedPhonebook.Text = "Enhanced Phonebook"
                    If chkDisableResults.Checked Then DisableResultsDisplay = False
                    Call PrintStatus("Reading 'Enhanced PhoneBook', Please Stand-By.", 3, True)
                    If chkDisableResults.Checked Then DisableResultsDisplay = True
                    DataGridPhoneBook.DataSource = CreateDataSource(0)
                    DebugIndex = 4
                    Call ReadEnhancedPhoneBook(Success)
                    If chkDisableResults.Checked Then DisableResultsDisplay = False
                    Call PrintStatus("CLEAR", 0, True)
                    Call PrintStatus("Reading of 'Enhanced PhoneBook' Finished.", 1, True)
                ' The only other value would come from Enhancedpb being set elsewhere; this branch
                ' leaves without the cleanup below.
                Case Else
                    Exit Sub
            End Select

            DebugIndex = 5

            ' After a read, save, write, open, export and the blank-entry options are enabled,
            ' since the grid now holds data.
            cmdPhoneBookSave.Enabled = True
            cmdPhoneBookWrite.Enabled = True
            cmdPhoneBookRead.Enabled = True
            optSkipBlankEntries.Enabled = True
            optWriteBlankEntries.Enabled = True
            ButtonExporttoNextestFile.Enabled = True
            DataGridPhoneBook.CurrentRowIndex = 0
            cmdPhoneBookOpen.Enabled = True
            prgPhoneBook.Visible = False
            CmdTimeout = TimeOutTemp
            AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
            StopRowColChecking = False  'Reenable Button to capture click on the new grid.
            InProcess = False
        Catch ex As Exception
            InProcess = False
            CmdTimeout = TimeOutTemp
            StopRowColChecking = False
            Try
                AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
            Catch ex2 As Exception
                Call ErrorHandler(ex2)
            End Try
            ' The report joins DebugIndex and Success with a ChrW(219) separator, e.g. "DebugIndex
            ' = 3", separator, "Success= 0" when ReadPhoneBook failed; DebugIndex shows how far
            ' the read got.
            Dim TempStr As String = "" : TempStr = String.Format("DebugIndex = {1}{0}Success= {2}", ChrW(219), DebugIndex, Success)
            Call ErrorHandler(ex, TempStr)
        End Try
    End Sub

    Private Sub cmdPhoneBookWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoneBookWrite.Click
        If InProcess = True Then Exit Sub
        Dim DebugIndex As Short = 0
        Dim WriteOption As Short
        Dim TimeOutTemp As Single = CmdTimeout
        Try
            InProcess = True
            StopPressed = False
            StopRowColChecking = True   'Don't check for Col/Row lost focus when in this subroutine
            TimeOutTemp = CmdTimeout
            CmdTimeout = 30
            AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
            ' If neither option is checked WriteOption stays at its default of 0, the same as
            ' skipping blank entries.
            If optSkipBlankEntries.Checked = True Then WriteOption = 0
            If optWriteBlankEntries.Checked = True Then WriteOption = 1
            'Not in the middle of streaming from phone
            Call PrintStatus("CLEAR", 0, True)

            If chkDisableResults.Checked Then DisableResultsDisplay = True

            DebugIndex = 1 : Dim TempStr As String

            ' AndAlso means the phone is queried only when enhanced data was loaded or read; the
            ' enhanced path is used only if the phone then reports a type other than 0.
            If (Enhanced = True Or Enhancedpb = 1) AndAlso DeterminePhoneBookType() <> 0 Then
                DebugIndex = 2
                TempStr = "WARNING: Enhanced phonebook cannnot control exact locations and relies on the phone " + vbCrLf
                TempStr += "to insert entries at the next available location.  This means that there could be duplicates entries." + vbCrLf
                TempStr += "We recommend you either perform a 'master clear' or perform a phonebook erase before writing an enhanced phonebook." + vbCrLf + vbCrLf
                TempStr += "Continue with writing enhanced phonebook?"

                ' Answering No writes nothing and only prints a cancelled status; the timeout is
                ' still restored below.
                If MsgBox(TempStr, vbYesNo, "Write Enhanced PhoneBook?") = MsgBoxResult.Yes Then
                    TextBoxEnhancedPhonebook.Text = "Enhanced Phonebook"
                    If chkDisableResults.Checked Then DisableResultsDisplay = False
                    Call PrintStatus("Writing 'Enhanced PhoneBook', Please Stand-By.", 3, True)
                    If chkDisableResults.Checked Then DisableResultsDisplay = True
                    Call WriteEnhancedPhoneBook(WriteOption)
                    If chkDisableResults.Checked Then DisableResultsDisplay = False
                    Call PrintStatus("CLEAR", 0, True)
                    Call PrintStatus("Writing of 'Enhanced PhoneBook' Finished.", 1, True)
                Else
                    Call PrintStatus("CLEAR", 0, True)
                    Call PrintStatus("Writing of 'Enhanced PhoneBook' Cancelled.", 1, True)
                End If
            Else
                ' Every case that is not enhanced falls back to the standard write using the same
                ' WriteOption.
                DebugIndex = 3
                'New choice could force this.
                TextBoxEnhancedPhonebook.Text = "Standard Phonebook"
                If chkDisableResults.Checked Then DisableResultsDisplay = False
                Call PrintStatus("Writing 'Standard PhoneBook', Please Stand-By.", 3, True)
                If chkDisableResults.Checked Then DisableResultsDisplay = True
                Call WritePhoneBook(WriteOption)
                If chkDisableResults.Checked Then DisableResultsDisplay = False
                Call PrintStatus("CLEAR", 0, True)
                Call PrintStatus("Writing of 'Standard PhoneBook' Finished.", 1, True)
            End If

            DebugIndex = 4
            prgPhoneBook.Visible = False
            DataGridPhoneBook.CurrentRowIndex = 0
            CmdTimeout = TimeOutTemp
            AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
            StopRowColChecking = False  'Reenable Button to capture click on the new grid.
            InProcess = False
        Catch ex As Exception
            InProcess = False
            CmdTimeout = TimeOutTemp
            StopRowColChecking = False
            Try
                AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
            Catch ex2 As Exception
                Call ErrorHandler(ex2)
            End Try
            Dim TempStr As String = ""
            ' Same report layout as the read handler, with WriteOption in place of Success.
            TempStr = String.Format("DebugIndex= {1}{0}WriteOption= {2}", ChrW(219), DebugIndex, WriteOption)
            Call ErrorHandler(ex, TempStr)
        End Try
    End Sub

    Private Sub cmdPhoneBookSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoneBookSave.Click
        If InProcess = True Then Exit Sub
        Dim Filename As String = ""
        Dim x As Integer
        Dim y As Integer
        Try
            ' The inner Try handles errors; the outer Finally closes file number 1 on every exit,
            ' including the early Exit Sub paths.
            Try
                InProcess = True
                SaveFileDialog1.Filter = "All Files (*.*)|*.*|RPB Files (*.RPB)|*.RPB"
                SaveFileDialog1.FilterIndex = 2
                SaveFileDialog1.DefaultExt = ".RPB"
                SaveFileDialog1.FileName = ""
                SaveFileDialog1.Title = "Save to File"
                SaveFileDialog1.OverwritePrompt = True
                SaveFileDialog1.ShowDialog()
                Filename = SaveFileDialog1.FileName
                ' An empty file name means the dialog was cancelled, so nothing is written.
                If Filename = "" Then
                    InProcess = False
                    Exit Sub
                End If
                Try
                    FileOpen(1, Filename, OpenMode.Output)
                Catch ex As Exception
                    InProcess = False
                    IntResponse = CInt(MsgBox("Error while attempting to save data.", vbCritical Or vbOKOnly, "Error"))
                    Exit Sub
                End Try

                Select Case Enhancedpb
                    Case 0
                        'first write data to file
                        For x = 1 To NumberofRows
                            Dim TempStr As String = ""
                            For y = 0 To 3
                                If y = 1 Then
                                    TempStr = TempStr + """" & DataGridPhoneBook.Item(x - 1, y) & Chr(34)
                                Else
                                    TempStr &= DataGridPhoneBook.Item(x - 1, y)
                                End If
                                If y < 3 Then TempStr += ","
                            Next y
                            PrintLine(1, TempStr)
                        Next x
                    ' Enhanced format writes three header lines (the Enhanced=True marker, model
                    ' and bands), then the stored text of each entry in order.
                    Case 1
                        PrintLine(1, "Enhanced=True")
                        PrintLine(1, "Model=" + PhoneModel)
                        PrintLine(1, "Bands=" + PhoneBands)
                        ' The entry collection is walked from 1 to Count, so it is indexed from 1.
                        For x = 1 To PhoneEntryAscii.Count
                            PrintLine(1, PhoneEntryAscii.Item(x))
                        Next x
                End Select
                InProcess = False
            Catch ex As Exception
                InProcess = False
                ' The report lists the file name, NumberofRows and the row counter x at the point
                ' of failure, joined by the ChrW(219) separator.
                Dim TempStr As String = "" : TempStr = String.Format("FileName= {1}{0}NumberofRows= {2}{0}Yy= {3}", ChrW(219), Filename, NumberofRows, x)
                Call ErrorHandler(ex, TempStr)
                Exit Sub
            End Try
        Finally
            FileClose(1)
        End Try

    End Sub

    Private Sub cmdPhoneBookOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoneBookOpen.Click
        If InProcess = True Then Exit Sub
        Try
            InProcess = True

            ' The grid is cleared before the dialog is shown, so cancelling still leaves the grid
            ' empty.
            DataGridPhoneBook.DataSource = CreateDataSource(0)
            OpenFileDialog1.Filter = "All Files (*.*)|*.*|RPB Files (*.RPB)|*.RPB"
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Browse for File"
            OpenFileDialog1.ShowDialog()
            Dim Filename As String = OpenFileDialog1.FileName
            If Filename = "" Then
                InProcess = False
                Exit Sub
            End If

            TextBoxModel.Text = ""
            TextBoxEnhancedPhonebook.Text = ""

            ' LoadPhoneBook fills the grid from the chosen file; the buttons below are enabled
            ' only if it returns without throwing.
            Call LoadPhoneBook(Filename)

            cmdPhoneBookWrite.Enabled = True
            optSkipBlankEntries.Enabled = True
            optWriteBlankEntries.Enabled = True
            cmdPhoneBookSave.Enabled = True
            ButtonExporttoNextestFile.Enabled = True

            InProcess = False

        Catch ex As Exception
            InProcess = False
            Dim TempStr As String = "" : Call ErrorHandler(ex, TempStr)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike FormMain_FormClosed, this handler shuts down USB in every case and, when the mode is
    ''' not RS232, restores the saved mode even for modem modes.
    ''' </summary>
    Private Sub FormMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            If Found = 1 Then
                AnsGeneral = CType(CommP2KPtr.USB_Shutdown(), Short)
                If CM = "RS232" Then
                    AnsGeneral = CType(CommP2KPtr.SetupComPort(CommPort, BaudRate), Short)
                    AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
                Else
                    AnsGeneral = CType(CommP2KPtr.SetCommMode(CM), Short)
                End If
            End If
        Catch ex As Exception
            Dim TempStr As String = "" : Call ErrorHandler(ex, TempStr)
        End Try
    End Sub

#End Region

#Region "ToFile Drop Down Menu"

    Private Sub ButtonExporttoNextestFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExporttoNextestFile.Click
        If InProcess = True Then Exit Sub
        Try
            Dim Filename As String
            InProcess = True
            StopPressed = False
            ' Export always offers a .txt file, independent of the RPB format used by Save.
            SaveFileDialog1.Filter = "TXT Files (*.txt)|*.txt"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.DefaultExt = ".txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.Title = "Save to File"
            SaveFileDialog1.OverwritePrompt = True
            SaveFileDialog1.ShowDialog()
            Filename = SaveFileDialog1.FileName
            If Filename = "" Then
                InProcess = False
                Exit Sub
            End If
            Try
                FileOpen(1, Filename, OpenMode.Output)
            Catch ex As Exception
                InProcess = False
                IntResponse = CInt(MsgBox("Error while attempting to save data.", vbCritical Or vbOKOnly, "Error"))
                Exit Sub
            End Try

            Dim x As Integer
            For x = 1 To NumberofRows
                ' Only rows whose columns 1, 2 and 3 are all non-empty are exported; other rows
                ' are skipped.
                If (DataGridPhoneBook.Item(x - 1, 1) <> "") And (DataGridPhoneBook.Item(x - 1, 2) <> "") And (DataGridPhoneBook.Item(x - 1, 3) <> "") Then
                    ' Fields are written as column 0, column 2, column 1, then a number for the
                    ' type in column 3, ending with a semicolon.
                    Dim t As String = DataGridPhoneBook.Item(x - 1, 0) & ","
                    t = t & DataGridPhoneBook.Item(x - 1, 2) & ","
                    t = t & DataGridPhoneBook.Item(x - 1, 1) & ","
                    Dim Type As String = CType(DataGridPhoneBook.Item(x - 1, 3), String)
                    ' Each type label maps to a number from 0 to 10, e.g. "Home" gives 1 so a line
                    ' ends in ",1;"; any label not listed gets 2, the same as "Main".
                    Select Case Type
                        Case "Work" : t += "0" + ";"
                        Case "Home" : t += "1" + ";"
                        Case "Main" : t += "2" + ";"
                        Case "Mobile" : t += "3" + ";"
                        Case "Fax" : t += "4" + ";"
                        Case "Pager" : t += "5" + ";"
                        Case "Email" : t += "6" + ";"
                        Case "Unknown" : t += "7" + ";"
                        Case "Mobile2" : t += "8" + ";"
                        Case "Email2" : t += "9" + ";"
                        Case "Other" : t += "10" + ";"
                        Case Else : t += "2" + ";"
                    End Select
                    PrintLine(1, t)
                End If
            Next x
            ' The file ends with an EOF line after the last row.
            PrintLine(1, "EOF")
            FileClose(1)
            InProcess = False
        Catch ex As Exception
            InProcess = False
            ' File number 1 is closed here as well, since the normal close above is skipped when
            ' an exception occurs.
            FileClose(1)
            Dim TempStr As String = "" : Call ErrorHandler(ex, TempStr)
        End Try
    End Sub
#End Region

#Region "Clear Status Window"
    Private Sub cmdClearStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearStatus.Click
        Try
            ' Passes False as the third argument, while the phone operations pass True when
            ' clearing the status window.
            Call PrintStatus("CLEAR", 0, False)
        Catch ex As Exception
            Call ErrorHandler(ex)
        End Try
    End Sub
#End Region

#Region "Save Status Window to File"
    Private Sub cmdSaveHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveHistory.Click
        Try
            ' Writes the status window to a file in RTF; the meaning of the 3 is decided by
            ' SaveDisplayToFileRTF.
            Call SaveDisplayToFileRTF(txtStatus, 3)
        Catch ex As Exception
            Call ErrorHandler(ex)
        End Try
    End Sub
#End Region

    Private Sub ButtonErasePhonebook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonErasePhonebook.Click
        If InProcess = True Then Exit Sub
        Dim DebugIndex As Short = 0
        Dim WriteOption As Short
        ' TimeOutTemp starts as the current timeout, so restoring it below is harmless when the
        ' user answers No and the timeout was never raised.
        Dim TimeOutTemp As Single = CmdTimeout
        Try
            InProcess = True
            StopRowColChecking = True   'Don't check for Col/Row lost focus when in this subroutine
            StopPressed = False
            Dim TempStr As String = "This will ERASE the entire phonebook for the selected location (Phone or SIM) depending on the GUI selection.  Are you sure you want to do this?"
            If MsgBox(TempStr, vbYesNo, "Erase Phonebook?") = MsgBoxResult.Yes Then
                ' The grid is cleared only after confirmation, since the phone data it showed will
                ' no longer exist.
                DataGridPhoneBook.DataSource = CreateDataSource(0)

                TimeOutTemp = CmdTimeout
                CmdTimeout = 30
                AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
                'Not in the middle of streaming from phone
                Call PrintStatus("CLEAR", 0, True)

                If chkDisableResults.Checked Then DisableResultsDisplay = True

                DebugIndex = 3
                TextBoxEnhancedPhonebook.Text = ""
                TextBoxModel.Text = ""
                If chkDisableResults.Checked Then DisableResultsDisplay = False
                Call PrintStatus("Erasing PhoneBook, Please Stand-By.", 3, True)
                If chkDisableResults.Checked Then DisableResultsDisplay = True
                ' Which location is erased, phone or SIM, depends on the GUI selection, as the
                ' prompt above tells the user.
                Call ClearPhoneBook()
                If chkDisableResults.Checked Then DisableResultsDisplay = False
                Call PrintStatus("CLEAR", 0, True)
                Call PrintStatus("Erasing of PhoneBook Finished.", 1, True)
            End If
            DebugIndex = 4
            prgPhoneBook.Visible = False
            CmdTimeout = TimeOutTemp
            AnsGeneral = CType(CommP2KPtr.SetCmdTimeout(CmdTimeout), Short)
            StopRowColChecking = False  'Reenable Button to capture click on the new grid.
            InProcess = False
        Catch ex As Exception
            InProcess = False
            Dim TempStr As String = ""
            ' WriteOption is never assigned in this handler, so the report always shows its
            ' default of 0.
            TempStr = String.Format("DebugIndex= {1}{0}WriteOption= {2}", ChrW(219), DebugIndex, WriteOption)
            Call ErrorHandler(ex, TempStr)
        End Try

    End Sub

#Region "Stop Button Implementation"
    Private Sub ButtonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click
        ' Only sets the flag; the read, write and erase handlers reset it to False when they
        ' start, so an earlier press does not carry over.
        StopPressed = True
    End Sub
#End Region

End Class
