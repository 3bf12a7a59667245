' Turns each of five LED check boxes into a "LEDS" command through CommP2K, with one handler per
' box and AnsP2K passed as the answer argument by every handler. The parameter is a two-character
' code for the box followed by "01" when checked or "00" when cleared, so checking Region1 sends
' "0A01". Each handler does nothing while FormGSM_CITPtr is Nothing, and passes any exception to
' ErrorHandler instead of letting it leave the event.
Option Strict Off
Option Explicit On

Partial Friend Class FormGSM_CIT
	Inherits System.Windows.Forms.Form

	Private Sub CheckBoxLEDSBT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSBT.CheckedChanged
		Try		


			' CheckedChanged also fires when code sets Checked, so without this guard a change
			' made while FormGSM_CITPtr is still Nothing would send a command.
			If FormGSM_CITPtr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSBT.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0F01", "", True) 'activate
            End If

            ' The two tests are exclusive, so each change sends exactly one command, and only the
            ' first two characters differ between the five handlers.
            If CheckBoxLEDSBT.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0F00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub CheckBoxLEDSTorlalioLogo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSTorlalioLogo.CheckedChanged
		Try		


			If FormGSM_CITPtr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSTorlalioLogo.Checked = True Then
                CommP2K("LEDS", AnsP2K, "1201", "", True) 'activate
            End If

            If CheckBoxLEDSTorlalioLogo.Checked = False Then
                CommP2K("LEDS", AnsP2K, "1200", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ' The error is reported and not rethrown, so after a failed send the box keeps its new
            ' state and the command is not retried.
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub CheckBoxLEDSRegion1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSRegion1.CheckedChanged
		Try		


			If FormGSM_CITPtr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSRegion1.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0A01", "", True) 'activate
            End If

            If CheckBoxLEDSRegion1.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0A00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub CheckBoxLEDSRegion2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSRegion2.CheckedChanged
		Try		


			If FormGSM_CITPtr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSRegion2.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0B01", "", True) 'activate
            End If

            If CheckBoxLEDSRegion2.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0B00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub CheckBoxLEDSRegion3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLEDSRegion3.CheckedChanged
		Try		


			' This handler follows the same guard and pattern, and "0C" selects this box, so
			' clearing it sends "0C00".
			If FormGSM_CITPtr Is Nothing = True Then Exit Sub

            If CheckBoxLEDSRegion3.Checked = True Then
                CommP2K("LEDS", AnsP2K, "0C01", "", True) 'activate
            End If

            If CheckBoxLEDSRegion3.Checked = False Then
                CommP2K("LEDS", AnsP2K, "0C00", "", True) 'deactivate
            End If

			
		Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
