' Each handler here turns the form's controls into a hex-string payload and sends it to the device
' through CommQC, under a command name. Replies come back in HexOut, and the handlers decode them
' into text boxes. Most handlers check the controls first and stop with a message box, without
' sending, when a value is out of range. The form-level fields HexIn, HexOut, AnsQC, FilePath and
' TrackBarChange carry state between handlers. The PA profile file must be chosen with the browse
' button before it can be loaded. The TRK Lo trackbar and up-down are kept in step by the
' TrackBarChange flag.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_FTM3
	Inherits System.Windows.Forms.Form
    Private Sub cmdBrowseFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseFile.Click
        Dim Path As String
        Dim FirstPos, SlashPos, TempPos As Short
        Try
            ' The file dialog belongs to FormGeneralPtr, so its settings are reset each time in
            ' case another screen changed them.
            FormGeneralPtr.OpenFileDialog1.Filter = "PA Profile Files (*.txt)|*.txt"
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
            FormGeneralPtr.OpenFileDialog1.ShowDialog()

            Path = FormGeneralPtr.OpenFileDialog1.FileName
            ' A cancelled dialog leaves FileName empty, so FilePath and the PA profile button stay
            ' as they were.
            If Path = "" Then Exit Sub

            ' FilePath keeps the full path for cmdSetPAProfile_Click; txtFile shows only the name
            ' after the last separator.
            FilePath = Path
            FirstPos = 0 : SlashPos = 0
            ' Each pass records the previous hit in SlashPos and searches again from one character
            ' further on, so the loop ends with the last separator. Example: "C:\a\b.txt" has
            ' separators at 3 and 5; when the search starts at 6 it finds none, and SlashPos is 5,
            ' giving Mid(…, 6, 5) = "b.txt".
            Do
                SlashPos = TempPos
                FirstPos = FirstPos + 1
                TempPos = InStr(FirstPos, FilePath, IO.Path.DirectorySeparatorChar)
            Loop While TempPos <> 0
            If SlashPos <> 0 Then
                Path = Mid(FilePath, SlashPos + 1, Len(FilePath) - SlashPos)
            Else
                Path = FilePath
            End If
            txtFile.Text = Path
            cmdSetPAProfile.Enabled = True

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdConfigMod_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdConfigMod.Click
        Dim burstlength As String
        Dim Byte1, Byte2, Byte3, Byte4, Byte5, Byte6, Byte7, Byte8, Byte9 As String
        Try
            ' The payload is ten bytes written as 20 hex characters. The five check boxes give 00
            ' or 01 each, and five numeric boxes follow. A check box in the Indeterminate state
            ' matches neither test, so its byte stays empty.
            Byte1 = "" : Byte2 = "" : Byte3 = "" : Byte4 = "" : Byte5 = "" : Byte6 = "" : Byte7 = "" : Byte8 = "" : Byte9 = ""
            burstlength = ""

            'Byte1
            If chkContModulatorEnable.CheckState = CheckState.Checked Then Byte1 = "01"
            If chkContModulatorEnable.CheckState = CheckState.Unchecked Then Byte1 = "00"

            'Byte2
            If chkUseRotator.CheckState = CheckState.Checked Then Byte2 = "01"
            If chkUseRotator.CheckState = CheckState.Unchecked Then Byte2 = "00"

            'Byte3
            If chkIQSel.CheckState = CheckState.Checked Then Byte3 = "01"
            If chkIQSel.CheckState = CheckState.Unchecked Then Byte3 = "00"

            'Byte4
            If chkSpectralInversion.CheckState = CheckState.Checked Then Byte4 = "01"
            If chkSpectralInversion.CheckState = CheckState.Unchecked Then Byte4 = "00"

            'Byte5
            If chkGBBitPol.CheckState = CheckState.Checked Then Byte5 = "01"
            If chkGBBitPol.CheckState = CheckState.Unchecked Then Byte5 = "00"

            'Byte6
            Byte6 = Hex(Val(txtGDBitBursts.Text))
            If (Hex2Dec(Byte6, False) > 255 Or Hex2Dec(Byte6, False) < 0) Then
                IntResponse = MsgBox("Not a Valid Entry for GB Bit Bursts.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            Else
                Byte6 = (New String("0", 2 - Len(Byte6))) & Byte6
            End If

            'Byte7
            Byte7 = Hex(Val(txtOSRate.Text))
            If (Hex2Dec(Byte7, False) > 255 Or Hex2Dec(Byte7, False) < 0) Then
                IntResponse = MsgBox("Not a Valid Entry for OS Rate.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            Else
                Byte7 = (New String("0", 2 - Len(Byte7))) & Byte7
            End If

            'Byte8
            Byte8 = Hex(Val(txtGBBitLead.Text))
            If (Hex2Dec(Byte8, False) > 255 Or Hex2Dec(Byte8, False) < 0) Then
                IntResponse = MsgBox("Not a Valid Entry for GB Bit Lead.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            Else
                Byte8 = (New String("0", 2 - Len(Byte8))) & Byte8
            End If

            'Byte9
            Byte9 = Hex(Val(txtGBBitTrail.Text))
            If (Hex2Dec(Byte9, False) > 255 Or Hex2Dec(Byte9, False) < 0) Then
                IntResponse = MsgBox("Not a Valid Entry for GB Bit Trail.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            Else
                Byte9 = (New String("0", 2 - Len(Byte9))) & Byte9
            End If

            'Byte10
            burstlength = Hex(Val(txtBurstLength.Text))
            If (Hex2Dec(burstlength, False) > 255 Or Hex2Dec(burstlength, False) < 0) Then
                IntResponse = MsgBox("Not a Valid Entry for Burst Length.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            Else
                burstlength = (New String("0", 2 - Len(burstlength))) & burstlength
            End If

            ' The fields are joined in fixed order, flags first, then GB Bit Bursts, OS Rate, GB
            ' Bit Lead, GB Bit Trail and burst length.
            HexIn = Byte1 & Byte2 & Byte3 & Byte4 & Byte5 & Byte6 & Byte7 & Byte8 & Byte9 & burstlength

            Call CommQC("FTM_GSM_CONFIG_MODULATOR", AnsQC, HexIn, HexOut, True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdGetCAGCRX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetCAGCRX.Click
        Dim temp As String
        Try
            Call CommQC("FTM_GSM_GET_RSSI", AnsQC, "00000000", HexOut, True)
            If AnsQC = True Then
                ' The first four reply bytes are reversed before they are converted, because the
                ' reply holds the value low byte first. Example: HexOut "78563412" becomes
                ' "12345678".
                temp = Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2)
                txtCAGCRX.Text = Hex2Dec(temp, False)
            Else
                ' On a failed command the box is cleared, so an old reading is not shown as
                ' current.
                txtCAGCRX.Text = ""
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetLNARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNARange.Click
        Try
            If comboLNARange.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LNA Range", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If
            ' List position n becomes "0n00": the range in the first byte and a zero second byte.
            Select Case comboLNARange.SelectedIndex
                Case 0
                    HexIn = "0000"
                Case 1
                    HexIn = "0100"
                Case 2
                    HexIn = "0200"
                Case 3
                    HexIn = "0300"
            End Select
            Call CommQC("FTM_GSM_SET_LNA_RANGE", AnsQC, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetPADacInput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetPADacInput.Click
        Try
            ' The limit is what two bytes can hold. Dec2Hex is asked for two bytes, and ByteSwap
            ' is applied to the result before sending.
            If (Val(txtPADacInput.Text) > 65535 Or Val(txtPADacInput.Text) < 0) Then
                IntResponse = MsgBox("Valid Dac input range = 0 to 65535.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If

            HexIn = ByteSwap(Dec2Hex((Val(txtPADacInput.Text)), 2))

            Call CommQC("FTM_GSM_SET_PA_DAC_INPUT", AnsQC, HexIn, HexOut, True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetPAProfile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetPAProfile.Click
        Try
            Try
                ' File number 1 is opened here. The inner Try shows its own message instead of the
                ' general ErrorHandler when the path cannot be opened.
                FileOpen(1, FilePath, OpenMode.Input)
            Catch
                IntResponse = MsgBox("Error while opening file for loading PA profile.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End Try
            Try
                ' Input reads one delimited field into HexIn, so the whole table must sit in the
                ' file's first field. Finally closes file 1 even if the read throws.
                Input(1, HexIn)
            Finally
                FileClose(1)
            End Try

            ' 129 two-byte entries make 258 bytes, or 516 hex characters. Any other length is
            ' refused before anything is sent.
            If Len(HexIn) <> (129 * 2 * 2) Then
                IntResponse = MsgBox("Incorrect number of data bytes for the PA Lookup table.  Must provide 258 bytes hex data.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If

            Call CommQC("FTM_GSM_SET_PA_PROFILE", AnsQC, HexIn, HexOut, True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetPAStartLevel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetPAStartLevel.Click
        Dim delta As Integer
        Try
            ' CInt throws on numbers beyond the Integer range, and the outer Catch passes that to
            ' ErrorHandler. Smaller values are checked against the signed 16-bit range here.
            delta = CInt(Val(txtStartPADelta.Text))
            If (delta > 32767 Or delta < -32768) Then
                IntResponse = MsgBox("Not a Valid Delta entry.  Values must be between -32768 and 32767.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If
            ' Hex of a Short gives two's complement for negatives. The four characters are then
            ' sent low byte first. Example: 10 gives "A", then "000A", then "0A00"; -2 gives
            ' "FFFE", then "FEFF".
            HexIn = Hex(CShort(delta))
            HexIn = (New String("0", 4 - Len(HexIn))) & HexIn
            HexIn = Mid(HexIn, 3, 2) & Mid(HexIn, 1, 2)

            Call CommQC("FTM_GSM_SET_PA_START_DELTA", AnsQC, HexIn, HexOut, True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetPAStopLevel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetPAStopLevel.Click
        Dim delta As Integer
        Try
            delta = CInt(Val(txtStopPADelta.Text))
            If (delta > 32767 Or delta < -32768) Then
                IntResponse = MsgBox("Not a Valid Delta entry.  Values must be between -32768 and 32767.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If
            ' The same signed 16-bit, low-byte-first encoding as the start delta is used here.
            HexIn = Hex(CShort(delta))
            HexIn = (New String("0", 4 - Len(HexIn))) & HexIn
            HexIn = Mid(HexIn, 3, 2) & Mid(HexIn, 1, 2)

            Call CommQC("FTM_GSM_SET_PA_STOP_DELTA", AnsQC, HexIn, HexOut, True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetRxBurst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetRxBurst.Click
        Dim temp, temp2 As String
        Try
            If comboSetRxBurst.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Rx Function", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' CInt throws on non-numeric slot text, which reaches ErrorHandler. A slot above 255
            ' gives three hex digits, and the negative padding count throws too.
            temp = Hex(CInt(txtRxSlot.Text))
            temp = (New String("0", 2 - Len(temp))) & temp

            ' The first two characters of the chosen list entry are the function code and follow
            ' the slot byte. Example: slot 3 with entry "01…" gives "0301".
            temp2 = Mid(comboSetRxBurst.Text, 1, 2)
            If temp2 = "00" Then
                HexIn = temp & "00"
            ElseIf temp2 = "01" Then
                HexIn = temp & "01"
            ElseIf temp2 = "02" Then
                HexIn = temp & "02"
            End If

            Call CommQC("FTM_GSM_SET_RX_BURST", AnsQC, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTRKLo.Click
        Dim value As String
        Dim intvalue As Short
        Try
            ' Setting TrackBar.Value in code does not raise Scroll, so this sync cannot loop back
            ' into TrackBarTRKLo_Scroll.
            TrackBarTRKLo.Value = UpDownSetTRKLo.Value
            intvalue = CShort(UpDownSetTRKLo.Value)

            ' The signed value becomes four hex digits sent low byte first, after two leading zero
            ' bytes. Example: 300 gives "12C", then "012C", then "2C01", so HexIn is "00002C01".
            value = Hex(intvalue)
            value = (New String("0", 4 - Len(value))) & value
            value = Mid(value, 3, 2) & Mid(value, 1, 2)

            HexIn = "0000" & value

            Call CommQC("FTM_GSM_SET_PDM", AnsQC, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetTxBurst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxBurst.Click
        Try
            If comboSetTxBurst.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Tx Data Source", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If

            ' The payload is "00", then the first four characters of the data-source entry, then
            ' the TSC index, four zero bytes and the duration. Both numbers come from Val, so
            ' blank text sends 0.
            HexIn = "00" & Mid(comboSetTxBurst.Text, 1, 4) & Dec2Hex(Val(txtTxTSCIndex.Text), 1) & "00000000" & Dec2Hex(Val(txtTxDuration.Text), 1)

            Call CommQC("FTM_GSM_SET_TX_BURST", AnsQC, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetTxCont_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxCont.Click
        Try
            If comboSetTxBurst.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Tx Data Source", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If

            ' This reads the same data-source list as the burst command but starts with "01" and
            ' ends with a fixed tail instead of the TSC index and duration fields.
            HexIn = "01" & Mid(comboSetTxBurst.Text, 1, 4) & "010000000000"

            Call CommQC("FTM_GSM_SET_TX_CONT", AnsQC, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdSetTxLevel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxLevel.Click
        Try
            If comboSetTxLevel.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Tx Level", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If

            ' The list position itself is the level, as two hex digits. Example: position 10 gives
            ' "0A".
            HexIn = Hex(comboSetTxLevel.SelectedIndex)
            HexIn = (New String("0", 2 - Len(HexIn))) & HexIn
            Call CommQC("FTM_GSM_SET_TX_LEVEL", AnsQC, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdTXOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOff.Click
        Try
            Call CommQC("FTM_GSM_SET_TX_OFF", AnsQC, "", "", True)

            ' Green marks the state the device last confirmed. A failure resets both buttons, so
            ' neither claims a state.
            If AnsQC = True Then
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorGreen
            Else
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdTXOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOn.Click
        Try
            Call CommQC("FTM_GSM_SET_TX_ON", AnsQC, "", "", True)
            If AnsQC = True Then
                cmdTXOn.BackColor = ButtonColorGreen
                cmdTXOff.BackColor = ButtonColorOrig
            Else
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub UpDownSetTRKLo_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UpDownSetTRKLo.ValueChanged
        Try
            ' Value changes that come before FormCDMA1X_FTM3Ptr is set are ignored, so nothing is
            ' sent while the form is not yet referenced.
            If (FormCDMA1X_FTM3Ptr Is Nothing) Then Exit Sub
            ' When TrackBarTRKLo_Scroll copies its value into the up-down, this flag stops the
            ' resulting ValueChanged from sending a command. Dragging the trackbar only moves the
            ' up-down, while any other change sends straight away through cmdSetTRKLo_Click.
            If (TrackBarChange = True) Then Exit Sub

            cmdSetTRKLo_Click(cmdSetTRKLo, New System.EventArgs())

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub TrackBarTRKLo_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTRKLo.Scroll
        Try
            ' The flag is set only for the duration of the assignment, so later direct edits to
            ' the up-down send again.
            TrackBarChange = True
            UpDownSetTRKLo.Value = TrackBarTRKLo.Value
            TrackBarChange = False
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonGetIM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetIM2.Click
        Try
            Call CommQC("FTM_GSM_GET_IM2", AnsQC, "000000", HexOut, True)
            If AnsQC = True Then
                ' The first three reply bytes are read as separate unsigned values for I, Q and
                ' GM. Example: "1A2B3C" shows 26, 43 and 60.
                TextBoxGetIM2I.Text = CStr(Hex2Dec(Mid(HexOut, 1, 2), False))
                TextBoxGetIM2Q.Text = CStr(Hex2Dec(Mid(HexOut, 3, 2), False))
                TextBoxGetIM2GM.Text = CStr(Hex2Dec(Mid(HexOut, 5, 2), False))
            Else
                TextBoxGetIM2I.Text = ""
                TextBoxGetIM2Q.Text = ""
                TextBoxGetIM2GM.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSetRxCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetRxCont.Click
        Try
            If ComboBoxSetRxCont.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Rx Function", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' "00" is followed by the first four characters of the chosen entry. No other field is
            ' sent.
            Call CommQC("FTM_GSM_SET_RX_CONT", AnsQC, "00" & Mid(ComboBoxSetRxCont.Text, 1, 4), "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
