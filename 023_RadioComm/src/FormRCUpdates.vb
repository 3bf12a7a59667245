Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Public Class FormRCUpdates

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Private Sub lblRCUpdateLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblRCUpdateLink.LinkClicked

        ' The label text is used as the page address, so it must be set first; if opening it
        ' throws, the program stays open.
        Try
            ' Display the web page indicated in the label
            System.Diagnostics.Process.Start(Me.lblRCUpdateLink.Text)

            ' Close this form
            FormMDIMainPtr.MenuExit_Click(FormRCUpdatesPtr, New System.EventArgs())
        Catch ex As Exception
        End Try
	End Sub
End Class
