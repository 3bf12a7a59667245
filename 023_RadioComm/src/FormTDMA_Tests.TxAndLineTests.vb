' Button handlers for a radio test form that drive the radio through CommP2K, each click sending a
' fixed sequence of named commands with hex data. All transmit-audio tests except cmdTxMute2 turn
' the audio channel text into a six-digit LOAD_SYN argument in the shared HexIn field. They send
' SUSPEND first, then synthesizer, power, carrier and audio settings, and finally copy the channel
' text into the header form's txtLoadSyn box. The line-control buttons come in High/Low pairs that
' each send two GPIO_TEST strings and recolor the pair so that only the last pressed button shows
' green. cmdTXOn builds its argument from a separate transmit channel and a band suffix, and ends
' with TDMA_ON.
Option Strict Off
Option Explicit On
Partial Friend Class FormTDMA_Tests
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 
	
	''' <summary>
	''' Differs from the other audio setups by turning the compander off (COMPD 00), adding an
	''' AUD_LVL command and selecting audio path 3401 instead of 3402.
	''' </summary>
	Private Sub cmdSinad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSinad.Click
        Dim x As String

        ' Val reads only the leading number of the text, so "300" gives 300 and Hex gives "12C".
        ' Text with no leading number gives 0 and "0".
        HexIn = Hex(Val(txtAudioChannel.Text))
        ' A channel above 65535 or below 0 gives more than four hex digits, so the handler returns
        ' before anything is sent.
        If Len(HexIn) > 4 Then Exit Sub
        ' Left-pads to four hex digits, so "12C" becomes "012C", and the suffix added next makes
        ' "012C00".
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00" 'Set the tx orig to just be the audio channel.
        '.. so that set the TX Channel is the same as the audio. We will only change it in the tdmaOn
        'command.
        x = "SUSPEND" : CommP2K(x, AnsP2K, "00", "", True)
        ' LOAD_SYN gets the padded channel plus its two-digit suffix. Every handler that loads the
        ' synthesizer sends SUSPEND just before it.
        x = "LOAD_SYN" : CommP2K(x, AnsP2K, HexIn, "", True)
        x = "SET_RF_PWR" : CommP2K(x, AnsP2K, "02", "", True)
        x = "CARRIER" : CommP2K(x, AnsP2K, "01", "", True)
        x = "COMPD" : CommP2K(x, AnsP2K, "00", "", True)
        x = "AUD_CTRL" : CommP2K(x, AnsP2K, "04", "", True)
        x = "AUD_LVL" : CommP2K(x, AnsP2K, "04", "", True)
        x = "AUD_PATH" : CommP2K(x, AnsP2K, "3401", "", True)

        ' Mirrors the channel text, not the hex value, into the header form. No answer in AnsP2K
        ' is checked between the commands above, so this runs once the last call returns.
        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

	End Sub
	''' <summary>
	''' In each High/Low pair both handlers send the same first GPIO_TEST string, and only the
	''' second string differs.
	''' </summary>
	Private Sub cmdSWBPHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBPHigh.Click
        Dim x As String
        ' The first string is the one shared with cmdSWBPLow.
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0203000400000100", "", True)
        ' This is the only string that differs from cmdSWBPLow's, where one field is zero instead.
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0103000400040000", "", True)
        ' Green marks the level chosen last, and the other button of the pair goes back to its
        ' original color.
        cmdSWBPHigh.BackColor = ButtonColorGreen
        cmdSWBPLow.BackColor = ButtonColorOrig
    End Sub
	Private Sub cmdSWBPLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBPLow.Click
        Dim x As String
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0203000400000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0103000400000000", "", True)
        cmdSWBPHigh.BackColor = ButtonColorOrig
        cmdSWBPLow.BackColor = ButtonColorGreen
    End Sub

	''' <summary>
	''' Follows the same two-step pattern as the SWBP pair, with its own GPIO_TEST strings.
	''' </summary>
	Private Sub cmdCTSHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCTSHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200100000000100", "", True)
        ' Differs from cmdCTSLow's second string only in one field, which is zero for Low.
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100100010000000", "", True)
        cmdCTSHigh.BackColor = ButtonColorGreen
        cmdCTSLow.BackColor = ButtonColorOrig

    End Sub

	Private Sub cmdCTSLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCTSLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200100000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100100000000000", "", True)
        ' The colors are set the other way round from cmdCTSHigh, so only one button of the pair
        ' is green.
        cmdCTSLow.BackColor = ButtonColorGreen
        cmdCTSHigh.BackColor = ButtonColorOrig

    End Sub
	''' <summary>
	''' Same pattern for the DCD line. The first string is shared with cmdDCDLow.
	''' </summary>
	Private Sub cmdDCDHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDCDHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200010000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100010001000000", "", True)
        cmdDCDHigh.BackColor = ButtonColorGreen
        cmdDCDLow.BackColor = ButtonColorOrig

    End Sub

	Private Sub cmdDCDLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDCDLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200010000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100010000000000", "", True)
        cmdDCDLow.BackColor = ButtonColorGreen
        cmdDCDHigh.BackColor = ButtonColorOrig

    End Sub

	''' <summary>
	''' Same pattern for the DSR line. The first string is shared with cmdDSRLow.
	''' </summary>
	Private Sub cmdDSRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200040000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100040004000000", "", True)
        cmdDSRHigh.BackColor = ButtonColorGreen
        cmdDSRLow.BackColor = ButtonColorOrig
    End Sub

	Private Sub cmdDSRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200040000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100040000000000", "", True)
        cmdDSRLow.BackColor = ButtonColorGreen
        cmdDSRHigh.BackColor = ButtonColorOrig
    End Sub

	''' <summary>
	''' Same pattern for the DTR line. The first string is shared with cmdDTRLow.
	''' </summary>
	Private Sub cmdDTRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDTRHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200080000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100080008000000", "", True)
        cmdDTRHigh.BackColor = ButtonColorGreen
        cmdDTRLow.BackColor = ButtonColorOrig
    End Sub

	Private Sub cmdDTRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDTRLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200080000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100080000000000", "", True)
        cmdDTRLow.BackColor = ButtonColorGreen
        cmdDTRHigh.BackColor = ButtonColorOrig
    End Sub

	''' <summary>
	''' Same pattern for the RI line. The first string is shared with cmdRILow.
	''' </summary>
	Private Sub cmdRIHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRIHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200020000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100020002000000", "", True)
        cmdRIHigh.BackColor = ButtonColorGreen
        cmdRILow.BackColor = ButtonColorOrig
    End Sub

	Private Sub cmdRILow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRILow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200020000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100020000000000", "", True)
        cmdRILow.BackColor = ButtonColorGreen
        cmdRIHigh.BackColor = ButtonColorOrig
    End Sub

	''' <summary>
	''' Sends the same values as cmdTxResponse: compander on, audio path 3402, and no AUD_LVL.
	''' </summary>
	Private Sub cmdTxDistortion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxDistortion.Click
        Dim x As String

        HexIn = Hex(Val(txtAudioChannel.Text))
        ' Same four-digit limit as the SINAD setup. A channel above 65535 makes the click do
        ' nothing.
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00" 'Set the tx orig to just be the audio channel.
        '.. so that set the TX Channel is the same as the audio. We will only change it in the tdmaOn
        'command.

        x = "SUSPEND" : CommP2K(x, AnsP2K, "00", "", True)
        x = "LOAD_SYN" : CommP2K(x, AnsP2K, HexIn, "", True)
        x = "SET_RF_PWR" : CommP2K(x, AnsP2K, "02", "", True)
        x = "CARRIER" : CommP2K(x, AnsP2K, "01", "", True)
        x = "COMPD" : CommP2K(x, AnsP2K, "01", "", True)
        x = "AUD_CTRL" : CommP2K(x, AnsP2K, "04", "", True)
        x = "AUD_PATH" : CommP2K(x, AnsP2K, "3402", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text
    End Sub

	''' <summary>
	''' Uses the same values as cmdTxDistortion but keys CARRIER last, after the compander and audio
	''' settings instead of before them.
	''' </summary>
	Private Sub cmdTxHum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxHum.Click
        Dim x As String

        HexIn = Hex(Val(txtAudioChannel.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00" 'Set the tx orig to just be the audio channel.
        '.. so that set the TX Channel is the same as the audio. We will only change it in the tdmaOn
        'command.
        x = "SUSPEND" : CommP2K(x, AnsP2K, "00", "", True)
        x = "LOAD_SYN" : CommP2K(x, AnsP2K, HexIn, "", True)
        x = "SET_RF_PWR" : CommP2K(x, AnsP2K, "02", "", True)
        x = "COMPD" : CommP2K(x, AnsP2K, "01", "", True) 'compander on.
        x = "AUD_PATH" : CommP2K(x, AnsP2K, "3402", "", True)
        x = "AUD_CTRL" : CommP2K(x, AnsP2K, "04", "", True)
        x = "CARRIER" : CommP2K(x, AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text
    End Sub

	''' <summary>
	''' Matches cmdTxDistortion except that the compander is left off with COMPD 00.
	''' </summary>
	Private Sub cmdTxMute1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute1.Click
        Dim x As String

        HexIn = Hex(Val(txtAudioChannel.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00" 'Set the tx orig to just be the audio channel.
        '.. so that set the TX Channel is the same as the audio. We will only change it in the tdmaOn
        'command.

        x = "SUSPEND" : CommP2K(x, AnsP2K, "00", "", True)
        x = "LOAD_SYN" : CommP2K(x, AnsP2K, HexIn, "", True)
        x = "SET_RF_PWR" : CommP2K(x, AnsP2K, "02", "", True)
        x = "CARRIER" : CommP2K(x, AnsP2K, "01", "", True)
        x = "COMPD" : CommP2K(x, AnsP2K, "00", "", True)
        x = "AUD_CTRL" : CommP2K(x, AnsP2K, "04", "", True)
        x = "AUD_PATH" : CommP2K(x, AnsP2K, "3402", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text
    End Sub

	''' <summary>
	''' Sends a single AUD_PATH change with no SUSPEND or synthesizer load, so every other setting
	''' stays as the previous handler left it.
	''' </summary>
	Private Sub cmdTxMute2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute2.Click
        Dim x As String

        x = "AUD_PATH" : CommP2K(x, AnsP2K, "0003", "", True)
    End Sub

	''' <summary>
	''' Takes its channel from txtTxChan rather than the audio channel box, and the suffix comes
	''' from the band option instead of the fixed "00".
	''' </summary>
	Private Sub cmdTXOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOn.Click
		Dim x As String
		
		' The 800 band gives suffix "00".
		If optTx800.Checked = True Then
			x = "00"
		End If
		
		' The 1900 band gives suffix "03". If both options were checked, "03" would win because it
		' is assigned second.
		If optTx1900.Checked = True Then
			x = "03"
		End If
		
		' Uses the same hex conversion and four-digit limit as the audio setups.
		HexIn = Hex(Val(txtTxChan.Text))
		If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
		' Must run before x is reused for command names below. For example, channel 1000 on 1900
		' gives "03E8" and "03", so HexIn becomes "03E803".
		HexIn = HexIn & x
		
		x = "SUSPEND" : CommP2K(x, AnsP2K, "00", "", True)
		x = "LOAD_SYN" : CommP2K(x, AnsP2K, HexIn, "", True)
        x = "SET_RF_PWR" : CommP2K(x, AnsP2K, "02", "", True)
        ' DIGTS and TDMA_ON follow the power setting. Unlike the audio tests, no carrier or audio
        ' command is sent and txtLoadSyn is not updated.
        x = "DIGTS" : CommP2K(x, AnsP2K, "01", "", True)
        x = "TDMA_ON" : CommP2K(x, AnsP2K, "0100", "", True)

	End Sub

	''' <summary>
	''' Sends exactly the same command sequence and data as cmdTxDistortion.
	''' </summary>
	Private Sub cmdTxResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxResponse.Click
        Dim x As String

        HexIn = Hex(Val(txtAudioChannel.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00" 'Set the tx orig to just be the audio channel.
        '.. so that set the TX Channel is the same as the audio. We will only change it in the tdmaOn
        'command.
        x = "SUSPEND" : CommP2K(x, AnsP2K, "00", "", True)
        x = "LOAD_SYN" : CommP2K(x, AnsP2K, HexIn, "", True)
        x = "SET_RF_PWR" : CommP2K(x, AnsP2K, "02", "", True)
        x = "CARRIER" : CommP2K(x, AnsP2K, "01", "", True)
        x = "COMPD" : CommP2K(x, AnsP2K, "01", "", True)
        x = "AUD_CTRL" : CommP2K(x, AnsP2K, "04", "", True)
        x = "AUD_PATH" : CommP2K(x, AnsP2K, "3402", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text
    End Sub

End Class
