' Runs factory device tests on a connected phone, mostly by sending one named P2K command with a
' small hex payload through CommP2K and then reading the reply from the shared HexOut string.
' Replies are decoded by cutting HexOut into fixed 4-hex-digit fields and converting each one with
' Hex2Dec. Many handlers go through SendAndMark, which resets a group of related buttons and then
' colours the pressed one by the status CommP2K leaves in AnsP2K. The touch screen poll loop and
' its Off button share the TouchScreenPoll field, and the loop only sees the Off click because it
' calls DoEvents on each pass. The audio sample test also appends data gathered in PollingHexData
' while Poll_After_Command is set.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_P2K5
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Poll switch shared by the touch screen handlers: the On handler sets it to 1 and loops while
    ''' it stays 1, and the Off handler sets it to 0 to end that loop.
    ''' </summary>
    Public TouchScreenPoll As Short

#Region "Device Test Menu"
	
	'**********************************************************
	''*** Accelerometer Testmode accessed from Device Test Menu section in Factory mode
	'**********************************************************
	
#Region "ButtonAccel"
	''' <summary>
	''' Sends LGHT_SNSR with no payload and expects exactly 16 hex digits back, which hold four
	''' 2-byte readings.
	''' </summary>
	Private Sub ButtonLGHT_SNSR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonLGHT_SNSR.Click
		Try
			' Cleared first so a failed or short reply never leaves the previous readings on
			' screen.
			TextBoxLGHT_SNSR.Text = ""
			'***** LGHT_SNSR. Get the values of the photo sensors on the phone.
			Call CommP2K("LGHT_SNSR", AnsP2K, "", HexOut, True)
			If HexOut = "" Then '** Timed out or invalid command.
				TextBoxLGHT_SNSR.Text = "No return value from phone"
			ElseIf Len(HexOut) = 16 Then
				' Sensor n is read from position 4*(n-1)+1, so for a reply 0001000200030004 sensor
				' 1 is Hex2Dec of 0001 and sensor 4 is Hex2Dec of 0004.
				TextBoxLGHT_SNSR.Text = "Light Sensor 1: " & Hex2Dec(Mid(HexOut, 1, 4), False)
				TextBoxLGHT_SNSR.Text = TextBoxLGHT_SNSR.Text & _
								   vbCrLf & "Light Sensor 2: " & Hex2Dec(Mid(HexOut, 5, 4), False)
				TextBoxLGHT_SNSR.Text = TextBoxLGHT_SNSR.Text & _
								   vbCrLf & "Light Sensor 3: " & Hex2Dec(Mid(HexOut, 9, 4), False)
				TextBoxLGHT_SNSR.Text = TextBoxLGHT_SNSR.Text & _
								   vbCrLf & "Light Sensor 4: " & Hex2Dec(Mid(HexOut, 13, 4), False)
			Else
				' Any reply length other than 0 or 16 ends here and shows the raw reply, so
				' replies longer than 16 digits are not decoded either.
				TextBoxLGHT_SNSR.Text = "Not enough data from radio: " & HexOut
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' The four mode buttons send ACCEL with a 2-byte payload (0100, 0101, 0200, 0300), and 0000
	''' asks for acceleration; only the status and acceleration handlers use the reply.
	''' </summary>
	Private Sub ButtonAccelIntTestMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAccelIntTestMode.Click
		Try
			'***** ACCEL. Puts the phone's accelerometer into Interrupt Test Mode.
			Call CommP2K("ACCEL", AnsP2K, "0100", HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub ButtonAccelSensTestMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAccelSensTestMode.Click
		Try
			'***** ACCEL. Puts the phone's accelerometer into Sensitivity Test Mode.
			Call CommP2K("ACCEL", AnsP2K, "0101", HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub ButtonAccelExitTestMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAccelExitTestMode.Click
		Try
			'***** ACCEL. Puts the phone's accelerometer into Exit Test Mode.
			Call CommP2K("ACCEL", AnsP2K, "0200", HexOut, True)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonAccelInterruptStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAccelInterruptStatus.Click
		Try
			'***** ACCEL. Gets the Interrupt Status of the phone's accelerometer.
			Call CommP2K("ACCEL", AnsP2K, "0300", HexOut, True)
			' The interrupt status is shown as raw hex, with no conversion.
			TextBoxAccelInterruptStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	Private Sub ButtonAccelAcceleration_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAccelAcceleration.Click
		Try
			'***** ACCEL. Gets and displays the accelerometer's equivalent X,Y,Z Acceleration.
			Call CommP2K("ACCEL", AnsP2K, "0000", HexOut, True)
			' Twelve hex digits are the minimum for three 4-digit fields, and any extra digits
			' after them are ignored.
			If Len(HexOut) < 12 Then
				' Y and Z are blanked so the message shown in X is not mixed with older readings.
				TextBoxAccelAccelerationY.Text = ""
				TextBoxAccelAccelerationZ.Text = ""
				If HexOut = "" Then '** Timed out or invalid command.
					TextBoxAccelAccelerationX.Text = "No return value from phone"
				Else
					TextBoxAccelAccelerationX.Text = "Not enough data from radio: " & HexOut
				End If
				Exit Sub
			End If
			' X, Y and Z come from positions 1, 5 and 9 of the reply, each holding 4 hex digits.
			TextBoxAccelAccelerationX.Text = "X: " & Hex2Dec(Mid(HexOut, 1, 4), False)
			TextBoxAccelAccelerationY.Text = "Y: " & Hex2Dec(Mid(HexOut, 5, 4), False)
			TextBoxAccelAccelerationZ.Text = "Z: " & Hex2Dec(Mid(HexOut, 9, 4), False)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
#End Region
	
#End Region
	

    ''' <summary>
    ''' Colours the buttons and shows the reply whatever the outcome; unlike SendAndMark, AnsP2K is
    ''' not checked, so green only means the request was sent.
    ''' </summary>
    Private Sub cmdEGPMDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEGPMDisable.Click
        Try
            Call CommP2K("EGPM", AnsP2K, "00", HexOut, True)
            cmdEGPMEnable.BackColor = ButtonColorOrig
            cmdEGPMDisable.BackColor = ButtonColorGreen
            LblEGPMStatus.Text = "Status: " & HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the Disable handler but with payload 01, so the green marking again ignores the
    ''' reply status.
    ''' </summary>
    Private Sub cmdEGPMEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEGPMEnable.Click
        Try
            Call CommP2K("EGPM", AnsP2K, "01", HexOut, True)
            cmdEGPMEnable.BackColor = ButtonColorGreen
            cmdEGPMDisable.BackColor = ButtonColorOrig
            LblEGPMStatus.Text = "Status: " & HexOut

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the shared flag to 0, which ends the running poll loop at its next While test, because
    ''' that loop yields through DoEvents on each pass.
    ''' </summary>
    Private Sub cmdTouchScreenPollOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOff.Click

        Try

            TouchScreenPoll = 0
            cmdTouchScreenPollOn.BackColor = ButtonColorOrig
            cmdTouchScreenPollOff.BackColor = ButtonColorGreen

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Polls pressure and position until TouchScreenPoll leaves 1, so this click handler does not
    ''' return while polling runs.
    ''' </summary>
    Private Sub cmdTouchScreenPollOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPollOn.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            ' Set to 1 before the loop starts, because the Do While test checks this shared value
            ' on every pass.
            TouchScreenPoll = 1
            cmdTouchScreenPollOff.BackColor = ButtonColorOrig
            cmdTouchScreenPollOn.BackColor = ButtonColorRed

            Do While TouchScreenPoll = 1

                'touchscreen pressure
                HexIn = "01"
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)


                'touchscreen position
                StartOffNNNN = "00"
                ' If neither option is checked, xside keeps its value from the previous pass, or
                ' stays empty on the first pass, which sends 00 alone.
                If optTouchScreenPositionRaw.Checked Then xside = "00"
                If optTouchScreenPositionPixel.Checked Then xside = "01"
                HexIn = StartOffNNNN & xside
                Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
                txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

                ' Processes pending UI events so the Off click and option changes can take effect
                ' during the loop.
                System.Windows.Forms.Application.DoEvents()
                ' The pause length is read again on every pass, so edits to the poll time box
                ' apply while polling runs.
                Call Wait_Monitor(Val(txtPollTime.Text))

            Loop

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Does a single position read using the same payload and decoding as the poll loop, with X
    ''' from hex digits 1-4 and Y from digits 5-8.
    ''' </summary>
    Private Sub cmdTouchScreenPosition_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPosition.Click

        Dim StartOffNNNN, xside As String

        Try

            StartOffNNNN = ""
            xside = ""
            StartOffNNNN = "00"
            If optTouchScreenPositionRaw.Checked Then xside = "00"
            If optTouchScreenPositionPixel.Checked Then xside = "01"
            HexIn = StartOffNNNN & xside
            Call CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut, True)
            txtTouchScreenPositionX.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
            txtTouchScreenPositionY.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Payload 01 asks for pressure; the whole reply is converted as one number, not cut into
    ''' fields.
    ''' </summary>
    Private Sub cmdTouchScreenPressure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTouchScreenPressure.Click

        Try

            Call CommP2K("TOUCH_SCREEN", AnsP2K, "01", HexOut, True)
            txtTouchScreenPressure.Text = Hex2Dec(HexOut, False)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Builds a write payload of 02 followed by X and then Y, each passed to Dec2Hex with width 2,
    ''' taken from the same boxes the read handlers fill.
    ''' </summary>
    Private Sub cmdTouchScreenSetPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouchScreenSetPosition.Click
        Try
            Dim PositionXHex As String
            Dim PositionYHex As String

            ' Val returns 0 for text that is not a number, so an empty box sends a zero
            ' coordinate.
            PositionXHex = Dec2Hex(Val(txtTouchScreenPositionX.Text), 2)
            PositionYHex = Dec2Hex(Val(txtTouchScreenPositionY.Text), 2)

            HexIn = "02" & PositionXHex & PositionYHex
            CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sends a P2K command and marks the pressed button green on an acknowledge (6, or 8 with data), else red.
    ''' </summary>
    Private Sub SendAndMark(ByVal Cmd As String, ByVal Data As String, ByVal Button As System.Windows.Forms.Button, ByVal ParamArray Others() As System.Windows.Forms.Button)
        Try
            ' Others may include Button itself, as the fuel gauge and PKI handlers pass it, so the
            ' pressed button is reset first and then recoloured.
            For Each Other As System.Windows.Forms.Button In Others
                Other.BackColor = ButtonColorOrig
            Next
            CommP2K(Cmd, AnsP2K, Data, HexOut, True)
            ' Both success statuses count as green, and any other AnsP2K value after the call
            ' gives red.
            Button.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K, ButtonColorGreen, ButtonColorRed)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all three buttons, and each button's index in the array becomes its
    ''' payload byte.
    ''' </summary>
    Private Sub ButtonFuelGauge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1ButtonFuelGaugeCapacity.Click, Button1ButtonFuelGaugeVoltage.Click, ButtonFuelGaugeCurrent.Click
        ' 00 capacity, 01 voltage, 02 current; the reading is shown in decimal.
        Dim Buttons() As System.Windows.Forms.Button = {Button1ButtonFuelGaugeCapacity, Button1ButtonFuelGaugeVoltage, ButtonFuelGaugeCurrent}
        TextBoxFuelGauge.Text = ""
        ' Array.IndexOf returns 0 to 2 here, so the payload is 00, 01 or 02; prefixing a single 0
        ' works only because each handled button is in the array and there are fewer than ten.
        SendAndMark("FUEL_GAUGE", "0" & CStr(Array.IndexOf(Buttons, sender)), sender, Buttons)
        ' HexOut is read after SendAndMark returns, since the shared field still holds this
        ' command's reply.
        If HexOut <> "" Then TextBoxFuelGauge.Text = Hex2Dec(HexOut, False)
    End Sub

    ''' <summary>
    ''' The AP and BP buttons send 00 and 01 and each passes the other button to be reset, so only
    ''' one of the pair stays marked.
    ''' </summary>
    Private Sub ButtonAP_BP_SW_AP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAP_BP_SW_AP.Click
        SendAndMark("AP_BP_SW", "00", ButtonAP_BP_SW_AP, ButtonAP_BP_SW_BP)
    End Sub

    Private Sub ButtonAP_BP_SW_BP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAP_BP_SW_BP.Click
        SendAndMark("AP_BP_SW", "01", ButtonAP_BP_SW_BP, ButtonAP_BP_SW_AP)
    End Sub

    Private Sub ButtonAUD_PLAY_MEDIA_FILEEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAUD_PLAY_MEDIA_FILEEnable.Click
        ' Payload is 01, then the file name converted by Ascii2Hex, then a trailing 00 byte.
        SendAndMark("AUD_PLAY_MEDIA_FILE", "01" & Ascii2Hex(TextBoxAUD_PLAY_MEDIA_FILE.Text) & "00", ButtonAUD_PLAY_MEDIA_FILEEnable, ButtonAUD_PLAY_MEDIA_FILEDisable)
    End Sub

    Private Sub ButtonAUD_PLAY_MEDIA_FILEDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAUD_PLAY_MEDIA_FILEDisable.Click
        SendAndMark("AUD_PLAY_MEDIA_FILE", "00", ButtonAUD_PLAY_MEDIA_FILEDisable, ButtonAUD_PLAY_MEDIA_FILEEnable)
    End Sub

    Private Sub ButtonBiometricsSelfTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBiometricsSelfTest.Click
        SendAndMark("BIOMETRICS", "00", ButtonBiometricsSelfTest, ButtonBiometricsSwipeTest)
    End Sub

    Private Sub ButtonBiometricsSwipeTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBiometricsSwipeTest.Click
        SendAndMark("BIOMETRICS", "01", ButtonBiometricsSwipeTest, ButtonBiometricsSelfTest)
        ' Only the swipe test shows its reply, which is written as raw hex.
        TextBoxBiometricsSwipeTest.Text = HexOut
    End Sub

    ''' <summary>
    ''' PKI_DATA_PROVISION: the operation (00 content import, 01 program internal, 02 verify
    ''' normal, 03 verify internal, 04 delete internal), then the PKI data type.
    ''' </summary>
    Private Sub PKI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPKIContenImport.Click, cmdInternalTestMode.Click, cmdVerifyKeyPairsNormal.Click, cmdVerifyKeyPairsInternal.Click, ButtonDeleteInternal.Click
        ' The array order sets the operation code: the button at index i sends 0i, matching the
        ' order in the summary.
        Dim Buttons() As System.Windows.Forms.Button = {ButtonPKIContenImport, cmdInternalTestMode, cmdVerifyKeyPairsNormal, cmdVerifyKeyPairsInternal, ButtonDeleteInternal}
        ' No command is sent without a data type, since its code makes up the last 4 payload
        ' digits.
        If ComboBoxPKI_DATA_PROVISIONPKIDataType.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for PKI Data Type", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        txtPKIResponse.Text = ""
        ' The first 4 characters of the combo text are taken as the type code, so for Verify
        ' Normal (index 2) the payload is 02 followed by those 4 characters.
        SendAndMark("PKI_DATA_PROVISION", "0" & CStr(Array.IndexOf(Buttons, sender)) & Mid(ComboBoxPKI_DATA_PROVISIONPKIDataType.Text, 1, 4), sender, Buttons)
        txtPKIResponse.Text = HexOut
    End Sub

    Private Sub ButtonOPRTMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOPRTMode.Click
        If ComboBoxOPRTModeMode.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for OPRT_MODE", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' The first two characters of the selected item are the mode byte sent as the payload.
        SendAndMark("OPRT_MODE", Mid(ComboBoxOPRTModeMode.Text, 1, 2), ButtonOPRTMode)
    End Sub

    ''' <summary>
    ''' Writes the points whose setting box is filled, in the layout the Read button decodes: all
    ''' settings (2 bytes each), then all data words (2 bytes each, two's complement).
    ''' </summary>
    Private Sub ButtonTSBSignalLevelWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTSBSignalLevelWrite.Click
        Dim Settings As String = ""
        Dim Data As String = ""
        Dim i As Integer
        Try
            ' At most 24 points are written, and the first empty setting box ends the list, so
            ' later filled boxes are skipped.
            For i = 1 To 24
                ' The boxes are found by name, TextBoxTSBSignalLevelS1 to S24 and D1 to D24,
                ' inside GroupBox7.
                Dim S As String = GroupBox7.Controls("TextBoxTSBSignalLevelS" & i).Text
                Dim D As String = GroupBox7.Controls("TextBoxTSBSignalLevelD" & i).Text
                If S = "" Then Exit For
                Settings &= Dec2Hex(Val(S), 2)
                ' Adding 65536 and taking Mod 65536 maps negatives to 16-bit two's complement: -1
                ' becomes 65535 (FFFF), while 5 stays 5.
                Data &= Dec2Hex((Val(D) + 65536) Mod 65536, 2)
            Next
            ' For points (S=10, D=-1) and (S=20, D=3) the payload is 00, then 000A0014, then
            ' FFFF0003; the reply is not kept.
            CommP2K("TSB_SIGNAL_LEVEL", AnsP2K, "00" & Settings & Data, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the option list for the chosen action, and clearing the list also clears the option
    ''' selection, so the TV_OUT button rejects a send until an option is picked again.
    ''' </summary>
    Private Sub ComboBoxTV_OUTAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTV_OUTAction.SelectedIndexChanged
        ' The options of each action (as FormCommon_P2K_6 sends them).
        ComboBoxTV_OUTOption.Items.Clear()
        Select Case Mid(ComboBoxTV_OUTAction.Text, 1, 2)
            Case "00" : ComboBoxTV_OUTOption.Items.AddRange(New Object() {"00 = Disable", "01 = Enable"})
            ' For action 01 the option codes are 00 and 10, not 00 and 01.
            Case "01" : ComboBoxTV_OUTOption.Items.AddRange(New Object() {"00 = PAL-M", "10 = NTSC-M"})
            Case "02" : ComboBoxTV_OUTOption.Items.AddRange(New Object() {"00 = Portrait", "01 = Landscape"})
        End Select
    End Sub

    Private Sub ButtonTV_OUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTV_OUT.Click
        If ComboBoxTV_OUTAction.SelectedIndex = -1 Or ComboBoxTV_OUTOption.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for TV_OUT", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' The payload is two bytes: the action code followed by the option code, each taken from
        ' the first two characters of its combo text.
        SendAndMark("TV_OUT", Mid(ComboBoxTV_OUTAction.Text, 1, 2) & Mid(ComboBoxTV_OUTOption.Text, 1, 2), ButtonTV_OUT)
    End Sub

    Private Sub ButtonVendorID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVendorID.Click
        If ComboBoxVendorIDAction.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for VENDOR_ID Action", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' 02 writes the data box; 00 and 01 show the reply in it.
        Dim Action As String = Mid(ComboBoxVendorIDAction.Text, 1, 2)
        ' Only action 02 adds the data box text, sent as typed with no conversion.
        SendAndMark("VENDOR_ID", Action & IIf(Action = "02", TextBoxVendorIDData.Text, ""), ButtonVendorID)
        If Action <> "02" Then TextBoxVendorIDData.Text = HexOut
    End Sub

    Private Sub ComboSBSDY_UIM_LCK_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSBSDY_UIM_LCK.SelectedIndexChanged
        ' Get Status needs no code.
        If ComboSBSDY_UIM_LCK.SelectedIndex = -1 Then Exit Sub
        ' Action 00 disables the data label and box; any other action enables them, and the click
        ' handler uses that enabled state to decide whether to send the data.
        lblSBSDY_LCK.Enabled = (Mid(ComboSBSDY_UIM_LCK.Text, 1, 2) <> "00")
        txtSBSDYData.Enabled = lblSBSDY_LCK.Enabled
    End Sub

    Private Sub cmdSBSDY_UIM_LCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSBSDY_UIM_LCK.Click
        Try
            If ComboSBSDY_UIM_LCK.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for SBSDY_UIM_LCK", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The payload starts with the action code from the first two characters of the combo
            ' text.
            HexIn = Mid(ComboSBSDY_UIM_LCK.Text, 1, 2)
            If txtSBSDYData.Enabled Then HexIn &= Ascii2Hex(txtSBSDYData.Text)
            CommP2K("SBSDY_UIM_LCK", AnsP2K, HexIn, HexOut, True)
            ' The reply is shown as raw hex whether or not the command succeeded.
            txtSBSDYStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGPS_CHECK_AGC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPS_CHECK_AGC.Click
        Try
            txtGPS_CHECK_AGC.Text = ""
            Call CommP2K("GPS_CHECK_AGC", AnsP2K, "", HexOut, True)
            ' Left blank when there is no reply; otherwise the whole reply is converted as one
            ' number.
            If HexOut <> "" Then txtGPS_CHECK_AGC.Text = Hex2Dec(HexOut)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optXUPID_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGetXUPID.CheckedChanged, optSetXUPID.CheckedChanged
        ' Only Set sends the XUPID box; Get fills it.
        txtXUPID.ReadOnly = optGetXUPID.Checked
    End Sub

    Private Sub cmdXUPID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXUPID.Click
        Try
            ' The first byte is 01 for Set or 00 for Get, followed by the location as one byte, so
            ' location 3 with Get sends 0003.
            HexIn = IIf(optSetXUPID.Checked, "01", "00") & Dec2Hex(Val(txtXUPIDLocation.Text), 1)
            ' In Set mode the XUPID text is appended exactly as typed, so it must already be hex.
            If optSetXUPID.Checked Then HexIn &= txtXUPID.Text
            CommP2K("XUPID", AnsP2K, HexIn, HexOut, True)
            ' In Get mode the raw reply replaces the box contents.
            If optGetXUPID.Checked Then txtXUPID.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Requests an audio capture and shows the sample count and the sample data, including data
    ''' gathered while polling after the command.
    ''' </summary>
    Private Sub cmdAUD_SAMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAUD_SAMP.Click
		
		Dim RateIN, TimeIN As String
		Dim i As Integer
        Dim SplitArray() As String
		
		Try
			
			
			RateIN = ""
			TimeIN = ""
			SplitArray = Nothing
			
 			If optAUD_SAMPRate8.Checked = True Then RateIN = "08" 'OFFSET:00 = 0x08, Rate = 8K Samples/sec
			If optAUD_SAMPRate16.Checked = True Then RateIN = "10" 'OFFSET:00 = 0x10, Rate = 16K Samples/sec
			
			' The capture time is passed to Dec2Hex with width 1, and it follows the rate byte; if
			' neither rate option is checked the rate part is empty.
			TimeIN = Dec2Hex(Val(TextBoxAUDSAMPSampleTime.Text), 1) 'OFFSET:01 = capture time in mS
			
			HexIn = RateIN & TimeIN
			
			' The flag is set only for this call and cleared right after it, so other commands run
			' with it off.
			Poll_After_Command = True
            CommP2K("AUD_SAMP", AnsP2K, HexIn, HexOut, True)
			Poll_After_Command = False
			
			If HexOut <> "" Then
				
				' The first 4 hex digits of the reply are the sample count; everything after them
				' is sample data.
				txtAUD_SAMPSamples.Text = CStr(Hex2Dec(Mid(HexOut, 1, 4), False))
				txtAUD_SAMP.Text = Mid(HexOut, 5)
				
				If PollingHexData <> "" Then
                    ' The polled data is split on the marker 010000000000; element 0, the text
                    ' before the first marker, is kept as it is.
                    SplitArray = Split(PollingHexData, "010000000000")
					' Each piece after a marker loses a fixed prefix: 16 hex digits (8 bytes) for
					' P2K or 24 (12 bytes) for P2K05, and any other format keeps its pieces whole.
					For i = 1 To UBound(SplitArray)
						If CmdFormat = "P2K" Then
							SplitArray(i) = Mid(SplitArray(i), 17)
						ElseIf CmdFormat = "P2K05" Then 
							SplitArray(i) = Mid(SplitArray(i), 25)
						End If
					Next 
					' Joining with an empty separator puts the trimmed pieces end to end after the
					' sample data from the direct reply.
					txtAUD_SAMP.Text = txtAUD_SAMP.Text & Join(SplitArray, "")
				End If
			Else
				' With no reply, the count shows 0 and the data box is emptied, and any polled
				' data is not shown.
				txtAUD_SAMPSamples.Text = "0"
				txtAUD_SAMP.Text = ""
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
End Class
