Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_P2K5
	Inherits System.Windows.Forms.Form

#Region "Device Test Menu"
	
	'**********************************************************
	''*** Accelerometer Testmode accessed from Device Test Menu section in Factory mode
	'**********************************************************
	
#Region "ButtonAccel"
	Private Sub ButtonLGHT_SNSR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonLGHT_SNSR.Click
		Try
			' Cleared first so an error does not leave the previous reading on screen.
			TextBoxLGHT_SNSR.Text = ""
			'***** LGHT_SNSR. Get the values of the photo sensors on the phone.
			Call CommP2K("LGHT_SNSR", AnsP2K, "", HexOut, True)
			' An empty reply is tested before the length, so a timeout shows "No return value"
			' rather than "Not enough data".
			If HexOut = "" Then '** Timed out or invalid command.
				TextBoxLGHT_SNSR.Text = "No return value from phone"
			ElseIf Len(HexOut) = 16 Then
				' Each reading is a 4-digit hex field, so the 16-digit reply holds four sensors at
				' positions 1, 5, 9 and 13 (Mid counts from 1).
				TextBoxLGHT_SNSR.Text = "Light Sensor 1: " & Hex2Dec(Mid(HexOut, 1, 4), False)
				TextBoxLGHT_SNSR.Text = TextBoxLGHT_SNSR.Text & _
								   vbCrLf & "Light Sensor 2: " & Hex2Dec(Mid(HexOut, 5, 4), False)
				TextBoxLGHT_SNSR.Text = TextBoxLGHT_SNSR.Text & _
								   vbCrLf & "Light Sensor 3: " & Hex2Dec(Mid(HexOut, 9, 4), False)
				TextBoxLGHT_SNSR.Text = TextBoxLGHT_SNSR.Text & _
								   vbCrLf & "Light Sensor 4: " & Hex2Dec(Mid(HexOut, 13, 4), False)
			Else
				TextBoxLGHT_SNSR.Text = "Not enough data from radio: " & HexOut
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' All ACCEL commands differ only in the parameter string. The mode-setting buttons do not
	''' display the reply.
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
			' Shows the raw hex reply unconverted, which is empty if the phone did not answer.
			TextBoxAccelInterruptStatus.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	Private Sub ButtonAccelAcceleration_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAccelAcceleration.Click
		Try
			'***** ACCEL. Gets and displays the accelerometer's equivalent X,Y,Z Acceleration.
			Call CommP2K("ACCEL", AnsP2K, "0000", HexOut, True)
			' Uses the same 4-digit field layout as the light sensors, with X, Y and Z at
			' positions 1, 5 and 9.
			TextBoxAccelAccelerationX.Text = "X: " & Hex2Dec(Mid(HexOut, 1, 4), False)
			TextBoxAccelAccelerationY.Text = "Y: " & Hex2Dec(Mid(HexOut, 5, 4), False)
			TextBoxAccelAccelerationZ.Text = "Z: " & Hex2Dec(Mid(HexOut, 9, 4), False)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
#End Region
	
#End Region
	
End Class
