#Region "Imports"
Imports System.Math
Imports VB = Microsoft.VisualBasic
#End Region

Partial Friend Class FormSeem
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdSEEMStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSEEMStop.Click
		Try
			' Only raises the flag; this handler does not wait for anything to stop.
			StopFlag = 1
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	
End Class
