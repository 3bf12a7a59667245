' Handlers for this form's radio-link reading, carrier test-mode options and voice-call buttons,
' each wrapped so that any exception goes to General.ErrorHandler. The read and call handlers send
' a command name and a two-character argument through Comm_P2K.CommP2K, then read the reply from
' the shared HexOut field that the call fills in. The two carrier checkboxes exclude each other:
' checking one unchecks the other, whose own handler then disables its input fields.
Partial Friend Class Form3GSM_GSM_1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 
#Region "Additional Functions"			

	Private Sub ButtonRSSI_RSCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRSSI_RSCP.Click
		Try
			' An index of -1 means no list item is chosen, so no command is sent.
			If ComboBoxRSSI_RSCP.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for RSSI_RSCP", MsgBoxStyle.Critical, "Error")
				Exit Sub
			Else
				'Get Value from P2K and Display
				Comm_P2K.CommP2K("RSSI_RSCP", AnsP2K, Mid(ComboBoxRSSI_RSCP.Text, 1, 2), HexOut, True)
				' Shows the reply exactly as CommP2K left it in HexOut, without checking it.
				TextBoxRSSI_RSCP.Text = HexOut
			End If
		Catch ex As System.Exception
			General.ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub CheckBoxCARRIERDynamicPower_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCARRIERDynamicPower.CheckedChanged
		Try
			' While the pointer is unset, toggling the box changes no other control.
			If Form3GSM_GSM_1Ptr Is Nothing Then Exit Sub   'Do nothing if not defined
			' sender is an Object, so .checked is resolved at run time.
			If sender.checked = True Then
				' Unchecking the other box raises its CheckedChanged, whose Else branch disables
				' its fields, so only one mode's fields stay enabled.
				CheckBoxCARRIER_SYN_ATTN.Checked = False

				LabelCARRIERDynamiPowerNmbrBursts.Enabled = True
				TextBoxCARRIERDynamicPowerNmbrBursts.Enabled = True

				LabelCARRIERDynamicPowerStepPower.Enabled = True
				TextBoxCARRIERDynamicPowerStepPower.Enabled = True

				RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = True
				RadioButtonCARRIERDynamicPowerAFCDeactivated.Enabled = True

				LabelCARRIERDynamicPowerPALevel.Enabled = True
				TextBoxDynamicPowerPALevel.Enabled = True
				CheckBoxDynamicPowerPALevelDBM.Enabled = True
			Else
				' Fields are disabled, but their values are kept for the next time the box is
				' checked.
				LabelCARRIERDynamiPowerNmbrBursts.Enabled = False
				TextBoxCARRIERDynamicPowerNmbrBursts.Enabled = False

				LabelCARRIERDynamicPowerStepPower.Enabled = False
				TextBoxCARRIERDynamicPowerStepPower.Enabled = False

				RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = False
				RadioButtonCARRIERDynamicPowerAFCDeactivated.Enabled = False

				LabelCARRIERDynamicPowerPALevel.Enabled = False
				TextBoxDynamicPowerPALevel.Enabled = False
				CheckBoxDynamicPowerPALevelDBM.Enabled = False
			End If
		Catch ex As System.Exception
			General.ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub CheckBoxCARRIER_SYN_ATTN_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCARRIER_SYN_ATTN.CheckedChanged
		Try
			If Form3GSM_GSM_1Ptr Is Nothing Then Exit Sub   'Do nothing if not defined
			If sender.checked = True Then
				' Same exclusion as the dynamic-power handler, in the other direction.
				CheckBoxCARRIERDynamicPower.Checked = False

				LabelCARRIER_SYN_ATTNPALevel.Enabled = True
				TextBoxCarrierSynAttnPALevel.Enabled = True
				CheckBoxCarrierSynAttnPALevelDBM.Enabled = True

				LabelCARRIER_SYN_ATTNChannel.Enabled = True
				TextBoxCARRIER_SYN_ATTNChannel.Enabled = True
			Else
				LabelCARRIER_SYN_ATTNPALevel.Enabled = False
				TextBoxCarrierSynAttnPALevel.Enabled = False
				CheckBoxCarrierSynAttnPALevelDBM.Enabled = False

				LabelCARRIER_SYN_ATTNChannel.Enabled = False
				TextBoxCARRIER_SYN_ATTNChannel.Enabled = False
			End If
		Catch ex As System.Exception
			General.ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonInitiateCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInitiateCall.Click
		' The colour is reset before sending, so a thrown exception leaves the original colour
		' rather than an earlier result.
		Try
			'Set Button Color to Original Color
			ButtonInitiateCall.BackColor = ButtonColorOrig

			'Initiate Call
			Comm_P2K.CommP2K("CALL", AnsP2K, "00", HexOut, True)

			'Set Button Color
			If HexOut = "00" Then
				' Only a reply of "00" counts as success; any other reply, including an empty one,
				' turns the button red.
				ButtonInitiateCall.BackColor = ButtonColorGreen
			Else
				ButtonInitiateCall.BackColor = ButtonColorRed
			End If

		Catch ex As System.Exception
			General.ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonAnswerCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnswerCall.Click
		' Same as initiating a call, but with argument "02".
		Try
			'Set Button Color to Original Color
			ButtonAnswerCall.BackColor = ButtonColorOrig

			'Answer Call
			Comm_P2K.CommP2K("CALL", AnsP2K, "02", HexOut, True)

			'Set Button Color
			If HexOut = "00" Then
				ButtonAnswerCall.BackColor = ButtonColorGreen
			Else
				ButtonAnswerCall.BackColor = ButtonColorRed
			End If

		Catch ex As System.Exception
			General.ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonEndCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEndCall.Click
		' Same pattern again, with argument "03".
		Try
			'Set Button Color to Original Color
			ButtonEndCall.BackColor = ButtonColorOrig

			'End Call
			Comm_P2K.CommP2K("CALL", AnsP2K, "03", HexOut, True)

			'Set Button Color
			If HexOut = "00" Then
				ButtonEndCall.BackColor = ButtonColorGreen
			Else
				ButtonEndCall.BackColor = ButtonColorRed
			End If

		Catch ex As System.Exception
			General.ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

#End Region 
End Class
