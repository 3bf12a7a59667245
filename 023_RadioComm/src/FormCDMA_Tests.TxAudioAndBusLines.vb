' Drives a radio under test over the P2K command link from button clicks on the CDMA test form.
' The transmitter audio handlers read the channel from the header form's txtLoadSyn box and
' hex-encode it into the shared HexIn field. Each then sends one fixed sequence: suspend, switch
' to AMPS mode, load the channel, set the audio path, level, control and compander values, set RF
' power, and turn the carrier on. The bus line handlers send GPIO_TEST pairs that first configure
' a bit and then write it, and mark the pressed High or Low button green. A DSR monitor loop polls
' the DSR state until the Stop button clears DSRCheck, and two more handlers key minimum power on
' a CDMA band or restart the radio.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA_Tests
    Inherits System.Windows.Forms.Form

    Private Sub cmdSetupRXAudio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupRXAudio.Click

        ' HexIn is not declared here, so every channel handler in this class overwrites the same
        ' field. Example: a header value of 300 gives Hex "12C", which is padded to "012C" and
        ' then becomes "012C00" once the trailing 00 is appended.
        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        ' An empty or non-numeric box gives Val 0 and sends "000000". Any value needing more than
        ' four hex digits, such as above 65535, ends the handler before anything is sent.
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        ' The four-digit channel is followed by a zero byte, so LOAD_SYN always receives exactly
        ' six hex digits.
        HexIn = HexIn & "00"

        ' SUSPEND goes first, before the mode change and the channel load, and every setup handler
        ' in this class keeps that order.
        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        ' AUD_PATH, AUD_LVL, AUD_CTRL and COMPD are the settings that vary between the setup
        ' handlers. RX audio and SINAD send the same four values, so their whole sequences are
        ' identical.
        CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "00", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        ' The carrier is switched on only after the channel, audio and power settings have all
        ' been sent.
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        ' The copy happens after LOAD_SYN, so the channel just sent is the header's previous
        ' value. The audio channel entered on this form is what the next press sends, unless the
        ' header box is edited first.
        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdSetupSATDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupSATDev.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        ' This is the RX audio sequence with path 1103 and COMPD 01, plus a SAT command before the
        ' power and carrier steps.
        CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "01", "", True)
        CommP2K("SAT", AnsP2K, "81", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdSetupSTDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupSTDev.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "01", "", True)
        ' This is identical to the SAT deviation setup, except that SIGTONE 01 is sent in place of
        ' SAT 81.
        CommP2K("SIGTONE", AnsP2K, "01", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' This sends exactly the same commands as cmdSetupRXAudio_Click.
    ''' </summary>
    Private Sub cmdSinad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSinad.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "00", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdSWBHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBHigh.Click
        ' Each bus line button sends a pair. The 02 command with the line's mask configures the
        ' bit, then the 01 command writes it, with the mask repeated in the value field for High
        ' and 0000 for Low. This line is port 00, bit 0040.
        CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100004000400000", "", True)
        ' The colours only mirror the last command sent; the line state is not read back.
        cmdSWBHigh.BackColor = ButtonColorGreen
        cmdSWBLow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdSWBLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBLow.Click

        CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
        ' The configure step is the same as for High; the zero value field drives the bit low.
        CommP2K("GPIO_TEST", AnsP2K, "0100004000000000", "", True)
        cmdSWBLow.BackColor = ButtonColorGreen
        cmdSWBHigh.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdTxDistortion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxDistortion.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        ' Distortion and hum share path 3400 and differ only in COMPD, which is 00 here and 01 in
        ' cmdTxHum_Click.
        CommP2K("AUD_PATH", AnsP2K, "3400", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "00", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdTxHum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxHum.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "3400", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "01", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdTxMute1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute1.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        ' Mute 1 and TX response share path 3102 and likewise differ only in COMPD.
        CommP2K("AUD_PATH", AnsP2K, "3102", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "00", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdTxMute2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute2.Click
        ' Only a new audio path is sent, with no suspend, mode or channel step. It therefore
        ' changes whatever setup is already running, such as the one left by cmdTxMute1_Click.
        CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
    End Sub

    Private Sub cmdTxResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxResponse.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "3102", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "01", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdAudioInHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudioInHigh.Click
		
		' A failing CommP2K call jumps to ErrorHandler before the colour lines, so the buttons
		' keep their previous colours. This line is port 02, bit 2000.
		Try
			
			'Enable
			Call CommP2K("GPIO_TEST", AnsP2K, "0202200000000100" , "", True)
			
			'Turn HI
			Call CommP2K("GPIO_TEST", AnsP2K, "0102200020000000" , "", True)
			
			cmdAudioInHigh.BackColor = ButtonColorGreen
			cmdAudioInLow.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
    End Sub

    Private Sub cmdAudioInLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudioInLow.Click
		
		Try
			
			'Enable
			Call CommP2K("GPIO_TEST", AnsP2K, "0202200000000100" , "", True)
			
			'Turn LO
			Call CommP2K("GPIO_TEST", AnsP2K, "0102200000000000" , "", True)
			
			cmdAudioInLow.BackColor = ButtonColorGreen
			cmdAudioInHigh.BackColor = ButtonColorOrig
			
			Exit Sub
			
		Catch ex As Exception
			Call ErrorHandler(ex)
		End Try
    End Sub

    Private Sub cmdCTSHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCTSHigh.Click

        ' CTS uses port 00, bit 1000, in the same configure-then-write pattern.
        CommP2K("GPIO_TEST", AnsP2K, "0200100000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100100010000000", "", True)
        cmdCTSHigh.BackColor = ButtonColorGreen
        cmdCTSLow.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdCTSLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCTSLow.Click

        CommP2K("GPIO_TEST", AnsP2K, "0200100000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100100000000000", "", True)
        cmdCTSLow.BackColor = ButtonColorGreen
        cmdCTSHigh.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdDCDHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDCDHigh.Click

        ' DCD uses port 00, bit 0100.
        CommP2K("GPIO_TEST", AnsP2K, "0200010000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100010001000000", "", True)
        cmdDCDHigh.BackColor = ButtonColorGreen
        cmdDCDLow.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdDCDLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDCDLow.Click

        CommP2K("GPIO_TEST", AnsP2K, "0200010000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100010000000000", "", True)
        cmdDCDLow.BackColor = ButtonColorGreen
        cmdDCDHigh.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdDSRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRHigh.Click

        ' DSR uses port 00, bit 0400.
        CommP2K("GPIO_TEST", AnsP2K, "0200040000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100040004000000", "", True)
        cmdDSRHigh.BackColor = ButtonColorGreen
        cmdDSRLow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdDSRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRLow.Click

        CommP2K("GPIO_TEST", AnsP2K, "0200040000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100040000000000", "", True)
        cmdDSRLow.BackColor = ButtonColorGreen
        cmdDSRHigh.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdDSRStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStart.Click
		' COMCycle starts at 0 on each press and only drives the blinking of the Start button.
		Dim COMCycle As Long
		
		Try
			' DSRCheck is the loop flag shared with cmdDSRStop_Click; the loop runs only while it
			' stays 1.
			DSRCheck = 1
			cmdDSRStop.BackColor = ButtonColorOrig
			
			Do While DSRCheck = 1
				COMCycle = COMCycle + 1
				AnsGeneral = CommP2KPtr.COM_DSRState
				
				' A state of -1, the Visual Basic value of True, shows as 1. Any other value,
				' including 0, shows as 0.
				If AnsGeneral = -1 Then
					txtDSRState.Text = "1"
				Else
					txtDSRState.Text = "0"
				End If
				
				' The period is 40 cycles: the button turns red at cycle 20 and back at cycle 40,
				' so it is red for half of every period.
				If COMCycle Mod 40 = 20 Then
					cmdDSRStart.BackColor = ButtonColorRed
				End If
				
				Wait_Monitor(0.001)
				
				If COMCycle Mod 40 = 0 Then
					cmdDSRStart.BackColor = ButtonColorOrig
				End If
				
				' DoEvents lets the form process clicks during the loop. Without it
				' cmdDSRStop_Click could never run and the loop would not end.
				System.Windows.Forms.Application.DoEvents()
				
			Loop 
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
    End Sub

    Private Sub cmdDSRStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStop.Click
		Try
			' Clearing the flag ends the polling loop at its next test, once the current cycle
			' finishes.
			DSRCheck = 0
			' Start is reset here because the loop may exit while the button is still red.
			cmdDSRStart.BackColor = ButtonColorOrig
			cmdDSRStop.BackColor = ButtonColorGreen
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
    End Sub

    Private Sub cmdDTRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDTRHigh.Click

        ' DTR uses port 00, bit 0800.
        CommP2K("GPIO_TEST", AnsP2K, "0200080000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100080008000000", "", True)
        cmdDTRHigh.BackColor = ButtonColorGreen
        cmdDTRLow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdDTRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDTRLow.Click

        CommP2K("GPIO_TEST", AnsP2K, "0200080000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100080000000000", "", True)
        cmdDTRLow.BackColor = ButtonColorGreen
        cmdDTRHigh.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdRIHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRIHigh.Click

        ' The CDMA CE bus RI line is port 01 bit 8000, as cmdRILow sends it.
        CommP2K("GPIO_TEST", AnsP2K, "0201800000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0101800080000000", "", True)
        cmdRIHigh.BackColor = ButtonColorGreen
        cmdRILow.BackColor = ButtonColorOrig
    End Sub

    ''' <summary>
    ''' CE Module Bus GPIO Controller: each line is one bit of GPIO_TEST port 03 (INT 0001, DCD
    ''' 0002, DTR 0004, Option 1 0008, Option 2 0010, SWB+ 0020), configured as an output and then
    ''' written like the CE bus lines.
    ''' </summary>
    Private Sub ModuleBus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdINTHigh.Click, cmdINTLow.Click, cmdMDCDHigh.Click, cmdMDCDLow.Click, cmdMDTRHigh.Click, cmdMDTRLow.Click, cmdMOption1High.Click, cmdMOption1Low.Click, cmdMOption2High.Click, cmdMOption2Low.Click, cmdMSWBHigh.Click, cmdMSWBLow.Click
        Dim Highs() As System.Windows.Forms.Button = {cmdINTHigh, cmdMDCDHigh, cmdMDTRHigh, cmdMOption1High, cmdMOption2High, cmdMSWBHigh}
        Dim Lows() As System.Windows.Forms.Button = {cmdINTLow, cmdMDCDLow, cmdMDTRLow, cmdMOption1Low, cmdMOption2Low, cmdMSWBLow}
        ' A sender not found among the High buttons must be a Low button. Each of the twelve
        ' handled buttons sits in one of the two arrays, and a High and Low pair share the same
        ' index.
        Dim High As Boolean = (Array.IndexOf(Highs, eventSender) >= 0)
        Dim Line As Integer = IIf(High, Array.IndexOf(Highs, eventSender), Array.IndexOf(Lows, eventSender))
        ' Line is the array index, so the mask has a single bit set. Example: cmdMDTRHigh is index
        ' 2 and 2^2 = 4, giving mask 0004 and the strings 0203000400000100 then 0103000400040000.
        Dim Mask As String = Dec2Hex(2 ^ Line, 2)
        CommP2K("GPIO_TEST", AnsP2K, "0203" & Mask & "00000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0103" & Mask & IIf(High, Mask, "0000") & "0000", "", True)
        ' Both buttons of the pair are recoloured, so exactly one of them is green after any
        ' click.
        Highs(Line).BackColor = IIf(High, ButtonColorGreen, ButtonColorOrig)
        Lows(Line).BackColor = IIf(High, ButtonColorOrig, ButtonColorGreen)
    End Sub

    ''' <summary>
    ''' CE bus option lines: port 00 bits 0001 (Option 1) and 0002 (Option 2).
    ''' </summary>
    Private Sub cmdOption1High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption1High.Click
        CommP2K("GPIO_TEST", AnsP2K, "0200000100000100", "", True)
        ' High writes the mask 0001 into the value field, while Low sends 0000 after the same
        ' configure step.
        CommP2K("GPIO_TEST", AnsP2K, "0100000100010000", "", True)
        cmdOption1High.BackColor = ButtonColorGreen
        cmdOption1Low.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdOption1Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption1Low.Click
        CommP2K("GPIO_TEST", AnsP2K, "0200000100000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100000100000000", "", True)
        cmdOption1Low.BackColor = ButtonColorGreen
        cmdOption1High.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdOption2High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption2High.Click
        CommP2K("GPIO_TEST", AnsP2K, "0200000200000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100000200020000", "", True)
        cmdOption2High.BackColor = ButtonColorGreen
        cmdOption2Low.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdOption2Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption2Low.Click
        CommP2K("GPIO_TEST", AnsP2K, "0200000200000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100000200000000", "", True)
        cmdOption2Low.BackColor = ButtonColorGreen
        cmdOption2High.BackColor = ButtonColorOrig
    End Sub

    ''' <summary>
    ''' Test Mode PMIN: the CDMA band, the header channel, minimum RF power (step 07), carrier on.
    ''' </summary>
    Private Sub cmdClLpPMIN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClLpPMIN800.Click, cmdClLpPMIN1900.Click

        ' The channel is encoded as in the audio setups, but no audio commands follow and the
        ' header channel box is left unchanged.
        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        ' The 1900 button selects 1900 mode; any other sender, which can only be the 800 button,
        ' selects 800.
        If eventSender Is cmdClLpPMIN1900 Then
            Call CDMA_CPMode1900()
        Else
            Call CDMA_CPMode800()
        End If
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "07", "", True)
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

    End Sub

    Private Sub cmdResetRadio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResetRadio.Click
        ' RESTART carries no data field, and the handler returns only after the Wait_Monitor pause
        ' that follows.
        Call Comm_P2K.CommP2K("RESTART", AnsP2K, "", "", True)
        'wait for the phone to restart
        Wait_Monitor(6)
    End Sub
End Class
