' Button handlers that turn form input into hex-string payloads for WCDMA test commands, send them
' through CommP2K, and in some cases show the reply. Each handler follows the same order. It
' rejects unselected combo boxes or out-of-range numbers with a critical message box and returns
' without sending anything. It then encodes each field as hex text and joins the fields in a fixed
' order. Payloads go out through the class-level HexIn string and replies come back in HexOut, so
' every handler overwrites both. Any exception, including VB conversion failures on non-numeric
' text, ends in ErrorHandler.
Partial Class FormCommon_P2K_3
    Inherits System.Windows.Forms.Form

#Region "Sub ButtonWLOAD_SYN_Click"
    ''' <summary>
    ''' The payload is the RX ID followed by the TX ID.
    ''' </summary>
    Private Sub ButtonWLOAD_SYN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWLOAD_SYN.Click
        Dim RXFreqID As String
        Dim TXFreqID As String
        Try
            ' Both IDs go through Val, so text that is not a number becomes 0 instead of raising
            ' an error, and the RX and TX IDs are each encoded with the same width argument.
            RXFreqID = Dec2Hex(Val(TextBoxWLOAD_SYNRXFreqID.Text), 2)
            TXFreqID = Dec2Hex(Val(TextBoxWLOAD_SYNTXFreqID.Text), 2)
            ' The frequency boxes show each ID divided by 5, so an ID of 10700 shows 2140.
            TextBoxWLOAD_SYNRXFreq.Text = Val(TextBoxWLOAD_SYNRXFreqID.Text) / 5
            TextBoxWLOAD_SYNTXFreq.Text = Val(TextBoxWLOAD_SYNTXFreqID.Text) / 5
            CommP2K("WLOAD_SYN", AnsP2K, RXFreqID & TXFreqID, , True)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try                             'Error handler
    End Sub
#End Region

#Region "Sub ButtonWOPCHAN_Click"
    Private Sub ButtonWOPCHAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWOPCHAN.Click
        Dim FreqID As String
        Dim LinkAction As String
        Dim ChannelType As String
        Dim LayerStatsType As String
        Dim Tfci As String
        Dim CodingMethod As String
        Dim CompressedMode As String

        Try
            ' All six combo boxes must have a selection, because the first two characters of each
            ' choice are sent as the field code.
            If ComboBoxWOPCHANAction.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Action Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxWOPCHANTFCI.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for TFCI Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Channel Type Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANCoding.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Coding Method Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANL1StatsType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Layer 1 Stats Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANCompressedMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Compressed Mode Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            FreqID = Dec2Hex(Val(TextBoxWOPCHANFreq.Text), 2)
            ' The numeric check limits the ID to 0x3FFF (16383), and the string comparisons reject
            ' hex text outside "0000" to "3FFF" in ordinary string order.
            If Val(TextBoxWOPCHANFreq.Text) > &H3FFF Or FreqID < "0000" Or FreqID > "3FFF" Then
                IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            LinkAction = Mid(ComboBoxWOPCHANAction.Text, 1, 2)
            ChannelType = Mid(ComboBoxWOPCHANType.Text, 1, 2)
            LayerStatsType = Mid(ComboBoxWOPCHANL1StatsType.Text, 1, 2)
            Tfci = Mid(ComboBoxWOPCHANTFCI.Text, 1, 2)
            CodingMethod = Mid(ComboBoxWOPCHANCoding.Text, 1, 2)
            CompressedMode = Mid(ComboBoxWOPCHANCompressedMode.Text, 1, 2)


            ' For channel types 00 and 03 only actions 00 and 01 are accepted. The test is a
            ' string comparison, so any code sorting above "01", such as "02" or "FF", is refused.
            If ChannelType = "00" Or ChannelType = "03" Then
                If LinkAction > "01" Then
                    IntResponse = MsgBox("Not a Valid Action for the selected Channel Type", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If

            ' The payload order is frequency ID, action, channel type, layer 1 stats type, TFCI,
            ' coding method and compressed mode.
            HexIn = FreqID & LinkAction & ChannelType & LayerStatsType & _
                Tfci & CodingMethod & CompressedMode

            CommP2K("WOPCHAN", AnsP2K, HexIn, HexOut, True)
            ' The reply is read only when it has more than three characters. The first two are the
            ' status, and the rest is shown unchanged as the AFC DAC value.
            If Len(HexOut) > 3 Then
                TextBoxWOPCHANStatus.Text = Mid(HexOut, 1, 2)
                TextBoxWOPCHANAFC_DAC.Text = Mid(HexOut, 3)
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try                             'Error handler
    End Sub
#End Region


#Region "Sub CmdWPC_DTAR_CLick"

    Private Sub cmdWPC_DTAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdWPC_DTAR.Click
        Try
            If ComboWPC_DTAR.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WPC_DTAR Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Only the length is checked: the value must be exactly four characters, which are
            ' sent as typed and followed by the two-character combo code.
            If Len(txtWPC_DTAR.Text) <> 4 Then
                IntResponse = MsgBox("Not a Valid Selection for WPC_DTAR Value.  Must be 2 bytes hex.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            HexIn = txtWPC_DTAR.Text & Mid(ComboWPC_DTAR.Text, 1, 2)
            CommP2K("WPC_DTAR", AnsP2K, HexIn, , True)

        Catch ex As Exception
            ErrorHandler(ex)
        End Try                             'Error handler
    End Sub
#End Region

#Region "Sub ButtonWPC_TPC_Click"
    Private Sub ButtonWPC_TPC_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles ButtonWPC_TPC.Click
        Dim TPCMode As String
        Dim TPCCLCounterSync As String
        Dim DPCCHStatusReserved As String
        Dim DPCCHStatus As String
        Dim StepSize As String
        Dim Pattern As String
        Dim Data As String
        Try
            If ComboBoxWPC_TPC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Pattern", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The single-shot radio gives mode bit 0, and any other state gives 1.
            If RadioButtonWPC_TPCModeSingleShot.Checked Then
                TPCMode = "0"
            Else : TPCMode = "1"
            End If
            TPCCLCounterSync = "0"
            DPCCHStatusReserved = "00"

            ' Builds a four-character binary string: mode bit, counter-sync bit (always 0), then
            ' two reserved zeros. Continuous mode gives "1000" and single-shot gives "0000", and
            ' this string becomes the pattern field in hex.
            DPCCHStatus = TPCMode & TPCCLCounterSync & DPCCHStatusReserved
            Pattern = Bin2Dec(DPCCHStatus)
            Pattern = Dec2Hex(CInt(Pattern), 1)

            Data = Mid(ComboBoxWPC_TPC.Text, 1, 2)
            ' Mid caps the code at two characters, so the padding count is 0 to 2. A one-character
            ' code such as "5" becomes "05".
            Data = New String("0"c, 2 - Len(Data)) & Data
            StepSize = TextBoxWPC_TPCStepSize.Text
            ' StepSize is text compared with numbers, so VB converts it first. Non-numeric text
            ' raises a conversion error that goes to ErrorHandler, and values outside 0 to 255 are
            ' refused with a message.
            If StepSize < 0 Or StepSize > 255 Then
                IntResponse = MsgBox("Invalid Step Size Value", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            StepSize = Dec2Hex(CInt(StepSize), 1)

            HexIn = Pattern & Data & StepSize
            CommP2K("WPC_TPC", AnsP2K, HexIn, , True)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try                             'Error handler
    End Sub
#End Region
#Region "Sub ButtonWSCMP_Click"
    Private Sub ButtonWSCMP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWSCMP.Click
        Dim FreqID As String
        Dim LinkAction As String
        Dim Reserved As String
        Dim SynchTimeout As String
        Dim SynchTimeoutInt As Integer
        Try
            If ComboBoxWSCMP.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WSCMP Action.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            FreqID = Dec2Hex(Val(TextBoxWSCMPFreq.Text), 2)
            If Val(TextBoxWSCMPFreq.Text) > &H3FFF Or FreqID < "0000" Or FreqID > "3FFF" Then
                IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            LinkAction = Mid(ComboBoxWSCMP.Text, 1, 2)
            'Linkaction is Enable:00, Disable:01, Status:FF
            If LinkAction = "FF" Then
                Reserved = ""
                SynchTimeout = ""
            Else
                Reserved = "00"
                SynchTimeoutInt = CInt(Val(TextBoxWSCMPSynchTimeout.Text))
                ' The timeout must fit 320 to 65535 ms, so it can be encoded with the width
                ' argument 2.
                If SynchTimeoutInt < 320 Or SynchTimeoutInt > 65535 Then
                    IntResponse = MsgBox("Invalid Synch Timeout.  Must be between 320 and 65535 mS.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                SynchTimeout = Dec2Hex(SynchTimeoutInt, 2)
            End If


            CommP2K("WSCMP", AnsP2K, FreqID & LinkAction & Reserved & SynchTimeout, HexOut, True)
            ' Unlike WOPCHAN, the part of the reply after the two-character status goes through
            ' Hex2Dec before it is shown.
            If Len(HexOut) > 3 Then
                TextBoxWSCMPResponse.Text = Mid(HexOut, 1, 2)
                TextBoxWSCMPAFCDAC.Text = Hex2Dec(Mid(HexOut, 3))
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try                             'Error handler
    End Sub
#End Region


#Region "Sub WCARRIER_Click"
    Private Sub ButtonW_CARRIER_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonW_CARRIER.Click
        Dim FreqID As String = ""
        Dim Action As String = ""
        Dim TransPower As String = ""
        Dim MaxPower As String = ""
        Dim MinPower As String = ""
        Dim Mode As String = ""
        Dim TpcCmdErr As String = ""
        Dim ScramCode As String = ""
        Dim ChanCode As String = ""
        Dim PatternAndRates As String = ""
        Dim Pattern As String = ""
        Dim Channelization As String = ""
        Dim Scrambling As String = ""
        Dim BitMapped As String = ""
        Dim DPCCHSF As String = ""
        Dim DPDCHSF As String = ""

        Try
            FreqID = Dec2Hex(Val(TextBoxW_CARRIERFreq.Text), 2)
            If Val(TextBoxW_CARRIERFreq.Text) > &H3FFF Or FreqID < "0000" Or FreqID > "3FFF" Then
                IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' If neither radio is checked, Action stays empty and the payload is that much
            ' shorter.
            If RadioButtonW_CARRIERActionEnable.Checked = True Then Action = "00"
            If RadioButtonW_CARRIERActionDisable.Checked = True Then Action = "01"

            ' The bounds are exclusive, so each power value must lie between -127 and 126.
            ' Transmit, max and min power are each checked before encoding.
            If Val(TextBoxW_CARRIERTransPower.Text) >= 127 Or Val(TextBoxW_CARRIERTransPower.Text) <= -128 Then
                IntResponse = MsgBox("Invalid Transmit Power value", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            TransPower = Dec2Hex(Val(TextBoxW_CARRIERTransPower.Text), 1)

            If Val(TextBoxW_CARRIERMaxPower.Text) >= 127 Or Val(TextBoxW_CARRIERMaxPower.Text) <= -128 Then
                IntResponse = MsgBox("Invalid Max Power value", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            MaxPower = Dec2Hex(Val(TextBoxW_CARRIERMaxPower.Text), 1)

            If Val(TextBoxW_CARRIERMinPower.Text) >= 127 Or Val(TextBoxW_CARRIERMinPower.Text) <= -128 Then
                IntResponse = MsgBox("Invalid Min Power value", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            MinPower = Dec2Hex(Val(TextBoxW_CARRIERMinPower.Text), 1)

            TpcCmdErr = "00"

            If RadioButtonW_CARRIERPatternAll0.Checked Then Pattern = "000"
            If RadioButtonW_CARRIERPatternAll1.Checked Then Pattern = "001"
            If RadioButtonW_CARRIERPatternPN9.Checked Then Pattern = "010"
            If RadioButtonW_CARRIERPatternPN15.Checked Then Pattern = "011"

            If RadioButtonW_CARRIERChannelizationDisable.Checked Then Channelization = "0"
            If RadioButtonW_CARRIERChannelizationEnable.Checked Then Channelization = "1"

            If RadioButtonW_CARRIERScramblingDisable.Checked Then Scrambling = "00"
            If RadioButtonW_CARRIERScramblingLong.Checked Then Scrambling = "01"
            If RadioButtonW_CARRIERScramblingShort.Checked Then Scrambling = "10"

            ' Builds an eight-bit binary string: two TPC error bits (00), three pattern bits, one
            ' channelization bit and two scrambling bits. PN9 with channelization enabled and long
            ' scrambling gives "00" & "010" & "1" & "01" = "00010101", which is then converted to
            ' hex.
            BitMapped = TpcCmdErr & Pattern & Channelization & Scrambling
            BitMapped = Dec2Hex(Bin2Dec(BitMapped), 1)

            Mode = "00"
            If RadioButtonW_CARRIERDPCCHSF0.Checked = True Then DPCCHSF = "000"
            If RadioButtonW_CARRIERDPCCHSF1.Checked = True Then DPCCHSF = "001"
            If RadioButtonW_CARRIERDPCCHSF5.Checked = True Then DPCCHSF = "101"

            If RadioButtonW_CARRIERDPDCHSF0.Checked = True Then DPDCHSF = "000"
            If RadioButtonW_CARRIERDPDCHSF1.Checked = True Then DPDCHSF = "001"
            If RadioButtonW_CARRIERDPDCHSF6.Checked = True Then DPDCHSF = "110"

            ' Builds a second eight-bit string: two mode bits (00), three DPCCH SF bits and three
            ' DPDCH SF bits. SF5 with SF6 gives "00101110".
            PatternAndRates = Mode & DPCCHSF & DPDCHSF
            PatternAndRates = Dec2Hex(Bin2Dec(PatternAndRates), 1)

            ' The channelization code gets a width of 1 and the scrambling code a width of 3
            ' before both are appended to the payload.
            ChanCode = EnsureStringLength(TextBoxW_CARRIERChanCode.Text, 1)
            ScramCode = EnsureStringLength(TextBoxW_CARRIERScramCode.Text, 3)

            ' The payload order is frequency ID, action, the three powers, the bit-mapped byte,
            ' the pattern-and-rates byte, the channelization code and the scrambling code.
            HexIn = FreqID & Action & TransPower & MaxPower & MinPower & BitMapped & PatternAndRates & ChanCode & ScramCode
            CommP2K("W_CARRIER", AnsP2K, HexIn, , True)

        Catch ex As Exception
            ErrorHandler(ex)
        End Try                             'Error handler
    End Sub
#End Region

#Region "Sub WPHASE_Click"
    Private Sub ButtonW_PHASE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonW_PHASE.Click

        Dim Action As String
        Dim Value As String
        Dim Element As String
        Dim RecordNumber As String
        Dim NumberofRecords As String
        Dim ActionFour As String
        Dim ActionCode As String
        Dim Length As String
        Dim Data As String
        Dim InLen As Integer
        Dim NumCharLoc As Integer
        Dim BitWid As Integer
        Dim i As Integer
        Dim NumWidth As Integer
        Dim HolData As String
        Dim d As Integer
        Dim c As Integer
        Try
            ActionFour = "" : Action = "" : Element = "" : RecordNumber = "" : NumberofRecords = ""
            ActionCode = "" : Length = "" : Data = ""

            If ComboBoxW_PHASE.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Element", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            'Valid Action Values 0-4
            If RadioButtonW_PHASEActionNVMRead.Checked Then ActionFour = "0000"
            If RadioButtonW_PHASEActionDSPWrite.Checked Then ActionFour = "0001"
            If RadioButtonW_PHASEActionNVMWrite.Checked Then ActionFour = "0010"
            If RadioButtonW_PHASEActionDSPTableWrite.Checked Then ActionFour = "0011"
            If RadioButtonW_PHASEActionNVMErase.Checked Then ActionFour = "0100"
            'Element returns Values from 00-ff
            Value = Mid(ComboBoxW_PHASE.Text, 1, 2)
            ' Val reads the element code as a hex number.
            Action = Dec2Bin(Val("&H" & Value))
            ' Characters 13 to 16 of the binary text are kept and placed after the four action
            ' bits to make one eight-bit value, which is then converted to a single hex byte.
            Action = Mid(Action, 13, 4)
            Action = Bin2Dec(ActionFour & Action)
            Action = Dec2Hex(CInt(Action), 1)

            ' Element ID, record number and record count are each encoded with width argument 1.
            Element = Dec2Hex(Val(TextBoxW_PHASEElementID.Text), 1)
            RecordNumber = Dec2Hex(Val(TextBoxW_PHASERecordNumber.Text), 1)
            NumberofRecords = Dec2Hex(Val(TextBoxW_PHASENumberRecords.Text), 1)

            'Length Requires that the entire string be counted including blanks and cr/lf
            If RadioButtonW_PHASEActionDSPWrite.Checked Or RadioButtonW_PHASEActionNVMWrite.Checked Or RadioButtonW_PHASEActionDSPTableWrite.Checked Then
                Data = TextBoxW_PHASEData.Text
                NumCharLoc = 1
                ' Each pass trims the text, then removes the first space, CR or LF it finds and
                ' starts over. The loop ends only after a full pass removes nothing, so "0A 0B"
                ' becomes "0A0B". Tabs and other characters are left in place.
                While NumCharLoc <> 0
                    NumCharLoc = 0
                    Data = Trim(Data)
                    'Strip out white space
                    InLen = Len(Data)
                    i = 0
                    While i <= InLen
                        i = i + 1
                        If Mid(Data, i, 1) = " " Or Mid(Data, i, 1) = vbLf Or Mid(Data, i, 1) = vbCr Then
                            Data = Mid(Data, 1, (i - 1)) & Mid(Data, (i + 1), InLen)
                            NumCharLoc = 1
                            Exit While
                        End If
                    End While
                End While
                ' Every byte needs two hex characters, so an odd count is refused before anything
                ' is sent.
                If Len(Data) Mod 2 <> 0 Then
                    IntResponse = MsgBox("Invalid Data.  Must be whole bytes hex.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' "0A0B" is four characters, which is 2 bytes, and that count goes into the length
                ' field.
                Length = Dec2Hex((Len(Data) / 2), 2)
                ' The character count is even here, so the division gives a whole number of bytes.
                TextBoxW_PHASELength.Text = Len(Data) / 2
            Else
                Length = "" : Data = "" : TextBoxW_PHASELength.Text = "0"
            End If

            HexIn = Action & Element & RecordNumber & NumberofRecords & _
                Length & Data
            CommP2K("W_PHASE", AnsP2K, HexIn, HexOut, True)
            ' For an NVM read, the first four reply characters are the record length, shown in
            ' decimal. The rest is the data.
            If RadioButtonW_PHASEActionNVMRead.Checked Then
                'PC to Phone Data Load
                TextBoxW_PHASELength.Text = Hex2Dec(Mid(HexOut, 1, 4))
                HexOut = Mid(HexOut, 5)
                BitWid = Len(HexOut)                'Calculate the length of HexOut
                ' The data is shown in rows of 32 hex characters (16 bytes). A partial row adds
                ' one more, so 70 characters give 2 full rows plus a third row of 6 characters.
                NumWidth = Int(BitWid / 32)         'Calculate the Number of row is bytes Max 32
                'of data = number of rows
                d = BitWid Mod 32
                If d <> 0 Then NumWidth = NumWidth + 1
                TextBoxW_PHASEData.Text = ""
                For c = 1 To NumWidth
                    'Cut Entries into 32 byte lines
                    'Decompile length per line
                    Data = Mid(HexOut, ((c - 1) * 32) + 1, 32)
                    HolData = ""
                    ' Each row is split into eight 4-character groups, each preceded by two
                    ' spaces. In a short last row, Mid returns shorter or empty groups, so the
                    ' separators still appear.
                    For i = 1 To 8
                        '4 Hex characters = 2 bytes
                        'line = 8 words
                        HolData = HolData & "  " & Mid(Data, ((i - 1) * 4) + 1, 4)
                    Next
                    TextBoxW_PHASEData.Text = TextBoxW_PHASEData.Text & HolData & vbCrLf
                Next
            End If

        Catch ex As Exception
            ErrorHandler(ex)
        End Try                             'Error handler
    End Sub
#End Region
End Class
