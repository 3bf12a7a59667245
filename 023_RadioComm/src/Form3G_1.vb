Option Strict Off
Option Explicit On

Partial Friend Class Form3G_1
	Inherits System.Windows.Forms.Form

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
	
	''' <summary>
	''' Sends "00" whatever option is selected.
	''' </summary>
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
	
End Class
