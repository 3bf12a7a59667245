' Event handlers on a radio test form turn combo-box choices, text-box values and input-dialog
' entries into hex-string payloads and send them through CommP2K under a command name such as
' "PHASE", "RQ" or "TLPB". The status comes back in the shared AnsP2K, and any reply comes back in
' the shared HexOut. Several handlers share the form-level HexIn, InputAnswer and IntResponse, so
' they rely on each click running to completion before the next. Start/stop pairs reset both
' buttons and then colour the pressed one green or red by comparing AnsP2K with
' TCSuccess_NoDataP2K. BER polling loops on the Stop_RQBER_Polling flag and pumps messages so the
' off button can end the loop.
Partial Class FormCommon_P2K_1
    Inherits System.Windows.Forms.Form

#Region " Declarations "

#Region " Windows Form Designer generated code "

#End Region

#End Region

#Region " Subroutines and Functions "

#Region " PHONE Feature Controls "

    ''' <summary>
    ''' Reads or writes one PHASE record; the payload is the 4-char parameter, one byte built from
    ''' the operation and record number, and for writes the data text.
    ''' </summary>
    Private Sub ButtonPHASE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPHASE.Click
        Try
            Dim TData, ParamInputValue, QPData, HexRecordNumber As String
            Dim RecordNumber As Integer
            Dim FormattedHexIn As String
            Dim Length, SpaceLoop, RowPad As Integer
            Dim RowData, TexBlock As String
            Dim j, k As Integer
            Dim RemainingHex As Integer

            TData = "" : ParamInputValue = "" : QPData = ""
            FormattedHexIn = "" : HexRecordNumber = "" : RowData = "" : TexBlock = ""

            ' If neither radio button is checked, ParamInputValue stays "" and the Select Case
            ' below matches no branch, so nothing is sent.
            If RadioButtonPHASESet.Checked Then
                ParamInputValue = "00"
            End If

            If RadioButtonPHASEGet.Checked Then
                ParamInputValue = "01"
            End If

            If ComboBoxPHASE.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PHASE Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Combo entries begin with a 4-char parameter code, and the code "9999" asks for
            ' manual entry instead.
            Select Case Mid(ComboBoxPHASE.Text, 1, 4)
                Case "9999"
Start_Manual_Entry:
                    ' Cancel or an empty answer leaves the handler; otherwise only the length (4
                    ' chars) is checked, not whether the chars are hex, and a wrong length loops
                    ' back via GoTo.
                    InputAnswer = InputBox("Enter PHASE Parameter (2 Bytes Hex)", "PHASE Parameter Manual Entry", "", -1, -1)
                    If InputAnswer = "" Then Exit Sub
                    Length = Len(InputAnswer)
                    If Length = 4 Then
                        TData = InputAnswer
                        GoTo Exit_Manual_Entry
                    End If
                    IntResponse = MsgBox("Invalid PHASE Parameter Value.  Must be a 2 byte hex value.", _
                                        MsgBoxStyle.Critical, _
                                        "Error")
                    GoTo Start_Manual_Entry
