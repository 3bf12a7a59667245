''' <summary>
''' This form collects a source path and conversion options, builds a pipe-separated KEY=VALUE
''' parameter string, and passes it to a worker object. The worker is loaded by LoadDll during Load,
''' and each call also receives CommP2KPtr and FormMainPtr. RunAs decides whether Load must first
''' obtain a COMMP2K reference and where the worker DLL is looked for. The convert buttons use that
''' worker, so they fail into ErrorHandler if Load stopped early. Browsing enables the three convert
''' buttons only when a path is chosen, and every conversion clears the path and disables them
''' again, so each run needs a fresh browse.
''' </summary>
Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Form - Event"

    ''' <summary>
    ''' The worker's status log (its PrintStatus) writes to txtStatus of the form it is handed: here
    ''' the phone section's status box.
    ''' </summary>
    Public ReadOnly Property txtStatus() As System.Windows.Forms.TextBox
        Get
            Return TextBoxStatusDC
        End Get
    End Property

    Private Sub optBatch_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBatch.CheckedChanged
        Try
            ' if not called from here, leave sub
            If FormMainPtr Is Nothing Then Exit Sub
            ' The two radio buttons raise CheckedChanged together on a switch, one unchecked and
            ' one checked. Only the checked side acts, so between them the pair always sets the
            ' state. Checked is read late-bound from the Object sender.
            If eventSender.Checked Then
                ' set correct directory label
                optOnlyCpb.Enabled = True
                optAll.Enabled = True
                lblSourceFile.Text = "Source Directory"
                frmBatchOptions.Visible = True
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optViewSingle_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optViewSingle.CheckedChanged
        Try
            ' if not called from here, leave sub
            If FormMainPtr Is Nothing Then Exit Sub
            ' In single-file mode the filter options are disabled but not unchecked. The convert
            ' handlers test Checked, not Enabled, so a filter chosen earlier is still sent as
            ' BATCH_CONVERSION.
            If eventSender.Checked Then
                ' set correct directory label
                optOnlyCpb.Enabled = False
                optAll.Enabled = False
                lblSourceFile.Text = "Source File"
                frmBatchOptions.Visible = False
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' set up and activate prf parser
            If RunAs = "RADIOCOMM" Then
                ' Found is set by the lookup, and 0 means no COMMP2K reference exists. The form
                ' then closes before the worker DLL is loaded.
                CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
                If Found = 0 Then
                    ' show error message confirmation
                    IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                    FormMainPtr.Close()
                    Exit Sub
                End If
            Else
                ' get path of exe
                CPBAppPath = Windows.Forms.Application.StartupPath
            End If

            ' get app version
            CPBVersion = StripVersion()
            ' add version to title
            FormMainPtr.Text = "Call Performance Buffer Reader v" & CPBVersion

            ' set form to load in center of screen
            FormMainPtr.StartPosition = FormStartPosition.CenterScreen

            ' set drop down to default value
            FormMainPtr.Cb_FileName.SelectedIndex = 0

            ' set up converter
            If RunAs = "RADIOCOMM" Then
                ' Under RADIOCOMM the DLL is taken straight from CPBAppPath, which this branch
                ' does not set itself.
                CallPerformanceBufferWorkerPtr = LoadDll(CPBAppPath, "CallPerformanceBufferWorker.dll", "ClassCallPerformanceMain")
            Else
                ' The DLL is looked for in a dll folder beside the exe's folder. For example,
                ' C:\Tools\CPB\bin becomes C:\Tools\CPB and then C:\Tools\CPB\dll. A path with no
                ' backslash gives LastIndexOf -1, so Remove throws and ErrorHandler takes over.
                CallPerformanceBufferWorkerPtr = LoadDll(CPBAppPath.Remove(CPBAppPath.LastIndexOf("\")) & "\dll", "CallPerformanceBufferWorker.dll", "ClassCallPerformanceMain")
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Form - Button - Convert"

    Private Sub cmdConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvert.Click
        Dim Parameters As String
        Dim ConvertResponse As String

        Try
            ' build convert parameters
            Parameters = ""
            ConvertResponse = ""

            TextBoxStatus.Text = ""

            If optOnlyCpb.Checked Then
                Parameters = "BATCH_CONVERSION=*.CPB"
            ElseIf optAll.Checked Then
                Parameters = "BATCH_CONVERSION=*.*"
            End If
            If optViewSingle.Checked Then
                Parameters = Parameters & "|OPERATION=SINGLE"
            ElseIf optBatch.Checked Then
                Parameters = Parameters & "|OPERATION=BATCH"
            End If
            Parameters = Parameters & "|SOURCE=" & txtSource.Text

            ' add methods
            Parameters = Parameters & "|METHOD=P2K"
            Parameters = Parameters & "|DISPLAY_FILE=YES"
            ' The form itself is passed so the worker can write progress through txtStatus while
            ' it runs. The returned text is shown only after Convert finishes.
            ConvertResponse = CallPerformanceBufferWorkerPtr.Convert(Parameters, CommP2KPtr, FormMainPtr)

            ' clear needed items
            txtSource.Text = ""

            ' The buttons stay disabled until the next browse sets a new source, so the same
            ' source is not converted twice by accident.
            cmdConvert.Enabled = False
            cmdConvertLJ.Enabled = False
            cmdConvertAND.Enabled = False

            ' response message
            TextBoxStatus.Text = ConvertResponse

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is identical to cmdConvert_Click except that METHOD is LJ. A change to the
    ''' shared parameter layout must be made in all three convert handlers.
    ''' </summary>
    Private Sub cmdConvertLJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvertLJ.Click
        Dim Parameters As String
        Dim ConvertResponse As String

        Try
            ' build convert parameters
            Parameters = ""
            ConvertResponse = ""

            TextBoxStatus.Text = ""

            If optOnlyCpb.Checked Then
                Parameters = "BATCH_CONVERSION=*.CPB"
            ElseIf optAll.Checked Then
                Parameters = "BATCH_CONVERSION=*.*"
            End If
            If optViewSingle.Checked Then
                Parameters = Parameters & "|OPERATION=SINGLE"
            ElseIf optBatch.Checked Then
                Parameters = Parameters & "|OPERATION=BATCH"
            End If
            Parameters = Parameters & "|SOURCE=" & txtSource.Text

            ' add methods
            Parameters = Parameters & "|METHOD=LJ"
            Parameters = Parameters & "|DISPLAY_FILE=YES"

            ConvertResponse = CallPerformanceBufferWorkerPtr.Convert(Parameters, CommP2KPtr, FormMainPtr)

            ' clear needed items
            txtSource.Text = ""

            cmdConvert.Enabled = False
            cmdConvertLJ.Enabled = False
            cmdConvertAND.Enabled = False

            ' response message
            TextBoxStatus.Text = ConvertResponse

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is the same conversion with METHOD=AND.
    ''' </summary>
    Private Sub cmdConvertAND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvertAND.Click
        Dim Parameters As String
        Dim ConvertResponse As String

        Try
            ' build convert parameters
            Parameters = ""
            ConvertResponse = ""

            TextBoxStatus.Text = ""

            If optOnlyCpb.Checked Then
                Parameters = "BATCH_CONVERSION=*.CPB"
            ElseIf optAll.Checked Then
                Parameters = "BATCH_CONVERSION=*.*"
            End If
            If optViewSingle.Checked Then
                Parameters = Parameters & "|OPERATION=SINGLE"
            ElseIf optBatch.Checked Then
                Parameters = Parameters & "|OPERATION=BATCH"
            End If
            Parameters = Parameters & "|SOURCE=" & txtSource.Text

            ' add methods
            Parameters = Parameters & "|METHOD=AND"
            Parameters = Parameters & "|DISPLAY_FILE=YES"
            ConvertResponse = CallPerformanceBufferWorkerPtr.Convert(Parameters, CommP2KPtr, FormMainPtr)

            ' clear needed items
            txtSource.Text = ""

            cmdConvert.Enabled = False
            cmdConvertLJ.Enabled = False
            cmdConvertAND.Enabled = False

            ' response message
            TextBoxStatus.Text = ConvertResponse

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub cmdSourceBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSourceBrowse.Click

        Try
            ' The mode picks the dialog: a file picker for a single file, a folder picker for
            ' batch. Either way the chosen path goes into txtSource.
            If optViewSingle.Checked Then
                OpenFileDialog1.Title = "Select file to convert."
                OpenFileDialog1.Filter = "All Files (*.*)|*.*|CPB Files (*.cpb)|*.cpb|BIN Files (*.bin)|*.bin"
                ' FilterIndex is 1-based, so 3 preselects the BIN entry of the filter list.
                OpenFileDialog1.FilterIndex = 3
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' good value
                    txtSource.Text = OpenFileDialog1.FileName
                    cmdConvert.Enabled = True
                    cmdConvertLJ.Enabled = True
                    cmdConvertAND.Enabled = True

                    TextBoxStatus.Text = ""
                Else
                    ' clear
                    txtSource.Text = ""
                    ' A cancelled dialog clears the source and disables converting, so a cancel
                    ' never leaves an earlier path armed.
                    cmdConvert.Enabled = False
                    cmdConvertLJ.Enabled = False
                    cmdConvertAND.Enabled = False
                End If
            Else
                FolderBrowserDialog1.Description = "Location of HEX CPB Files."
                If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    txtSource.Text = FolderBrowserDialog1.SelectedPath
                    cmdConvert.Enabled = True
                    cmdConvertLJ.Enabled = True
                    cmdConvertAND.Enabled = True

                    TextBoxStatus.Text = ""
                Else
                    txtSource.Text = ""
                    cmdConvert.Enabled = False
                    cmdConvertLJ.Enabled = False
                    cmdConvertAND.Enabled = False
                End If
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    
    Private Sub cmdDownloadandConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownloadandConvert.Click
        Dim Parameters As String
        Dim ConvertResponse As String

        Try
            Parameters = ""
            ConvertResponse = ""

            'gets file name and path from combo box
            Parameters = "SOURCE=" & Mid(Cb_FileName.Text, (Cb_FileName.Text.IndexOf("-")) + 2)

            ' The SOURCE value is cut from the combo text. Mid is 1-based and IndexOf is 0-based,
            ' so adding 2 starts just past the first dash. For
            ' "LJ-/ezxlocal/opprof/MMINS_count_file.bin" the dash is at index 2, Mid starts at 4,
            ' and SOURCE becomes "/ezxlocal/opprof/MMINS_count_file.bin". Text with no dash gives
            ' start 1 and the whole text. The method depends only on the index: 0 is P2K, 1 to 5
            ' are LJ, and anything else, including -1 when nothing is selected, is AND.
            Select Case Cb_FileName.SelectedIndex
                'for P2K file
                Case 0
                    Parameters = Parameters & "|METHOD=P2K"
                    'For LJ2G, LJ3G, LJMMINS_cc, LJMMINS_count, LJMMINS_timer
                Case 1 ' LJ-/ezxlocal/opprof/2G_CALL_DROP_2g_call_drop_generic_file.bin
                    Parameters = Parameters & "|METHOD=LJ"
                Case 2 ' LJ-/ezxlocal/opprof/MMINS_count_file.bin
                    Parameters = Parameters & "|METHOD=LJ"
                Case 3 ' LJ-/ezxlocal/opprof/MMINS_timer_file.bin
                    Parameters = Parameters & "|METHOD=LJ"
                Case 4 ' LJ-/ezxlocal/opprof/MMINS_cc_call_drop_generic_file.bin
                    Parameters = Parameters & "|METHOD=LJ"
                Case 5 ' LJ-/ezxlocal/opprof/3G_CALL_DROP_3g_call_drop_generic_file.bin
                    Parameters = Parameters & "|METHOD=LJ"
                Case Else
                    Parameters = Parameters & "|METHOD=AND"
            End Select

            ' Unlike the file conversions, this string carries DESTINATION=PROMPT and no OPERATION
            ' or BATCH_CONVERSION keys, and it goes to Download_Convert rather than Convert.
            Parameters = Parameters & "|DESTINATION=PROMPT"
            Parameters = Parameters & "|DISPLAY_FILE=YES"

            ConvertResponse = CallPerformanceBufferWorkerPtr.Download_Convert(Parameters, CommP2KPtr, FormMainPtr)

            ' clear needed items
            txtSource.Text = ""

            ' The file-conversion section is reset too, so its buttons again need a browse. The
            ' response goes to TextBoxStatusDC, the same box txtStatus returns.
            cmdConvert.Enabled = False
            cmdConvertLJ.Enabled = False
            cmdConvertAND.Enabled = False

            ' response message
            TextBoxStatusDC.Text = ConvertResponse

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
