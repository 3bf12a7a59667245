Option Strict Off
Option Explicit On
Friend Class FormTestCommandScript
	Inherits System.Windows.Forms.Form
    Public ScriptPath As String

	Private Sub cmdBrowseTestScripts_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseTestScripts.Click
		
		Dim I As Integer
		Dim IPos As Integer
		Dim NextPos As Integer
        Dim ScriptOpen As String = Nothing
		
        Try
            'Allows a new script to be opened.
            'The Opendialog function for loading a script is setup
            'in form General

            'Set option to view test command scripts only
            FormGeneralPtr.OpenFileDialog1.Filter = "Test Command Script Files (*.tcs)|*.tcs"
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
            ' Cleared so that cancelling the dialog leaves FileName empty instead of the previous
            ' file.
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
            FormGeneralPtr.OpenFileDialog1.ShowDialog()
            'ScriptPath is the path and file name to open.

            ' An empty name means the dialog was cancelled, so the script chosen before stays.
            If FormGeneralPtr.OpenFileDialog1.FileName = "" Then Exit Sub
            ScriptPath = FormGeneralPtr.OpenFileDialog1.FileName
		    
		    I = 0
		    IPos = 0
            ' IPos ends as the position of the last backslash, or 0 if there is none. For
            ' C:\tcs\a.tcs that is 7, so the box shows a.tcs.
            Do
                IPos = NextPos
                I += 1
                NextPos = InStr(I, ScriptPath, IO.Path.DirectorySeparatorChar)
            Loop Until NextPos = 0
		    
		    ' Under Option Strict Off any nonzero IPos counts as True.
		    If IPos Then
                ScriptOpen = Mid(ScriptPath, IPos + 1, Len(ScriptPath) - IPos)
            Else
                ScriptOpen = ScriptPath
            End If
            'Show the name of the script
            txtTestScript.Text = ScriptOpen
            'Enables the Run Script button
            cmdRunScript.Enabled = True
        Catch ex As System.Exception

            Call General.ErrorHandler(ex, "", Nothing, Nothing)

        End Try
		
	End Sub
	Private Sub cmdRunScript_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRunScript.Click
		
        Dim scriptType As String
		' Entered in milliseconds and held in seconds: 250 gives 0.25. Text that Val cannot read
		' counts as 0.
		Dim TimeDelay As Double
        Dim ReturnToListview As Boolean
        
        Try

            scriptType = ""

            'Run the selected script
		
            ScriptNumberOfTimesToRun = Convert.ToInt32(UpDownLoopCount.Value)

            'Time in seconds
            TimeDelay = CDbl(Val(txtTimeBetweenCommands.Text)) / 1000
		
            'The TimeDelay can be a 0.xx setting for less than a second
		
            'Set a flag for which script type is being run
            If optScriptP2K.Checked Then scriptType = "P2K"
		
            If optScriptQC.Checked Then scriptType = "QC"
		
            'Set the type of Log File
            If optNoLogFile.Checked Then ScriptLogFileType = "NONE"
            If optBasicLogFile.Checked Then ScriptLogFileType = "BASIC"
            ' The three log options share frmTestScript, so only one is checked; No Log File is
            ' checked by default.
            If optCompleteLogFile.Checked Then ScriptLogFileType = "COMPLETE"
		
            'Disable the run button until the script is completed.
            cmdStopScript.Enabled = True
            cmdRunScript.Enabled = False
            'Disable Browse button
            cmdBrowseTestScripts.Enabled = False
		
            ' Cleared before every run so an earlier Stop does not end this one;
            ' cmdStopScript_Click sets it True.
            StopScript = False
		
            cmdStopScript.Focus()
		
            ReturnToListview = True
            ' The buttons below are restored only after RunScript returns.
            General.RunScript("TestCommandScript", ScriptPath, TimeDelay, scriptType, ReturnToListview)
		
            'Script has been completed
            cmdRunScript.Enabled = True
            cmdRunScript.Focus()
            cmdStopScript.Enabled = False
            'Enable the Browse button
            cmdBrowseTestScripts.Enabled = True
        Catch ex As System.Exception

            Call General.ErrorHandler(ex, "", Nothing, Nothing)

        End Try
		
	End Sub
	
	''' <summary>
	''' Setting UpDownLoopCount.Value raises ValueChanged, and a stored count outside 1 to 5000000
	''' throws, which the handler below reports.
	''' </summary>
	Private Sub formTestCommandScript_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        Try

            FormTestCommandScriptPtr.Icon = FormMDIMainPtr.Icon
		
            txtTestScript.Text = ""
            cmdRunScript.Enabled = False
            'Set the Stop Script On Fail check box
            If ScriptStoponFail = True Then
                chkStopOnFail.Checked = True
            Else
                chkStopOnFail.Checked = False
            End If
            'Set the up/down value to the loop count
            UpDownLoopCount.Value = ScriptNumberOfTimesToRun

        Catch ex As System.Exception

            Call General.ErrorHandler(ex, "", Nothing, Nothing)

        End Try

	End Sub

    Private Sub Formtestcommandscript_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        'Clear the pointer
        FormTestCommandScriptPtr = Nothing

    End Sub
	
	Private Sub cmdStopScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStopScript.Click
		
		Try
			
			StopScript = True
			
		Catch ex As System.Exception
			
			Call General.ErrorHandler(ex, "", Nothing, Nothing)
			
		End Try
		
	End Sub
	
	Private Sub chkStopOnFail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStopOnFail.CheckedChanged
		
		Try
			
			'This check box event is called during FormLoad
			If FormTestCommandScriptPtr Is Nothing Then Exit Sub
			
			If chkStopOnFail.Checked = True Then
                ScriptStoponFail = True
			End If
			
			If chkStopOnFail.Checked = False Then
                ScriptStoponFail = False
			End If
			
		Catch ex As System.Exception
			
			Call General.ErrorHandler(ex, "", Nothing, Nothing)
			
		End Try
		
	End Sub
	Private Sub UpDownLoopCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDownLoopCount.ValueChanged

        Try

            ' Under Option Strict Off the Decimal is narrowed to Integer; the range 1 to 5000000
            ' fits.
            ScriptNumberOfTimesToRun = UpDownLoopCount.Value

        Catch ex As System.Exception

            Call General.ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
End Class
