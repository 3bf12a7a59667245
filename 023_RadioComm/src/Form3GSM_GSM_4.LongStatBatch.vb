' Sends two radio commands built from form controls and shows what comes back. One is a LONG_STAT
' status query whose reply is split into bytes and decoded into labels; the other is a BATCH
' command whose payload is assembled from several fields. Both click handlers check the combo
' selections first, call CommP2K and then read the reply from HexOut. The batch action combo's
' change handler enables or disables the logging, repeat-count and data inputs. The batch button
' then reads only the fields that fit the chosen action code, and every handler passes exceptions
' to ErrorHandler.
Partial Public Class Form3GSM_GSM_4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two-character parameter comes from the first two characters of the combo text, or from a
    ''' prompt when that prefix is "99". Labels are decoded only when the reply is exactly nine
    ''' bytes long.
    ''' </summary>
    Private Sub ButtonLONG_STAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLONG_STAT.Click

        Dim dataV As String
        Dim data_integer As String
        Dim data_integer_length As Integer

        Try

            data_integer = ""
            dataV = ""

            ' SelectedIndex is -1 when nothing is chosen from the list, so a value typed into the
            ' combo is refused here.
            If ComboBoxLONG_STAT.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LONG_STAT Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If Mid(ComboBoxLONG_STAT.Text, 1, 2) = "99" Then
                ' The loop repeats until the entry is exactly two characters long or is empty.
                ' Only the length is tested, so any two characters are accepted.
                Do Until 1 = 0
                    InputAnswer = InputBox("Enter LONG_STAT Parameter (1 Byte Hex)", "LONG_STAT Parameter Manual Entry")
                    ' An empty answer, which is also what Cancel returns, leaves without sending
                    ' anything.
                    If InputAnswer = "" Then Exit Sub
                    data_integer_length = Len(InputAnswer)
                    If data_integer_length = 2 Then
                        data_integer = InputAnswer
                        Exit Do
                    Else
                        IntResponse = MsgBox("Invalid AD Parameter Value", MsgBoxStyle.Critical, "Error")
                    End If
                Loop
            Else
                data_integer = Mid(ComboBoxLONG_STAT.Text, 1, 2)
            End If
            ' HexOut is read straight after this call, so the reply hex is expected to be there
            ' when CommP2K returns.
            Call CommP2K("LONG_STAT", AnsP2K, data_integer, HexOut, True)

            TextBoxLONG_STATData.Text = HexOut

            ' Nine bytes means 18 hex characters: one signalling-mode byte followed by eight data
            ' bytes. Any other length shows only the raw reply and leaves the decoded boxes and
            ' labels as they were.
            If Len(HexOut) / 2 = 9 Then
                TextBoxLONG_STATSignallingMode.Text = Mid(HexOut, 1, 2)
                ' Each byte goes hex to decimal to binary, and characters 9 to 16 of Dec2Bin's
                ' result are kept as its eight bits. Mid position 1 of the kept text is the most
                ' significant bit and position 8 the least.
                TextBoxLONG_STATBin0.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 3, 2))), 9, 8)
                TextBoxLONG_STATBin1.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 5, 2))), 9, 8)
                TextBoxLONG_STATBin2.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 7, 2))), 9, 8)
                TextBoxLONG_STATBin3.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 9, 2))), 9, 8)
                TextBoxLONG_STATBin4.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 11, 2))), 9, 8)
                TextBoxLONG_STATBin5.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 13, 2))), 9, 8)
                TextBoxLONG_STATBin6.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 15, 2))), 9, 8)
                TextBoxLONG_STATBin7.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 17, 2))), 9, 8)

                ' Decoding is chosen by the request parameter, not by anything in the reply. A
                ' manual entry other than "00" to "03", including lowercase hex, fills the bit
                ' boxes but changes no label.
                Select Case data_integer

                    Case "00" 'SA Bits, Traffic Channel Bit, BC Bit, SD Bit 

                        ' Positions 5 to 8 are the four lowest bits of the first data byte.
                        LabelLONG_STATSABit.Text = "SA Bit: " & Mid(TextBoxLONG_STATBin0.Text, 5, 1)
                        LabelLONG_STATTrafficChanBit.Text = "Traffic Channel Bit: " & Mid(TextBoxLONG_STATBin0.Text, 6, 1)
                        LabelLONG_STATBCBit.Text = "BC Bit: " & Mid(TextBoxLONG_STATBin0.Text, 7, 1)
                        LabelLONG_STATSDBit.Text = "SD Bit: " & Mid(TextBoxLONG_STATBin0.Text, 8, 1)

                    Case "01" 'Channel

                        ' The channel is a 16-bit value with the first data byte high and the
                        ' second low. For example, bytes 01 and 2C give "0000000100101100", which
                        ' is 300. Str adds a leading space to positive numbers.
                        dataV = TextBoxLONG_STATBin0.Text & TextBoxLONG_STATBin1.Text
                        LabelLONG_STATChannel.Text = "Channel: " & Str(Bin2Dec(dataV))
                        ' Frequency hopping is the lowest bit of the third data byte.
                        LabelLONG_STATFrequencyHopping.Text = "Frequency Hopping: " & Mid(TextBoxLONG_STATBin2.Text, 8, 1)

                    Case "02" 'MS Information

                        ' Each flag is tested for both "1" and "0", so exactly one of the pair
                        ' sets its label.
                        If Mid(TextBoxLONG_STATBin0.Text, 8, 1) = "1" Then LabelLONG_STATInitComplete.Text = "Init Complete: Yes"
                        If Mid(TextBoxLONG_STATBin0.Text, 8, 1) = "0" Then LabelLONG_STATInitComplete.Text = "Init Complete: No"
                        If Mid(TextBoxLONG_STATBin0.Text, 7, 1) = "1" Then LabelLONG_STATScanMode.Text = "MS in Scan Mode: Yes"
                        If Mid(TextBoxLONG_STATBin0.Text, 7, 1) = "0" Then LabelLONG_STATScanMode.Text = "MS in Scan Mode: No"
                        If Mid(TextBoxLONG_STATBin0.Text, 6, 1) = "1" Then LabelLONG_STATIdleMode.Text = "MS in Idle Mode: Yes"
                        If Mid(TextBoxLONG_STATBin0.Text, 6, 1) = "0" Then LabelLONG_STATIdleMode.Text = "MS in Idle Mode: No"
                        ' Camp status uses bit positions 6 and 7. The pattern "10" matches no
                        ' line, so the label keeps its previous text.
                        If Mid(TextBoxLONG_STATBin1.Text, 6, 2) = "00" Then LabelLONG_STATCampStatus.Text = "Camp Status: Not Camped"
                        If Mid(TextBoxLONG_STATBin1.Text, 6, 2) = "01" Then LabelLONG_STATCampStatus.Text = "Camp Status: Normal Camped"
                        If Mid(TextBoxLONG_STATBin1.Text, 6, 2) = "11" Then LabelLONG_STATCampStatus.Text = "Camp Status: Simple Camped"
                        If Mid(TextBoxLONG_STATBin1.Text, 8, 1) = "1" Then LabelLONG_STATTestMode.Text = "Test Mode: Yes"
                        If Mid(TextBoxLONG_STATBin1.Text, 8, 1) = "0" Then LabelLONG_STATTestMode.Text = "Test Mode: No"
                        If Mid(TextBoxLONG_STATBin3.Text, 8, 1) = "1" Then LabelLONG_STATIR0.Text = "IR0: On"
                        If Mid(TextBoxLONG_STATBin3.Text, 8, 1) = "0" Then LabelLONG_STATIR0.Text = "IR0: Off"
                        If Mid(TextBoxLONG_STATBin3.Text, 7, 1) = "1" Then LabelLONG_STATIR1.Text = "IR1: Receiving"
                        If Mid(TextBoxLONG_STATBin3.Text, 7, 1) = "0" Then LabelLONG_STATIR1.Text = "IR1: Transmitting"
                        If Mid(TextBoxLONG_STATBin3.Text, 6, 1) = "1" Then LabelLONG_STATIR2.Text = "IR2: Buffer Overflow"
                        If Mid(TextBoxLONG_STATBin3.Text, 6, 1) = "0" Then LabelLONG_STATIR2.Text = "IR2:"
                        ' These tests run in order and later matches overwrite earlier ones. For
                        ' example, "00100010" first sets Full Rate Speech and then GPRS Call, so
                        ' GPRS is shown. If only other bits are set, the label is left unchanged.
                        If TextBoxLONG_STATBin5.Text = "00000000" Then LabelLONG_STATCallStatus.Text = "Call Status: Not in a Call"
                        If Mid(TextBoxLONG_STATBin5.Text, 8, 1) = "1" Then LabelLONG_STATCallStatus.Text = "Call Status: Half Rate Speech"
                        If Mid(TextBoxLONG_STATBin5.Text, 7, 1) = "1" Then LabelLONG_STATCallStatus.Text = "Call Status: Full Rate Speech"
                        If Mid(TextBoxLONG_STATBin5.Text, 4, 1) = "1" Then LabelLONG_STATCallStatus.Text = "Call Status: Data Call"
                        If Mid(TextBoxLONG_STATBin5.Text, 3, 1) = "1" Then LabelLONG_STATCallStatus.Text = "Call Status: GPRS Call"
                        If Mid(TextBoxLONG_STATBin4.Text, 4, 1) = "1" Then LabelLONG_STATHeadset.Text = "Headset: Connected"
                        If Mid(TextBoxLONG_STATBin4.Text, 4, 1) = "0" Then LabelLONG_STATHeadset.Text = "Headset: Not Connected"

                    Case "03" 'TBF Status

                        ' TBF status is the lowest bit of the first data byte.
                        LabelLONG_STATTBFStatus.Text = "TBF Status: " & Mid(TextBoxLONG_STATBin0.Text, 8, 1)

                End Select

            End If


        Catch ex As Exception

            ErrorHandler(ex, "")

        End Try

    End Sub

    ''' <summary>
    ''' The first four characters of the action text decide which inputs are usable. "0000" uses all
    ''' of them, "0003" and "0005" use only the data box, and the other listed codes use none. An
    ''' unlisted prefix leaves every Enabled state as it was.
    ''' </summary>
    Private Sub ComboBoxBatchAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBatchAction.SelectedIndexChanged

        Try

            If ComboBoxBatchAction.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Batch Action Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' These groupings must match ButtonBatch_Click. That handler checks the logging combo
            ' only when it is enabled and reads fields by the same codes.
            Select Case Mid(ComboBoxBatchAction.Text, 1, 4)

                Case "0000"

                    ComboBoxBatchLogging.Enabled = True
                    LabelBatchRepeatCount.Enabled = True
                    TextBoxBatchRepeatCount.Enabled = True
                    LabelBatchData.Enabled = True
                    TextBoxBatchData.Enabled = True

                Case "0003", "0005"

                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchRepeatCount.Enabled = False
                    TextBoxBatchRepeatCount.Enabled = False
                    LabelBatchData.Enabled = True
                    TextBoxBatchData.Enabled = True

                Case "0001", "0002", "0004"

                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchRepeatCount.Enabled = False
                    TextBoxBatchRepeatCount.Enabled = False
                    LabelBatchData.Enabled = False
                    TextBoxBatchData.Enabled = False

            End Select

        Catch ex As Exception

            ErrorHandler(ex, "")

        End Try

    End Sub

    Private Sub ButtonBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBatch.Click

        Dim batchAction As String
        Dim batchLogging As String
        Dim batchRepeatCount_Hex As String
        Dim batchData As String
        Dim inputData As String

        Try

            batchAction = ""
            batchLogging = ""
            batchRepeatCount_Hex = ""
            batchData = ""
            inputData = ""
            TextBoxBatchReturnData.Text = ""

            If ComboBoxBatchAction.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Batch Action Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Whether logging is required depends on the Enabled state set by the change handler.
            If ComboBoxBatchLogging.Enabled = True Then
                If ComboBoxBatchLogging.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Selection for Batch Logging Parameter", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If

            batchAction = Mid(ComboBoxBatchAction.Text, 1, 4)

            Select Case batchAction

                Case "0000"

                    batchLogging = Mid(ComboBoxBatchLogging.Text, 1, 4)
                    ' Val reads only a leading number, so "12x" gives 12 and empty text gives 0,
                    ' before Dec2Hex is called with 2 as its width argument.
                    batchRepeatCount_Hex = Dec2Hex(Val(TextBoxBatchRepeatCount.Text), 2)
                    ' The text is sent as Unicode hex followed by a 16-bit zero.
                    batchData = Ascii2UnicodeHex(TextBoxBatchData.Text) & "0000"
                    ' The input data box is appended without conversion, and the change handler
                    ' never enables or disables it.
                    inputData = TextBoxBatchInputData.Text

                Case "0003", "0005"

                    ' For these actions the data box text goes in the slot just after the action
                    ' code.
                    batchLogging = Ascii2UnicodeHex(TextBoxBatchData.Text) & "0000"
                    batchRepeatCount_Hex = ""
                    batchData = ""
                    inputData = ""

                Case "0001", "0002", "0004"

                    batchLogging = ""
                    batchRepeatCount_Hex = ""
                    batchData = ""
                    inputData = ""

            End Select

            ' Set only for the length of this batch command, and cleared once the command ends.
            Poll_After_Command = True
            ' The payload is joined in a fixed order: action, logging, repeat count, data, input.
            ' Empty parts drop out, so action "0001" sends only its four characters.
            Call CommP2K("BATCH", AnsP2K, batchAction & batchLogging & batchRepeatCount_Hex & batchData & inputData, HexOut, True)

            TextBoxBatchReturnData.Text = HexOut
            ' The flag is also cleared in Catch, so a failed send does not leave it set.
            Poll_After_Command = False

        Catch ex As Exception

            Poll_After_Command = False
            ErrorHandler(ex, "")

        End Try


    End Sub

End Class
