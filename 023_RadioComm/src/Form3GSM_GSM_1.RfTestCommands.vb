' Drives a handset's RF test commands from this form. Most handlers read form controls, build a
' hex parameter string, and send it as a named command through CommP2K, then show the outcome as
' button colours or text box contents. AnsP2K, HexIn, HexOut, InputAnswer and IntResponse are
' form-level state that each handler overwrites, so a handler must read HexOut or AnsP2K right
' after its own CommP2K call. Any exception goes to ErrorHandler. The CARRIER combo box handler
' sets which data-sequence input is enabled, and ButtonCarrierOn_Click relies on that when it
' validates.
Option Strict Off
Option Explicit On

Partial Friend Class Form3GSM_GSM_1
	Inherits System.Windows.Forms.Form
	

    ''' <summary>
    ''' Sends AD_CONV with a four-character parameter, taken from the combo box text or typed in
    ''' when the entry begins with "9999", and displays the reply.
    ''' </summary>
    Private Sub ButtonAD_CONV_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAD_CONV.Click
        Try

            Dim P2KParam As String

            P2KParam = ""

            If ComboBoxAD_CONV.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for AD_CONV Parameter.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf Mid(Me.ComboBoxAD_CONV.Text, 1, 4) = "9999" Then
                ' Prompts until exactly four characters are entered. A blank answer, including
                ' Cancel, leaves the handler without sending.
                Do
                    InputAnswer = InputBox("Enter the AD_CONV Parameter as a 2 byte hex value.", "AD_CONV Parameter Manual Entry", "0000")
                    If InputAnswer = "" Then Exit Sub
                    P2KParam = InputAnswer
                Loop Until Len(P2KParam) = 4
            Else
                P2KParam = Mid(Me.ComboBoxAD_CONV.Text, 1, 4)
            End If

            ' The reply is read from HexOut and shown only when AnsP2K equals TCSuccess_NoDataP2K.
            ' On any other status the display is cleared.
            Call CommP2K("AD_CONV", AnsP2K, P2KParam, HexOut, True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ' Parameter 00FF shows the raw hex reply. Every other parameter shows the reply
                ' converted to decimal by Hex2Dec.
                If P2KParam = "00FF" Then
                    Me.TextBoxAD_CONVData.Text = HexOut
                Else
                    Me.TextBoxAD_CONVData.Text = Hex2Dec(HexOut, False)
                End If
            Else
                Me.TextBoxAD_CONVData.Text = ""
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Turns the carrier off by sending CARRIER with the single option byte 00.
    ''' </summary>
    Private Sub ButtonCARRIEROff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCARRIEROff.Click
        Try

            Call CommP2K("CARRIER", AnsP2K, "00", "", True)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sets the data-sequence field for the chosen CARRIER option. ButtonCarrierOn_Click uses the
    ''' field's Enabled state and MaxLength as its validation rule.
    ''' </summary>
    Private Sub ComboBoxCARRIER_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxCARRIER.SelectedIndexChanged
        Try

            Dim enterdata As String

            ' The handler does nothing while Form3GSM_GSM_1Ptr is Nothing.
            If Form3GSM_GSM_1Ptr Is Nothing Then Exit Sub
            If Me.ComboBoxCARRIER.SelectedIndex = -1 Then Exit Sub

            ' Resets the limit to four characters before the option is checked, so a limit from an
            ' earlier "22" choice does not carry over.
            Me.TextBoxCARRIERDataSequence.MaxLength = 4

            enterdata = Mid(Me.ComboBoxCARRIER.Text, 1, 2)
            ' Only option 22 takes a data sequence, limited to 112 hex characters (28 groups of 4,
            ' i.e. 56 bytes). Any other option disables the field and clears it, so later sends
            ' skip it.
            If enterdata = "22" Then
                Me.LabelCARRIERDataSequence.Enabled = True
                Me.TextBoxCARRIERDataSequence.Enabled = True
                Me.TextBoxCARRIERDataSequence.MaxLength = (4 * 28)
            Else
                Me.LabelCARRIERDataSequence.Enabled = False
                Me.TextBoxCARRIERDataSequence.Enabled = False
                Me.TextBoxCARRIERDataSequence.Text = ""
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Builds a CARRIER or CARRIER_SYN_ATTN frame. The frame is one option byte, then the data
    ''' sequence if enabled, then either the synthesizer/attenuation fields or the dynamic power
    ''' fields.
    ''' </summary>
    Private Sub ButtonCarrierOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCarrierOn.Click
        Try

            Dim CarrierValue As Short
            Dim CarrierBinary As String
            Dim CarrierSynAttnPALevel As String
            Dim CarrierSynAttnChan As String
            Dim CarrierDynPwrPALevel As String
            Dim CarrierDynPwrNmbrBursts As String
            Dim CarrierDynPwrAFC As String
            Dim CarrierDynPwrStepPwr As String
            Dim CarrierValueHex As String
            Dim P2KParam As String

            CarrierBinary = ""
            CarrierSynAttnPALevel = ""
            CarrierSynAttnChan = ""
            CarrierDynPwrPALevel = ""
            CarrierDynPwrNmbrBursts = ""
            CarrierDynPwrAFC = ""
            CarrierDynPwrStepPwr = ""

            P2KParam = ""

            If ComboBoxCARRIER.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for CARRIER Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf Mid(Me.ComboBoxCARRIER.Text, 1, 2) = "99" Then
                ' Manual entry accepts up to two characters and left-pads them with zeros, so "7"
                ' becomes "07". Longer input shows an error and prompts again; a blank answer
                ' exits.
                Do
                    InputAnswer = InputBox("Enter CARRIER Option (1 Byte Hex)", "CARRIER Option Manual Entry")
                    If InputAnswer = "" Then Exit Sub

                    Select Case Len(InputAnswer)
                        Case 0, 1, 2
                            CarrierValueHex = StrDup(2 - Len(InputAnswer), "0") & InputAnswer
                            CarrierValue = CShort(Val(CarrierValueHex))
                            Exit Do
                        Case Else
                            IntResponse = MsgBox("Invalid CARRIER Value", MsgBoxStyle.Critical, "Error")
                    End Select
                Loop
            Else
                ' Combo box entries carry the option as their first two characters, read as hex.
                CarrierValue = CShort(Hex2Dec(Mid(Me.ComboBoxCARRIER.Text, 1, 2), False))
            End If

            ' Keeps the binary digits from position 10 on and appends a 1, which sets the lowest
            ' bit of the byte sent. With a 16-character binary string, option 22 (34 =
            ' 0000000000100010) keeps "0100010", becomes "01000101", and is sent as 45.
            CarrierBinary = Dec2Bin(CarrierValue)
            CarrierBinary = Mid(CarrierBinary, 10)
            CarrierBinary = CarrierBinary & "1"
            HexIn = Dec2Hex(Bin2Dec(CarrierBinary), 1)

            ' The data sequence must fill the MaxLength set by the combo box handler exactly (112
            ' characters). Shorter or longer text stops the send.
            If Me.TextBoxCARRIERDataSequence.Enabled = True Then
                If Len(Me.TextBoxCARRIERDataSequence.Text) <> Me.TextBoxCARRIERDataSequence.MaxLength Then
                    IntResponse = MsgBox("Invalid Data Sequence Value.  Value must be 56 bytes of HEX data", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    HexIn = HexIn & Me.TextBoxCARRIERDataSequence.Text
                End If
            End If

            ' With SYN_ATTN checked, the frame goes out as CARRIER_SYN_ATTN. The dynamic power
            ' fields are ignored.
            If Me.CheckBoxCARRIER_SYN_ATTN.Checked Then
                ' In dBm mode the PA level is typed hex of at most four characters, passed through
                ' EnsureStringLength. Otherwise it must be a PA index from 0 to 19, converted to
                ' one hex byte.
                If Me.CheckBoxCarrierSynAttnPALevelDBM.Checked Then
                    If Len(Me.TextBoxCarrierSynAttnPALevel.Text) > 4 Then
                        MsgBox("Invalid PA Level.  Value must be 2 bytes of HEX data", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    Else
                        CarrierSynAttnPALevel = EnsureStringLength(Me.TextBoxCarrierSynAttnPALevel.Text, 2, -1)
                    End If
                Else
                    If Val(Me.TextBoxCarrierSynAttnPALevel.Text) > 19 Or Val(Me.TextBoxCarrierSynAttnPALevel.Text) < 0 Then
                        MsgBox("Invalid PA Level.  Value must be between 0 and 19", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    Else
                        CarrierSynAttnPALevel = Dec2Hex(Val(Me.TextBoxCarrierSynAttnPALevel.Text), 1)
                    End If
                End If
                ' The channel is written as two hex bytes followed by a 00 byte. CDbl throws on
                ' empty or non-numeric text, which lands in the Catch and nothing is sent.
                CarrierSynAttnChan = Dec2Hex(CDbl(Me.TextBoxCARRIER_SYN_ATTNChannel.Text), 2) & "00"
                ' Field order is option byte, optional data sequence, channel, 00, PA level.
                HexIn = HexIn & CarrierSynAttnChan & CarrierSynAttnPALevel
                Call CommP2K("CARRIER_SYN_ATTN", AnsP2K, HexIn, "", True)

            Else
                ' Dynamic power fields are appended only when their box is checked. Otherwise the
                ' plain option frame is sent as CARRIER.
                If Me.CheckBoxCARRIERDynamicPower.Checked Then
                    CarrierDynPwrNmbrBursts = Dec2Hex(Val(Me.TextBoxCARRIERDynamicPowerNmbrBursts.Text), 1)
                    ' AFC activated is encoded as 00 and deactivated as 01. If neither radio
                    ' button is checked, no AFC byte is added.
                    If RadioButtonCARRIERDynamicPowerAFCActivated.Checked Then
                        CarrierDynPwrAFC = "00"
                    End If
                    If Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Checked Then
                        CarrierDynPwrAFC = "01"
                    End If

                    ' In dBm mode both the PA level and the step power are limited to four hex
                    ' characters. In index mode only the PA level is range-checked, and both are
                    ' converted to one hex byte.
                    If Me.CheckBoxDynamicPowerPALevelDBM.Checked Then
                        If Len(Me.TextBoxDynamicPowerPALevel.Text) > 4 Then
                            MsgBox("Invalid PA Level.  Value must be 2 bytes of HEX data", MsgBoxStyle.Critical, "Error")
                            Exit Sub
                        ElseIf Len(Me.TextBoxCARRIERDynamicPowerStepPower.Text) > 4 Then
                            MsgBox("Invalid Step Power.  Value must be 2 bytes of HEX data", MsgBoxStyle.Critical, "Error")
                            Exit Sub
                        Else
                            CarrierDynPwrPALevel = EnsureStringLength(Me.TextBoxDynamicPowerPALevel.Text, 2, -1)
                            CarrierDynPwrStepPwr = EnsureStringLength(Me.TextBoxCARRIERDynamicPowerStepPower.Text, 2, -1)
                        End If
                    Else
                        If Val(Me.TextBoxDynamicPowerPALevel.Text) > 19 Or Val(Me.TextBoxDynamicPowerPALevel.Text) < 0 Then
                            MsgBox("Invalid PA Level.  Value must be between 0 and 19", MsgBoxStyle.Critical, "Error")
                            Exit Sub
                        Else
                            CarrierDynPwrPALevel = Dec2Hex(Val(Me.TextBoxDynamicPowerPALevel.Text), 1)
                            CarrierDynPwrStepPwr = Dec2Hex(Val(Me.TextBoxCARRIERDynamicPowerStepPower.Text), 1)
                        End If
                    End If
                    ' Dynamic power order is burst count, step power, AFC, PA level.
                    HexIn = HexIn & CarrierDynPwrNmbrBursts & CarrierDynPwrStepPwr & CarrierDynPwrAFC & CarrierDynPwrPALevel
                End If
                Call CommP2K("CARRIER", AnsP2K, HexIn, "", True)
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Empties the PHASE data box without sending anything.
    ''' </summary>
    Private Sub ButtonPHASEClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPHASEClear.Click
        Try

            Me.TextBoxPHASEData.Text = ""

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sets or gets a PHASE record. The frame is a two-byte parameter, one byte packing action and
    ''' record number, and, for a set, the hex data from the text box.
    ''' </summary>
    Private Sub ButtonPHASE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPHASE.Click
        Try

            Dim PHASEData As String
            Dim PHASEAction As String
            Dim PHASERecordHex As String
            Dim PHASERecordBin As String
            Dim TextBoxData As String
            Dim Count As Integer
            Dim PHASERecordNmbr As Integer

            Dim data As String
            Dim x As Integer
            Dim y As Integer
            Dim z As Integer
            Dim j As Integer
            Dim Rows As Integer
            Dim LengthStr As Integer
            Dim leftVar As String
            Dim commaCheck As Boolean

            PHASEData = ""
            PHASEAction = ""
            PHASERecordHex = ""
            PHASERecordBin = ""
            TextBoxData = ""
            data = ""
            leftVar = ""

            ' Set is written as "00" and get as "01". These two characters later become the top
            ' two bits of the record byte. If neither button is checked, no Select Case branch
            ' below matches and nothing is sent.
            If Me.RadioButtonPHASESet.Checked Then
                PHASEAction = "00"
            End If
            If Me.RadioButtonPHASEGet.Checked Then
                PHASEAction = "01"
            End If

            If Me.ComboBoxPHASE.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PHASE Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf Mid(Me.ComboBoxPHASE.Text, 1, 4) = "9999" Then
PhaseParameterManualEntry:
                ' Any entry whose length is not four shows an error and jumps back through the
                ' label to prompt again. A blank answer exits.
                Do
                    InputAnswer = InputBox("Enter PHASE Parameter (2 Bytes Hex)", "PHASE Parameter Manual Entry")
                    If InputAnswer = "" Then Exit Sub
                    Select Case Len(InputAnswer)
                        Case 4
                            PHASEData = InputAnswer
                        Case Else
                            IntResponse = MsgBox("Invalid PHASE Parameter Value.  Must be a 2 byte hex value.", MsgBoxStyle.Critical, "Error")
                            GoTo PhaseParameterManualEntry
                    End Select
                Loop Until Len(InputAnswer) = 4
            Else
                PHASEData = Mid(Me.ComboBoxPHASE.Text, 1, 4)
            End If

            ' Val yields 0 for empty or non-numeric text, so record 0 is used in that case.
            PHASERecordNmbr = CInt(Val(TextBoxPHASERecordNumber.Text))
            If PHASERecordNmbr > 15 Then
                IntResponse = MsgBox("Invalid PHASE Record Number.  Must be between 0 and 15.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The record byte is action bits, then characters 14 to 16 of Dec2Bin (the low three
            ' bits), then 000 or 100 to mark records 8 to 15. Record 13 on a set gives 00 101 100
            ' = 2C, and on a get gives 01 101 100 = 6C.
            If PHASERecordNmbr <= 7 Then
                PHASERecordBin = PHASEAction & Mid(Dec2Bin(PHASERecordNmbr), 14, 3) & "000"
            Else
                PHASERecordBin = PHASEAction & Mid(Dec2Bin(PHASERecordNmbr), 14, 3) & "100"
            End If

            PHASERecordHex = Dec2Hex(Bin2Dec(PHASERecordBin), 1)

            Select Case PHASEAction
                Case "00"
                    TextBoxData = Me.TextBoxPHASEData.Text
                    ' Unless the formatted box is checked, the typed data is compacted before
                    ' sending. Spaces, line feeds and carriage returns are removed, so "12 34"
                    ' followed by a new line is sent as "1234".
                    If Me.CheckBoxPHASEFormatted.Checked = False Then
                        commaCheck = True
                        ' Each pass removes the first whitespace character found and restarts the
                        ' scan, because the string and its length change. The loop ends after a
                        ' pass that finds none.
                        Do While commaCheck = True
                            commaCheck = False
                            TextBoxData = Trim(TextBoxData)

                            LengthStr = Len(TextBoxData)

                            Count = 0
                            Do While Count <= LengthStr
                                Count = Count + 1

                                If Mid(TextBoxData, Count, 1) = " " Or Mid(TextBoxData, Count, 1) = Chr(10) Or Mid(TextBoxData, Count, 1) = Chr(13) Then

                                    TextBoxData = (Mid(TextBoxData, 1, Count - 1) & Mid(TextBoxData, Count + 1, LengthStr))
                                    commaCheck = True
                                    Exit Do

                                End If

                            Loop
                        Loop
                    End If

                    ' For a set, the compacted data follows the parameter and record byte.
                    Call CommP2K("PHASE", AnsP2K, PHASEData & PHASERecordHex & TextBoxData, "", True)

                Case "01"
                    ' For a get, an empty HexOut leaves the text box untouched.
                    Call CommP2K("PHASE", AnsP2K, PHASEData & PHASERecordHex, HexOut, True)
                    If HexOut <> "" Then
                        ' Drops the first two hex characters (one byte) of the reply before
                        ' display.
                        HexOut = Mid(HexOut, 3, Len(HexOut) - 2)
                        x = Len(HexOut)
                        ' Rows hold 32 hex characters (16 bytes) each, rounded up. A 70-character
                        ' reply gives 2 full rows plus a third holding 6 characters.
                        Rows = CInt(Int(x / (16 * 2)))
                        y = x Mod (16 * 2)
                        If y <> 0 Then Rows = Rows + 1

                        Me.TextBoxPHASEData.Text = ""

                        If Me.CheckBoxPHASEFormatted.Checked = False Then
                            ' Each row prints as eight 4-character groups separated by two spaces.
                            ' In a short last row, groups past the end come back empty from Mid.
                            For z = 1 To Rows
                                data = Mid(HexOut, ((z - 1) * 16 * 2) + 1, (16 * 2))
                                leftVar = ""
                                For j = 1 To 8
                                    If j = 1 Then
                                        leftVar = Mid(data, ((j - 1) * 4) + 1, 4)
                                    Else
                                        leftVar = leftVar & "  " & Mid(data, ((j - 1) * 4) + 1, 4)
                                    End If
                                Next
                                Me.TextBoxPHASEData.Text = Me.TextBoxPHASEData.Text & leftVar & vbCrLf
                            Next
                        Else
                            ' In formatted mode the reply is shown as one unbroken string, the
                            ' same form a set expects when the formatted box is checked.
                            Me.TextBoxPHASEData.Text = HexOut
                        End If
                    End If
            End Select

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sends SET_RF_PWR with one PA level. The level follows the same dBm-hex or 0 to 19 index
    ''' rules as the CARRIER PA fields.
    ''' </summary>
    Private Sub ButtonSET_RF_PWR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSET_RF_PWR.Click
        Try

            Dim SetRFPwrPALevel As String

            SetRFPwrPALevel = ""

            If Me.CheckBoxSetRfPowerPALevelDBM.Checked Then
                If Len(Me.TextBoxSetRFPowerPALevel.Text) > 4 Then
                    MsgBox("Invalid PA Level.  Value must be 2 bytes of HEX data", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    SetRFPwrPALevel = EnsureStringLength(Me.TextBoxSetRFPowerPALevel.Text, 2, -1)
                End If
            Else
                If Val(Me.TextBoxSetRFPowerPALevel.Text) > 19 Or Val(Me.TextBoxSetRFPowerPALevel.Text) < 0 Then
                    MsgBox("Invalid PA Level.  Value must be between 0 and 19", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    SetRFPwrPALevel = Dec2Hex(Val(Me.TextBoxSetRFPowerPALevel.Text), 1)
                End If
            End If

            Call CommP2K("SET_RF_PWR", AnsP2K, SetRFPwrPALevel, "", True)

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Resets both EGPM buttons, sends EGPM 01, and marks Enable green when the reply is 00 or 01,
    ''' red otherwise. The raw reply is shown as the status.
    ''' </summary>
    Private Sub ButtonEGPMEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEGPMEnable.Click
        Try

            Me.ButtonEGPMEnable.BackColor = ButtonColorOrig
            Me.ButtonEGPMDisable.BackColor = ButtonColorOrig

            Call CommP2K("EGPM", AnsP2K, "01", HexOut, True)
            If HexOut = "00" Or HexOut = "01" Then
                Me.ButtonEGPMEnable.BackColor = ButtonColorGreen
            Else
                Me.ButtonEGPMEnable.BackColor = ButtonColorRed
            End If

            Me.LabelEGPMStatus.Text = "Status: " & HexOut

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sends EGPM 00. Here replies 00 or 02 count as success and turn Disable green.
    ''' </summary>
    Private Sub ButtonEGPMDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEGPMDisable.Click
        Try

            Me.ButtonEGPMEnable.BackColor = ButtonColorOrig
            Me.ButtonEGPMDisable.BackColor = ButtonColorOrig

            Call CommP2K("EGPM", AnsP2K, "00", HexOut, True)

            If HexOut = "00" Or HexOut = "02" Then
                Me.ButtonEGPMDisable.BackColor = ButtonColorGreen
            Else
                Me.ButtonEGPMDisable.BackColor = ButtonColorRed
            End If

            Me.LabelEGPMStatus.Text = "Status: " & HexOut

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Starts TLPB with the frame 40, a two-byte channel, a one-byte PA level from the numeric
    ''' control, and an optional timeslot byte.
    ''' </summary>
    Private Sub ButtonTLPBStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTLPBStart.Click
        Try

            Dim tlpb_channel As String
            Dim tlpb_pa_level As String
            Dim tlpb_timeslot As String
            tlpb_timeslot = ""
            tlpb_channel = ""
            tlpb_pa_level = ""

            Me.ButtonTLPBStart.BackColor = ButtonColorOrig
            Me.ButtonTLPBStop.BackColor = ButtonColorOrig

            tlpb_channel = Dec2Hex(Val(Me.TextBoxTLPBChannel.Text), 2)
            tlpb_pa_level = Dec2Hex(Val(Me.NumericUpDownTLPBPALevel.Value), 1)

            ' Only the exact texts "1" to "8" become timeslot bytes 01 to 08. Any other text,
            ' including "01", leaves the timeslot out of the frame.
            If Me.TextBoxTLPBTimeSlot.Text = "" Then
                tlpb_timeslot = ""
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "1" Then
                tlpb_timeslot = "01"
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "2" Then
                tlpb_timeslot = "02"
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "3" Then
                tlpb_timeslot = "03"
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "4" Then
                tlpb_timeslot = "04"
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "5" Then
                tlpb_timeslot = "05"
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "6" Then
                tlpb_timeslot = "06"
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "7" Then
                tlpb_timeslot = "07"
            ElseIf Me.TextBoxTLPBTimeSlot.Text = "8" Then
                tlpb_timeslot = "08"
            End If

            Call CommP2K("TLPB", AnsP2K, "40" & tlpb_channel & tlpb_pa_level & tlpb_timeslot, "", True)

            ' Start turns green only when AnsP2K equals TCSuccess_NoDataP2K.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                Me.ButtonTLPBStart.BackColor = ButtonColorGreen
            Else
                Me.ButtonTLPBStart.BackColor = ButtonColorRed
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Stops TLPB with an all-zero frame. It is ten zero digits when the timeslot box has text and
    ''' eight otherwise, one byte longer exactly when a timeslot is given.
    ''' </summary>
    Private Sub ButtonTLPBStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTLPBStop.Click
        Try

            Me.ButtonTLPBStart.BackColor = ButtonColorOrig
            Me.ButtonTLPBStop.BackColor = ButtonColorOrig

            If Me.TextBoxTLPBTimeSlot.Text <> "" Then
                HexIn = "0000000000"
            Else
                HexIn = "00000000"
            End If

            Call CommP2K("TLPB", AnsP2K, HexIn, "", True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                Me.ButtonTLPBStop.BackColor = ButtonColorGreen
            Else
                Me.ButtonTLPBStop.BackColor = ButtonColorRed
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Initialises SCMP with action byte 00 followed by the channel as two hex bytes. The Init
    ''' button colour reflects whether the status was TCSuccess_NoDataP2K.
    ''' </summary>
    Private Sub ButtonSCMPInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSCMPInit.Click
        Try

            Dim Str2KParams As String

            Me.ButtonSCMPInit.BackColor = ButtonColorOrig
            Me.ButtonSCMPStop.BackColor = ButtonColorOrig


            ' Val yields 0 for an empty or non-numeric channel, so channel 0 is sent in that case.
            Str2KParams = Dec2Hex(Val(Me.TextBoxSCMPChannel.Text), 2)

            Call CommP2K("SCMP", AnsP2K, "00" & Str2KParams, "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                Me.ButtonSCMPInit.BackColor = ButtonColorGreen
            Else
                Me.ButtonSCMPInit.BackColor = ButtonColorRed
            End If


        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Stops SCMP with action byte 01 and a zero channel field. The Stop button turns green or red
    ''' from AnsP2K, as Init does.
    ''' </summary>
    Private Sub ButtonSCMPStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSCMPStop.Click
        Try

            Me.ButtonSCMPInit.BackColor = ButtonColorOrig
            Me.ButtonSCMPStop.BackColor = ButtonColorOrig

            Call CommP2K("SCMP", AnsP2K, "010000", "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                Me.ButtonSCMPStop.BackColor = ButtonColorGreen
            Else
                Me.ButtonSCMPStop.BackColor = ButtonColorRed
            End If

        Catch ex As Exception

            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub
End Class
