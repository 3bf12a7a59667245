' Sends test commands to a radio from form controls. Each button handler reads combo boxes, text
' boxes and check boxes, builds a hex parameter string and passes it to CommP2K with a command
' name. Results come back through the shared AnsP2K and HexOut variables, which the handlers use
' to colour buttons or fill text boxes. The carrier commands do the most work:
' ButtonCarrierOn_Click builds HexIn from an option byte plus an optional data sequence and either
' SYN_ATTN or dynamic power fields. The selection and check-box handlers enable those fields and
' keep the two modes from being checked together. Every handler catches exceptions and hands them
' to ErrorHandler, so a failed conversion ends the click at that point.
Partial Friend Class FormCommon_P2K_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables the data sequence field only for carrier options whose text starts with "22", and
    ''' sets its length limit. ButtonCarrierOn_Click reads that limit when it checks the entered
    ''' data.
    ''' </summary>
    Private Sub ComboBoxCARRIER_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCARRIER.SelectedIndexChanged
        Try
            ' The handler can fire while the form is still being set up, before
            ' FormCommon_P2K_1Ptr is assigned, so it does nothing until then.
            If FormCommon_P2K_1Ptr Is Nothing Then
                Exit Sub
            End If
            If ComboBoxCARRIER.SelectedIndex = -1 Then Exit Sub
            Dim tmpOption As String
            ' Resets the limit to 4 on every change, so a previous "22" selection does not leave
            ' the larger limit behind.
            TextBoxCARRIERDataSequence.MaxLength = 4
            tmpOption = Mid(ComboBoxCARRIER.Text, 1, 2)
            Select Case tmpOption
                Case "22"
                    LabelCARRIERDataSequence.Enabled = True
                    TextBoxCARRIERDataSequence.Enabled = True
                    ' 112 hex characters is the 56 bytes named in the validation message in
                    ' ButtonCarrierOn_Click.
                    TextBoxCARRIERDataSequence.MaxLength = 112
                Case Else
                    LabelCARRIERDataSequence.Enabled = False
                    TextBoxCARRIERDataSequence.Enabled = False
                    ' Clearing the text matters because a disabled box is skipped when the command
                    ' is built, and no stale data should remain if it is enabled again.
                    TextBoxCARRIERDataSequence.Text = ""
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the CARRIER (or CARRIER_SYN_ATTN) parameter in HexIn. It starts with one mode byte
    ''' made from the option, then adds the 56-byte data sequence for option 22. After that come
    ''' either the SYN_ATTN fields, which are sent under their own command, or the dynamic power
    ''' fields, which are added to the CARRIER command.
    ''' </summary>
    Private Sub ButtonCarrierOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCarrierOn.Click
        Try
            Dim HexS As String = ""
            Dim BinS As String
            Dim DecV As Short
            Dim tmpHex_Data As String = ""
            Dim tmpHex_PA_Level As String = ""
            Dim tmpHex_PA_LevelDataBurst As String = ""
            Dim tmpHex_Channel As String = ""
            Dim tmpHex_stepPower As String = ""
            Dim tmpHex_AFC As String = ""
            '*************************************************************************************************
            Select Case (ComboBoxCARRIER.SelectedIndex = -1)
                Case True
                    IntResponse = MsgBox("Not a Valid Selection for CARRIER Parameter", MsgBoxStyle.Critical, "Error")
                    Exit Sub
            End Select
            ' The first two characters of the combo box text are the option as a hex byte; "99"
            ' asks for the byte by hand instead.
            Select Case Mid(ComboBoxCARRIER.Text, 1, 2)
                Case "99"
VERIFY_VALUE_OPTION:
                    ' An empty answer (including Cancel) stops the click. Any answer longer than
                    ' two characters shows an error and returns to this prompt until a valid or
                    ' empty answer is given.
                    InputAnswer = InputBox("Enter CARRIER Option (1 Byte Hex)", "CARRIER Option Manual Entry", _
                        "", -1, -1)
                    Select Case InputAnswer
                        Case ""
                            Exit Sub
                        Case Else
                            Select Case Len(InputAnswer)
                                Case 2
                                    HexS = InputAnswer
                                Case 1
                                    ' A single hex digit is padded with a leading zero, so "5"
                                    ' becomes "05".
                                    HexS = "0" & InputAnswer
                                Case 0
                                    HexS = "00"
                                Case Else
                                    IntResponse = MsgBox("Invalid CARRIER Value", MsgBoxStyle.Critical, "Error")
                                    GoTo VERIFY_VALUE_OPTION
                            End Select
                    End Select
                    DecV = CShort(Hex2Dec(HexS, False))
                Case Else
                    DecV = CShort(Hex2Dec(Mid(ComboBoxCARRIER.Text, 1, 2), False))
            End Select
            ' The option byte is turned into a binary string, and only its tail is kept below.
            BinS = Dec2Bin(DecV)
            '*********************************************************************************************************
            '******************** This section adjust the 8 bit value for the "BUILD MODE" Byte ******
            '*********************************************************************************************************
            Select Case DecV
                ' Every value takes this branch, so tmpHex_Data is simply BinS.
                Case Else
                    tmpHex_Data = BinS
            End Select
            ' Drops the first nine characters and appends a 1 as the new lowest bit, so the
            ' remaining option bits move up one place. If Dec2Bin returns 16 characters, option 22
            ' hex (34) keeps its low seven bits 0100010, and appending 1 gives 01000101, which is
            ' 45 hex.
            tmpHex_Data = Mid(tmpHex_Data, 10)
            tmpHex_Data = tmpHex_Data & "1"
            ' The shifted value becomes the one-byte hex start of HexIn, and all later fields are
            ' appended after it.
            HexIn = Dec2Hex(Bin2Dec(tmpHex_Data), 1)
            '*********************************************************************************************************
            If TextBoxCARRIERDataSequence.Enabled = True Then
                Select Case Len(TextBoxCARRIERDataSequence.Text)
                    ' The text must be exactly MaxLength characters (112 for option 22), not
                    ' merely no longer than it.
                    Case Is <> TextBoxCARRIERDataSequence.MaxLength
                        IntResponse = MsgBox("Invalid Data Sequence Value.  Value must be 56 bytes of HEX data", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                End Select
                HexIn = HexIn & TextBoxCARRIERDataSequence.Text
            End If
            '*********************************************************************************************************
            '*************** SYN_ATTN  ****************************************************************
            '*********************************************************************************************************
            If CheckBoxCARRIER_SYN_ATTN.Checked = True Then
                ' With the dBm box checked, the PA level is taken as hex text of up to four
                ' characters and shaped by EnsureStringLength. Without it, the level is a decimal
                ' 0 to 19 that is converted to one hex byte.
                If CheckBoxCarrierSynAttnPALevelDBM.Checked = True Then
                    Select Case Len(TextBoxCarrierSynAttnPALevel.Text)
                        Case Is > 4
                            MsgBox("Invalid PA Level.  Value must be 2 bytes of HEX data", _
                                MsgBoxStyle.Critical, "Error")
                            Exit Sub
                    End Select
                    tmpHex_PA_Level = EnsureStringLength(TextBoxCarrierSynAttnPALevel.Text, 2, -1)
                Else
                    ' Val reads only the leading number, so text such as "7x" counts as 7 and
                    ' non-numeric text counts as 0.
                    If Val(TextBoxCarrierSynAttnPALevel.Text) > 19 Or Val(TextBoxCarrierSynAttnPALevel.Text) < 0 Then
                        MsgBox("Invalid PA Level.  Value must be between 0 and 19", _
                            MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    tmpHex_PA_Level = Dec2Hex(Val(TextBoxCarrierSynAttnPALevel.Text), 1)
                End If
                ' CDbl throws on non-numeric channel text, and ErrorHandler then ends the click
                ' before anything is sent. The channel is written as two bytes followed by a zero
                ' byte.
                tmpHex_Channel = Dec2Hex(CDbl(TextBoxCARRIER_SYN_ATTNChannel.Text), 2)
                tmpHex_Channel = tmpHex_Channel & "00"
                ' Field order after the mode byte and any data sequence is channel, 00, PA level.
                HexIn = HexIn & tmpHex_Channel & tmpHex_PA_Level
                CommP2K("CARRIER_SYN_ATTN", AnsP2K, HexIn, "", True)
                Exit Sub
            End If
            '*********************************************************************************************************
            '********************** CARRIER_DYNAMIC_POWER COMMAND ***************************************
            '*********************************************************************************************************
            If CheckBoxCARRIERDynamicPower.Checked = True Then
                ' The number of bursts is written as one hex byte.
                tmpHex_stepPower = Dec2Hex(Val(TextBoxCARRIERDynamicPowerNmbrBursts.Text), 1)
                ' AFC is 00 when activated and 01 when deactivated. If neither radio button is
                ' checked, the field stays empty and the parameter is shorter.
                If RadioButtonCARRIERDynamicPowerAFCActivated.Checked = True Then
                    tmpHex_AFC = "00"
                End If
                If RadioButtonCARRIERDynamicPowerAFCDeactivated.Checked = True Then
                    tmpHex_AFC = "01"
                End If
                ' The dBm box switches both the PA level and the step power between hex text and
                ' decimal entry. In decimal mode only the PA level is range-checked.
                If CheckBoxDynamicPowerPALevelDBM.Checked = True Then
                    Select Case Len(TextBoxDynamicPowerPALevel.Text)
                        Case Is > 4
                            MsgBox("Invalid PA Level.  Value must be 2 bytes of HEX data", _
                                MsgBoxStyle.Critical, "Error")
                            Exit Sub
                    End Select
                    Select Case Len(TextBoxCARRIERDynamicPowerStepPower.Text)
                        Case Is > 4
                            MsgBox("Invalid Step Power.  Value must be 2 bytes of HEX data", _
                                MsgBoxStyle.Critical, "Error")
                            Exit Sub
                    End Select
                    tmpHex_PA_Level = EnsureStringLength(TextBoxDynamicPowerPALevel.Text, 2, -1)
                    tmpHex_PA_LevelDataBurst = EnsureStringLength(TextBoxCARRIERDynamicPowerStepPower.Text, 2, -1)
                Else
                    If Val(TextBoxDynamicPowerPALevel.Text) > 19 Or Val(TextBoxDynamicPowerPALevel.Text) < 0 Then
                        MsgBox("Invalid PA Level.  Value must be between 0 and 19", _
                            MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    tmpHex_PA_Level = Dec2Hex(Val(TextBoxDynamicPowerPALevel.Text), 1)
                    tmpHex_PA_LevelDataBurst = Dec2Hex(Val(TextBoxCARRIERDynamicPowerStepPower.Text), 1)
                End If
                '*************************************************************************************************
                HexIn = HexIn & tmpHex_stepPower & tmpHex_PA_LevelDataBurst & tmpHex_AFC & tmpHex_PA_Level
                '*************************************************************************************************
            End If
            '*********************************************************************************************************
            '********************** CARRIER COMMAND
            '*********************************************************************************************************
            CommP2K("CARRIER", AnsP2K, HexIn, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Sends CARRIER with option 00, whatever the option, data or mode controls currently show.
    ''' </summary>
    Private Sub ButtonCARRIEROff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCARRIEROff.Click
        Try
            CommP2K("CARRIER", AnsP2K, "00", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Enables the SYN_ATTN inputs when checked and unchecks Dynamic Power, so at most one of the
    ''' two modes is active.
    ''' </summary>
    Private Sub CheckBoxCARRIER_SYN_ATTN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCARRIER_SYN_ATTN.CheckedChanged
        Try
            If FormCommon_P2K_1Ptr Is Nothing Then
                Exit Sub
            End If

            ' sender is typed as Object, so Checked is read through a late-bound call on the check
            ' box that raised the event.
            If sender.checked() = True Then
                ' Unchecking the other box raises its own CheckedChanged handler, and that handler
                ' disables its fields.
                CheckBoxCARRIERDynamicPower.Checked = False
                LabelCARRIER_SYN_ATTNPALevel.Enabled = True
                TextBoxCarrierSynAttnPALevel.Enabled = True
                CheckBoxCarrierSynAttnPALevelDBM.Enabled = True
                LabelCARRIER_SYN_ATTNChannel.Enabled = True
                TextBoxCARRIER_SYN_ATTNChannel.Enabled = True
            Else
                LabelCARRIER_SYN_ATTNPALevel.Enabled = False
                TextBoxCarrierSynAttnPALevel.Enabled = False
                CheckBoxCarrierSynAttnPALevelDBM.Enabled = False
                LabelCARRIER_SYN_ATTNChannel.Enabled = False
                TextBoxCARRIER_SYN_ATTNChannel.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the SYN_ATTN handler for the dynamic power inputs. When this box is checked,
    ''' SYN_ATTN is cleared, and that box's handler then disables its own fields.
    ''' </summary>
    Private Sub CheckBoxCARRIERDynamicPower_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCARRIERDynamicPower.CheckedChanged
        Try
            If FormCommon_P2K_1Ptr Is Nothing Then
                Exit Sub
            End If

            If sender.checked() = True Then
                CheckBoxCARRIER_SYN_ATTN.Checked = False
                LabelCARRIERDynamiPowerNmbrBursts.Enabled = True
                TextBoxCARRIERDynamicPowerNmbrBursts.Enabled = True
                LabelCARRIERDynamicPowerStepPower.Enabled = True
                TextBoxCARRIERDynamicPowerStepPower.Enabled = True
                RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = True
                RadioButtonCARRIERDynamicPowerAFCDeactivated.Enabled = True
                LabelCARRIERDynamicPowerPALevel.Enabled = True
                TextBoxDynamicPowerPALevel.Enabled = True
                CheckBoxDynamicPowerPALevelDBM.Enabled = True
            Else
                LabelCARRIERDynamiPowerNmbrBursts.Enabled = False
                TextBoxCARRIERDynamicPowerNmbrBursts.Enabled = False
                LabelCARRIERDynamicPowerStepPower.Enabled = False
                TextBoxCARRIERDynamicPowerStepPower.Enabled = False
                RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = False
                RadioButtonCARRIERDynamicPowerAFCDeactivated.Enabled = False
                LabelCARRIERDynamicPowerPALevel.Enabled = False
                TextBoxDynamicPowerPALevel.Enabled = False
                CheckBoxDynamicPowerPALevelDBM.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '**********************************************************
    'This is the AD_CONV Radio Command Test
    '**********************************************************
    Private Sub ButtonAD_CONV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAD_CONV.Click
        Try
            Dim tmphexin As String = ""
            '*******************************************************************************************
            '*****  Determine the combobox option selected  ********************************************
            '*******************************************************************************************
            Select Case (ComboBoxAD_CONV.SelectedIndex = -1)
                Case True
                    IntResponse = MsgBox("Not a Valid Selection for AD_CONV Parameter.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
            End Select
            '****************************************************
            tmphexin = Mid(ComboBoxAD_CONV.Text, 1, 4)
            Select Case tmphexin
                Case "9999"
AD_CONV_9999Option:
                    ' An empty answer stops the click. Any answer that is not exactly four
                    ' characters brings the prompt back, with no error message in between.
                    InputAnswer = InputBox("Enter the AD_CONV Parameter as a 2 byte hex value.",
                        "AD_CONV Parameter Manual Entry", "0000", -1, -1)
                    Select Case InputAnswer
                        Case ""
                            Exit Sub
                        Case Else
                            tmphexin = InputAnswer
                            Select Case Len(tmphexin)
                                Case Is <> 4
                                    GoTo AD_CONV_9999Option
                            End Select
                    End Select
            End Select
            '*******************************************************************************************
            '*******  Send the Command **************************************************************
            '*******************************************************************************************
            CommP2K("AD_CONV", AnsP2K, tmphexin, HexOut, True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                ' The 00FF parameter shows the reply as raw hex. Every other parameter shows it
                ' converted to decimal.
                If tmphexin = "00FF" Then
                    TextBoxAD_CONVData.Text = HexOut
                Else
                    TextBoxAD_CONVData.Text = Hex2Dec(HexOut, False)
                End If
            Else
                ' Any status other than TCSuccess_NoDataP2K clears the box, so an old reading is
                ' not left on screen.
                TextBoxAD_CONVData.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  InitiateCall Button
    '***********************************************************************************
    Private Sub ButtonInitiateCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInitiateCall.Click
        Try
            ' The colour is reset before sending, so if CommP2K throws, the button does not keep a
            ' result from an earlier click.
            ButtonInitiateCall.BackColor = ButtonColorOrig
            ' CALL parameter 00 starts a call. A reply of 00 turns the button green, and anything
            ' else turns it red.
            CommP2K("CALL", AnsP2K, "00", HexOut, True)
            If HexOut = "00" Then
                ButtonInitiateCall.BackColor = ButtonColorGreen
            Else
                ButtonInitiateCall.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  AnswerCall Button
    '***********************************************************************************
    Private Sub ButtonAnswerCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnswerCall.Click
        Try
            ButtonAnswerCall.BackColor = ButtonColorOrig
            ' The same CALL command with parameter 02 answers a call, judged by the same 00 reply.
            CommP2K("CALL", AnsP2K, "02", HexOut, True)
            If HexOut = "00" Then
                ButtonAnswerCall.BackColor = ButtonColorGreen
            Else
                ButtonAnswerCall.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  EndCall Button
    '***********************************************************************************
    Private Sub ButtonEndCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEndCall.Click
        Try
            ButtonEndCall.BackColor = ButtonColorOrig
            ' CALL with parameter 03 ends a call, judged by the same 00 reply.
            CommP2K("CALL", AnsP2K, "03", HexOut, True)
            If HexOut = "00" Then
                ButtonEndCall.BackColor = ButtonColorGreen
            Else
                ButtonEndCall.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  EGPM Enable Button
    '***********************************************************************************
    Private Sub ButtonEGPMEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEGPMEnable.Click
        Try
            ' Both EGPM buttons are reset, so only the button from the latest click shows a
            ' colour.
            ButtonEGPMEnable.BackColor = ButtonColorOrig
            ButtonEGPMDisable.BackColor = ButtonColorOrig
            CommP2K("EGPM", AnsP2K, "01", HexOut, True)
            ' Enable sends 01 and treats a reply of 00 or 01 as success. The raw reply is also
            ' shown in the status label.
            If HexOut = "00" Or HexOut = "01" Then
                ButtonEGPMEnable.BackColor = ButtonColorGreen
            Else
                ButtonEGPMEnable.BackColor = ButtonColorRed
            End If
            LabelEGPMStatus.Text = "Status: " & HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  EGPM Disable Button
    '***********************************************************************************
    Private Sub ButtonEGPMDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEGPMDisable.Click
        Try
            ButtonEGPMEnable.BackColor = ButtonColorOrig
            ButtonEGPMDisable.BackColor = ButtonColorOrig
            CommP2K("EGPM", AnsP2K, "00", HexOut, True)
            ' Disable sends 00 and treats a reply of 00 or 02 as success, unlike the enable
            ' button's 00 or 01.
            If HexOut = "00" Or HexOut = "02" Then
                ButtonEGPMDisable.BackColor = ButtonColorGreen
            Else
                ButtonEGPMDisable.BackColor = ButtonColorRed
            End If
            LabelEGPMStatus.Text = "Status: " & HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  FLASH Button
    '***********************************************************************************
    Private Sub ButtonFLASH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFLASH.Click
        Try
            ' FLASH is sent only after the user confirms, and any answer other than No goes ahead.
            DialogResult = MessageBox.Show("You have chosen to enter FLASH Mode.  The only way to exit " _
                    & "FLASH Mode is to Power Cylce the Radio.  Are you sure you want to enter FLASH Mode?" _
                    , "FLASH Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If DialogResult = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            CommP2K("FLASH", AnsP2K, "", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  PWR_OFF Button
    '***********************************************************************************
    Private Sub ButtonPWR_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPWR_OFF.Click
        Try
            ' PWR_OFF, RESTART and PING send no parameter and ignore the reply data.
            CommP2K("PWR_OFF", AnsP2K, "", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  RESTART Button
    '***********************************************************************************
    Private Sub ButtonRESTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRESTART.Click
        Try
            CommP2K("RESTART", AnsP2K, "", "", True)
            ' Waits after RESTART before the handler returns, presumably so the radio can come
            ' back up before the next command.
            Wait_Monitor(6)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '***********************************************************************************
    '************  PING Button
    '***********************************************************************************
    Private Sub ButtonPing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPing.Click
        Try
            CommP2K("PING", AnsP2K, "", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    '**********************************************************
    ' Command: GSM_BURST (on or off)
    '**********************************************************
    Private Sub ButtonGSM_BURSTDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGSM_BURSTDisable.Click
        Try
            ' GSM_BURST takes a two-byte parameter: 0000 turns bursts off and 0001 turns them on.
            CommP2K("GSM_BURST", AnsP2K, "0000", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonGSM_BURSTEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGSM_BURSTEnable.Click
        Try
            CommP2K("GSM_BURST", AnsP2K, "0001", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
