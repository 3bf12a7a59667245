' Partial form code that turns audio-test controls into FTM commands sent through CommQC, each
' given a command name and a hex payload. Numeric text boxes are converted to hex, padded, and for
' 16-bit values byte-swapped so the low byte goes first. Every handler writes the shared HexIn
' before calling CommQC. The on/off button pairs then read AnsQC after the call to colour the
' pressed button green, or reset both. Any exception in a handler goes to ErrorHandler.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_FTM4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Holds the last two-character audio path typed by hand, and is offered as the default text
    ''' the next time the manual entry prompt opens.
    ''' </summary>
    Public AudPathParam As String

    Public WithEvents cmdTxWBDOff As System.Windows.Forms.Button
    Public WithEvents cmdTxWBDOn As System.Windows.Forms.Button
    ''' <summary>
    ''' Only the first two characters of the selected item's text are used, and they are sent as the
    ''' DTMF code in hex.
    ''' </summary>
    Public WithEvents comboSetDTMF As System.Windows.Forms.ComboBox
    Public WithEvents txtSATLevel As System.Windows.Forms.TextBox
    Public WithEvents txtFMDevLimiter As System.Windows.Forms.TextBox
    Public WithEvents txtTxAudLevel As System.Windows.Forms.TextBox
    Public WithEvents txtRxAudLevel As System.Windows.Forms.TextBox
    Public WithEvents txtTxDTMFToneDuration As System.Windows.Forms.TextBox

#End Region

