Partial Class FormGSM_1
    Inherits System.Windows.Forms.Form

    Private Sub cmdTLPBStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTLPBStart.Click
        Try
            Dim HexChannel, HexRFPowerLevel, HexTimeSlot As String
            HexTimeSlot = "" : HexChannel = "" : HexRFPowerLevel = ""

            cmdTLPBStart.BackColor = ButtonColorOrig
            cmdTLPBStop.BackColor = ButtonColorOrig

            HexChannel = Dec2Hex(Val(txtTLPBChannel.Text), 2)

            '' must always be two bytes
            HexRFPowerLevel = Dec2Hex(Val(UpDownTLPBPALev.Value), 1)

            '' Must always be two bytes
            If txtTimeSlot.Text = "" Then
                HexTimeSlot = ""
            End If
            ' Only the exact texts "1" to "8" map to a slot byte. Anything else, including padded
            ' text, leaves HexTimeSlot empty, and the slot field is left off the command.
            If txtTimeSlot.Text = "1" Then
                HexTimeSlot = "01"
            End If
            If txtTimeSlot.Text = "2" Then
                HexTimeSlot = "02"
            End If
            If txtTimeSlot.Text = "3" Then
                HexTimeSlot = "03"
            End If
            If txtTimeSlot.Text = "4" Then
                HexTimeSlot = "04"
            End If
            If txtTimeSlot.Text = "5" Then
                HexTimeSlot = "05"
            End If
            If txtTimeSlot.Text = "6" Then
                HexTimeSlot = "06"
            End If
            If txtTimeSlot.Text = "7" Then
                HexTimeSlot = "07"
            End If
            If txtTimeSlot.Text = "8" Then
                HexTimeSlot = "08"
            End If

            ' The command is "40", then the channel, the power level, and the optional slot.
            Call CommP2K("TLPB", AnsP2K, "40" & HexChannel & HexRFPowerLevel & HexTimeSlot, "", True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                cmdTLPBStart.BackColor = ButtonColorGreen
            Else
                cmdTLPBStart.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdTLPBStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTLPBStop.Click
        Try
            cmdTLPBStart.BackColor = ButtonColorOrig
            cmdTLPBStop.BackColor = ButtonColorOrig

            ' The stop command is 8 zero characters, or 10 when the time-slot box holds any text
            ' at all.
            If txtTimeSlot.Text <> "" Then
                HexIn = "0000000000"
            Else
                HexIn = "00000000"
            End If

            Call CommP2K("TLPB", AnsP2K, HexIn, "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                cmdTLPBStop.BackColor = ButtonColorGreen
            Else
                cmdTLPBStop.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxCARRIERDynamicPower_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCARRIERDynamicPower.CheckedChanged
        Try
            If FormGSM_1Ptr Is Nothing Then
                Exit Sub
            End If

            If sender.checked() = True Then
                CheckBoxCARRIER_SYN_ATTN.Checked = False
                LabelCARRIERDynamiPowerNmbrBursts.Enabled = True
                TextBoxCARRIERDynamicPowerNmbrBursts.Enabled = True
                LabelCARRIERDynamicPowerStepPower.Enabled = True
                TextBoxCARRIERDynamicPowerStepPower.Enabled = True
                RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = True
                RadioButtonCARRIERDynamicPowerAFCDeactivated.Enabled = True
            Else
                LabelCARRIERDynamiPowerNmbrBursts.Enabled = False
                TextBoxCARRIERDynamicPowerNmbrBursts.Enabled = False
                LabelCARRIERDynamicPowerStepPower.Enabled = False
                TextBoxCARRIERDynamicPowerStepPower.Enabled = False
                RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = False
                RadioButtonCARRIERDynamicPowerAFCDeactivated.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckBoxCARRIER_SYN_ATTN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCARRIER_SYN_ATTN.CheckedChanged
        Try
            If FormGSM_1Ptr Is Nothing Then
                Exit Sub
            End If

            If sender.checked() = True Then
                ' Setting Checked raises the other box's CheckedChanged, which disables that box's
                ' inputs. This keeps SYN_ATTN and dynamic power mutually exclusive.
                CheckBoxCARRIERDynamicPower.Checked = False
            Else
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ComboCarrier_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboCarrier.SelectedIndexChanged
		
		'-------------------------------------------------------------------
		'Enable or disable data sequence parameter based on input selection
		'-------------------------------------------------------------------
		
		Try
			
			'exit on invalid entry
			If ComboCarrier.SelectedIndex = - 1 Then Exit Sub
			
			'Enable or disable parameters based on selection
			Dim CarrierPulse As Long = Hex2Dec(Mid(ComboCarrier.Text, 1, 2), False)
			
			' 18 is hex 12, so options from 12 upward take a data sequence.
			If CarrierPulse >= 18 Then
				Me.lblCarrierDataSequence.Enabled = True
				Me.txtCarrierDataSequence.Enabled = True
			Else
				Me.lblCarrierDataSequence.Enabled = False
				Me.txtCarrierDataSequence.Enabled = False
				' Clearing matters because the On handler always appends this text to the carrier
				' value.
				Me.txtCarrierDataSequence.Text = ""
			End If
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			
		End Try
		
    End Sub
    Private Sub cmdCarrierOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCarrierOff.Click
		
		'----------------
		'turn off carrier
		'----------------
		
		Try
			
			'Send data and get ACK
			CommP2K("CARRIER", AnsP2K, "00", "", True)
			
			'change button colors
			cmdCarrierOff.BackColor = ButtonColorGreen
			cmdCarrierOn.BackColor = ButtonColorOrig
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			
		End Try
		
    End Sub
    Private Sub cmdCarrierOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCarrierOn.Click
		
		'-------------------------------------------------------------------
		'turns on carrier for selected DAC, AGC state and carrier frequency
		'-------------------------------------------------------------------
		
		Dim BinIn As String
		
		Try
			
			'exit on invalid entry
			If ComboCarrier.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for CARRIER Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			Dim CarrierCode As String = Mid(ComboCarrier.Text, 1, 2)
			Dim InputLen As Integer
			Dim InputQty As Long
			
			' Items whose first two characters are "99" ask for a manual value instead of deriving
			' one from the list text.
			If CarrierCode = "99" Then
				' Repeats until exactly two characters are typed; only the length is checked, and
				' cancelling returns without sending.
				Do
					
					'Get carrier value from user
					InputAnswer = InputBox("Enter CARRIER Option (1 Byte Hex)", "CARRIER Option Manual Entry", "", -1, -1)
					
					'if cancel, then exit
					If InputAnswer = "" Then Exit Sub
					
					InputLen = Len(InputAnswer)
					
					'check for valid length (1 bytes)
					
					If InputLen = 2 Then
						' A typed value is sent as entered, without the enable-bit conversion
						' applied to list options.
						HexIn = InputAnswer
						Exit Do
					Else
						'invalid length - re-enter
						IntResponse = MsgBox("Invalid CARRIER Value", MsgBoxStyle.Critical, "Error")
					End If
					
				Loop
				
			Else
				'Extract Hex Value and convert to binary
				InputQty = Hex2Dec(Mid(ComboCarrier.Text, 1, 2), False)
				' Keeps the bits after the ninth and appends "1" as the enable bit before
				' converting back to one hex byte.
				BinIn = Dec2Bin(InputQty)
				
				'Discard 1st 9 bits - not needed
				BinIn = Mid(BinIn, 10)
				
				'add one for enable
				BinIn = BinIn & "1"
				
				'Convert Binary back to Hex
				HexIn = Dec2Hex(Bin2Dec(BinIn), 1)
			End If
			
			'Add DataSequence parameter
			HexIn = HexIn & Me.txtCarrierDataSequence.Text
			
			'Send data and get ACK
			CommP2K("CARRIER", AnsP2K, HexIn, "", True)
			
			'change button colors
			cmdCarrierOff.BackColor = ButtonColorOrig
			' Colours change only when CommP2K returns without raising, so a failed send leaves
			' the previous state shown.
			cmdCarrierOn.BackColor = ButtonColorGreen
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			
		End Try
		
    End Sub
    Private Sub cmdADExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdADExecute.Click
        Try
            CommP2K("AD_CONV", AnsP2K, Mid(ComboAD.Text, 1, 2), HexOut, True)
            txtADData.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdWriteDA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWriteDA.Click
        Try
            CommP2K("WRITE_DA", AnsP2K, Mid(comboWriteDA.Text, 1, 2) & txtWriteDAData.Text, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub chkLCA_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLCA.CheckedChanged
        Try
            txtRQEP.Enabled = Not chkLCA.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
