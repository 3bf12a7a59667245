#Region "Imports directives"
Imports VB = Microsoft.VisualBasic

#End Region
Partial Friend Class FormKeys
	Inherits System.Windows.Forms.Form
	' Used for pressing buttons only
	
#Region "Windows Form Designer generated code "
#End Region 
	
	''' <summary>
	''' Each key keeps its held state in ButtonArray at the index equal to its Motorola key code
	''' read as hex. Key 0 ("00") uses index 0 and the asterisk ("0A") uses index 10. Each entry
	''' must start as "NotPressed". Any other value, including an unset entry, matches neither
	''' branch, so a Press Only click sends nothing and the highlight does not change.
	''' </summary>
	Private Sub cmdKeys0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys0.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				' Resets the highlight in case the key was left green by Press Only mode.
				' ButtonArray(0) is not changed here. If it still reads "Pressed", the next Press
				' Only click sends the release instead of a new press.
				cmdKeys0.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "00", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(0) = "NotPressed" Then
					' The KEY_PRESS argument is a state byte followed by the key code. "80"
					' presses the key and "00" releases it, so "8000" holds key 0 and "0000" lets
					' it go. The low byte must match the code sent with "KEYS" in the
					' Press/Release branch.
					Call CommP2K("KEY_PRESS", AnsP2K, "8000", "", True)
					' The state is changed only after the send call returns. If that call raises,
					' the key stays "NotPressed" and is not highlighted, so the next click tries
					' the press again.
					ButtonArray(0) = "Pressed"
					cmdKeys0.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(0) = "Pressed" Then
					' Releasing sends the same key code with a "00" state byte. The highlight is
					' cleared only after the send call returns.
					Call CommP2K("KEY_PRESS", AnsP2K, "0000", "", True)
					ButtonArray(0) = "NotPressed"
					cmdKeys0.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			' The QC command set uses its own four-digit key codes. Key 0 sends "0030" here but
			' "00" in Motorola mode, so codes cannot be copied between the two branches. This
			' branch does not read or change ButtonArray, so a key held in Press Only mode stays
			' "Pressed" and green after switching to QC.
			Call CommQC("KeyPress", AnsQC, "0030", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys1.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				' As with key 0, this only clears the highlight. A "Pressed" entry left from Press
				' Only mode remains and decides the next Press Only click.
				cmdKeys1.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "01", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(1) = "NotPressed" Then
					' "80" followed by key 1's code "01" gives "8001". The same pattern holds for
					' every digit key, with the ButtonArray index equal to the digit.
					Call CommP2K("KEY_PRESS", AnsP2K, "8001", "", True)
					ButtonArray(1) = "Pressed"
					cmdKeys1.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(1) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0001", "", True)
					ButtonArray(1) = "NotPressed"
					cmdKeys1.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			' Key 1 sends "0031" in QC mode, against "01" in Motorola mode. Each digit key follows
			' this pattern, ending with "0039" for key 9.
			Call CommQC("KeyPress", AnsQC, "0031", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys2.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys2.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "02", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(2) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8002", "", True)
					ButtonArray(2) = "Pressed"
					cmdKeys2.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(2) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0002", "", True)
					ButtonArray(2) = "NotPressed"
					cmdKeys2.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0032", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys3.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys3.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "03", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(3) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8003", "", True)
					ButtonArray(3) = "Pressed"
					cmdKeys3.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(3) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0003", "", True)
					ButtonArray(3) = "NotPressed"
					cmdKeys3.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0033", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys4.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys4.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "04", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(4) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8004", "", True)
					ButtonArray(4) = "Pressed"
					cmdKeys4.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(4) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0004", "", True)
					ButtonArray(4) = "NotPressed"
					cmdKeys4.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0034", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys5.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys5.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "05", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(5) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8005", "", True)
					ButtonArray(5) = "Pressed"
					cmdKeys5.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(5) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0005", "", True)
					ButtonArray(5) = "NotPressed"
					cmdKeys5.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0035", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys6.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys6.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "06", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(6) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8006", "", True)
					ButtonArray(6) = "Pressed"
					cmdKeys6.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(6) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0006", "", True)
					ButtonArray(6) = "NotPressed"
					cmdKeys6.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0036", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys7.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys7.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "07", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(7) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8007", "", True)
					ButtonArray(7) = "Pressed"
					cmdKeys7.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(7) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0007", "", True)
					ButtonArray(7) = "NotPressed"
					cmdKeys7.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0037", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys8.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys8.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "08", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(8) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8008", "", True)
					ButtonArray(8) = "Pressed"
					cmdKeys8.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(8) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0008", "", True)
					ButtonArray(8) = "NotPressed"
					cmdKeys8.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0038", "", True)
		End If
	End Sub
	
	Private Sub cmdKeys9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeys9.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeys9.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "09", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(9) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8009", "", True)
					ButtonArray(9) = "Pressed"
					cmdKeys9.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(9) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0009", "", True)
					ButtonArray(9) = "NotPressed"
					cmdKeys9.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0039", "", True)
		End If
	End Sub
	
	''' <summary>
	''' The asterisk key uses Motorola code "0A", which is index 10 in ButtonArray, and QC code
	''' "002A".
	''' </summary>
	Private Sub cmdKeysAsterik_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysAsterik.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeysAsterik.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "0A", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(10) = "NotPressed" Then
					' "80" followed by the asterisk code "0A" gives "800A". The release below
					' sends "000A".
					Call CommP2K("KEY_PRESS", AnsP2K, "800A", "", True)
					ButtonArray(10) = "Pressed"
					cmdKeysAsterik.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(10) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "000A", "", True)
					ButtonArray(10) = "NotPressed"
					cmdKeysAsterik.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "002A", "", True)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the other keys, this handler tests QC first and treats every other state as Motorola
	''' mode. A click with neither command set checked still sends the Motorola command here, while
	''' the other keys send nothing.
	''' </summary>
	Private Sub cmdKeysCarrier1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysCarrier1.Click
		'
		' Check Operation Mode
		If optQCCommands.Checked Then
			' QC does not have this button
		Else
			' Otherwise in Motorola mode
			'
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				' Clears any Press Only highlight. ButtonArray(62) is left unchanged.
				cmdKeysCarrier1.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "3E", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(62) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "803E", "", True)
					ButtonArray(62) = "Pressed"
					cmdKeysCarrier1.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(62) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "003E", "", True)
					ButtonArray(62) = "NotPressed"
					cmdKeysCarrier1.BackColor = ButtonColorOrig
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' Like Carrier 1, this key has no QC command and is sent as Motorola whenever QC is not
	''' checked. A click in QC mode does nothing.
	''' </summary>
	Private Sub cmdKeysCarrier2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysCarrier2.Click
		'
		' Check Operation Mode
		If optQCCommands.Checked Then
			' QC does not have this button
		Else
			' Otherwise in Motorola mode
			'
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				' Clears any Press Only highlight. ButtonArray(63) is left unchanged.
				cmdKeysCarrier2.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "3F", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(63) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "803F", "", True)
					ButtonArray(63) = "Pressed"
					cmdKeysCarrier2.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(63) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "003F", "", True)
					ButtonArray(63) = "NotPressed"
					cmdKeysCarrier2.BackColor = ButtonColorOrig
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' Clear's Motorola code "25" read as hex is 37, hence ButtonArray(37). Its QC code "0052"
	''' comes from the other command set and does not follow from "25".
	''' </summary>
	Private Sub cmdKeysClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysClear.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeysClear.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "25", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(37) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8025", "", True)
					ButtonArray(37) = "Pressed"
					cmdKeysClear.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(37) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0025", "", True)
					ButtonArray(37) = "NotPressed"
					cmdKeysClear.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0052", "", True)
		End If
	End Sub
	
	''' <summary>
	''' End's Motorola code "11" read as hex is 17, hence ButtonArray(17). Its QC code is "0051".
	''' </summary>
	Private Sub cmdKeysEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKeysEnd.Click
		'
		' Check Operation Mode
		'
		If optMotorolaCommands.Checked Then ' In Motorola mode
			
			' This is currently the Operation Mode being used
			'
			' Two ways of fulfilling the request: Press/Release or Press, Press, Release
			' Check Button Push Mode
			'
			If optPressRelease.Checked Then ' Press/Release
				cmdKeysEnd.BackColor = ButtonColorOrig
				Call CommP2K("KEYS", AnsP2K, "11", "", True)
			ElseIf optPressOnlyReleaseOnly.Checked Then ' Press Only, Release Only
				' If button has not yet been pressed
				' Pressed and Color = "ButtonColorGreen"
				If ButtonArray(17) = "NotPressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "8011", "", True)
					ButtonArray(17) = "Pressed"
					cmdKeysEnd.BackColor = ButtonColorGreen
					' If button was indeed pressed, release button
				ElseIf ButtonArray(17) = "Pressed" Then
					Call CommP2K("KEY_PRESS", AnsP2K, "0011", "", True)
					ButtonArray(17) = "NotPressed"
					cmdKeysEnd.BackColor = ButtonColorOrig
				End If
			End If
		ElseIf optQCCommands.Checked Then ' In QC mode
			Call CommQC("KeyPress", AnsQC, "0051", "", True)
		End If
	End Sub
	
End Class