#Region " Split Generators "

    Private Sub cmdFreqSenseGain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFreqSenseGain.Click
        Try
            ' CInt throws on non-numeric text, and ErrorHandler then catches it; fractional input
            ' is rounded to a whole number first.
            HexIn = Hex(CInt(txtFreqSenseGain.Text))
            ' Pads to two hex digits (5 becomes "05"). There is no range check here, so a value
            ' above 255 gives three or more digits, New String gets a negative count and throws,
            ' and ErrorHandler reports it.
            HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            CommQC("FTM_SET_FREQUENCY_SENSE_GAIN", AnsQC, HexIn, HexOut, True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTxDTMFLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTxDTMFLevel.Click
        Try
            HexIn = Hex(CInt(txtTxDTMFLevel.Text))
            ' Values whose hex converts back to more than 65535 end the handler quietly: nothing
            ' is sent and no message is shown.
            If Hex2Dec(HexIn, False) > 65535 Then Exit Sub
            ' Left-pads to four hex digits so that the byte swap below always splits the string
            ' into two whole bytes.
            HexIn = New String("0", 4 - Len(HexIn)) & HexIn
            ' Swaps the two bytes so the low byte is sent first. For example 300 gives "12C", then
            ' "012C", then "2C01".
            HexIn = Mid$(HexIn, 3, 2) & Mid$(HexIn, 1, 2)
            CommQC("FTM_SET_TX_DTMF_LEVEL", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTxDTMFToneDuration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTxDTMFToneDuration.Click
        Try
            HexIn = Hex(CInt(txtTxDTMFToneDuration.Text))
            ' Same 16-bit guard, padding and low-byte-first swap as the DTMF level handler; the
            ' same steps repeat in each of the level setters below.
            If Hex2Dec(HexIn, False) > 65535 Then Exit Sub
            HexIn = New String("0", 4 - Len(HexIn)) & HexIn
            HexIn = Mid$(HexIn, 3, 2) & Mid$(HexIn, 1, 2)
            CommQC("FTM_SET_TX_DTMF_TONE_DURATION", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetDTMF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetDTMF.Click
        Try
            ' SelectedIndex is -1 when nothing is chosen or the text was typed in, so the handler
            ' stops before reading the text.
            If comboSetDTMF.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Set DTMF", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            HexIn = Mid$(comboSetDTMF.Text, 1, 2)
            ' The two-character code is widened to 16 bits and swapped, so "0A" becomes "000A" and
            ' then "0A00": the code byte comes first and a zero byte follows.
            HexIn = New String("0", 4 - Len(HexIn)) & HexIn
            HexIn = Mid$(HexIn, 3, 2) & Mid$(HexIn, 1, 2)
            CommQC("FTM_SET_DTMF", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetFMDevLimiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetFMDevLimiter.Click
        Try
            HexIn = Hex(CInt(txtFMDevLimiter.Text))
            If Hex2Dec(HexIn, False) > 65535 Then Exit Sub
            HexIn = New String("0", 4 - Len(HexIn)) & HexIn
            HexIn = Mid$(HexIn, 3, 2) & Mid$(HexIn, 1, 2)
            CommQC("FTM_SET_DEV_LIMITER", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetSATLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetSATLevel.Click
        Try
            HexIn = Hex(CInt(txtSATLevel.Text))
            If Hex2Dec(HexIn, False) > 65535 Then Exit Sub
            HexIn = New String("0", 4 - Len(HexIn)) & HexIn
            HexIn = Mid$(HexIn, 3, 2) & Mid$(HexIn, 1, 2)
            CommQC("FTM_SET_SAT_LEVEL", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTxAudLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetTxAudLevel.Click
        Try
            HexIn = Hex(CInt(txtTxAudLevel.Text))
            If Hex2Dec(HexIn, False) > 65535 Then Exit Sub
            HexIn = New String("0", 4 - Len(HexIn)) & HexIn
            HexIn = Mid$(HexIn, 3, 2) & Mid$(HexIn, 1, 2)
            CommQC("FTM_SET_TX_AUDIO_LEVEL", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetRxAudLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetRxAudLevel.Click
        Try
            HexIn = Hex(CInt(txtRxAudLevel.Text))
            If Hex2Dec(HexIn, False) > 65535 Then Exit Sub
            HexIn = New String("0", 4 - Len(HexIn)) & HexIn
            HexIn = Mid$(HexIn, 3, 2) & Mid$(HexIn, 1, 2)
            CommQC("FTM_SET_RX_AUDIO_LEVEL", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdCompanderOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompanderOn.Click
        Try
            ' "01" turns the compander on. Only when AnsQC is true does this button turn green;
            ' otherwise both buttons return to their original colour, so neither one looks active.
            CommQC("FTM_SET_COMPANDER", AnsQC, "01", "", True)

            If AnsQC Then
                cmdCompanderOn.BackColor = ButtonColorGreen
                cmdCompanderOff.BackColor = ButtonColorOrig
            Else
                cmdCompanderOn.BackColor = ButtonColorOrig
                cmdCompanderOff.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    Private Sub cmdCompanderOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompanderOff.Click
        Try
            ' "00" turns it off. The colouring mirrors the On handler, and the same pattern is
            ' used by the mute, ST and WBD pairs below.
            CommQC("FTM_SET_COMPANDER", AnsQC, "00", "", True)

            If AnsQC Then
                cmdCompanderOn.BackColor = ButtonColorOrig
                cmdCompanderOff.BackColor = ButtonColorGreen
            Else
                cmdCompanderOn.BackColor = ButtonColorOrig
                cmdCompanderOff.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdTxMute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxMute.Click
        Try
            ' Both Tx mute buttons send FTM_SET_TX_MUTE; "01" mutes and "00" unmutes.
            CommQC("FTM_SET_TX_MUTE", AnsQC, "01", "", True)
            If AnsQC Then
                cmdTxUnmute.BackColor = ButtonColorOrig
                cmdTxMute.BackColor = ButtonColorGreen
            Else
                cmdTxUnmute.BackColor = ButtonColorOrig
                cmdTxMute.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    Private Sub cmdTxUnmute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxUnmute.Click
        Try
            CommQC("FTM_SET_TX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then
                cmdTxUnmute.BackColor = ButtonColorGreen
                cmdTxMute.BackColor = ButtonColorOrig
            Else
                cmdTxUnmute.BackColor = ButtonColorOrig
                cmdTxMute.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    Private Sub cmdRxMute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRxMute.Click
        Try
            ' The Rx pair works the same way as the Tx mute pair, using FTM_SET_RX_MUTE.
            CommQC("FTM_SET_RX_MUTE", AnsQC, "01", "", True)
            If AnsQC Then
                cmdRxUnmute.BackColor = ButtonColorOrig
                cmdRxMute.BackColor = ButtonColorGreen
            Else
                cmdRxUnmute.BackColor = ButtonColorOrig
                cmdRxMute.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    Private Sub cmdRxUnmute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRxUnmute.Click
        Try
            CommQC("FTM_SET_RX_MUTE", AnsQC, "00", "", True)
            If AnsQC Then
                cmdRxUnmute.BackColor = ButtonColorGreen
                cmdRxMute.BackColor = ButtonColorOrig
            Else
                cmdRxUnmute.BackColor = ButtonColorOrig
                cmdRxMute.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdTxSTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSTON.Click
        Try

            ' Sends FTM_FM_TX_ST with "01" for on and "00" for off, colouring the buttons from
            ' AnsQC.
            CommQC("FTM_FM_TX_ST", AnsQC, "01", "", True)

            If AnsQC Then
                cmdTxSTON.BackColor = ButtonColorGreen
                cmdTxSTOFF.BackColor = ButtonColorOrig
            Else
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorOrig
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    Private Sub cmdTxSTOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSTOFF.Click
        Try

            CommQC("FTM_FM_TX_ST", AnsQC, "00", "", True)

            If AnsQC Then
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorGreen
            Else
                cmdTxSTON.BackColor = ButtonColorOrig
                cmdTxSTOFF.BackColor = ButtonColorOrig
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdTxWBDOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxWBDOn.Click
        Try

            ' Sends FTM_SET_TX_WBD with "01" for on and "00" for off, colouring the buttons from
            ' AnsQC.
            CommQC("FTM_SET_TX_WBD", AnsQC, "01", "", True)

            If AnsQC Then
                cmdTxWBDOn.BackColor = ButtonColorGreen
                cmdTxWBDOff.BackColor = ButtonColorOrig
            Else
                cmdTxWBDOn.BackColor = ButtonColorOrig
                cmdTxWBDOff.BackColor = ButtonColorOrig
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    Private Sub cmdTxWBDOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxWBDOff.Click
        Try

            CommQC("FTM_SET_TX_WBD", AnsQC, "00", "", True)

            If AnsQC Then
                cmdTxWBDOn.BackColor = ButtonColorOrig
                cmdTxWBDOff.BackColor = ButtonColorGreen
            Else
                cmdTxWBDOn.BackColor = ButtonColorOrig
                cmdTxWBDOff.BackColor = ButtonColorOrig
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub


    Private Sub cmdAudioPathExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAudioPathExecute.Click
        Dim HexConvString As String
        Dim length As Integer
        Try

            ' Without a selection the first two characters would not be a listed code, so the
            ' handler refuses and returns.
            If ComboAudioPath.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Audio Path", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            HexConvString = Mid$(ComboAudioPath.Text, 1, 2)

            ' A list entry whose code is "FF" stands for manual entry: the user types the byte to
            ' send instead of taking it from the list.
            If HexConvString = "FF" Then

GetVal:
                ' InputBox returns an empty string when the user cancels or clears the box, and
                ' that ends the handler without sending anything.
                InputAnswer = InputBox("Enter Audio Path (1 Byte Hex)", "Audio Path Manual Entry", AudPathParam)
                If InputAnswer = "" Then
                    Exit Sub
                Else
                    length = Len(InputAnswer)
                    ' Only the length is checked, so any two characters are accepted and passed on
                    ' unchanged. Any other length shows an error and jumps back to GetVal, which
                    ' loops until the entry has two characters or is empty.
                    If length = 2 Then
                        HexIn = InputAnswer
                        ' The accepted value is remembered so the next prompt opens with it.
                        AudPathParam = InputAnswer
                    Else
                        IntResponse = MsgBox("Invalid Audio Path Value", MsgBoxStyle.Critical, "Error")
                        GoTo GetVal
                    End If
                End If

            Else
                ' Normal case: the list entry's first two characters are sent as the path byte.
                HexIn = Mid$(ComboAudioPath.Text, 1, 2)
            End If

            CommQC("FTM_SET_AUD_PATH", AnsQC, HexIn, "", True)


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' One handler serves all four check boxes, so a change to any of them resends the full mute
    ''' mask, and the device is always given the state of every box together.
    ''' </summary>
    Private Sub AudioMuteChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAudioMuteTx.CheckStateChanged, chkAudioMuteRx.CheckStateChanged, chkAudioMuteHeadsetRight.CheckStateChanged, chkAudioMuteHeadsetLeft.CheckStateChanged
        Dim hex4, hex5, hex6, hex7 As String
        Dim temp As String
        Try
            ' Bit order in the mask: Tx is bit 0, Rx is bit 1, right headset is bit 2 and left
            ' headset is bit 3.
            If chkAudioMuteTx.Checked Then hex7 = "1" Else hex7 = "0"
            If chkAudioMuteRx.Checked Then hex6 = "1" Else hex6 = "0"
            If chkAudioMuteHeadsetRight.Checked Then hex5 = "1" Else hex5 = "0"
            If chkAudioMuteHeadsetLeft.Checked Then hex4 = "1" Else hex4 = "0"

            ' The upper four bits are always zero. For example, with Tx and left headset checked
            ' the binary string is "00001001", Bin2Dec gives 9, and Dec2Hex turns that into the
            ' hex payload.
            HexIn = Dec2Hex(Bin2Dec("0000" & hex4 & hex5 & hex6 & hex7), 1)

            temp = "FTM_AUDIO_MUTE"
            CommQC(temp, AnsQC, HexIn, "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetAudLvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetAudLvl.Click
        Try
            ' The up-down value is converted to hex and padded to two digits, so 10 becomes "0A".
            ' A value above 255 would give a negative pad count and throw, which ErrorHandler
            ' reports.
            HexIn = Hex(UpDownAudLvl.Value)
            HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            CommQC("FTM_SET_AUDIO_LEVEL", AnsQC, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetAudLvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetAudLvl.Click
        Dim temp As String
        Try
            temp = "FTM_GET_AUDIO_LEVEL"
            ' Sends "00" as the payload and then reads the reply from HexOut.
            CommQC(temp, AnsQC, "00", HexOut, True)
            ' If the returned number is outside the up-down control's Minimum to Maximum range,
            ' setting Value throws and ErrorHandler catches it, leaving the control unchanged.
            UpDownAudLvl.Value = Hex2Dec(HexOut, False)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub cmdAudioLoopbackEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAudioLoopbackEnable.Click
        Try

            ' Enable sends "FF" rather than the "01" the other on/off pairs use; disable sends
            ' "00".
            CommQC("FTM_AUDIO_LOOPBACK", AnsQC, "FF", "", True)

            If AnsQC Then
                cmdAudioLoopbackEnable.BackColor = ButtonColorGreen
                cmdAudioLoopbackDisable.BackColor = ButtonColorOrig
            Else
                cmdAudioLoopbackEnable.BackColor = ButtonColorOrig
                cmdAudioLoopbackDisable.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdAudioLoopbackDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAudioLoopbackDisable.Click
        Try

            ' The colouring follows AnsQC in the same way as the other toggle pairs.
            CommQC("FTM_AUDIO_LOOPBACK", AnsQC, "00", "", True)

            If AnsQC Then
                cmdAudioLoopbackEnable.BackColor = ButtonColorOrig
                cmdAudioLoopbackDisable.BackColor = ButtonColorGreen
            Else
                cmdAudioLoopbackEnable.BackColor = ButtonColorOrig
                cmdAudioLoopbackDisable.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region
End Class
