' Drives a connected unit from the CDMA test form by sending named commands with hex-string
' arguments through Comm_P2K.CommP2K, reading replies into HexOut where one is expected. The
' receive-audio and deviation buttons each run a fixed setup sequence. It sends SUSPEND, calls
' CDMA_CPModeAMPS, then LOAD_SYN with the header form's channel, then audio path, level and
' control settings, then RF power, and CARRIER last. The gain buttons send PHASE commands built
' from an up-down value, and the RTC buttons read values back into text boxes. HexIn, HexOut and
' AnsP2K are shared rather than local, so each handler overwrites what an earlier one left there.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA_Tests
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends two GPIO_TEST commands in this order, then leaves the low button green and the high
    ''' button in its original color, so the colors record the last choice made here.
    ''' </summary>
    Private Sub cmdRILow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRILow.Click

        Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201800000000100", "", True)
        Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101800000000000", "", True)

        cmdRILow.BackColor = ButtonColorGreen
        cmdRIHigh.BackColor = ButtonColorOrig

    End Sub

    ''' <summary>
    ''' Sends SUSPEND, then an AD_CONV request with "000E" whose reply lands in HexOut. Only a
    ''' four-character reply is accepted, and its last two hex digits become a decimal number: a
    ''' reply of "12A7" gives "A7", Val gives 167, and Str shows " 167" with a leading space. Any
    ''' other length, an empty reply included, shows "Error".
    ''' </summary>
    Private Sub cmdRTCBattVerify_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRTCBattVerify.Click

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("AD_CONV", AnsP2K, "000E", HexOut, True)

        If Len(HexOut) = 4 Then
            Me.txtRTCBattVerify.Text = Str(Val("&H" & Mid(HexOut, 3, 2)))
        Else
            txtRTCBattVerify.Text = "Error"
        End If

    End Sub

    ''' <summary>
    ''' Checks a stored value by writing and reading it back, then puts the original in place again.
    ''' The first ICACS read saves the current four hex digits, a write puts "08A4" there, and a
    ''' second read shows what came back, after which the saved digits are written back. Reads pass
    ''' HexOut and expect six characters, of which characters 3 to 6 are kept.
    ''' </summary>
    Private Sub cmdRTCVerify_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRTCVerify.Click

        Dim tmpStr As String : Dim tmpSng As Double

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)

        Call Comm_P2K.CommP2K("ICACS", AnsP2K, "800000040002", HexOut, True)
        If Len(HexOut) = 6 Then
            tmpStr = VB.Mid(HexOut, 3, 4)
        Else
            ' When the first read fails nothing has been written yet, so leaving here needs no
            ' restore.
            Me.txtRTCVerify.Text = "Error" : Exit Sub
        End If
        Call Comm_P2K.CommP2K("ICACS", AnsP2K, "00000004000208A4", "", True)
        ' Pauses through General.Wait_Monitor with 0.03 between the write and the read-back.
        tmpSng = 0.03 : Call General.Wait_Monitor(tmpSng)
        Call Comm_P2K.CommP2K("ICACS", AnsP2K, "800000040002", HexOut, True)
        If Len(HexOut) = 6 Then
            Me.txtRTCVerify.Text = VB.Mid(HexOut, 3, 4)
        Else
            ' A failed read-back still falls through to the restore below.
            Me.txtRTCVerify.Text = "Error"
        End If
        ' Writes back the digits saved by the first read; this runs whether or not the read-back
        ' succeeded.
        Call Comm_P2K.CommP2K("ICACS", AnsP2K, "000000040002" & tmpStr, "", True)

    End Sub

    ''' <summary>
    ''' Every setup handler builds the synthesizer argument this way: the channel in hex,
    ''' left-padded to four digits, then "00". Channel 991 gives "3DF", then "03DF", then "03DF00".
    ''' An empty box gives Val 0, so the result is "000000". A channel above 65535, or a negative
    ''' one, yields more than four hex digits, and the handler then ends before anything is sent.
    ''' </summary>
    Private Sub cmdRxDistortion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxDistortion.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        ' SUSPEND is sent only after the channel has passed the length check, so an out-of-range
        ' channel leaves the unit untouched.
        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call CDMA_CPModeAMPS()
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)

        ' CARRIER comes last in every setup sequence in this file, after RF power is set.
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        ' Replaces the header form's channel with this form's audio channel after LOAD_SYN has
        ' already used the old value, so the next setup handler tunes to the audio channel. With
        ' 991 in the header box and 383 here, 991 is sent now and 383 next time.
        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' Same sequence as cmdRxDistortion_Click except for AUD_PATH "3400" and COMPD "01".
    ''' </summary>
    Private Sub cmdRxHum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxHum.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call CDMA_CPModeAMPS()
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "3400", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "01", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' Sends exactly the same sequence as cmdRxDistortion_Click.
    ''' </summary>
    Private Sub cmdRxMute1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxMute1.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call CDMA_CPModeAMPS()
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' Sends only an AUD_PATH change with no SUSPEND or channel load, so it acts on whatever setup
    ''' an earlier handler left in place; "1103" is the same path cmdSetupDTMFDev_Click uses.
    ''' </summary>
    Private Sub cmdRxMute2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxMute2.Click

        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "1103", "", True)

    End Sub

    ''' <summary>
    ''' Same as cmdRxHum_Click except that AUD_PATH is "1401", the value the distortion and first
    ''' mute handlers use.
    ''' </summary>
    Private Sub cmdRxResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxResponse.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call CDMA_CPModeAMPS()
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "01", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdSetDTMFGain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDTMFGain.Click

        Dim TempStr As String

        ' Hex$ of the up-down value is left-padded to two digits: 10 gives "A", then "0A", and the
        ' argument becomes "0008000A". Padding holds for 0 to 255; 256 gives "100", and New String
        ' with a count of -1 then throws before anything is sent.
        TempStr = Hex$(Val(UpDownSetDTMFGain.Value))
        TempStr = New String("0", 2 - Len(TempStr)) & TempStr

        HexIn = "000800" & TempStr

        Call Comm_P2K.CommP2K("PHASE", AnsP2K, HexIn, "", True)

    End Sub

    Private Sub cmdSetMicAudioGain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetMicAudioGain.Click

        Dim TempStr As String

        ' Built the same way as the DTMF gain, with "000700" in front of the two digits.
        TempStr = Hex$(Val(UpDownSetMicAudioGain.Value))
        TempStr = New String("0", 2 - Len(TempStr)) & TempStr

        HexIn = "000700" & TempStr

        Call Comm_P2K.CommP2K("PHASE", AnsP2K, HexIn, "", True)

    End Sub

    ''' <summary>
    ''' Sends one padded value five times, under the prefixes "000100" through "000500". The
    ''' arguments are built inline, so the shared HexIn is left unchanged. The same 0 to 255 range
    ''' applies as in the other gain handlers.
    ''' </summary>
    Private Sub cmdSetModGain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetModGain.Click

        Dim TempStr As String = Hex$(Val(UpDownSetModGain.Value))
        TempStr = New String("0", 2 - Len(TempStr)) & TempStr

        Call Comm_P2K.CommP2K("PHASE", AnsP2K, "000100" & TempStr, "", True)
        Call Comm_P2K.CommP2K("PHASE", AnsP2K, "000200" & TempStr, "", True)
        Call Comm_P2K.CommP2K("PHASE", AnsP2K, "000300" & TempStr, "", True)
        Call Comm_P2K.CommP2K("PHASE", AnsP2K, "000400" & TempStr, "", True)
        Call Comm_P2K.CommP2K("PHASE", AnsP2K, "000500" & TempStr, "", True)

    End Sub

    Private Sub cmdSetRXAudioGain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetRXAudioGain.Click

        Dim TempStr As String

        TempStr = Hex$(Val(UpDownSetRXAudioGain.Value))
        TempStr = New String("0", 2 - Len(TempStr)) & TempStr

        ' Each single-gain handler differs only in its prefix: 0007 for mic audio, 0008 for DTMF,
        ' 0009 for ST, 000A for SAT and 000B for RX audio, each followed by 00 and the two digits.
        HexIn = "000B00" & TempStr

        Call Comm_P2K.CommP2K("PHASE", AnsP2K, HexIn, "", True)

    End Sub

    Private Sub cmdSetSATGain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSATGain.Click

        Dim TempStr As String

        TempStr = Hex$(Val(UpDownSetSATGain.Value))
        TempStr = New String("0", 2 - Len(TempStr)) & TempStr

        HexIn = "000A00" & TempStr

        Call Comm_P2K.CommP2K("PHASE", AnsP2K, HexIn, "", True)

    End Sub

    Private Sub cmdSetSTGain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSTGain.Click

        Dim TempStr As String

        TempStr = Hex$(Val(UpDownSetSTGain.Value))
        TempStr = New String("0", 2 - Len(TempStr)) & TempStr

        HexIn = "000900" & TempStr

        Call Comm_P2K.CommP2K("PHASE", AnsP2K, HexIn, "", True)

    End Sub

    ''' <summary>
    ''' Adds a DTMF "8005" command between COMPD and SET_RF_PWR, the only setup sequence here that
    ''' sends one; otherwise it uses AUD_PATH "1103" and COMPD "01".
    ''' </summary>
    Private Sub cmdSetupDTMFDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupDTMFDev.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call CDMA_CPModeAMPS()
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "01", "", True)
        Call Comm_P2K.CommP2K("DTMF", AnsP2K, "8005", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)

        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' Identical to cmdSetupMicAudioDev_Click: AUD_PATH "3102" with COMPD "00".
    ''' </summary>
    Private Sub cmdSetupMaxDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupMaxDev.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call CDMA_CPModeAMPS()
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "3102", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)

        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' Same sequence as cmdSetupMaxDev_Click; the two differ only in which button runs them.
    ''' </summary>
    Private Sub cmdSetupMicAudioDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupMicAudioDev.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        If Len(HexIn) > 4 Then Exit Sub
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        Call Comm_P2K.CommP2K("SUSPEND", AnsP2K, "00", "", True)
        Call CDMA_CPModeAMPS()
        Call Comm_P2K.CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        Call Comm_P2K.CommP2K("AUD_PATH", AnsP2K, "3102", "", True)
        Call Comm_P2K.CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        Call Comm_P2K.CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        Call Comm_P2K.CommP2K("COMPD", AnsP2K, "00", "", True)
        Call Comm_P2K.CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)

        Call Comm_P2K.CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

End Class
