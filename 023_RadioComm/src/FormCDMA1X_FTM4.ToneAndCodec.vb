' Sends audio-related radio test commands and shows whether each one passed: tone play and stop,
' audio loopback, emulation actions, bit-error tool setup, a mux switch, an AP tone generator, and
' codec register and gain block reads and writes. Most handlers check that a combo box has a
' selection, reset their buttons to ButtonColorOrig, and build a hex argument from the first two
' characters of the selected item or from a text box. They then pass a command name and that
' argument to CommQC, and afterwards read AnsQC or the start of HexOut to colour the button green
' or red or to fill a text box. HexIn, HexOut, AnsQC and IntResponse are form-level fields shared
' by every handler, so each click overwrites the previous reply. Exceptions go to ErrorHandler
' instead of escaping the click event.
Option Strict Off
Option Explicit On

Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums


Partial Public Class FormCDMA1X_FTM4
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' The command is sent only after the user confirms, because the warning text says the radio
	''' de-enumerates, so the link may drop once it runs.
	''' </summary>
	Private Sub cmdAUD_EMU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAUD_EMU.Click
		Try
			DialogResult = MessageBox.Show("You have chosen to start FTM_AUD_EMU Mode.  Sending this command will cause the radio to de-enumerate to perform its functionality.  Please refer to the test command document for complete details." & "Are you sure you want to start FTM_AUD_EMU Mode?", "FTM_AUD_EMU Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
			' Only No aborts; the dialog offers just Yes and No, so any other result goes on to
			' send.
			If (DialogResult = DialogResult.No) Then
				Exit Sub
			End If

			' No argument is given and the reply is never examined, so no control shows whether
			' this command succeeded.
			Call CommQC("FTM_AUD_EMU", AnsQC, "", "", True)

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonBPTonePlay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBPTonePlay.Click
		Try
			' A SelectedIndex of -1 means nothing is chosen; without this check, Mid would take
			' its prefix from whatever text the combo holds.
			If (ComboBoxBPTonePlay.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Tone Type.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			' Both the play and stop buttons are reset, so only the latest action shows a colour.
			ButtonBPTonePlay.BackColor = ButtonColorOrig
			ButtonBPToneStop.BackColor = ButtonColorOrig

			' The tone id is the first two characters of the selected item, after a leading 00
			' byte; an item starting "0A" gives "000A".
			HexIn = "00" & Mid(ComboBoxBPTonePlay.Text, 1, 2)
			Call CommQC("FTM_BP_TONE_PLAY", AnsQC, HexIn, HexOut, True)

			' Here a reply starting 00 is painted red and anything else green, the reverse of the
			' 01-means-green test used by the BER, mux and write handlers.
			If (Mid(HexOut, 1, 2) = "00") Then
				ButtonBPTonePlay.BackColor = ButtonColorRed
			Else
				ButtonBPTonePlay.BackColor = ButtonColorGreen
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonBPToneStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBPToneStop.Click
		Try
			If (ComboBoxBPTonePlay.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Tone Type.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			ButtonBPTonePlay.BackColor = ButtonColorOrig
			ButtonBPToneStop.BackColor = ButtonColorOrig

			' Same command and tone id as the play handler; the leading byte 01 instead of 00 is
			' the only difference in the request.
			HexIn = "01" & Mid(ComboBoxBPTonePlay.Text, 1, 2)
			Call CommQC("FTM_BP_TONE_PLAY", AnsQC, HexIn, HexOut, True)

			' Same colouring rule as play: a leading 00 is red.
			If (Mid(HexOut, 1, 2) = "00") Then
				ButtonBPToneStop.BackColor = ButtonColorRed
			Else
				ButtonBPToneStop.BackColor = ButtonColorGreen
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonBPAudLpbk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBPAudLpbk.Click
		Try
			If (ComboBoxBPAudLpbk.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Loopbakc mode.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			ButtonBPAudLpbk.BackColor = ButtonColorOrig

			' The argument is only the two-character prefix of the loopback item, with no padding
			' byte.
			HexIn = Mid(ComboBoxBPAudLpbk.Text, 1, 2)
			Call CommQC("FTM_BP_AUD_LPBK", AnsQC, HexIn, HexOut, True)

			If (Mid(HexOut, 1, 2) = "00") Then
				ButtonBPAudLpbk.BackColor = ButtonColorRed
			Else
				ButtonBPAudLpbk.BackColor = ButtonColorGreen
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub FTM_EMU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FTM_EMU.Click
		Try
			If (ComboBoxFTM_EMUAction1.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Action 1.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			If (ComboBoxFTM_EMUAction2.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Action 2.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			' The request is three bytes: the Action 1 prefix, the Action 2 prefix, then a fixed
			' 00; items starting "01" and "03" give "010300".
			HexIn = Mid(ComboBoxFTM_EMUAction1.Text, 1, 2)
			HexIn = HexIn & Mid(ComboBoxFTM_EMUAction2.Text, 1, 2) & "00"
			Call CommQC("FTM_EMU", AnsQC, HexIn, HexOut, True)

			' The raw reply is shown as it is, with no pass or fail colouring.
			TextBoxFTM_EMUResponse.Text = HexOut

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonFTMBerBugInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTMBerBugInit.Click
		Try
			ButtonFTMBerBugInit.BackColor = ButtonColorOrig
			Call CommQC("FTM_BERBUG_INIT", AnsQC, "", HexOut, True)

			' The whole reply must equal "01"; a longer reply that starts with 01 is still painted
			' red, unlike the send handler, which checks only the first two characters.
			If (HexOut = "01") Then
				ButtonFTMBerBugInit.BackColor = ButtonColorGreen
			Else
				ButtonFTMBerBugInit.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonFTMBerBugClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTMBerBugClose.Click
		Try
			ButtonFTMBerBugClose.BackColor = ButtonColorOrig
			Call CommQC("FTM_BERBUG_CLOSE", AnsQC, "", HexOut, True)

			If (HexOut = "01") Then
				ButtonFTMBerBugClose.BackColor = ButtonColorGreen
			Else
				ButtonFTMBerBugClose.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonFTMMuxSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTMMuxSwitch.Click
		Try
			ButtonFTMMuxSwitch.BackColor = ButtonColorOrig
			Call CommQC("FTM_MUX_SWITCH", AnsQC, "", HexOut, True)

			If (HexOut = "01") Then
				ButtonFTMMuxSwitch.BackColor = ButtonColorGreen
			Else
				ButtonFTMMuxSwitch.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonFTMBerBugSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTMBerBugSend.Click
		Try
			ButtonFTMBerBugSend.BackColor = ButtonColorOrig
			' The text box content is passed unchanged as the argument, so its hex format is
			' whatever the user typed.
			Call CommQC("FTM_BERBUG_SEND", AnsQC, TextBoxFTMBerBugSend.Text, HexOut, True)

			If (Mid(HexOut, 1, 2) = "01") Then
				ButtonFTMBerBugSend.BackColor = ButtonColorGreen
			Else
				ButtonFTMBerBugSend.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonAPToneGeneratorStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAPToneGeneratorStart.Click
		Try
			ButtonAPToneGeneratorStop.BackColor = ButtonColorOrig
			ButtonAPToneGeneratorStart.BackColor = ButtonColorOrig

			' The argument is 01 followed by both frequencies, each converted with Val, Dec2Hex
			' with 2, and ByteSwap; Val returns 0 for empty or non-numeric text, so blank boxes
			' send zero frequencies.
			Call CommQC("FTM_AP_TONE_GENERATOR", AnsQC, "01" & ByteSwap(Dec2Hex(Val(TextBoxAPToneGeneratorFreq1.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxAPToneGeneratorFreq2.Text), 2)), HexOut, True)

			' Success is judged from AnsQC alone, not from the reply bytes.
			If (AnsQC) Then
				ButtonAPToneGeneratorStart.BackColor = ButtonColorGreen
			Else
				ButtonAPToneGeneratorStart.BackColor = ButtonColorRed
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonAPToneGeneratorStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAPToneGeneratorStop.Click
		Try
			ButtonAPToneGeneratorStop.BackColor = ButtonColorOrig
			ButtonAPToneGeneratorStart.BackColor = ButtonColorOrig

			' Stop reuses the generator command with a leading 00 and zeros in the fields that
			' Start fills with frequencies.
			Call CommQC("FTM_AP_TONE_GENERATOR", AnsQC, "0000000000", HexOut, True)

			If (AnsQC) Then
				ButtonAPToneGeneratorStop.BackColor = ButtonColorGreen
			Else
				ButtonAPToneGeneratorStop.BackColor = ButtonColorRed
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonCODECRegRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCODECRegRead.Click
		Try
			If (ComboBoxCODECREG.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Codec Register.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			ButtonCODECRegRead.BackColor = ButtonColorOrig
			ButtonCODECRegWrite.BackColor = ButtonColorOrig

			' The register id is the two-character prefix followed by a padding 00 byte.
			Call CommQC("FTM_CODEC_REG_READ", AnsQC, Mid(ComboBoxCODECREG.Text, 1, 2) & "00", HexOut, True)

			' On failure the data box is cleared so that an old value is not mistaken for a fresh
			' read.
			If (AnsQC) Then
				ButtonCODECRegRead.BackColor = ButtonColorGreen
				' The reply goes through ByteSwap before it is shown, the same conversion the
				' write handler applies to this box before sending.
				TextBoxCODECRegData.Text = ByteSwap(HexOut)
			Else
				ButtonCODECRegRead.BackColor = ButtonColorRed
				TextBoxCODECRegData.Text = ""
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonCODECRegWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCODECRegWrite.Click
		Try
			If (ComboBoxCODECREG.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Codec Register.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			ButtonCODECRegRead.BackColor = ButtonColorOrig
			ButtonCODECRegWrite.BackColor = ButtonColorOrig

			' The request is the register prefix plus the box text after ByteSwap; success is
			' judged from a leading 01 in the reply, not from AnsQC as in the read handler.
			Call CommQC("FTM_CODEC_REG_WRITE", AnsQC, Mid(ComboBoxCODECREG.Text, 1, 2) & ByteSwap(TextBoxCODECRegData.Text), HexOut, True)

			If (Mid(HexOut, 1, 2) = "01") Then
				ButtonCODECRegWrite.BackColor = ButtonColorGreen
			Else
				ButtonCODECRegWrite.BackColor = ButtonColorRed
			End If

		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonGainBlockRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGainBlockRead.Click
		Try
			If (ComboBoxGainBlock.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Gain Block.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			ButtonGainBlockRead.BackColor = ButtonColorOrig
			ButtonGainBlockWrite.BackColor = ButtonColorOrig

			' Same layout as the codec read: a two-character gain block id plus a 00 pad byte.
			Call CommQC("FTM_GAIN_BLOCK_READ", AnsQC, Mid(ComboBoxGainBlock.Text, 1, 2) & "00", HexOut, True)

			If (AnsQC) Then
				ButtonGainBlockRead.BackColor = ButtonColorGreen
				' ByteSwap is applied here, and again in the write handler before sending, so both
				' paths convert between the box and the request in the same way.
				TextBoxGainBlockData.Text = ByteSwap(HexOut)
			Else
				ButtonGainBlockRead.BackColor = ButtonColorRed
				' Cleared on failure so the box never keeps a value from an earlier block.
				TextBoxGainBlockData.Text = ""
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	Private Sub ButtonGainBlockWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGainBlockWrite.Click
		Try
			If (ComboBoxGainBlock.SelectedIndex = -1) Then
				IntResponse = MsgBox("Not a Valid Selection for Gain Block.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Critical, "Error")

				Exit Sub
			End If

			ButtonGainBlockRead.BackColor = ButtonColorOrig
			ButtonGainBlockWrite.BackColor = ButtonColorOrig

			' The block prefix plus the box data after ByteSwap, mirroring the read path.
			Call CommQC("FTM_GAIN_BLOCK_WRITE", AnsQC, Mid(ComboBoxGainBlock.Text, 1, 2) & ByteSwap(TextBoxGainBlockData.Text), HexOut, True)

			' As with the codec write, green needs a reply starting 01; AnsQC is not consulted.
			If (Mid(HexOut, 1, 2) = "01") Then
				ButtonGainBlockWrite.BackColor = ButtonColorGreen
			Else
				ButtonGainBlockWrite.BackColor = ButtonColorRed
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
