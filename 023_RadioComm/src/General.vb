#Region "Imports"
Option Explicit On 

Imports System.IO
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Threading.Thread
Imports System.Math
Imports Microsoft.Win32.Registry
Imports System.ApplicationException
Imports System.Reflection.Assembly
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports CurrentPrintDocument = System.Drawing.Printing.PrintDocument
#End Region

Partial Module General

    Public Sub Wait_Monitor(ByRef Seconds As Double)
        'just replace calls to wait with calls to this function to allow monitoring while paused
        'duration of action may keep going around it wait is positioned
        Try
            Dim StartTime As Double   'Timer value at start of delay. 

            StartTime = DateAndTime.Timer

            Do
                ' An abort ends the wait early, before the full number of seconds has passed.
                If StopScript Then Exit Sub
                ' Lets the form handle events while waiting, which is how the abort can set
                ' StopScript.
                Application.DoEvents()
            Loop Until DateAndTime.Timer - StartTime >= Seconds
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub SaveTestScript()
        Try
            Dim FileLines As String
            Dim Value() As String
            Dim FileName As String
            Dim i As Integer

            FormGeneralPtr.SaveFileDialog1.Filter = "Script Files (*.tcs)|*.tcs"
            FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
            FormGeneralPtr.SaveFileDialog1.DefaultExt = ".tcs"
            FormGeneralPtr.SaveFileDialog1.FileName = ""
            FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
            FormGeneralPtr.SaveFileDialog1.ShowDialog()
            FileName = FormGeneralPtr.SaveFileDialog1.FileName
            ' An empty name means the dialog was cancelled, so recording is left as it was.
            If FileName = "" Then Exit Sub
            Try
                FileOpen(1, FileName, OpenMode.Output)
            Catch
                IntResponse = MsgBox("Error while attempting to save data: " & Err.Description, MsgBoxStyle.Critical, "Error")
                ' Every exit after a name is chosen clears SaveScript and the script buffer state,
                ' so recording stops whether or not the save works.
                SaveScript = False
                CommP2KPtr.SetScriptBufferState(False)
                Exit Sub
            End Try

            FileLines = CommP2KPtr.GetScriptBuffer 'get the Script from RadioComm.dll
            If FileLines = "" Or FileLines Is Nothing Then
                IntResponse = MsgBox("There is nothing to save in the script file you selected." & Err.Description, MsgBoxStyle.Critical, "Error")
                FileClose(1)
                SaveScript = False
                CommP2KPtr.SetScriptBufferState(False)
                Exit Sub
            End If

            Value = Split(FileLines, "|")

            ' The buffer holds fields separated by "|", three to a record, so "A|B|C|D|E|F" is
            ' written as the lines "A,B,C" and "D,E,F".
            For i = 0 To UBound(Value) Step 3
                PrintLine(1, Value(i) & "," & Value(i + 1) & "," & Value(i + 2))
            Next i

            FileClose(1)

            SaveScript = False
            CommP2KPtr.SetScriptBufferState(False)

        Catch ex As Exception
            FileClose(1)
            SaveScript = False
            CommP2KPtr.SetScriptBufferState(False)
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub PrintStatus(ByRef InputString As String, Optional ByRef Success As Short = 0)
        'COMMENTS:  This procedure displays results to the status box on the 
        '           proper form.  Error codes are defined below.
        '               0=ignore, no color changes
        '               1=successful, text turns green.
        '               2=error or failure, text turns red
        '               3=excessive error or abort, turns yellow
        '           To clear the txtStatus box, call this function with "CLEAR" value
        '           To start a new line in the status box, call with "NEW" value
        Try
            Dim FormPtr As Object
            Dim FormName As String

            FormPtr = Nothing

            If DisableResultsDisplay Then Exit Sub

            ' If MA matches none of these, FormPtr stays Nothing, the next access throws, and the
            ' empty Catch means nothing is shown.
            Select Case MA
                Case MAType.GSM
                    FormPtr = FormGSM_HeaderPtr
                Case MAType.CDMA1X
                    FormPtr = FormCDMA1X_HeaderPtr
                Case MAType.i3G
                    FormPtr = Form3G_HeaderPtr
                Case MAType.i3GSM
                    FormPtr = Form3GSM_HeaderPtr
                Case MAType.Common
                    FormPtr = FormCommon_HeaderPtr
            End Select

            Select Case InputString
                Case "CLEAR"
                    FormPtr.txtStatus.Text = ""
                ' "COLOR" leaves the text alone and changes only the background colour below.
                Case "COLOR"
                Case "NEW"
                    ' With single entry unchecked, the text is kept and the next message goes on a
                    ' new line.
                    If FormPtr.optStatusSingleEntry.Checked = True Then
                        FormPtr.txtStatus.Text = ""
                    End If
                Case "LINEFEED"
                    FormPtr.txtStatus.Text = FormPtr.txtStatus.Text & vbCrLf
                Case Else
                    FormName = FormPtr.txtStatus.Text
                    ' An empty box takes the message without a leading line break.
                    If FormName = "" Then
                        FormPtr.txtStatus.Text = InputString
                    Else
                        FormPtr.txtStatus.Text = FormPtr.txtStatus.Text & vbCrLf & InputString
                    End If
            End Select

            ' The background is what changes colour, and any value outside 0 to 3 leaves it as it
            ' was.
            Select Case Success
                Case 0
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.White
                Case 1
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.LawnGreen
                Case 2
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.Red
                Case 3
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.Yellow
            End Select

            'Must call DoEvents for changes to take affect in certain circumstances
            Application.DoEvents()

        Catch ex As Exception
        End Try

    End Sub

End Module
