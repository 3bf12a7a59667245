''' <summary>
''' Status window of the file system library: txtStatus and optStatusSingleEntry are written by
''' PrintStatusLocal, Initialize_App is called by ClassStartUp.Initialize; shown only when the
''' library runs standalone.
''' </summary>
Public Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtStatus As New System.Windows.Forms.RichTextBox
    Friend WithEvents optStatusSingleEntry As New System.Windows.Forms.RadioButton
    Friend WithEvents optStatusMultipleEntry As New System.Windows.Forms.RadioButton

    Public Sub New()
        optStatusSingleEntry.Text = "Single Entry"
        optStatusSingleEntry.SetBounds(8, 4, 100, 20)
        optStatusMultipleEntry.Text = "Multiple Entry"
        optStatusMultipleEntry.SetBounds(112, 4, 110, 20)
        optStatusMultipleEntry.Checked = True
        txtStatus.SetBounds(8, 28, 480, 300)
        ClientSize = New System.Drawing.Size(496, 336)
        Controls.AddRange(New System.Windows.Forms.Control() {optStatusSingleEntry, optStatusMultipleEntry, txtStatus})
    End Sub

    Public Sub Initialize_App()
        Try
            FileSystem_Application_ToolVersion = StripVersion()
            Me.Text = "File System v" & FileSystem_Application_ToolVersion
            PopulateXmlControls()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
