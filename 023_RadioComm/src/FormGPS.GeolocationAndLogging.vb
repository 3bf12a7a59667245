Partial Class FormGPS
    Inherits System.Windows.Forms.Form

    Private Sub cmdGAMGPSAssistData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMGPSAssistData.Click

		Dim AmountOfSupportingData As Integer

		If comboGPSAssistData.SelectedIndex = -1 Then
			intResponse = MsgBox("Not a Valid Selection for Assist Data Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		Else
			' An item code not listed here leaves the required length at 0, so only an empty data
			' box passes the check below.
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

		' "/" gives a fractional result, so an odd number of characters never matches. For
		' example, type "02" needs exactly 134 characters.
		If (txtGAMGPSAssistData.Text.Length / 2) <> AmountOfSupportingData Then 'Mandatory check for command: hex string has 2 characters per byte
			intResponse = MsgBox("Incorrect amount of supporting data for selected Assist data type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		' This handler neither reads the reply nor colours a button.
		CommP2K("GPS", AnsP2K, "0B" & Mid(comboGPSAssistData.Text, 1, 2) & txtGAMGPSAssistData.Text, HexOut, True)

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
    Private Sub cmdGAMLoggingRTA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMLoggingRTA.Click

		cmdGAMLoggingRTA.BackColor = ButtonColorOrig
		cmdGAMLoggingSEEM.BackColor = ButtonColorOrig
		cmdGAMLoggingMMC.BackColor = ButtonColorOrig
		cmdGAMLoggingStop.BackColor = ButtonColorOrig

		If txtGAMLoggingMessageType.Text.Length <> 8 Then 'Mandatory check for command: hex string is constructed of 2 numbers (yy & xxxxxxxx) per 2 characters (0yxxxxxxxx)
			intResponse = MsgBox("Incorrect Message Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		' The second byte selects the logging target: 00 RTA, 01 SEEM, 02 MMC, 03 stop. All four
		' share the same 8-character message type. Only the length is checked.
		HexIn = "0200" & txtGAMLoggingMessageType.Text
		CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMLoggingRTA.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMLoggingRTA.BackColor = ButtonColorRed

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
    Private Sub cmdGAMLoggingStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMLoggingStop.Click

		cmdGAMLoggingRTA.BackColor = ButtonColorOrig
		cmdGAMLoggingSEEM.BackColor = ButtonColorOrig
		cmdGAMLoggingMMC.BackColor = ButtonColorOrig
		cmdGAMLoggingStop.BackColor = ButtonColorOrig

		If txtGAMLoggingMessageType.Text.Length <> 8 Then 'Mandatory check for command: hex string is constructed of 2 numbers (yy & xxxxxxxx) per 2 characters (0yxxxxxxxx)
			intResponse = MsgBox("Incorrect Message Type.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If

		HexIn = "0203" & txtGAMLoggingMessageType.Text
		CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMLoggingStop.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMLoggingStop.BackColor = ButtonColorRed

    End Sub
    Private Sub cmdGAMStartGEolocation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGAMStartGEolocation.Click

		' Every field starts empty, so a branch that is not taken adds nothing to the command.
		Dim Sessiontype, PriorityType, HorizAcc, Interval, ChangeThreshold, ReportingIntv As String

		Sessiontype = ""
		PriorityType = ""
		HorizAcc = ""
		Interval = ""
		ChangeThreshold = ""
		ReportingIntv = ""

		cmdGAMStartGEolocation.BackColor = ButtonColorOrig

		If CDbl(txtGAMStartGeolocationHorAcc.Text) < 0 Or CDbl(txtGAMStartGeolocationHorAcc.Text) > 127 Then ' Invalid value
			intResponse = MsgBox("Incorrect Horizontal Accuracy.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		Else
			HorizAcc = Dec2Hex(Val(txtGAMStartGeolocationHorAcc.Text), 1) ' Convert Horizontal Accuracy to Hex
		End If

		' If neither session box is checked, no session type field is sent.
		If chkPeriodic.Checked Then 'Get Session Type, Reporting Interval, Interval and Change Threshold coordinates

			Sessiontype = "00"
			Interval = ""
			ChangeThreshold = ""

			If CDbl(txtReportingInterval.Text) < 1 Then
				intResponse = MsgBox("Incorrect Reporting Interval.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			Else
				' The reporting interval gets width 4, while the other fields here use width 1.
				ReportingIntv = Dec2Hex(Val(txtReportingInterval.Text), 4) ' Convert Reporting Interval to Hex
			End If

		End If

		' This is checked after the periodic branch. If both boxes are checked, motion protection
		' wins: it overwrites the session type and clears the reporting interval.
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

			' Only the first two characters of each combo item are sent, so every item must start
			' with its two-character code.
			Interval = Mid(comboMeasurementInterval.Text, 1, 2)
			ChangeThreshold = Mid(comboChangeThreshold.Text, 1, 2)
			ReportingIntv = ""

		End If

		'Get Priority type
		If chkNormalPriority.Checked Then PriorityType = "00"
		' This is tested after normal priority, so emergency wins if both are checked. If neither
		' is checked, no priority field is sent.
		If chkEmergencyPriority.Checked Then PriorityType = "01"

		' Field order is session type, horizontal accuracy, reporting interval (periodic only),
		' interval and threshold (motion protection only), then priority. Fields that are not used
		' stay empty and add nothing.
		HexIn = Sessiontype & HorizAcc & ReportingIntv & Interval & ChangeThreshold & PriorityType
		CommP2K("GPS", AnsP2K, "0C" & HexIn, HexOut, True)
		If HexOut = "00" Then cmdGAMStartGEolocation.BackColor = ButtonColorGreen
		If HexOut = "01" Then cmdGAMStartGEolocation.BackColor = ButtonColorRed

    End Sub
    Private Sub cmdGPSCNOTrackingNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSCNOTrackingNormal.Click
        Dim StrFreq As String

        If (CDbl(txtGPSCNOTrackingFrequency.Text) < 1 Or CDbl(txtGPSCNOTrackingFrequency.Text) > 30) Then
            IntResponse = MsgBox("Incorrect Frequency.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrFreq = Dec2Hex(Val(txtGPSCNOTrackingFrequency.Text), 1)
        End If
        HexIn = "0700" & StrFreq & "00"
        ' Buttons are reset only after validation, so a rejected frequency keeps the colours from
        ' the last run.
        cmdGPSCNOTrackingNormal.BackColor = ButtonColorOrig
        cmdGPSCNOTrackingTest.BackColor = ButtonColorOrig
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        If (HexOut = "00") Then cmdGPSCNOTrackingNormal.BackColor = ButtonColorGreen
        If (HexOut = "01") Then cmdGPSCNOTrackingNormal.BackColor = ButtonColorRed
    End Sub
    Private Sub cmdGPSCNOTrackingTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSCNOTrackingTest.Click

        Dim Frequency As String
        Dim Satellite As String

        If CDbl(txtGPSCNOTrackingFrequency.Text) < 1 Or CDbl(txtGPSCNOTrackingFrequency.Text) > 30 Then ' Invalid value
            intResponse = MsgBox("Incorrect Frequency.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
            Exit Sub
        Else
            Frequency = Dec2Hex(Val(txtGPSCNOTrackingFrequency.Text), 1) ' Convert Frequency to Hex
        End If

        If CDbl(txtGPSCNOTrackingSatellite.Text) < 1 Or CDbl(txtGPSCNOTrackingSatellite.Text) > 32 Then ' Invalid value
            intResponse = MsgBox("Incorrect Satellite", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
            Exit Sub
        Else
            Satellite = Dec2Hex(Val(txtGPSCNOTrackingSatellite.Text), 1) ' Convert Satellite to Hex
        End If

        ' The frequency field comes right after "0701" and the satellite field after it. The
        ' device reads them in that order.
        HexIn = "0701" & Frequency & Satellite
        ' Both tracking buttons are reset, so only the latest Normal or Test result stays
        ' coloured.
        cmdGPSCNOTrackingNormal.BackColor = ButtonColorOrig
        cmdGPSCNOTrackingTest.BackColor = ButtonColorOrig

        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        ' Any reply other than "00" or "01", including an empty one, leaves the button in its
        ' original colour.
        If HexOut = "00" Then cmdGPSCNOTrackingTest.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSCNOTrackingTest.BackColor = ButtonColorRed

    End Sub
    Private Sub cmdGPSGeolocationBasic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationBasic.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        If (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        If (optGeolocationM.Checked = True) Then
            IntAccuracy = Math.Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Math.Log(1.1)
            StrAccuracy = Dec2Hex((IntAccuracy), 1)
        End If
        If (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        HexIn = "0101" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            ' Bytes 10 onward exist only in the Basic reply. The altitude sign is at hex 21, then
            ' a two-byte altitude, five one-byte uncertainty, orientation and confidence fields,
            ' and three two-byte fields ending at hex 48, for a 24-byte reply.
            If (Mid(hexOut, 21, 2) = "00") Then txtGPSGeolocationDirectionofAltitude.Text = "Height"
            If (Mid(hexOut, 21, 2) = "01") Then txtGPSGeolocationDirectionofAltitude.Text = "Depth"
            txtGPSGeolocationAltitude.Text = Hex2Dec(Mid(hexOut, 23, 4))
            txtGPSGeolocationUncertMajor.Text = Hex2Dec(Mid(hexOut, 27, 2))
            txtGPSGeolocationUncertMinor.Text = Hex2Dec(Mid(hexOut, 29, 2))
            txtGPSGeolocationOrientMajor.Text = Hex2Dec(Mid(hexOut, 31, 2))
            txtGPSGeolocationUncertAltitude.Text = Hex2Dec(Mid(hexOut, 33, 2))
            txtGPSGeolocationConfidence.Text = Hex2Dec(Mid(hexOut, 35, 2))
            txtGPSGeolocationHorizSpeed.Text = Hex2Dec(Mid(hexOut, 37, 4))
            txtGPSGeolocationBearing.Text = Hex2Dec(Mid(hexOut, 41, 4))
            txtGPSGeolocationGPSTime.Text = Hex2Dec(Mid(hexOut, 45, 4))
        Else
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub
    Private Sub cmdGPSGeolocationBasicCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationBasicCS.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        If (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        If (optGeolocationM.Checked = True) Then
            IntAccuracy = Math.Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Math.Log(1.1)
            StrAccuracy = Dec2Hex((IntAccuracy), 1)
        End If
        If (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        HexIn = "0103" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            If (Mid(hexOut, 21, 2) = "00") Then txtGPSGeolocationDirectionofAltitude.Text = "Height"
            If (Mid(hexOut, 21, 2) = "01") Then txtGPSGeolocationDirectionofAltitude.Text = "Depth"
            txtGPSGeolocationAltitude.Text = Hex2Dec(Mid(hexOut, 23, 4))
            txtGPSGeolocationUncertMajor.Text = Hex2Dec(Mid(hexOut, 27, 2))
            txtGPSGeolocationUncertMinor.Text = Hex2Dec(Mid(hexOut, 29, 2))
            txtGPSGeolocationOrientMajor.Text = Hex2Dec(Mid(hexOut, 31, 2))
            txtGPSGeolocationUncertAltitude.Text = Hex2Dec(Mid(hexOut, 33, 2))
            txtGPSGeolocationConfidence.Text = Hex2Dec(Mid(hexOut, 35, 2))
            txtGPSGeolocationHorizSpeed.Text = Hex2Dec(Mid(hexOut, 37, 4))
            txtGPSGeolocationBearing.Text = Hex2Dec(Mid(hexOut, 41, 4))
            txtGPSGeolocationGPSTime.Text = Hex2Dec(Mid(hexOut, 45, 4))
        Else
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub
    Private Sub cmdGPSGeolocationMinimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationMinimal.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        If (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' In 3GPP mode the value 0–127 is sent unchanged as one byte. In metres mode it is
        ' converted below.
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        If (optGeolocationM.Checked = True) Then
            ' Converts metres to the index k for which 10 × (1.1^k − 1) equals the input.
            ' Assigning to Integer rounds, so 10 m gives ln 2 / ln 1.1 ≈ 7.27 → 7, and the 127 m
            ' ceiling gives about 27.46 → 27.
            IntAccuracy = Math.Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Math.Log(1.1)
            StrAccuracy = Dec2Hex((IntAccuracy), 1)
        End If
        ' One byte holds up to 255, and zero is rejected.
        If (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        HexIn = "0100" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            ' Only 00 and 01 are mapped. Any other hemisphere byte leaves the box's previous text.
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            ' Mid is 1-based and each byte is two hex characters, so latitude is bytes 2–5 and
            ' longitude is bytes 6–9, after the status and hemisphere bytes.
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            ' A minimal reply has no fields past longitude, so they are blanked to avoid showing
            ' values from an earlier Basic request.
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        Else
            ' The failure text shows the status byte, which is the first two hex characters of the
            ' reply.
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub
    Private Sub cmdGPSGeolocationMinimalCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationMinimalCS.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        If (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        If (optGeolocationM.Checked = True) Then
            IntAccuracy = Math.Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Math.Log(1.1)
            StrAccuracy = Dec2Hex((IntAccuracy), 1)
        End If
        If (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        HexIn = "0102" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        Else
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub
    Private Sub cmdGPSLoggingModeMMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSLoggingModeMMC.Click
        ' Both mode buttons are reset before validation, so a rejected input leaves neither
        ' coloured.
        cmdGPSLoggingModeSEEM.BackColor = ButtonColorOrig
        cmdGPSLoggingModeMMC.BackColor = ButtonColorOrig

        ' CDbl throws on non-numeric text, so a blank box raises an error here. Each range check
        ' returns before the frame is built, so nothing is sent on bad input.
        If (CDbl(txtGPSLoggingModeUpdateRate.Text) < 0 Or CDbl(txtGPSLoggingModeUpdateRate.Text) > 30) Then
            IntResponse = MsgBox("Incorrect Update Rate.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Dim StrUR As String
        StrUR = Dec2Hex(Val(txtGPSLoggingModeUpdateRate.Text), 1)
        If (CDbl(txtGPSLoggingModeNumberUpdates.Text) < 1 Or CDbl(txtGPSLoggingModeNumberUpdates.Text) > 600) Then
            IntResponse = MsgBox("Incorrect Number of Updates", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Dim StrNU As String
        ' The count can reach 600, which does not fit one byte, so it is encoded at width 2 where
        ' the rate uses 1.
        StrNU = Dec2Hex(Val(txtGPSLoggingModeNumberUpdates.Text), 2)
        HexIn = "0201" & StrUR & StrNU
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        ' Only the replies 00 and 01 colour the button. Any other reply leaves the original colour
        ' set above.
        If (HexOut = "00") Then cmdGPSLoggingModeMMC.BackColor = ButtonColorGreen
        If (HexOut = "01") Then cmdGPSLoggingModeMMC.BackColor = ButtonColorRed
    End Sub
    Private Sub cmdGPSLoggingModeSEEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSLoggingModeSEEM.Click
        Dim HexUpdateRate As String
        Dim HexUpdates As String
        cmdGPSLoggingModeSEEM.BackColor = ButtonColorOrig
        cmdGPSLoggingModeMMC.BackColor = ButtonColorOrig
        ' IsNumeric is tested first through OrElse, so CDbl never sees non-numeric text. The
        ' update rate must be between 0 and 30.
        If (Not IsNumeric(txtGPSLoggingModeUpdateRate.Text)) OrElse ((CDbl(txtGPSLoggingModeUpdateRate.Text) < 0) Or (CDbl(txtGPSLoggingModeUpdateRate.Text) > 30)) Then
            IntResponse = CInt(MsgBox("Incorrect Update Rate.", MsgBoxStyle.Critical, "Error"))
            Exit Sub
        End If
        ' The ceiling of 30 fits in one byte, so the rate is encoded with width 1.
        HexUpdateRate = Dec2Hex(Val(txtGPSLoggingModeUpdateRate.Text), 1)

        ' The number of updates must be between 1 and 600.
        If (Not IsNumeric(txtGPSLoggingModeNumberUpdates.Text)) OrElse ((CDbl(txtGPSLoggingModeNumberUpdates.Text) < 1) Or (CDbl(txtGPSLoggingModeNumberUpdates.Text) > 600)) Then
            IntResponse = CInt(MsgBox("Incorrect Number of Updates", MsgBoxStyle.Critical, "Error"))
            Exit Sub
        End If
        ' 600 is 0x258 and does not fit in one byte, so this field is encoded with width 2.
        HexUpdates = Dec2Hex(Val(txtGPSLoggingModeNumberUpdates.Text), 2)
        ' The command is built as the fixed "0200" prefix, then the rate field, then the
        ' update-count field, in that order.
        HexIn = "0200" & HexUpdateRate & HexUpdates

        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)

        If HexOut = "00" Then
            cmdGPSLoggingModeSEEM.BackColor = ButtonColorGreen
        End If

        If HexOut = "01" Then
            cmdGPSLoggingModeSEEM.BackColor = ButtonColorRed
        End If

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

		' Code "99" means manual entry. The loop repeats until the value is between 0 and 255, and
		' an empty answer cancels.
		If Mid(comboSUSPEND_COMP_Component.Text, 1, 2) = "99" Then
			Do
				InputAnswer = InputBox("Enter Component", "Component Manual Entry")
				If InputAnswer = "" Then Exit Sub
				If Not (CDbl(InputAnswer) < 0 Or CDbl(InputAnswer) > 255) Then Exit Do
				intResponse = MsgBox("Invalid Component Value", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
			Loop
			' Option Strict Off lets the string convert straight into a Short.
			Component = InputAnswer
		Else
			Component = Val(Mid(comboSUSPEND_COMP_Component.Text, 1, 2))
		End If
		ComponentValue = Dec2Hex(Component, 1)

		' If no option is checked, the command field is empty.
		If optSUSPEND_COMP_UnSuspend.Checked Then Command = "00"
		If optSUSPEND_COMP_Suspend.Checked Then Command = "01"
		If optSUSPEND_COMP_RequestStatus.Checked Then Command = "02"

        ' The component comes first and the command second. This goes to the "SUSPEND_COMP"
        ' target, not "GPS".
        HexIn = ComponentValue & Command
		CommP2K("SUSPEND_COMP", AnsP2K, HexIn, HexOut, True)
		' Status text is only filled for a status request. In every other case it stays blank from
		' the clear above.
		If optSUSPEND_COMP_RequestStatus.Checked And HexOut <> "" Then
			If HexOut = "00" Then txtSUSPEND_COMP_Status.Text = "Unsuspended"
			If HexOut = "01" Then txtSUSPEND_COMP_Status.Text = "Suspended"
		End If

    End Sub
End Class
