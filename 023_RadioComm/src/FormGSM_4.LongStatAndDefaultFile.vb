' Runs two tools on a GSM radio test form: it decodes a LONG_STAT status reply into hex, binary
' and labelled bit fields, and it reads chosen radio parameters and saves them to a .hs file as
' the matching write commands. Both tools send through CommP2K, which takes a command name and a
' hex argument and leaves the reply in HexOut and a status in AnsP2K. The save tool needs a fixed
' order: open file number 1, suspend the radio, then for each checked item read every index in its
' range, rebuild the reply as a write command and print its framed text. It closes the file at the
' end or on error. Any exception goes to ErrorHandler.
Partial Friend Class FormGSM_4
    Inherits System.Windows.Forms.Form

#Region "Long Stat Command"

    ''' <summary>
    ''' Sends LONG_STAT with a one-byte selector. The reply is a status byte plus eight data bytes,
    ''' and the data bytes are shown as binary strings. The selector value ("00" to "03") decides
    ''' which bits are turned into label text.
    ''' </summary>
    Private Sub cmdLongStat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLongStat.Click
        'Select the LONG_STAT parameter

        Dim Param As String
        Dim TempStr, kk As String

        Try

            ' SelectedIndex is -1 when no list entry is picked, for example when the combo text
            ' was typed by hand.
            If ComboLongStat.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LONG_STAT Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Only the first two characters of the entry are used. "99" means the operator types
            ' the selector in.
            Param = Mid(ComboLongStat.Text, 1, 2)

            ' Handle selection of parameter 99 (manual entry)
            If Param = "99" Then
                Do
                    ' InputBox returns "" on Cancel, so the next line ends the click without
                    ' sending anything.
                    InputAnswer = InputBox("Enter LONG_STAT Parameter (1 Byte Hex)", "LONG_STAT Parameter Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    Select Case Len(InputAnswer)
                        Case 0, 1, 2
                            ' Left-pads the entry with zeros to two characters, so "3" becomes
                            ' "03". An entry longer than two characters falls through to the error
                            ' message, and the prompt repeats.
                            kk = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
                            Exit Do
                    End Select
                    ' The loop leaves only through the Exit Do above or through Cancel, so the
                    ' user is prompted until the entry is valid.
                    IntResponse = MsgBox("Invalid AD Parameter Value", MsgBoxStyle.Critical, "Error")
                Loop
            Else
                kk = Mid(ComboLongStat.Text, 1, 2)
                ' Mid returns at most two characters, so zeros are added only when the combo text
                ' is shorter than two characters.
                kk = New String("0"c, 2 - Len(kk)) & kk
            End If

            ' Send LONG_STAT Command
            CommP2K("LONG_STAT", AnsP2K, kk, HexOut, True)
            ' The raw reply is shown before its length is checked, so a short or failed reply can
            ' still be seen.
            txtLongStatData.Text = HexOut

            ' -------- Bring in Data -------------------------- 
            ' LONG_STAT returns HEX1BYTE + HEX8BYTES
            If Len(HexOut) / 2 <> 9 Then
                ' Any reply that is not exactly 18 hex characters skips all decoding. The binary
                ' boxes and labels then keep whatever they showed before.
                Exit Try
            End If

            'Get HEX bytes
            txtLongStatHex0.Text = Mid(HexOut, 1, 2)
            'Get Binary bytes
            txtLongStatBin0.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 3, 2), False)), 9, 8)  'BigEndian
            ' Each byte is converted hex to decimal to binary, and characters 9 to 16 of the
            ' Dec2Bin string are kept. When that string is 16 digits wide, these are the low eight
            ' bits, most significant first. Character 1 of each box is therefore bit 7 and
            ' character 8 is bit 0, so "0D" shows as "00001101".
            txtLongStatBin1.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 5, 2), False)), 9, 8)    'BigEndian
            txtLongStatBin2.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 7, 2), False)), 9, 8)    'BigEndian
            txtLongStatBin3.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 9, 2), False)), 9, 8)    'BigEndian
            txtLongStatBin4.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 11, 2), False)), 9, 8)  'BigEndian
            txtLongStatBin5.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 13, 2), False)), 9, 8)  'BigEndian
            txtLongStatBin6.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 15, 2), False)), 9, 8)  'BigEndian
            txtLongStatBin7.Text = Mid(Dec2Bin(Hex2Dec(Mid(HexOut, 17, 2), False)), 9, 8)  'BigEndian

            ' kk is compared as text. A typed "0a" or "1F" matches no case, so only the raw fields
            ' are filled.
            Select Case kk
                Case "00"
                    ' Byte 2 "00001101" gives SA 1, Traffic Channel 1, BC 0 and SD 1, read from
                    ' its four low bits.
                    lblSABit.Text = "SA Bit: " & Mid(txtLongStatBin0.Text, 5, 1)
                    lblTraffChanBit.Text = "Traffic Channel Bit: " & Mid(txtLongStatBin0.Text, 6, 1)
                    lblBCBit.Text = "BC Bit: " & Mid(txtLongStatBin0.Text, 7, 1)
                    lblSDBit.Text = "SD Bit: " & Mid(txtLongStatBin0.Text, 8, 1)
                Case "01"
                    ' Bytes 2 and 3 are joined into a 16-bit big-endian number: "00000001"
                    ' followed by "00000010" gives channel 258. Str puts a leading space before a
                    ' positive number.
                    TempStr = txtLongStatBin0.Text & txtLongStatBin1.Text
                    lblLongstatchannel.Text = "Channel: " & Str(Bin2Dec(TempStr))
                    lblFrequencyHopping.Text = "Frequency Hopping: " & Mid(txtLongStatBin2.Text, 8, 1)
                Case "02"
                    ' Each flag is tested for both "1" and "0", so the label is set on every
                    ' decode of selector "02".
                    If Mid(txtLongStatBin0.Text, 8, 1) = "1" Then
                        lblInitComplete.Text = "Init Complete: Yes"
                    End If
                    If Mid(txtLongStatBin0.Text, 8, 1) = "0" Then
                        lblInitComplete.Text = "Init Complete: No"
                    End If

                    If Mid(txtLongStatBin0.Text, 7, 1) = "1" Then
                        lblScanMode.Text = "MS in Scan Mode: Yes"
                    End If
                    If Mid(txtLongStatBin0.Text, 7, 1) = "0" Then
                        lblScanMode.Text = "MS in Scan Mode: No"
                    End If

                    If Mid(txtLongStatBin0.Text, 6, 1) = "1" Then
                        lblIdleMode.Text = "MS in Idle Mode: Yes"
                    End If
                    If Mid(txtLongStatBin0.Text, 6, 1) = "0" Then
                        lblIdleMode.Text = "MS in Idle Mode: No"
                    End If

                    ' The camp field is the two-bit pair at characters 6 and 7. The pair "10"
                    ' matches none of these tests, so the camp label keeps its earlier text.
                    If Mid(txtLongStatBin1.Text, 6, 2) = "00" Then
                        lblCampStatus.Text = "Camp Status: Not Camped"
                    End If
                    If Mid(txtLongStatBin1.Text, 6, 2) = "01" Then
                        lblCampStatus.Text = "Camp Status: Normal Camped"
                    End If
                    If Mid(txtLongStatBin1.Text, 6, 2) = "11" Then
                        lblCampStatus.Text = "Camp Status: Simple Camped"
                    End If

                    If Mid(txtLongStatBin1.Text, 8, 1) = "1" Then
                        lblTestMode.Text = "Test Mode: Yes"
                    End If
                    If Mid(txtLongStatBin1.Text, 8, 1) = "0" Then
                        lblTestMode.Text = "Test Mode: No"
                    End If

                    If Mid(txtLongStatBin3.Text, 8, 1) = "1" Then
                        lblIR0.Text = "IR0: On"
                    End If
                    If Mid(txtLongStatBin3.Text, 8, 1) = "0" Then
                        lblIR0.Text = "IR0: Off"
                    End If

                    If Mid(txtLongStatBin3.Text, 7, 1) = "1" Then
                        lblIR1.Text = "IR1: Receiving"
                    End If
                    If Mid(txtLongStatBin3.Text, 7, 1) = "0" Then
                        lblIR1.Text = "IR1: Transmitting"
                    End If

                    If Mid(txtLongStatBin3.Text, 6, 1) = "1" Then
                        lblIR2.Text = "IR2: Buffer Overflow"
                    End If
                    If Mid(txtLongStatBin3.Text, 6, 1) = "0" Then
                        lblIR2.Text = "IR2:"
                    End If

                    ' These tests run in order and a later match overwrites an earlier one.
                    ' Precedence is therefore GPRS, then data, then full rate, then half rate. For
                    ' example, "00100010" shows GPRS Call. A nonzero byte with none of these bits
                    ' set leaves the label unchanged.
                    If txtLongStatBin5.Text = "00000000" Then
                        lblCallStatus.Text = "Call Status: Not in a Call"
                    End If
                    If Mid(txtLongStatBin5.Text, 8, 1) = "1" Then
                        lblCallStatus.Text = "Call Status: Half Rate Speech"
                    End If
                    If Mid(txtLongStatBin5.Text, 7, 1) = "1" Then
                        lblCallStatus.Text = "Call Status: Full Rate Speech"
                    End If
                    If Mid(txtLongStatBin5.Text, 4, 1) = "1" Then
                        lblCallStatus.Text = "Call Status: Data Call"
                    End If
                    If Mid(txtLongStatBin5.Text, 3, 1) = "1" Then
                        lblCallStatus.Text = "Call Status: GPRS Call"
                    End If

                    ' The headset flag is in byte 6 (txtLongStatBin4), not in the call-status
                    ' byte.
                    If Mid(txtLongStatBin4.Text, 4, 1) = "1" Then
                        lblHeadset.Text = "Headset: Connected"
                    End If
                    If Mid(txtLongStatBin4.Text, 4, 1) = "0" Then
                        lblHeadset.Text = "Headset: Not Connected"
                    End If

                Case "03"
                    lblTBFStatus.Text = "TBF Status: " & Mid(txtLongStatBin0.Text, 8, 1)
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Puts each LONG_STAT field back to empty and each label back to its bare caption, the same
    ''' captions the decoder builds on.
    ''' </summary>
    Private Sub cmdClearLongStat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearLongStat.Click

        Try

            'Clear Long Stat window
            txtLongStatData.Text = ""
            txtLongStatHex0.Text = ""
            txtLongStatBin0.Text = ""
            txtLongStatBin1.Text = ""
            txtLongStatBin2.Text = ""
            txtLongStatBin3.Text = ""
            txtLongStatBin4.Text = ""
            txtLongStatBin5.Text = ""
            txtLongStatBin6.Text = ""
            txtLongStatBin7.Text = ""
            lblSABit.Text = "SA Bit:"
            lblTraffChanBit.Text = "Traffic Channel Bit:"
            lblBCBit.Text = "BC Bit:"
            lblSDBit.Text = "SD Bit:"
            lblLongstatchannel.Text = "Channel: "
            lblFrequencyHopping.Text = "Frequency Hopping:"
            lblInitComplete.Text = "Init Complete:"
            lblScanMode.Text = "MS in Scan Mode:"
            lblIdleMode.Text = "MS in Idle Mode:"
            lblCampStatus.Text = "Camp Status:"
            lblTestMode.Text = "Test Mode:"
            lblIR0.Text = "IR0:"
            lblIR1.Text = "IR1:"
            lblIR2.Text = "IR2:"
            lblIR3.Text = "IR3:"
            lblCallStatus.Text = "Call Status:"
            lblHeadset.Text = "Headset:"
            lblTBFStatus.Text = "TBF Status: "
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' For items 1 to 6, sends each checked item's read command for every index in its Start to End
    ''' range. Each good reply is turned into a write command, and that command's framed send text
    ''' goes to a .hs file, one line per index. Each item's status box shows Passed, Failed or a
    ''' format error.
    ''' </summary>
    Private Sub ButtonDefaultFileReadandSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefaultFileReadandSave.Click

        Dim FName As String
        Dim i, j, LastChar, m, kk As Integer
        Dim Fail As Boolean
        Dim Param As String
        Dim Param1 As String
        Dim Data1 As String
        Dim BinaryData As String
        Dim HexString As String
        Dim HexStringN As String
        Dim MainChkBox As CheckBox
        Dim MainTextBox As TextBox
        Dim MainTextBoxStart As TextBox
        Dim MainTextBoxEnd As TextBox
        Dim MainTextBoxStatus As TextBox

        Try

            Param = ""
            HexStringN = ""
            Param1 = ""
            HexString = ""
            BinaryData = ""
            Data1 = ""
            FName = ""
            MainChkBox = Nothing
            MainTextBox = Nothing
            MainTextBoxStart = Nothing
            MainTextBoxEnd = Nothing
            MainTextBoxStatus = Nothing
            kk = 0
            Fail = False

            ' Clear Status Windows
            TextBoxDefaultFileItem1Status.Text = ""
            TextBoxDefaultFileItem2Status.Text = ""
            TextBoxDefaultFileItem3Status.Text = ""
            TextBoxDefaultFileItem4Status.Text = ""
            TextBoxDefaultFileItem5Status.Text = ""
            TextBoxDefaultFileItem6Status.Text = ""

            ' Configure Save To File Dialog
            FormGeneralPtr.SaveFileDialog1.Filter = "hs Files (*.hs)|*.hs"
            FormGeneralPtr.SaveFileDialog1.DefaultExt = ".hs"
            FormGeneralPtr.SaveFileDialog1.FileName = ""
            FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
            FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True

            FormGeneralPtr.SaveFileDialog1.ShowDialog()
            ' The dialog's result is not checked. Cancel leaves FileName empty, and the test below
            ' catches that. A name with no directory separator is also refused.
            FName = FormGeneralPtr.SaveFileDialog1.FileName

            ' Check that a file was selected
            If FName = "" Or InStr(1, FName, IO.Path.DirectorySeparatorChar) = 0 Then
                Exit Sub
            End If

            ' Opening the file and suspending the radio share one handler, so an exception from
            ' either shows the file-open message.
            Try
                ' Open file for output
                FileOpen(1, FName, OpenMode.Output)

                ' Suspend Software
                CommP2K("SUSPEND", AnsP2K, "00", HexOut, True)

                ' Verify command was entered without error
                If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    ' Only the no-data success status counts as suspended. Any other status closes
                    ' the output file and stops before any item is read.
                    FileClose(1)
                    MessageBox.Show("Radio failed to suspend.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

            Catch
                MessageBox.Show("Error while attempting to open output file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' START LOOPING THROUGH ITEMS
            For j = 1 To 6 Step 1
                ' The failure flag is reset for each item, so one item's failure does not mark the
                ' next. Only items 1 to 6 are visited.
                Fail = False
                Select Case j
                    Case 1
                        MainChkBox = CheckBoxDefaultFileItem1
                        MainTextBox = TextBoxDefaultFileItem1
                        MainTextBoxStart = TextBoxDefaultFileItem1Start
                        MainTextBoxEnd = TextBoxDefaultFileItem1End
                        MainTextBoxStatus = TextBoxDefaultFileItem1Status
                    Case 2
                        MainChkBox = CheckBoxDefaultFileItem2
                        MainTextBox = TextBoxDefaultFileItem2
                        MainTextBoxStart = TextBoxDefaultFileItem2Start
                        MainTextBoxEnd = TextBoxDefaultFileItem2End
                        MainTextBoxStatus = TextBoxDefaultFileItem2Status
                    Case 3
                        MainChkBox = CheckBoxDefaultFileItem3
                        MainTextBox = TextBoxDefaultFileItem3
                        MainTextBoxStart = TextBoxDefaultFileItem3Start
                        MainTextBoxEnd = TextBoxDefaultFileItem3End
                        MainTextBoxStatus = TextBoxDefaultFileItem3Status
                    Case 4
                        MainChkBox = CheckBoxDefaultFileItem4
                        MainTextBox = TextBoxDefaultFileItem4
                        MainTextBoxStart = TextBoxDefaultFileItem4Start
                        MainTextBoxEnd = TextBoxDefaultFileItem4End
                        MainTextBoxStatus = TextBoxDefaultFileItem4Status
                    Case 5
                        MainChkBox = CheckBoxDefaultFileItem5
                        MainTextBox = TextBoxDefaultFileItem5
                        MainTextBoxStart = TextBoxDefaultFileItem5Start
                        MainTextBoxEnd = TextBoxDefaultFileItem5End
                        MainTextBoxStatus = TextBoxDefaultFileItem5Status
                    Case 6
                        MainChkBox = CheckBoxDefaultFileItem6
                        MainTextBox = TextBoxDefaultFileItem6
                        MainTextBoxStart = TextBoxDefaultFileItem6Start
                        MainTextBoxEnd = TextBoxDefaultFileItem6End
                        MainTextBoxStatus = TextBoxDefaultFileItem6Status
                    Case 7
                        MainChkBox = CheckBoxDefaultFileItem7
                        MainTextBox = TextBoxDefaultFileItem7
                        MainTextBoxStart = TextBoxDefaultFileItem7Start
                        MainTextBoxEnd = TextBoxDefaultFileItem7End
                        MainTextBoxStatus = TextBoxDefaultFileItem7Status
                    Case 8
                        MainChkBox = CheckBoxDefaultFileItem8
                        MainTextBox = TextBoxDefaultFileItem8
                        MainTextBoxStart = TextBoxDefaultFileItem8Start
                        MainTextBoxEnd = TextBoxDefaultFileItem8End
                        MainTextBoxStatus = TextBoxDefaultFileItem8Status
                    Case 9
                        MainChkBox = CheckBoxDefaultFileItem9
                        MainTextBox = TextBoxDefaultFileItem9
                        MainTextBoxStart = TextBoxDefaultFileItem9Start
                        MainTextBoxEnd = TextBoxDefaultFileItem9End
                        MainTextBoxStatus = TextBoxDefaultFileItem9Status
                    Case 10
                        MainChkBox = CheckBoxDefaultFileItem10
                        MainTextBox = TextBoxDefaultFileItem10
                        MainTextBoxStart = TextBoxDefaultFileItem10Start
                        MainTextBoxEnd = TextBoxDefaultFileItem10End
                        MainTextBoxStatus = TextBoxDefaultFileItem10Status
                    Case 11
                        MainChkBox = CheckBoxDefaultFileItem11
                        MainTextBox = TextBoxDefaultFileItem11
                        MainTextBoxStart = TextBoxDefaultFileItem11Start
                        MainTextBoxEnd = TextBoxDefaultFileItem11End
                        MainTextBoxStatus = TextBoxDefaultFileItem11Status
                    Case 12
                        MainChkBox = CheckBoxDefaultFileItem12
                        MainTextBox = TextBoxDefaultFileItem12
                        MainTextBoxStart = TextBoxDefaultFileItem12Start
                        MainTextBoxEnd = TextBoxDefaultFileItem12End
                        MainTextBoxStatus = TextBoxDefaultFileItem12Status
                End Select

                ' Execute if item is checked
                If MainChkBox.Checked Then
                    ' The item text must hold "(", then the command name, then "-", then a
                    ' four-character command prefix. For example, "Gain (RDELEM-0123)" gives Param
                    ' "RDELEM" and Param1 "0123".
                    HexStringN = MainTextBox.Text

                    ' Validate the Text Box format
                    LastChar = InStr(1, HexStringN, "(")
                    m = InStr(1, HexStringN, "-")
                    If LastChar = 0 Or m = 0 Then
                        MainTextBoxStatus.Text = "Fail - invalid name format."
                        ' A badly formed item is marked and skipped without touching the radio.
                        ' Later items still run.
                        GoTo NextNumber1
                    End If

                    ' Grab the Hex String
                    Param = Mid(HexStringN, LastChar + 1, (m - LastChar - 1))
                    ' Grab the command to be sent
                    Param1 = Mid(HexStringN, m + 1, 4)

                    ' Loop for range of values (example MainTextBoxStart.Text = "00", MainTextBoxEnd.Text = "05")
                    For i = Val(MainTextBoxStart.Text) To Val(MainTextBoxEnd.Text) Step 1


                        ' Read GSM Tx Phase
                        If Param = "PHASE" Then
                            ' Val reads Start and End as decimal numbers. For PHASE, the byte is
                            ' "01", then the low three bits of i from characters 14 to 16 of
                            ' Dec2Bin, then "000", or "100" when i is above 7. i = 3 gives
                            ' "01011000" = 58 hex, and i = 9 gives "01001100" = 4C hex.
                            If i <= 7 Then
                                Data1 = "01" & Mid(Dec2Bin(i), 14, 3) & "000"
                            Else
                                Data1 = "01" & Mid(Dec2Bin(i), 14, 3) & "100"
                            End If
                            HexStringN = Param1 & Dec2Hex(Bin2Dec(Data1), 1)

                            If i <= 7 Then
                                Data1 = "00" & Mid(Dec2Bin(i), 14, 3) & "000"
                            Else
                                Data1 = "00" & Mid(Dec2Bin(i), 14, 3) & "100"
                            End If
                            ' The matching write prefix swaps the leading "01" for "00", so i = 3
                            ' gives 18 hex. The read reply is appended to it later.
                            HexString = Param1 & Dec2Hex(Bin2Dec(Data1), 1)
                            HexIn = HexStringN
                        ElseIf Param = "RDELEM" Then
                            ' The RDELEM read is the prefix, then the index as two hex digits,
                            ' then eight zero digits. Index 5 with prefix "0123" gives
                            ' "01230500000000".
                            HexIn = Param1 & Dec2Hex(i, 2) & "00000000"
                        End If

                        ' Send command
                        CommP2K(Param, AnsP2K, HexIn, HexOut, True)

                        ' Check for error
                        If Mid(HexOut, 1, 2) = "00" Then
                            ' A first reply byte of "00" means success. That status byte is
                            ' removed so that HexOut holds only the data.
                            HexOut = Mid(HexOut, 3)
                            If Param = "PHASE" Then
                                HexIn = HexString & HexOut
                            ElseIf Param = "RDELEM" Then
                                ' The STELEM write repeats the prefix and index, adds "0000", then
                                ' the data length in bytes as two hex digits, then the data. Data
                                ' "ABCD" gives a length of "02".
                                HexIn = Param1 & Dec2Hex(i, 2) & "0000" & Dec2Hex(Len(HexOut) / 2, 2) & HexOut
                                Param = "STELEM"
                            End If

                            ' Begin TCS to HS
                            AnsGeneral = CommP2KPtr.SetCommMode("BEGINTCSTOHS")
                            ' These are cleared so that the line printed below holds only this
                            ' command's framing.
                            HexOut = ""
                            FullSendData = ""
                            FullReturnData = ""

                            ' Build the write command
                            AnsGeneral = CommP2KPtr.TESTCMD(Param, HexIn, HexOut, FullSendData, FullReturnData, False)

                            ' End TCS to HS
                            AnsGeneral = CommP2KPtr.SetCommMode("ENDTCSTOHS")

                            ' Only the framed send text is saved; the reply to the write is not
                            ' checked.
                            PrintLine(1, FullSendData)

                            ' Change back to read command
                            If Param = "STELEM" Then
                                ' Param must go back to RDELEM. Otherwise the next index would
                                ' match neither build branch and would send STELEM with the old
                                ' HexIn.
                                Param = "RDELEM"
                            End If
                        Else
                            ' A failed index marks the whole item Failed, but the loop goes on
                            ' with the remaining indexes. If End is below Start, no index runs and
                            ' the item still shows Passed.
                            Fail = True
                        End If
                    Next i

                    ' Output Status
                    If Fail Then
                        MainTextBoxStatus.Text = "Failed"
                    Else
                        MainTextBoxStatus.Text = "Passed"
                    End If

                End If

' The target of the format-error jump, so a badly formed item gets no Passed or Failed status.
NextNumber1:
            Next j

            ' Closing file number 1 writes out every printed line. The same number is closed in
            ' the handler below, so an error part-way still closes the file.
            FileClose(1)

        Catch ex As Exception
            FileClose(1)
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

#End Region

End Class
