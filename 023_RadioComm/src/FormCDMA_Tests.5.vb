Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA_Tests
    Inherits System.Windows.Forms.Form

    Private Sub cmdSetupRXAudio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupRXAudio.Click

        ' The synthesizer is loaded from the header box's current value, and txtAudioChannel is
        ' copied into the header only after the commands are sent. So a newly typed channel takes
        ' effect on the next press. Example: 383 gives Hex "17F", padded to "017F", then "017F00"
        ' with the suffix.
        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        ' An empty or non-numeric box gives Val 0 and sends "000000". Any value needing more than
        ' four hex digits, such as above 65535, makes the pad count negative and New String
        ' throws.
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        ' Every setup repeats the same order: suspend, AMPS mode, channel, audio settings, then RF
        ' power and carrier.
        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "1401", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "00", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        ' The carrier is switched on only after the power level and all audio settings are sent.
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' This matches cmdSetupSTDev except for the tone command: SAT "81" here, SIGTONE "01" there.
    ''' </summary>
    Private Sub cmdSetupSATDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetupSATDev.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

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
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "01", "", True)
        CommP2K("SIGTONE", AnsP2K, "01", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    ''' <summary>
    ''' This sends exactly the same sequence as cmdSetupRXAudio.
    ''' </summary>
    Private Sub cmdSinad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSinad.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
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
        ' The first GPIO_TEST string is identical for High and Low; only the second command
        ' differs. AnsP2K is not read, so the colours show the last level commanded, not a
        ' confirmed state.
        CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100004000400000", "", True)
        cmdSWBHigh.BackColor = ButtonColorGreen
        cmdSWBLow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdSWBLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBLow.Click

        CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100004000000000", "", True)
        cmdSWBLow.BackColor = ButtonColorGreen
        cmdSWBHigh.BackColor = ButtonColorOrig

    End Sub

    ''' <summary>
    ''' This differs from cmdTxHum only in COMPD: "00" here, "01" there.
    ''' </summary>
    Private Sub cmdTxDistortion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxDistortion.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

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

    ''' <summary>
    ''' This differs from cmdTxResponse only in COMPD: "00" here, "01" there.
    ''' </summary>
    Private Sub cmdTxMute1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute1.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
        HexIn = New String("0", 4 - Len(HexIn)) & HexIn
        HexIn = HexIn & "00"

        CommP2K("SUSPEND", AnsP2K, "00", "", True)

        CDMA_CPModeAMPS()

        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)

        CommP2K("AUD_PATH", AnsP2K, "3102", "", True)
        CommP2K("AUD_LVL", AnsP2K, "03", "", True)
        CommP2K("AUD_CTRL", AnsP2K, "04", "", True)
        CommP2K("COMPD", AnsP2K, "00", "", True)

        CommP2K("SET_RF_PWR", AnsP2K, "02", "", True)
        CommP2K("CARRIER", AnsP2K, "01", "", True)

        FormCDMA_HeaderPtr.txtLoadSyn.Text = txtAudioChannel.Text

    End Sub

    Private Sub cmdTxMute2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxMute2.Click
        ' Only the audio path changes here. Channel, mode, levels and carrier stay as an earlier
        ' setup button left them.
        CommP2K("AUD_PATH", AnsP2K, "1103", "", True)
    End Sub

    Private Sub cmdTxResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxResponse.Click

        HexIn = Hex(Val(FormCDMA_HeaderPtr.txtLoadSyn.Text))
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

End Class
