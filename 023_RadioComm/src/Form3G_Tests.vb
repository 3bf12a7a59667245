' Polls the serial port's DSR state in a loop started by one button and ended by another, showing
' 1 or 0 and blinking the start button while polling runs.
Option Strict Off
Option Explicit On
Friend Class Form3G_Tests
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Loop flag shared by both handlers: 1 keeps polling, 0 ends it.
	''' </summary>
	Public DSRCheck As Short
	
	Private Sub cmdDSRStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStart.Click
		Dim COMCycle As Long
		
		Try
			DSRCheck = 1
			cmdDSRStop.BackColor = ButtonColorOrig
			
			Do While DSRCheck = 1
				COMCycle = COMCycle + 1
				AnsGeneral = CommP2KPtr.COM_DSRState
				
				If AnsGeneral = -1 Then
					txtDSRState.Text = "1"
				Else
					txtDSRState.Text = "0"
				End If
				
				' Red at cycle 20 and back at cycle 40, so the button blinks once every 40 passes.
				If COMCycle Mod 40 = 20 Then
					cmdDSRStart.BackColor = ButtonColorRed
				End If
				
				Wait_Monitor(0.001)
				
				If COMCycle Mod 40 = 0 Then
					cmdDSRStart.BackColor = ButtonColorOrig
				End If
				
				' Lets the Stop click run and clear DSRCheck; otherwise the loop never ends.
				System.Windows.Forms.Application.DoEvents()
				
			Loop 
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub cmdDSRStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStop.Click
		Try
			DSRCheck = 0
			cmdDSRStart.BackColor = ButtonColorOrig
			cmdDSRStop.BackColor = ButtonColorGreen
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub

End Class
