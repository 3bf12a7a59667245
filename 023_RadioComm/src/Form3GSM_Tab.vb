#Region "Imported Namespaces"
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Globalization.CultureInfo
Imports System.IO.Path
Imports System.IO.Directory
Imports System.IO.File
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32.RegistryKey
Imports VB = Microsoft.VisualBasic
#End Region

''' <summary>
''' Borderless, manually placed host form whose tabs choose which separate sub-page form is shown
''' over its area.
''' </summary>
Friend Class Form3GSM_Tab
    Inherits System.Windows.Forms.Form
#Region "TabMain Click Method"
    Sub TabMain_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabMain.Click, TabMain.SelectedIndexChanged
        Try
            ' Runs for both Click and SelectedIndexChanged, so one click that changes tab runs
            ' this twice. Each run hides every sub-page and then shows one, so the second run ends
            ' in the same state. SelectedTab is looked up at run time, so sender must be a
            ' TabControl.
            Select Case sender.SelectedTab.Text 'This is a very heavy handed method for handling sub-forms, but it seems to work.
                ' Each Case string must match a tab's Text in the designer exactly. A tab whose
                ' text matches no Case leaves the sub-pages as they were, and the comm update
                ' below still runs.
                Case Is = "GSM 1"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' The target page is hidden along with the rest before it is moved and shown,
                    ' so only one sub-page is ever left visible. The offsets put it just under the
                    ' tab headers: with the designer Location of (0, 145), Top becomes 173 and
                    ' Left becomes 3.
                    Form3GSM_GSM_1Ptr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    Form3GSM_GSM_1Ptr.Left = Form3GSM_TabPtr.Left + 3
                    Form3GSM_GSM_1Ptr.Show()
                Case Is = "GSM 2"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    Form3GSM_GSM_2Ptr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    Form3GSM_GSM_2Ptr.Left = Form3GSM_TabPtr.Left + 3
                    Form3GSM_GSM_2Ptr.Show()
                Case Is = "GSM 3"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    Form3GSM_GSM_3Ptr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    Form3GSM_GSM_3Ptr.Left = Form3GSM_TabPtr.Left + 3
                    Form3GSM_GSM_3Ptr.Show()
                Case Is = "GSM 4"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    Form3GSM_GSM_4Ptr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    Form3GSM_GSM_4Ptr.Left = Form3GSM_TabPtr.Left + 3
                    Form3GSM_GSM_4Ptr.Show()
                Case Is = "WCDMA 1"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    Form3GSM_WCDMA_1Ptr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    Form3GSM_WCDMA_1Ptr.Left = Form3GSM_TabPtr.Left + 3
                    Form3GSM_WCDMA_1Ptr.Show()
                Case Is = "CIT 1"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    Form3GSM_CIT_1Ptr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    Form3GSM_CIT_1Ptr.Left = Form3GSM_TabPtr.Left + 3
                    Form3GSM_CIT_1Ptr.Show()
                Case Is = "CIT 2"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    Form3GSM_CIT_2Ptr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    Form3GSM_CIT_2Ptr.Left = Form3GSM_TabPtr.Left + 3
                    Form3GSM_CIT_2Ptr.Show()
                Case Is = "Updates"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()
                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormRCUpdatesPtr.Top = Form3GSM_TabPtr.Top + 28 ' Added because Visual studio doesn't set the tab top correctly. 23Mar2011
                    FormRCUpdatesPtr.Left = Form3GSM_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
            End Select
            ' Runs after every selection, including one that matched no Case.
            General.UpdateCommModePostTabChange() 'Call the UpdateCommModePostTabChange to synch the text items and the hex bar graphs
            'Reset the focus to the Radio Type active tab control
            TabMain.Focus()
        Catch ex As Exception
            ' Any failure, including a sender without SelectedTab, goes to the shared handler. The
            ' comm update and the focus reset are then skipped for this run.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

End Class 'Continue end of Class form 'Form3GSM_Tab'
