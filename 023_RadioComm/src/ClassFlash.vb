' Runs the SDL.exe flashing tool on FlashFile and waits for it to finish. InProcess is True while
' it runs. The tool's whole standard output goes into ReturnString. Answer is 1 only when that
' output contains "RESULT=PASS" in any letter case.
Option Strict Off
Option Explicit On
Public Class ClassFlash
	
	Public FlashFile As String
	Public InProcess As Boolean
	Public Answer As Integer
	Public ReturnString As String
	
	Public Sub FlashPhone()
		InProcess = True
		Dim rcvP As New Process
		Dim SDLReturnString As String
		Try
			
			rcvP.StartInfo.FileName = RSDLitePath & "\SDL.exe"
			'added -t 15 for error 16 Error during DM download
			Select Case MA
				Case MAType.i3GSM
					rcvP.StartInfo.Arguments = String.Concat("-f """, FlashFile, """ -t 45 -s -c -h 6 -x 1")
				Case Else
					rcvP.StartInfo.Arguments = String.Concat("-f """, FlashFile, """ -t 15 -s -c -h 6 -x 1")
			End Select
			rcvP.StartInfo.UseShellExecute = False
			rcvP.StartInfo.CreateNoWindow = True
			rcvP.StartInfo.RedirectStandardOutput = True
			rcvP.Start()
			' ReadToEnd blocks until the tool closes its output.
			SDLReturnString = rcvP.StandardOutput.ReadToEnd()
			ReturnString = SDLReturnString
			
			If UCase(SDLReturnString).Contains("RESULT=PASS") Then
				Answer = 1
			Else
				Answer = 0
			End If
			
		Catch excep As Exception
			' A start or read failure gives Answer 0 and an empty ReturnString.
			Answer = 0
			ReturnString = String.Empty
		Finally
			rcvP.Dispose()
		End Try
		InProcess = False
	End Sub
End Class
