Option Explicit On 
Partial Public Class FormCDMA1X_FTM9
    Inherits System.Windows.Forms.Form


    Private Sub ButtonMBPSynthLock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPSynthLock.Click
        'Executes when pressed

        Try
            ' The button is reset first so that a reply with an unmatched status, or an exception,
            ' does not leave the color from an earlier press.
            ButtonMBPSynthLock.BackColor = ButtonColorOrig

            CommQC("FTM_MF_SYNTH_LOCK", AnsQC, "", HexOut, True)

            ' The first two hex characters of HexOut are the status: 00 turns the button green,
            ' and 01 or 02 turn it red. Any other status matches no case, so the button keeps the
            ' original color set at the top.
            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        'Select the Case of a Possible Returned Value
                        Select Case Mid(HexOut, 3, 4)
                            Case "0000"
                                TextBoxMBPSynthLock.Text = "PLL Unlocked"
                            Case "0100"
                                TextBoxMBPSynthLock.Text = "PLL Locked"
                        End Select
                        'Set the Test Color to Green
                        ButtonMBPSynthLock.BackColor = ButtonColorGreen
                    Case "01"
                        'If Failed, Get the Error Code and Change the Color
                        TextBoxMBPSynthLock.Text = "Error: Invalid State"
                        ButtonMBPSynthLock.BackColor = ButtonColorRed
                    Case "02"
                        'If Failed, Get the Error Code and Change the Color
                        TextBoxMBPSynthLock.Text = "Error: Command Failed"
                        ButtonMBPSynthLock.BackColor = ButtonColorRed
                End Select
            Else
                'If Failed, then the test was unable to be tested.  Set the color to Red.
                TextBoxMBPSynthLock.Text = "Fail"
                ButtonMBPSynthLock.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ' If CommQC or the payload conversion throws, the exception goes to ErrorHandler and
            ' the button stays in the original color set at the top.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPSetLNADisable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPSetLNADisable.Click
        Try
            ' Both LNA buttons are reset so that only the button of the last command sent shows a
            ' result.
            ButtonMBPSetLNADisable.BackColor = ButtonColorOrig
            ButtonMBPSetLNAEnable.BackColor = ButtonColorOrig

            ' Payload 00 is the disable request; the enable handler sends 01 for the same command.
            CommQC("FTM_MF_SET_LNA", AnsQC, "00", HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)

                    Case "00"
                        'Set the test color to green 
                        ButtonMBPSetLNADisable.BackColor = ButtonColorGreen
                    Case "01"
                        'Set the test color to red
                        ButtonMBPSetLNADisable.BackColor = ButtonColorRed
                    Case "02"
                        'Set the test color to red
                        ButtonMBPSetLNADisable.BackColor = ButtonColorRed
                End Select
            Else
                ' AnsQC false means no usable reply came back, so the test counts as failed and
                ' the status code is not read.
                ButtonMBPSetLNADisable.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPSetLNAEnable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPSetLNAEnable.Click
        Try
            ' Both LNA buttons are reset so that only the button of the last command sent shows a
            ' result.
            ButtonMBPSetLNADisable.BackColor = ButtonColorOrig
            ButtonMBPSetLNAEnable.BackColor = ButtonColorOrig

            ' Payload 01 is the enable request; the disable handler sends 00 for the same command.
            CommQC("FTM_MF_SET_LNA", AnsQC, "01", HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)

                    Case "00"
                        'Set the test color to green 
                        ButtonMBPSetLNAEnable.BackColor = ButtonColorGreen
                    Case "01"
                        'Set the test color to red
                        ButtonMBPSetLNAEnable.BackColor = ButtonColorRed
                    Case "02"
                        'Set the test color to red
                        ButtonMBPSetLNAEnable.BackColor = ButtonColorRed
                End Select
            Else
                ButtonMBPSetLNAEnable.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPToggleTCXOOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPToggleTCXOOn.Click
        'Executes when pressed :)
        Try
            ButtonMBPToggleTCXOOn.BackColor = ButtonColorOrig
            CommQC("FTM_MF_TOGGLE_TCXO_ON", AnsQC, "", HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        'Set the Test Color to Green
                        ButtonMBPToggleTCXOOn.BackColor = ButtonColorGreen
                    Case "01"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPToggleTCXOOn.BackColor = ButtonColorRed
                    Case "02"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPToggleTCXOOn.BackColor = ButtonColorRed
                End Select
            Else
                'If Failed, then the test was unable to be tested.  Set the color to Red.
                ButtonMBPToggleTCXOOn.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPSetGainState_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPSetGainState.Click
        'Executes when pressed
        Try
            ButtonMBPSetGainState.BackColor = ButtonColorOrig

            ' The gain state is a single field of Dec2Hex width 1 with no ByteSwap. An empty or
            ' non-numeric box sends 0.
            CommQC("FTM_MF_SET_GAIN_STATE", AnsQC, Dec2Hex(Val(TextBoxMBPSetGainState.Text), 1), HexOut, True)

            If AnsQC Then
                ''Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)

                    Case "00"
                        'Set the test color to green 
                        ButtonMBPSetGainState.BackColor = ButtonColorGreen
                    Case "01"
                        'Set the test color to red
                        ButtonMBPSetGainState.BackColor = ButtonColorRed
                    Case "02"
                        'Set the test color to red
                        ButtonMBPSetGainState.BackColor = ButtonColorRed
                End Select
            Else
                ButtonMBPSetGainState.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPPowerDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPPowerDown.Click
        'Executes when pressed :)
        Try
            ' The power-up button is reset as well, so a power-up result is not left showing next
            ' to this power-down result.
            ButtonMBPPowerUp.BackColor = ButtonColorOrig
            ButtonMBPPowerDown.BackColor = ButtonColorOrig

            CommQC("FTM_MF_POWER_DOWN_RF", AnsQC, "", HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        'Set the Test Color to Green
                        ButtonMBPPowerDown.BackColor = ButtonColorGreen
                    Case "01"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPPowerDown.BackColor = ButtonColorRed
                    Case "02"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPPowerDown.BackColor = ButtonColorRed
                End Select
            Else
                'If Failed, then the test was unable to be tested.  Set the color to Red.
                ButtonMBPPowerDown.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPTunePLL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPTunePLL.Click
        'Executes when pressed :)
        Try
            ButtonMBPTunePLL.BackColor = ButtonColorOrig

            ' The PLL value uses Dec2Hex width 2 and then ByteSwap, in the same way as the
            ' two-wide fields of the RSSI cal point. Val turns an empty box into 0.
            CommQC("FTM_MF_TUNE_PLL", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxMBPTunePLL.Text), 2)), HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        'Set the Test Color to Green
                        ButtonMBPTunePLL.BackColor = ButtonColorGreen
                    Case "01"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPTunePLL.BackColor = ButtonColorRed
                    Case "02"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPTunePLL.BackColor = ButtonColorRed
                End Select
            Else
                'If Failed, then the test was unable to be tested.  Set the color to Red.
                ButtonMBPTunePLL.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPSetAGCDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPSetAGCDefault.Click
        'Executes when pressed :)
        Try
            ButtonMBPSetAGCDefault.BackColor = ButtonColorOrig

            CommQC("FTM_MF_SET_AGC_DEFAULT", AnsQC, "", HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        'Set the Test Color to Green
                        ButtonMBPSetAGCDefault.BackColor = ButtonColorGreen
                    Case "01"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPSetAGCDefault.BackColor = ButtonColorRed
                    Case "02"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPSetAGCDefault.BackColor = ButtonColorRed
                End Select
            Else
                'If Failed, then the test was unable to be tested.  Set the color to Red.
                ButtonMBPSetAGCDefault.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPLoadAGCCalChanList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPLoadAGCCalChanList.Click
        'Executes when pressed :)
        Try
            ' The color is reset before the length check. A rejected entry then leaves the button
            ' in its original color, not the result of an earlier run.
            ButtonMBPLoadAGCCalChanList.BackColor = ButtonColorOrig

            ' The list must be exactly 128 hex characters, two per byte, giving the 64 bytes the
            ' message asks for. An empty box has length 0, so it is rejected here and no command
            ' is sent.
            If Len(TextBoxMBPLoadAGCCalChanList.Text) <> 128 Then
                MsgBox("Invalid length for Cal Chan List.  Must be 64 bytes hex value.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The text box content is passed as the payload unchanged. Only its length is checked,
            ' not whether every character is a hex digit.
            CommQC("FTM_MF_LOAD_AGC_CAL_CHAN_LIST", AnsQC, TextBoxMBPLoadAGCCalChanList.Text, HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        'Set the Test Color to Green
                        ButtonMBPLoadAGCCalChanList.BackColor = ButtonColorGreen
                    Case "01"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPLoadAGCCalChanList.BackColor = ButtonColorRed
                    Case "02"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPLoadAGCCalChanList.BackColor = ButtonColorRed
                End Select
            Else
                'If Failed, then the test was unable to be tested.  Set the color to Red.
                ButtonMBPLoadAGCCalChanList.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonMBPLoadRSSICalPoint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBPLoadRSSICalPoint.Click
        'Load RSSI Calibration Point
        Try
            ButtonMBPLoadRSSICalPoint.BackColor = ButtonColorOrig

            ' The payload is the AIS channel, then the gain state, then the cal point. Only the
            ' two width-2 fields go through ByteSwap; the width-1 gain state is sent as is. Val
            ' turns an empty or non-numeric box into 0, so a blank field still sends a zero value.
            CommQC("FTM_MF_LOAD_RSSI_CAL_POINT", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxMBPLoadRSSICalPointAISChan.Text), 2)) & Dec2Hex(Val(TextBoxMBPLoadRSSICalPointGainState.Text), 1) & ByteSwap(Dec2Hex(Val(TextBoxMBPLoadRSSICalPointCalPoint.Text), 2)), HexOut, True)

            If AnsQC Then
                'Substring the first two digits. 
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        'Set the Test Color to Green
                        ButtonMBPLoadRSSICalPoint.BackColor = ButtonColorGreen
                    Case "01"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPLoadRSSICalPoint.BackColor = ButtonColorRed
                    Case "02"
                        'If Failed, Get the Error Code and Change the Color
                        ButtonMBPLoadRSSICalPoint.BackColor = ButtonColorRed
                End Select
            Else
                'If Failed, then the test was unable to be tested.  Set the color to Red.
                ButtonMBPLoadRSSICalPoint.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	Private Sub ButtonMBPRFInitialize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMBPRFInitialize.Click
		Try
			' The color is reset before the selection checks. A missing selection then shows no
			' stale green or red from an earlier run.
			ButtonMBPRFInitialize.BackColor = ButtonColorOrig

			'Check the input captures *********************************************
			If ComboBoxMBPRFInitializeRFMode.SelectedIndex = -1 Then
				MsgBox("Invalid Seelction for RF Mode", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			' Both combo boxes must have a selection because the first two characters of each
			' selected item's text are sent as the RF mode and bandwidth fields.
			If ComboBoxMBPRFInitializeBandwidth.SelectedIndex = -1 Then
				MsgBox("Invalid Seelction for Bandwidth", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			'************************************************************************

			CommQC("FTM_MF_RF_INITIALIZE", AnsQC, Mid(ComboBoxMBPRFInitializeRFMode.Text, 1, 2) & ByteSwap(Dec2Hex(Val(TextBoxMBPRFInitializeFreq.Text), 4)) & Mid(ComboBoxMBPRFInitializeBandwidth.Text, 1, 2), HexOut, True)

			' The reply being read follows the mode text, the frequency field and the bandwidth
			' text. The frequency comes from Val with Dec2Hex width 4 and then ByteSwap.
			If AnsQC Then
				'Substring the first two digits. 
				Select Case Mid(HexOut, 1, 2)
					Case "00"
						'Set the Test Color to Green
						ButtonMBPRFInitialize.BackColor = ButtonColorGreen
					Case "01"
						'If Failed, Get the Error Code and Change the Color
						ButtonMBPRFInitialize.BackColor = ButtonColorRed
					Case "02"
						'If Failed, Get the Error Code and Change the Color
						ButtonMBPRFInitialize.BackColor = ButtonColorRed
				End Select
			Else
				'If Failed, then the test was unable to be tested.  Set the color to Red.
				ButtonMBPRFInitialize.BackColor = ButtonColorRed
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

End Class
