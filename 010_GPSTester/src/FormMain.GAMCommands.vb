' Builds hex command strings from the form's inputs for GPS, GAM and component-suspend operations,
' sends each through CommP2K and reports the reply on the form. Most handlers first reset the
' related buttons to ButtonColorOrig, then send the command. They then turn the clicked button
' green when HexOut is exactly "00" and red when it is exactly "01", so any other reply leaves it
' uncolored. HexIn and HexOut are form-level fields shared by every handler, and HexOut holds the
' reply of the latest call only. The two CheckedChanged handlers switch which geolocation inputs
' are enabled, and the start-geolocation handler reads those inputs.
Option Strict Off
Option Explicit On
Partial Public Class FormMain
	Inherits System.Windows.Forms.Form

    Private Sub cmdGPSCNOTrackingTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSCNOTrackingTest.Click

        Dim Frequency As String
        Dim Satellite As String

        ' OrElse keeps CDbl from running on non-numeric text, so text such as "abc" reaches the
        ' message box instead of throwing. The accepted range is 1 to 30 inclusive.
        If Not IsNumeric(txtGPSCNOTrackingFrequency.Text) OrElse (CDbl(txtGPSCNOTrackingFrequency.Text) < 1 Or CDbl(txtGPSCNOTrackingFrequency.Text) > 30) Then ' Invalid value
            intResponse = MsgBox("Incorrect Frequency.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
            Exit Sub
        Else
            Frequency = Dec2Hex(Val(txtGPSCNOTrackingFrequency.Text), 1) ' Convert Frequency to Hex
        End If

        ' The same guard applies to the satellite, with the range widened to 1 to 32.
        If Not IsNumeric(txtGPSCNOTrackingSatellite.Text) OrElse (CDbl(txtGPSCNOTrackingSatellite.Text) < 1 Or CDbl(txtGPSCNOTrackingSatellite.Text) > 32) Then ' Invalid value
            intResponse = MsgBox("Incorrect Satellite", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
            Exit Sub
        Else
            Satellite = Dec2Hex(Val(txtGPSCNOTrackingSatellite.Text), 1) ' Convert Satellite to Hex
        End If

        ' Frequency and satellite are validated before this point, so the command is always "0701"
        ' followed by the converted frequency and then the converted satellite.
        HexIn = "0701" & Frequency & Satellite
        ' Both tracking buttons are reset so that only the result of this latest request is
        ' colored.
        cmdGPSCNOTrackingNormal.BackColor = ButtonColorOrig
        cmdGPSCNOTrackingTest.BackColor = ButtonColorOrig

        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        ' Any reply other than "00" or "01", including an empty one, leaves the button in its
        ' original color.
        If HexOut = "00" Then cmdGPSCNOTrackingTest.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSCNOTrackingTest.BackColor = ButtonColorRed

    End Sub

	Private Sub cmdGPSCNOTrackingStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSCNOTrackingStop.Click

		cmdGPSCNOTrackingStop.BackColor = ButtonColorOrig

		CommP2K("GPS", AnsP2K, "09", HexOut, True)
		If HexOut = "00" Then cmdGPSCNOTrackingStop.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGPSCNOTrackingStop.BackColor = ButtonColorRed

	End Sub

	Private Sub cmdGPSCNOTrackingRetrieve_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSCNOTrackingRetrieve.Click

		' a is the 1-based character position in HexOut, and b counts the satellite records.
		Dim a, b As Short

		cmdGPSCNOTrackingRetrieve.BackColor = ButtonColorOrig
		' The text is cleared before the request, so a failed or unrecognised reply never leaves
		' old results on screen.
		txtCNO.Text = ""
		CommP2K("GPS", AnsP2K, "08", HexOut, True)

		If Mid(HexOut, 1, 2) = "00" Then
			cmdGPSCNOTrackingRetrieve.BackColor = ButtonColorGreen
			' A mode other than "00" or "01" sets no mode line, so the text then begins with a
			' line break.
			If Mid(HexOut, 3, 2) = "00" Then txtCNO.Text = "GPS C/NO Tracking Mode = Normal"
			If Mid(HexOut, 3, 2) = "01" Then txtCNO.Text = "GPS C/NO Tracking Mode = Test"
			txtCNO.Text = txtCNO.Text & vbCrLf & "GPS C/NO Total Points = " & CStr(Hex2Dec(Mid(HexOut, 5, 4)))
			txtCNO.Text = txtCNO.Text & vbCrLf & "GPS C/NO I Count = " & CStr(Hex2Dec(Mid(HexOut, 9, 4)))
			a = 13
			' Each record holds three 4-character fields. For example, record 2 starts at a = 25
			' and its fields start at 25, 29 and 33, while record 12 starts at 145 and ends at
			' 156.
			For b = 1 To 12
                txtCNO.Text = txtCNO.Text & vbCrLf & "Satellite Tracked = " & CStr(Hex2Dec(Mid(HexOut, a, 4)))
                txtCNO.Text = txtCNO.Text & vbCrLf & "State = " & CStr(Hex2Dec(Mid(HexOut, a + 4, 4)))
                txtCNO.Text = txtCNO.Text & vbCrLf & "Sum of Mean C/NO = " & CStr(Hex2Dec(Mid(HexOut, a + 8, 4)))
                a = a + 12
            Next b
        End If

		If Mid(HexOut, 1, 2) = "01" Then
			cmdGPSCNOTrackingRetrieve.BackColor = ButtonColorRed
			' Clears the text again on a "01" reply so that no partial text is left.
			txtCNO.Text = ""
		End If

	End Sub

	Private Sub cmdGAMStopGeolocation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMStopGeolocation.Click

		cmdGAMStopGeolocation.BackColor = ButtonColorOrig

		CommP2K("GPS", AnsP2K, "0D", HexOut, True)
		If HexOut = "00" Then cmdGAMStopGeolocation.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMStopGeolocation.BackColor = ButtonColorRed

	End Sub

	' The following subroutine triggers a GAM geolocation session
	Private Sub cmdGAMStartGEolocation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMStartGEolocation.Click

		' Every part starts empty, so parts unused by the chosen session type add nothing to the
		' concatenated command.
		Dim Sessiontype, PriorityType, HorizAcc, Interval, ChangeThreshold, ReportingIntv As String

		Sessiontype = ""
		PriorityType = ""
		HorizAcc = ""
		Interval = ""
		ChangeThreshold = ""
		ReportingIntv = ""

		cmdGAMStartGEolocation.BackColor = ButtonColorOrig

		' The horizontal accuracy is checked before the session type, and the allowed range is 0
		' to 127.
		If Not IsNumeric(txtGAMStartGeolocationHorAcc.Text) OrElse (CDbl(txtGAMStartGeolocationHorAcc.Text) < 0 Or CDbl(txtGAMStartGeolocationHorAcc.Text) > 127) Then ' Invalid value
			intResponse = MsgBox("Incorrect Horizontal Accuracy.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		Else
			HorizAcc = Dec2Hex(Val(txtGAMStartGeolocationHorAcc.Text), 1) ' Convert Horizontal Accuracy to Hex
		End If

		' Periodic session "00" uses only a reporting interval. That value must be at least 1 and
		' has no upper limit here, and it is converted with width argument 4 instead of 1.
		If chkPeriodic.Checked Then 'Get Session Type, Reporting Interval, Interval and Change Threshold coordinates

			Sessiontype = "00"
			Interval = ""
			ChangeThreshold = ""

			If Not IsNumeric(txtReportingInterval.Text) OrElse CDbl(txtReportingInterval.Text) < 1 Then
				intResponse = MsgBox("Incorrect Reporting Interval.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			Else
				ReportingIntv = Dec2Hex(Val(txtReportingInterval.Text), 4) ' Convert Reporting Interval to Hex
			End If

		End If

		' chkPeriodic and chkMotionProtection are separate checkboxes, so both can be checked. In
		' that case this block runs second, replaces Sessiontype with "01" and clears
		' ReportingIntv. If neither box is checked, Sessiontype stays empty.
		If chkMotionProtection.Checked Then 'Get Session Type and Interval and Change Threshold coordinates

			Sessiontype = "01"

			If comboMeasurementInterval.SelectedIndex = -1 Then
				intResponse = MsgBox("Not a Valid Selection for Measurement Interval.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			End If

			If comboChangeThreshold.SelectedIndex = -1 Then
				intResponse = MsgBox("Not a Valid Selection for Change Threshold.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			End If

			' The first two characters of each combo entry are sent as-is as the hex code, with no
			' numeric conversion.
			Interval = Mid(comboMeasurementInterval.Text, 1, 2)
			ChangeThreshold = Mid(comboChangeThreshold.Text, 1, 2)
			ReportingIntv = ""

		End If

		'Get Priority type
		If chkNormalPriority.Checked Then PriorityType = "00"
		' If both priority boxes are checked, emergency wins because it is tested last. If neither
		' is checked, no priority bytes are sent.
		If chkEmergencyPriority.Checked Then PriorityType = "01"

		' Periodic gives "00" + accuracy + reporting interval + priority. Motion protection gives
		' "01" + accuracy + interval + threshold + priority.
		HexIn = Sessiontype & HorizAcc & ReportingIntv & Interval & ChangeThreshold & PriorityType
		CommP2K("GPS", AnsP2K, "0C" & HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMStartGEolocation.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMStartGEolocation.BackColor = ButtonColorRed

	End Sub

	Private Sub cmdGAMGPSAssistData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMGPSAssistData.Click

		Dim AmountOfSupportingData As Integer

		If comboGPSAssistData.SelectedIndex = -1 Then
			intResponse = MsgBox("Not a Valid Selection for Assist Data Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		Else
			' The first two characters of the combo entry select the assist data type, and each
			' type needs a fixed number of data bytes. A prefix that matches no case leaves the
			' count at 0, so only an empty data box would pass.
			Select Case Mid(comboGPSAssistData.Text, 1, 2) ' Checking for the amount of supporting bytes in the command
				Case "00"
					AmountOfSupportingData = 11
				Case "01", "05"
					AmountOfSupportingData = 19
				Case "02"
					AmountOfSupportingData = 67
				Case "03"
					AmountOfSupportingData = 8
				Case "04"
					AmountOfSupportingData = 34
			End Select
		End If

		' The / operator gives a floating-point result, so an odd-length string never matches. For
		' example, 23 characters give 11.5, which is not 11. Only the length is checked, not
		' whether the characters are hex digits.
		If (txtGAMGPSAssistData.Text.Length / 2) <> AmountOfSupportingData Then 'Mandatory check for command: hex string has 2 characters per byte
			intResponse = MsgBox("Incorrect amount of supporting data for selected Assist data type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		' The command is "0B" + type + data. The reply is not examined, so this button gives no
		' color feedback.
		CommP2K("GPS", AnsP2K, "0B" & Mid(comboGPSAssistData.Text, 1, 2) & txtGAMGPSAssistData.Text, HexOut, True)

	End Sub

	Private Sub cmdGAMReadTCXO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMReadTCXO.Click

		cmdGAMReadTCXO.BackColor = ButtonColorOrig
		' The read and store buttons are reset together so that only the latest TCXO action shows
		' a color.
		cmdGAMStoreTCXO.BackColor = ButtonColorOrig

		CommP2K("GPS", AnsP2K, "0E", HexOut, True)
		If Mid(HexOut, 1, 2) = "00" Then
			cmdGAMReadTCXO.BackColor = ButtonColorGreen
			' Everything after the 2-character status is shown unparsed. The store handler can
			' then send it back as it is.
			txtTCXO.Text = Mid(HexOut, 3)
		End If

		If Mid(HexOut, 1, 2) = "01" Then
			cmdGAMReadTCXO.BackColor = ButtonColorRed
			txtTCXO.Text = ""
		End If

	End Sub

	Private Sub cmdGAMStoreTCXO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMStoreTCXO.Click

		cmdGAMReadTCXO.BackColor = ButtonColorOrig
		cmdGAMStoreTCXO.BackColor = ButtonColorOrig

		' The contents of txtTCXO are appended to "0F" without any length or format check.
		CommP2K("GPS", AnsP2K, "0F" & txtTCXO.Text, HexOut, True)
		If HexOut = "00" Then cmdGAMStoreTCXO.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMStoreTCXO.BackColor = ButtonColorRed

	End Sub

	Private Sub cmdGAMColdStartEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMColdStartEnable.Click
		cmdGAMColdStartEnable.BackColor = ButtonColorOrig
		cmdGAMColdStartDisable.BackColor = ButtonColorOrig
		cmdGAMColdStartOneShot.BackColor = ButtonColorOrig
		' The cold-start codes are "1001" for enable, "1002" for disable and "1000" for one shot.
		' All three buttons are reset so that only the latest choice is colored.
		HexIn = "1001"
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        If HexOut = "00" Then cmdGAMColdStartEnable.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGAMColdStartEnable.BackColor = ButtonColorRed
	End Sub

    Private Sub cmdGAMColdStartDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMColdStartDisable.Click
		cmdGAMColdStartEnable.BackColor = ButtonColorOrig
		cmdGAMColdStartDisable.BackColor = ButtonColorOrig
		cmdGAMColdStartOneShot.BackColor = ButtonColorOrig
        HexIn = "1002"
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        If HexOut = "00" Then cmdGAMColdStartDisable.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGAMColdStartDisable.BackColor = ButtonColorRed
    End Sub

    Private Sub cmdGAMColdStartOneShot_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMColdStartOneShot.Click
		cmdGAMColdStartEnable.BackColor = ButtonColorOrig
		cmdGAMColdStartDisable.BackColor = ButtonColorOrig
		cmdGAMColdStartOneShot.BackColor = ButtonColorOrig
        HexIn = "1000"
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        If HexOut = "00" Then cmdGAMColdStartOneShot.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGAMColdStartOneShot.BackColor = ButtonColorRed
    End Sub

	Private Sub cmdGAMLoggingRTA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMLoggingRTA.Click

		cmdGAMLoggingRTA.BackColor = ButtonColorOrig
		cmdGAMLoggingSEEM.BackColor = ButtonColorOrig
		cmdGAMLoggingMMC.BackColor = ButtonColorOrig
		cmdGAMLoggingStop.BackColor = ButtonColorOrig

		' Only the length is validated here, so any 8 characters, hex or not, are accepted.
		If txtGAMLoggingMessageType.Text.Length <> 8 Then 'Mandatory check for command: hex string is constructed of 2 numbers (yy & xxxxxxxx) per 2 characters (0yxxxxxxxx)
			intResponse = MsgBox("Incorrect Message Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		' Logging commands are "02" + a sub-code + the 8-character message type. The sub-codes are
		' 00 for RTA, 01 for SEEM, 02 for MMC and 03 for stop, so HexIn is always 12 characters
		' long.
		HexIn = "0200" & txtGAMLoggingMessageType.Text
		CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMLoggingRTA.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMLoggingRTA.BackColor = ButtonColorRed

	End Sub

	Private Sub cmdGAMLoggingStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMLoggingStop.Click

		cmdGAMLoggingRTA.BackColor = ButtonColorOrig
		cmdGAMLoggingSEEM.BackColor = ButtonColorOrig
		cmdGAMLoggingMMC.BackColor = ButtonColorOrig
		cmdGAMLoggingStop.BackColor = ButtonColorOrig

		If txtGAMLoggingMessageType.Text.Length <> 8 Then 'Mandatory check for command: hex string is constructed of 2 numbers (yy & xxxxxxxx) per 2 characters (0yxxxxxxxx)
			intResponse = MsgBox("Incorrect Message Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		' Stop uses sub-code "03" with the same message type, so the logging started for that type
		' can be addressed.
		HexIn = "0203" & txtGAMLoggingMessageType.Text
		CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMLoggingStop.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMLoggingStop.BackColor = ButtonColorRed

	End Sub

	Private Sub cmdGAMLoggingSEEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMLoggingSEEM.Click

		cmdGAMLoggingRTA.BackColor = ButtonColorOrig
		cmdGAMLoggingSEEM.BackColor = ButtonColorOrig
		cmdGAMLoggingMMC.BackColor = ButtonColorOrig
		cmdGAMLoggingStop.BackColor = ButtonColorOrig

		If txtGAMLoggingMessageType.Text.Length <> 8 Then 'Mandatory check for command: hex string is constructed of 2 numbers (yy & xxxxxxxx) per 2 characters (0yxxxxxxxx)
			intResponse = MsgBox("Incorrect Message Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		HexIn = "0201" & txtGAMLoggingMessageType.Text
		CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMLoggingSEEM.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMLoggingSEEM.BackColor = ButtonColorRed

	End Sub

	Private Sub cmdGAMLoggingMMC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMLoggingMMC.Click

		cmdGAMLoggingRTA.BackColor = ButtonColorOrig
		cmdGAMLoggingSEEM.BackColor = ButtonColorOrig
		cmdGAMLoggingMMC.BackColor = ButtonColorOrig
		cmdGAMLoggingStop.BackColor = ButtonColorOrig

		If txtGAMLoggingMessageType.Text.Length <> 8 Then 'Mandatory check for command: hex string is constructed of 2 numbers (yy & xxxxxxxx) per 2 characters (0yxxxxxxxx)
			intResponse = MsgBox("Incorrect Message Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		HexIn = "0202" & txtGAMLoggingMessageType.Text
		CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMLoggingMMC.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMLoggingMMC.BackColor = ButtonColorRed

	End Sub

	Private Sub cmdSUSPEND_COMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSUSPEND_COMP.Click

		Dim Command As String
		Dim Component As Short
		Dim ComponentValue As String

		Command = ""
		ComponentValue = ""

		If comboSUSPEND_COMP_Component.SelectedIndex = -1 Then
			intResponse = MsgBox("Not a Valid Selection for Component", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		txtSUSPEND_COMP_Status.Text = ""

		' A "99" prefix means manual entry. The prompt repeats until a number from 0 to 255 is
		' entered, and an empty answer or Cancel leaves the handler without sending anything.
		If Mid(comboSUSPEND_COMP_Component.Text, 1, 2) = "99" Then
			Do
				InputAnswer = InputBox("Enter Component", "Component Manual Entry")
				If InputAnswer = "" Then Exit Sub
				If IsNumeric(InputAnswer) AndAlso Not (CDbl(InputAnswer) < 0 Or CDbl(InputAnswer) > 255) Then Exit Do
				intResponse = MsgBox("Invalid Component Value", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Loop
			' With Option Strict Off the text is converted implicitly to Short. The earlier range
			' check keeps the value inside 0 to 255.
			Component = InputAnswer
		Else
			' Val reads the leading digits of the 2-character prefix. For example, "05" gives 5.
			Component = Val(Mid(comboSUSPEND_COMP_Component.Text, 1, 2))
		End If
		ComponentValue = Dec2Hex(Component, 1)

		' If no option is checked, Command stays empty and only the component value is sent.
		If optSUSPEND_COMP_UnSuspend.Checked Then Command = "00"
		If optSUSPEND_COMP_Suspend.Checked Then Command = "01"
		If optSUSPEND_COMP_RequestStatus.Checked Then Command = "02"

        HexIn = ComponentValue & Command
		' The target here is "SUSPEND_COMP" instead of "GPS". The command is the converted
		' component followed by the 2-character command code.
		CommP2K("SUSPEND_COMP", AnsP2K, HexIn, HexOut, True)
		' A reply is interpreted only for a status request. Any reply other than "00" or "01"
		' leaves the status box cleared.
		If optSUSPEND_COMP_RequestStatus.Checked And HexOut <> "" Then
			If HexOut = "00" Then txtSUSPEND_COMP_Status.Text = "Unsuspended"
			If HexOut = "01" Then txtSUSPEND_COMP_Status.Text = "Suspended"
		End If

	End Sub

	''' <summary>
	''' Acts only when the box becomes checked, and unchecking it changes nothing. The
	''' motion-protection inputs are enabled and the periodic reporting interval is disabled.
	''' </summary>
	Private Sub chkMotionProtection_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMotionProtection.CheckedChanged
        If chkMotionProtection.Checked Then 'Disabling Periodic Location Update Session Parameters
            lblReportingInterval.Enabled = False
            txtReportingInterval.Enabled = False
            lblMeasurementInterval.Enabled = True
            comboMeasurementInterval.Enabled = True
            lblChangeThreshold.Enabled = True
            comboChangeThreshold.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' This mirrors the motion-protection handler. It acts only on checking, enabling the reporting
    ''' interval and disabling the measurement interval and change threshold inputs.
    ''' </summary>
    Private Sub chkPeriodic_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeriodic.CheckedChanged
        If chkPeriodic.Checked Then 'Disabling Motion Protection session Parameters
            lblReportingInterval.Enabled = True
            txtReportingInterval.Enabled = True
            lblMeasurementInterval.Enabled = False
            comboMeasurementInterval.Enabled = False
            lblChangeThreshold.Enabled = False
            comboChangeThreshold.Enabled = False
        End If
    End Sub


End Class
