Partial Class FormTDMA_Tests
    Inherits System.Windows.Forms.Form

    Private Sub cmdAudioInHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudioInHigh.Click
		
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
    Private Sub cmdDSRStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStart.Click
		Dim COMCycle As Long
		
		Try
			DSRCheck = 1
			cmdDSRStop.BackColor = ButtonColorOrig
			
			Do While DSRCheck = 1
				COMCycle = COMCycle + 1
				AnsGeneral = CommP2KPtr.COM_DSRState
				
				If AnsGeneral = -1 Then
					txtDSRState.Text = "1"
				Else
					txtDSRState.Text = "0"
				End If
				
				' In each 40 cycles Start turns red at cycle 20 and back at cycle 40.
				If COMCycle Mod 40 = 20 Then
					cmdDSRStart.BackColor = ButtonColorRed
				End If
				
				Wait_Monitor(0.001)
				
				If COMCycle Mod 40 = 0 Then
					cmdDSRStart.BackColor = ButtonColorOrig
				End If
				
				' Lets the Stop click run and clear DSRCheck; without it the loop never ends and
				' the form freezes.
				System.Windows.Forms.Application.DoEvents()
				
			Loop 
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
    End Sub
    Private Sub cmdDSRStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStop.Click
		Try
			DSRCheck = 0
			cmdDSRStart.BackColor = ButtonColorOrig
			cmdDSRStop.BackColor = ButtonColorGreen
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
    End Sub
    Private Sub cmdRxDistortion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxDistortion.Click

        ' The channel is read here, before the header box is overwritten at the end of the
        ' handler.
        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)

        ' The carrier is switched on only after the path, levels and RF power have been sent.
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        ' Replaces the header channel with the audio channel, so the next setup press loads this
        ' channel rather than the one just used.
        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdRxHum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxHum.Click

        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "3400", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "01", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdRxResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxResponse.Click

        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "01", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdSetupMaxDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupMaxDev.Click

        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "3102", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)

        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdSetupMicAudioDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupMicAudioDev.Click

        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "3102", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)

        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdSetupRXAudio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupRXAudio.Click

        ' The synthesizer is loaded from the header box's current value, and txtAudioChannel is
        ' copied into the header only after the commands are sent. So a newly typed channel takes
        ' effect on the next press. Example: 383 gives Hex "17F", padded to "017F", then "017F00"
        ' with the suffix.
        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        ' An empty or non-numeric box gives Val 0 and sends "000000". Any value needing more than
        ' four hex digits, such as above 65535, ends the handler before anything is sent.
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        ' Every setup repeats the same order: suspend, AMPS mode, channel, audio settings, then RF
        ' power and carrier.
        CommP2K("SUSPEND", AnsP2K, "00", "", True)


        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "00", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        ' The carrier is switched on only after the power level and all audio settings are sent.
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdSetupSATDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupSATDev.Click

        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)


        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "01", "", True)
        CommP2K("SAT", AnsP2K, "81", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdSetupSTDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupSTDev.Click

        HexIn = Hex(Val(FormTDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)


        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "01", "", True)
        CommP2K("SIGTONE", AnsP2K, "01", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormTDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub
    Private Sub cmdBER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBER.Click
        Try
            CommP2K("BER", AnsP2K, IIf(optTx1900.Checked, "01", "00") & Dec2Hex(Val(txtTxChan.Text), 2), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdOption1High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption1High.Click
        Try
            CommP2K("GPIO_TEST", AnsP2K, "0201", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdOption1Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption1Low.Click
        Try
            CommP2K("GPIO_TEST", AnsP2K, "0200", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdOption2High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption2High.Click
        Try
            CommP2K("GPIO_TEST", AnsP2K, "0301", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdOption2Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption2Low.Click
        Try
            CommP2K("GPIO_TEST", AnsP2K, "0300", HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
