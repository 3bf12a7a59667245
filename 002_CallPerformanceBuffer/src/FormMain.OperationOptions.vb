' Two radio-button handlers switch the form between batch mode (source directory, destination and
' file filters enabled, progress shown) and single-file view, which disables or hides those
' controls; each handler resets exactly what the other sets, so edits must stay mirrored.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    Private Sub optBatch_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBatch.CheckedChanged

		Try

			' Does nothing until FormMainPtr is set.
			If FormMainPtr Is Nothing Then Return

			' CheckedChanged fires for both the unchecked and the newly checked button; only the
			' checked one applies its layout.
			If eventSender.Checked Then

				optOnlyCpb.Enabled = True
				optOnlyBin.Enabled = True
				optAll.Enabled = True
				txtDest.Enabled = True
				lblSourceFile.Text = "Source Directory"
				lblDestDir.Enabled = True
				cmdDestBrowse.Enabled = True
				ProgressBar.Visible = True
				frmBatchOptions.Visible = True

			End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
	
	Private Sub optViewSingle_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optViewSingle.CheckedChanged
		Try
			
			If FormMainPtr Is Nothing Then Return
			
			If eventSender.Checked Then
				
				optOnlyCpb.Enabled = False
				optOnlyBin.Enabled = False
				optAll.Enabled = False
				txtDest.Enabled = False
				lblSourceFile.Text = "Source File"
				lblDestDir.Enabled = False
				cmdDestBrowse.Enabled = False
				ProgressBar.Visible = False
				frmBatchOptions.Visible = False
				
			End If
			
			
		Catch ex As Exception
			' Errors go to ErrorHandler instead of escaping the event.
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
