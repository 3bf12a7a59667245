' Shows a camera picture in a form, saves that picture to a user-chosen JPG file through the
' shared save dialog on the general form, and grows the form to fit the picture. Every handler
' after Load returns early while the global FormCameraPtr is Nothing, so events raised before that
' reference is set, or after Closed clears it, do nothing.
Option Strict Off
Option Explicit On
Friend Class FormCamera
	Inherits System.Windows.Forms.Form
    Private IntResponse As Short

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub formCamera_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The icon is copied from the main MDI form.
        FormCameraPtr.Icon = FormMDIMainPtr.Icon

        'Set default camera resolution
        comboCameraResolution.SelectedIndex = 0

    End Sub

    Private Sub SaveToFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveToFile.Click
        Dim FileName As String

        FormGeneralPtr.SaveFileDialog1.Filter = "JPG Files (*.jpg)|*.jpg"
        FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
        FormGeneralPtr.SaveFileDialog1.DefaultExt = ".jpg"
        FormGeneralPtr.SaveFileDialog1.FileName = ""
        FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
        FormGeneralPtr.SaveFileDialog1.ShowDialog()
        FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True

        FileName = FormGeneralPtr.SaveFileDialog1.FileName
        ' FileName was reset to an empty string before the dialog opened, so an empty name here
        ' means the user cancelled.
        If FileName = "" Then
            Exit Sub
        End If

        CameraPicture.Image.Save(FileName)

    End Sub

    Private Sub FormCamera_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Clearing the shared reference marks this form as gone for other code and for the guards
        ' in the handlers.
        FormCameraPtr = Nothing
    End Sub

    Private Sub chkUseDefaultLocation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseDefaultLocation.CheckedChanged

        If FormCameraPtr Is Nothing Then Exit Sub

        ' With the default location in use, the custom path box is locked.
        If chkUseDefaultLocation.Checked Then
            txtPathFile.Enabled = False
        Else
            txtPathFile.Enabled = True
        End If
    End Sub

    Private Sub checkAP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkAP.CheckedChanged
        If FormCameraPtr Is Nothing Then Exit Sub
        ' This pair acts like radio buttons. Unchecking checkBP fires its handler, but that
        ' handler only acts on a checked box, so the calls do not loop.
        If checkAP.Checked = True Then checkBP.Checked = False
    End Sub

    Private Sub checkBP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkBP.CheckedChanged
        If FormCameraPtr Is Nothing Then Exit Sub
        If checkBP.Checked = True Then checkAP.Checked = False
    End Sub

    Private Sub CameraPicture_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles CameraPicture.Resize
        If FormCameraPtr Is Nothing Then Exit Sub

        'While resizing the form takes some time and uses some processor
        'time I think it is worth it as it looks better.
        FormCameraPtr.Width = Me.CameraPicture.Width + 304
        FormCameraPtr.Height = Me.CameraPicture.Height + 167
    End Sub

End Class
