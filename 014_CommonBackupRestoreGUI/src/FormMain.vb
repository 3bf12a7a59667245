' Runs a full backup or a restore through a worker object and shows the outcome on this form. On
' load, the global RunAs value picks the mode. In RADIOCOMM mode the form looks up a COMMP2K
' reference, reads the last MA and SubMA from saved settings, and sets the server check boxes off;
' in any other mode it sets them on. The worker DLL is then loaded into
' CommonBackupRestoreWorkerPtr, which both buttons need, so load must succeed before either is
' used. Each button builds a pipe-delimited request, passes it to the worker, and reads the
' KEY=VALUE reply back into the text boxes.
Option Explicit On
Imports System.IO
Imports System.Threading.Thread
Public Class FormMain

    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CBRGUIex As Exception
        Dim ProcName As String

        ' Any exception during load goes to ErrorHandler with an empty procedure name, and the
        ' worker may then stay unloaded.
        Try
            If RunAs = "RADIOCOMM" Then
                CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
                ' A Found value of 0 means the lookup failed, so the form closes before the worker
                ' DLL is loaded.
                If Found = 0 Then
                    IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                    FormMainPtr.Close()
                    Exit Sub
                End If
                ' With no saved setting, the empty default makes Val return 0.
                MA = Val(GetSetting("RadioComm", "Settings", "LastMA", ""))
                SubMA = Val(GetSetting("RadioComm", "Settings", "LastSubMA", ""))
                CheckBoxBackuptoServer.Checked = False
                CheckBoxRestorefromServer.Checked = False
            Else
                CheckBoxBackuptoServer.Checked = True
                CheckBoxRestorefromServer.Checked = True
                CBRGUIAppPath = Application.StartupPath
            End If
            ' Get current GUI version.
            CBRGUIVersion = StripVersion()

            FormMainPtr.Text = "Common Backup/Restore GUI v" & CBRGUIVersion
            FormMainPtr.StartPosition = FormStartPosition.CenterScreen

            If RunAs = "RADIOCOMM" Then
                CommonBackupRestoreWorkerPtr = LoadDll(CBRGUIAppPath, "CommonBackupRestoreWorker.dll", "ClassCommonBackupRestore")
            Else
                ' The DLL folder is a sibling of the startup folder. For example, "C:\Tools\bin"
                ' becomes "C:\Tools" plus "\dll", giving "C:\Tools\dll". A path with no backslash
                ' makes LastIndexOf return -1, Remove throws, and the Catch below handles it.
                CommonBackupRestoreWorkerPtr = LoadDll(CBRGUIAppPath.Remove(CBRGUIAppPath.LastIndexOf("\")) & "\dll", "CommonBackupRestoreWorker.dll", "ClassCommonBackupRestore")
            End If
        Catch CBRGUIex
            ' If exception occurs, display message to user.
            ProcName = ""
            ErrorHandler(CBRGUIex, ProcName, Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFullBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFullBackup.Click
        Dim BackupString As String = ""
        Dim BackupFileLocation As String = ""
        Dim Response As String = ""

        ' Results from the previous run are cleared first, so a cancelled dialog leaves blank
        ' fields instead of stale ones.
        TextBoxBackupNumberElemsBackedUp.Text = ""
        TextBoxBackupListBackedup.Text = ""
        TextBoxBackupNumberElemsMissing.Text = ""
        TextBoxBackupListMissing.Text = ""
        TextBoxBackupNumberElemsSecured.Text = ""
        TextBoxBackupListSecured.Text = ""

        txtStatus.Text = ""


        If CheckBoxBackuptoServer.Checked = True Then
            BackupString = "BACKUPTO=SERVER"
        Else
            FormMainPtr.SaveFileDialog1.Filter = "Common Backup Files (*.cbf)|*.cbf"
            FormMainPtr.SaveFileDialog1.FilterIndex = 1
            FormMainPtr.SaveFileDialog1.DefaultExt = ".cbf"
            ' FileName is reset before the dialog is shown, so cancelling leaves it empty and the
            ' check below ends the click without calling the worker.
            FormMainPtr.SaveFileDialog1.FileName = ""
            FormMainPtr.SaveFileDialog1.Title = "Save to File"
            FormMainPtr.SaveFileDialog1.OverwritePrompt = True
            FormMainPtr.SaveFileDialog1.ShowDialog()

            BackupFileLocation = FormMainPtr.SaveFileDialog1.FileName
            If BackupFileLocation = "" Then
                Exit Sub
            Else
                ' A chosen file yields, for example, "BACKUPTO=LOCAL|FILENAME=C:\b\x.cbf".
                BackupString = "BACKUPTO=LOCAL|FILENAME=" & BackupFileLocation
            End If
        End If

        ' The worker gets the request, the COMMP2K reference and this form, and returns a reply
        ' string.
        Response = CommonBackupRestoreWorkerPtr.Backup(BackupString, CommP2KPtr, FormMainPtr)

        ' The reply holds pairs separated by "|", with "=" between key and value. For example,
        ' "ANS=1|BACKEDUP_ELEM_COUNT=3" passes, and its count field shows "3". Any other ANS
        ' value, or none at all, takes the failure branch.
        If GetTokenValue(Response, "ANS", "|", "", "=") = "1" Then
            txtStatus.Text = "PASS"
            txtStatus.BackColor = Color.LawnGreen
            TextBoxBackupNumberElemsBackedUp.Text = GetTokenValue(Response, "BACKEDUP_ELEM_COUNT", "|", "", "=")
            TextBoxBackupListBackedup.Text = GetTokenValue(Response, "BACKEDUP_ELEM_LIST", "|", "", "=")
            TextBoxBackupNumberElemsMissing.Text = GetTokenValue(Response, "BACKEDUP_MISSING_COUNT", "|", "", "=")
            TextBoxBackupListMissing.Text = GetTokenValue(Response, "BACKEDUP_MISSING_LIST", "|", "", "=")
            TextBoxBackupNumberElemsSecured.Text = GetTokenValue(Response, "BACKEDUP_SECURED_COUNT", "|", "", "=")
            TextBoxBackupListSecured.Text = GetTokenValue(Response, "BACKEDUP_SECURED_LIST", "|", "", "=")
        Else
            ' On failure, the worker's ERROR value goes on a second line under FAIL, and every
            ' result field shows FAIL.
            txtStatus.Text = "FAIL" & vbCrLf & GetTokenValue(Response, "ERROR", "|", "", "=")
            txtStatus.BackColor = Color.Red
            TextBoxBackupNumberElemsBackedUp.Text = "FAIL"
            TextBoxBackupListBackedup.Text = "FAIL"
            TextBoxBackupNumberElemsMissing.Text = "FAIL"
            TextBoxBackupListMissing.Text = "FAIL"
            TextBoxBackupNumberElemsSecured.Text = "FAIL"
            TextBoxBackupListSecured.Text = "FAIL"

        End If

    End Sub

    ''' <summary>
    ''' Works like the full backup, but reads an existing file and also reports extra elements. The
    ''' status box is not cleared beforehand.
    ''' </summary>
    Private Sub ButtonRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRestore.Click
        Dim RestoreString As String = ""
        Dim RestoreFileLocation As String = ""
        Dim Response As String = ""

        TextBoxRestoreNumberElemsRestoredOk.Text = ""
        TextBoxRestoreListRestoredOk.Text = ""
        TextBoxRestoreNumberElemsMissing.Text = ""
        TextBoxRestoreListMissing.Text = ""
        TextBoxRestoreNumberElemsExtra.Text = ""
        TextBoxRestoreListExtra.Text = ""
        TextBoxRestoreNumberElemsSecured.Text = ""
        TextBoxRestoreListSecured.Text = ""

        If CheckBoxRestorefromServer.Checked = True Then

            RestoreString = "RESTOREFROM=SERVER"

        Else
            ' No OverwritePrompt or DefaultExt is set here, because the file is opened, not
            ' written.
            FormMainPtr.OpenFileDialog1.Filter = "Common Backup Files (*.cbf)|*.cbf"
            FormMainPtr.OpenFileDialog1.FilterIndex = 1
            FormMainPtr.OpenFileDialog1.FileName = ""
            FormMainPtr.OpenFileDialog1.Title = "Browse for File"
            ' Cancelling leaves FileName empty because it was reset above, so the click ends.
            FormMainPtr.OpenFileDialog1.ShowDialog()

            RestoreFileLocation = FormMainPtr.OpenFileDialog1.FileName
            If RestoreFileLocation = "" Then
                Exit Sub
            Else
                ' For example, "RESTOREFROM=LOCAL|FILENAME=C:\b\x.cbf".
                RestoreString = "RESTOREFROM=LOCAL|FILENAME=" & RestoreFileLocation
            End If
        End If

        ' Restore takes the same three arguments as Backup.
        Response = CommonBackupRestoreWorkerPtr.Restore(RestoreString, CommP2KPtr, FormMainPtr)

        ' The same ANS=1 test decides pass or fail. The restore keys use the RESTORED_ prefix
        ' instead of BACKEDUP_.
        If GetTokenValue(Response, "ANS", "|", "", "=") = "1" Then
            txtStatus.Text = "PASS"
            txtStatus.BackColor = Color.LawnGreen
            TextBoxRestoreNumberElemsRestoredOk.Text = GetTokenValue(Response, "RESTORED_ELEM_COUNT", "|", "", "=")
            TextBoxRestoreListRestoredOk.Text = GetTokenValue(Response, "RESTORED_ELEM_LIST", "|", "", "=")
            TextBoxRestoreNumberElemsMissing.Text = GetTokenValue(Response, "RESTORED_MISSING_COUNT", "|", "", "=")
            TextBoxRestoreListMissing.Text = GetTokenValue(Response, "RESTORED_MISSING_LIST", "|", "", "=")
            TextBoxRestoreNumberElemsExtra.Text = GetTokenValue(Response, "RESTORED_EXTRA_COUNT", "|", "", "=")
            TextBoxRestoreListExtra.Text = GetTokenValue(Response, "RESTORED_EXTRA_LIST", "|", "", "=")
            TextBoxRestoreNumberElemsSecured.Text = GetTokenValue(Response, "RESTORED_SECURED_COUNT", "|", "", "=")
            TextBoxRestoreListSecured.Text = GetTokenValue(Response, "RESTORED_SECURED_LIST", "|", "", "=")
        Else
            ' Every restore field, including the extra-element fields, is set to FAIL.
            txtStatus.Text = "FAIL" & vbCrLf & GetTokenValue(Response, "ERROR", "|", "", "=")
            txtStatus.BackColor = Color.Red
            TextBoxRestoreNumberElemsRestoredOk.Text = "FAIL"
            TextBoxRestoreListRestoredOk.Text = "FAIL"
            TextBoxRestoreNumberElemsMissing.Text = "FAIL"
            TextBoxRestoreListMissing.Text = "FAIL"
            TextBoxRestoreNumberElemsExtra.Text = "FAIL"
            TextBoxRestoreListExtra.Text = "FAIL"
            TextBoxRestoreNumberElemsSecured.Text = "FAIL"
            TextBoxRestoreListSecured.Text = "FAIL"

        End If

    End Sub


End Class