' The label sits at the end of the "9999" branch, so a valid manual value in TData is kept and the
' Case Else line is skipped.
Exit_Manual_Entry:
                Case Else
                    TData = Mid(ComboBoxPHASE.Text, 1, 4)
            End Select

            ' Val turns non-numeric text into 0, and only values above 15 are rejected here.
            RecordNumber = Val(TextBoxPHASERecordNumber.Text)
            If RecordNumber > 15 Then
                IntResponse = MsgBox("Invalid PHASE Record Number.  Must be between 0 and 15.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Builds 8 binary digits: the 2-digit operation, characters 14 to 16 of the Dec2Bin
            ' string, then "000" for records 0-7 or "100" for 8-15; the line after the End If
            ' converts this bit string into the hex record byte QPData.
            If RecordNumber <= 7 Then
                '' Address Must be in range 0000-000B
                HexRecordNumber = ParamInputValue & Mid(Dec2Bin(RecordNumber), 14, 3) + "000"
            Else
                HexRecordNumber = ParamInputValue & Mid(Dec2Bin(RecordNumber), 14, 3) + "100"
            End If
            'now in binary
            QPData = Dec2Hex(Bin2Dec(HexRecordNumber), 1)

            Select Case ParamInputValue
                Case "00"
                    FormattedHexIn = TextBoxPHASEData.Text
                    ' With the box unchecked, spaces, CR and LF are stripped from the data before
                    ' sending; tabs and other characters stay.
                    If CheckBoxPHASEFormatted.Checked = False Then

                        ' k works as a flag, and after each removal GoTo restarts the outer pass
                        ' because the string has shifted; passes repeat until a full scan removes
                        ' nothing, so "0A 1B" + vbCrLf becomes "0A1B".
                        k = 1
                        Do While k
                            k = 0
                            FormattedHexIn = Trim(FormattedHexIn)
                            Length = Len(FormattedHexIn)
                            SpaceLoop = 0
                            Do Until SpaceLoop > Length
                                SpaceLoop = SpaceLoop + 1
                                If Mid(FormattedHexIn, SpaceLoop, 1) = " " Or _
                                    Mid(FormattedHexIn, SpaceLoop, 1) = vbLf Or _
                                    Mid(FormattedHexIn, SpaceLoop, 1) = vbCr Then
                                    FormattedHexIn = Mid(FormattedHexIn, 1, SpaceLoop - 1) & Mid(FormattedHexIn, SpaceLoop + 1, Length)
                                    k = 1
                                    GoTo BackUpThroughFile
                                End If
                            Loop
BackUpThroughFile:
                        Loop
                    End If

                    ' Write: no reply is requested, so an empty string is passed for the output.
                    Call CommP2K("PHASE", AnsP2K, TData & QPData & FormattedHexIn, "", True)

                Case "01"
                    ' Read: the reply arrives in HexOut, and its first two characters are dropped
                    ' below before display.
                    Call CommP2K("PHASE", AnsP2K, TData & QPData, HexOut, True)
                    If HexOut <> "" Then
                        HexOut = Mid(HexOut, 3, Len(HexOut) - 2)
                        Length = Len(HexOut)
                        ' The row count rounds up to whole rows of 32 hex chars; for example 40
                        ' chars gives Int(1.25)=1 plus 1 for the remainder of 8, so 2 rows.
                        RowPad = Int(Length / 32)
                        RemainingHex = Length Mod 32
                        If RemainingHex <> 0 Then
                            RowPad = RowPad + 1
                        End If
                        TextBoxPHASEData.Text = ""
                        If CheckBoxPHASEFormatted.Checked = False Then
                            For k = 1 To RowPad
                                ' Each row splits into 8 groups of 4 chars joined by two spaces;
                                ' in a short last row Mid returns "" for the missing groups,
                                ' leaving trailing separators.
                                RowData = Mid(HexOut, (k - 1) * 32 + 1, 32)
                                TexBlock = ""
                                For j = 1 To 8
                                    If j = 1 Then
                                        TexBlock = Mid(RowData, ((j - 1) * 4) + 1, 4)
                                    Else
                                        TexBlock = TexBlock & "  " & Mid(RowData, ((j - 1) * 4) + 1, 4)
                                    End If
                                Next j

                                TextBoxPHASEData.Text = TextBoxPHASEData.Text & TexBlock & vbCrLf
                            Next k
                        Else
                            ' With the box checked, the reply is shown as one unbroken hex string.
                            TextBoxPHASEData.Text = HexOut
                        End If

                    End If

            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonPHASEClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPHASEClear.Click
        Try
            TextBoxPHASEData.Text = ""
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region " DATA Feature Controls "

    ''' <summary>
    ''' Sends a 1-byte RQ parameter followed by the data box text, and shows the reply in that same
    ''' box.
    ''' </summary>
    Private Sub ButtonRQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQ.Click
        Try
            If ComboBoxRQ.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RQ Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' A code of "99" opens a manual-entry loop that accepts only a 2-char answer; cancel
            ' or empty leaves the handler.
            Select Case Mid(ComboBoxRQ.Text, 1, 2)
                Case "99"
Start_Manual_Entry:
                    InputAnswer = InputBox("Enter RQ Parameter (1 Byte Hex)", "RQ Parameter Manual Entry", "", -1, -1)

                    If InputAnswer = "" Then Exit Sub

                    Select Case Len(InputAnswer)
                        Case 2
                            HexIn = InputAnswer
                            GoTo Exit_Manual_Entry
                        Case Else
                            IntResponse = MsgBox("Invalid RQ Parameter Value", MsgBoxStyle.Critical, "Error")
                            GoTo Start_Manual_Entry
                    End Select

Exit_Manual_Entry:
                    ' The data text is appended as typed, with no hex or length check.
                    HexIn = HexIn & TextBoxRQData.Text
                Case Else
                    HexIn = Mid(ComboBoxRQ.Text, 1, 2) & TextBoxRQData.Text
            End Select

            Call CommP2K("RQ", AnsP2K, HexIn, HexOut, True)
            ' The reply replaces the data box only on TCSuccess_NoDataP2K; on any other status the
            ' box keeps the text that was sent.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                'ok
                TextBoxRQData.Text = HexOut
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Polls RQBER about once per Wait_Monitor(1) interval until the off button sets
    ''' Stop_RQBER_Polling.
    ''' </summary>
    Private Sub ButtonRQBERPollOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQBERPollOn.Click
        Try
            ButtonRQBERPollOn.BackColor = ButtonColorGreen
            ButtonRQBERPollOff.BackColor = ButtonColorOrig

            ' Clearing the flag first lets a poll start again after an earlier stop.
            Stop_RQBER_Polling = False

            Do Until Stop_RQBER_Polling = True
                ' ButtonRQBER_Click never reads its sender, so the object passed here does not
                ' affect the result.
                Call ButtonRQBER_Click(Form3GSM_GSM_3Ptr, New System.EventArgs())
                ' DoEvents is what lets the off-button click be handled inside this loop; without
                ' it the flag would never change and the form would stay frozen.
                System.Windows.Forms.Application.DoEvents()
                Wait_Monitor(1)
            Loop

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRQBERPollOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQBERPollOff.Click
        Try
            ' Setting the flag ends the polling loop after the poll in progress and its wait have
            ' finished.
            Stop_RQBER_Polling = True
            ButtonRQBERPollOn.BackColor = ButtonColorOrig
            ButtonRQBERPollOff.BackColor = ButtonColorGreen
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches bit-error counters and derives error percentages from them.
    ''' </summary>
    Private Sub ButtonRQBER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRQBER.Click
        Try
            'get RQBER values
            Call CommP2K("RQBER", AnsP2K, "", HexOut, True)

            ' Only a 24-char reply is parsed, as three 8-hex-digit counters: frames collected,
            ' frames in error, and bits in error; any other length leaves the boxes unchanged.
            If Len(HexOut) = 24 Then
                TextBoxRQBERFramesCollected.Text = Hex2Dec(Mid(HexOut, 1, 8), False)
                TextBoxRQBERFramesError.Text = Hex2Dec(Mid(HexOut, 9, 8), False)
                TextBoxRQBERBits.Text = Hex2Dec(Mid(HexOut, 17, 8), False)
                ' For example, 5 errored frames out of 100 gives 5, and 100 frames × 244 = 24400
                ' bits, so 122 bit errors gives 0.5; with zero frames the floating division gives
                ' NaN or infinity instead of raising an error.
                TextBoxRQBERFramesInErrorPercent.Text = Val(TextBoxRQBERFramesError.Text) / Val(TextBoxRQBERFramesCollected.Text) * 100
                TextBoxRQBERBitsCollected.Text = Val(TextBoxRQBERFramesCollected.Text) * 244
                TextBoxRQBERBitsInErrorPercent.Text = Val(TextBoxRQBERBits.Text) / Val(TextBoxRQBERBitsCollected.Text) * 100
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonRSSI_RSCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRSSI_RSCP.Click
        Try
            If ComboBoxRSSI_RSCP.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RSSI_RSCP", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The first two characters of the combo text form the whole payload.
            Call CommP2K("RSSI_RSCP", AnsP2K, Mid(ComboBoxRSSI_RSCP.Text, 1, 2), HexOut, True)

            ' The reply is shown whatever status AnsP2K reports.
            TextBoxRSSI_RSCP.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region " Rx CON_MEAS Feature Controls "

    Private Sub ButtonSCMPInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSCMPInit.Click
        Dim HexChannel As String
        Try
            ' Both buttons are reset first, so only the outcome of this latest SCMP command is
            ' shown in colour.
            ButtonSCMPInit.BackColor = ButtonColorOrig
            ButtonSCMPStop.BackColor = ButtonColorOrig
            HexChannel = Dec2Hex(Val(TextBoxSCMPChannel.Text), 2)

            ' The leading "00" selects start, followed by the channel converted from decimal to
            ' hex.
            Call CommP2K("SCMP", AnsP2K, "00" & HexChannel, "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ButtonSCMPInit.BackColor = ButtonColorGreen
            Else
                ButtonSCMPInit.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSCMPStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSCMPStop.Click
        Try
            ButtonSCMPInit.BackColor = ButtonColorOrig
            ButtonSCMPStop.BackColor = ButtonColorOrig

            ' Stop sends "01" with a zeroed channel field and no channel from the text box.
            Call CommP2K("SCMP", AnsP2K, "010000", "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ButtonSCMPStop.BackColor = ButtonColorGreen
            Else
                ButtonSCMPStop.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region " TEST PHONE Feature Controls "

    ''' <summary>
    ''' Sends the PA level either as hex typed by the user or as a decimal 0-19 converted to hex,
    ''' depending on the dBm checkbox.
    ''' </summary>
    Private Sub ButtonSET_RF_PWR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSET_RF_PWR.Click
        Try
            Dim HexPALevel As String
            HexPALevel = ""
            If CheckBoxSetRfPowerPALevelDBM.Checked = True Then
                '' Length of field = 1 Byte - value rep in 2 hex chars
                If Len(TextBoxSetRFPowerPALevel.Text) > 4 Then
                    MsgBox("Invalid PA Level.  Value must be 2 bytes of HEX data", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                '' Make sure it is two chars long
                HexPALevel = EnsureStringLength(TextBoxSetRFPowerPALevel.Text, 2, -1)
            Else
                ' Val of non-numeric text is 0, so such text passes this range check and is sent
                ' as level 0.
                If Val(TextBoxSetRFPowerPALevel.Text) > 19 Or Val(TextBoxSetRFPowerPALevel.Text) < 0 Then
                    MsgBox("Invalid PA Level.  Value must be between 0 and 19", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    HexPALevel = Dec2Hex(Val(TextBoxSetRFPowerPALevel.Text), 1)
                End If
            End If
            Call CommP2K("SET_RF_PWR", AnsP2K, HexPALevel, "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTLPBStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTLPBStart.Click
        Try
            Dim HexChannel, HexRFPowerLevel, HexTimeSlot As String
            HexTimeSlot = "" : HexChannel = "" : HexRFPowerLevel = ""

            ButtonTLPBStart.BackColor = ButtonColorOrig
            ButtonTLPBStop.BackColor = ButtonColorOrig

            ' The payload is "40", the channel, the PA level from the numeric control, and an
            ' optional time slot.
            HexChannel = Dec2Hex(Val(TextBoxTLPBChannel.Text), 2)

            '' must always be two bytes
            HexRFPowerLevel = Dec2Hex(Val(NumericUpDownTLPBPALevel.Value), 1)

            '' Must always be two bytes
            If TextBoxTLPBTimeSlot.Text = "" Then
                HexTimeSlot = ""
            End If
            ' Only the exact texts "1" to "8" produce a time-slot byte; any other text, such as
            ' "0", "9" or " 1", leaves HexTimeSlot empty and omits the field.
            If TextBoxTLPBTimeSlot.Text = "1" Then
                HexTimeSlot = "01"
            End If
            If TextBoxTLPBTimeSlot.Text = "2" Then
                HexTimeSlot = "02"
            End If
            If TextBoxTLPBTimeSlot.Text = "3" Then
                HexTimeSlot = "03"
            End If
            If TextBoxTLPBTimeSlot.Text = "4" Then
                HexTimeSlot = "04"
            End If
            If TextBoxTLPBTimeSlot.Text = "5" Then
                HexTimeSlot = "05"
            End If
            If TextBoxTLPBTimeSlot.Text = "6" Then
                HexTimeSlot = "06"
            End If
            If TextBoxTLPBTimeSlot.Text = "7" Then
                HexTimeSlot = "07"
            End If
            If TextBoxTLPBTimeSlot.Text = "8" Then
                HexTimeSlot = "08"
            End If

            Call CommP2K("TLPB", AnsP2K, "40" & HexChannel & HexRFPowerLevel & HexTimeSlot, "", True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ButtonTLPBStart.BackColor = ButtonColorGreen
            Else
                ButtonTLPBStart.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonTLPBStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTLPBStop.Click
        Try
            ButtonTLPBStart.BackColor = ButtonColorOrig
            ButtonTLPBStop.BackColor = ButtonColorOrig

            ' The stop payload is all zeros, ten chars when the time-slot box has text and eight
            ' otherwise, so it has the same length as a start payload with or without a time slot.
            If TextBoxTLPBTimeSlot.Text <> "" Then
                HexIn = "0000000000"
            Else
                HexIn = "00000000"
            End If

            Call CommP2K("TLPB", AnsP2K, HexIn, "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ButtonTLPBStop.BackColor = ButtonColorGreen
            Else
                ButtonTLPBStop.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes data to a 1-byte address picked from the combo box or entered manually.
    ''' </summary>
    Private Sub ButtonWRITE_DA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWRITE_DA.Click
        Dim Loop_Var1, WriteDAMACAddress As String
        Dim MaxHexDigits, MinHexDigits As Integer
        Try
            If ComboBoxWRITE_DA.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WRITE_DA Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Select Case Mid(ComboBoxWRITE_DA.Text, 1, 2)
                Case "99"
Start_Manual_Entry:
                    ' Manual entry accepts only a 2-char answer and loops until it gets one or the
                    ' user cancels.
                    InputAnswer = InputBox("Enter WRITE_DA Parameter (1 Byte Hex)", "WRITE_DA Parameter Manual Entry", "", -1, -1)

                    If InputAnswer = "" Then Exit Sub

                    Select Case Len(InputAnswer)
                        Case 2
                            WriteDAMACAddress = InputAnswer
                            GoTo Exit_Manual_Entry
                        Case Else
                            IntResponse = MsgBox("Invalid WRITE_DA Parameter Value", MsgBoxStyle.Critical, "Error")
                            GoTo Start_Manual_Entry
                    End Select

Exit_Manual_Entry:
                Case Else
                    WriteDAMACAddress = Mid(ComboBoxWRITE_DA.Text, 1, 2)
            End Select

            '' P2K Layer 2 Spec Section 12.3.3.4
            '' (5.7.3)
            Loop_Var1 = WriteDAMACAddress 'field 1

            ' Addresses "12" and "13" take exactly 4 hex digits of data, and every other address
            ' takes 2 to 16.
            Select Case Loop_Var1
                Case "12", "13"
                    MinHexDigits = 4
                    MaxHexDigits = 4
                Case Else
                    MinHexDigits = 2
                    MaxHexDigits = 16
            End Select

            ' The check counts characters only, so a 3-digit value passes for other addresses even
            ' though it is not whole bytes.
            If Len(TextBoxWRITE_DAData.Text) < MinHexDigits Or Len(TextBoxWRITE_DAData.Text) > MaxHexDigits Then
                IntResponse = MsgBox("Incorrect Number of Data Bytes for WRITE_DA Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' HexIn is the shared form-level field, overwritten here with address followed by
            ' data.
            HexIn = WriteDAMACAddress & TextBoxWRITE_DAData.Text
            Call CommP2K("WRITE_DA", AnsP2K, HexIn, "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#End Region

End Class
