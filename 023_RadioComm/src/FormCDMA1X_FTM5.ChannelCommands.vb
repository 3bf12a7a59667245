' Builds and sends CDMA 1x factory-test commands from this form. Each send handler reads combo
' boxes and text boxes, turns them into a hex payload, and passes that payload to CommQC along
' with a command name. It then colours its own button from the reply. The send handlers share one
' order of steps: reset the button colour, validate any combo selection, build the payload, call
' CommQC, and judge the result from AnsQC, FullSendData, FullReturnData and HexOut, which are
' shared fields rather than locals. The SER logging section works differently: it polls CommQCPtr
' on Timer1, which cmdEnableLogging starts and cmdDisableLogging stops, and shows each polled
' block in txtRawSERData while chkShowRawData is ticked.
Partial Public Class FormCDMA1X_FTM5 : Inherits System.Windows.Forms.Form

#Region "CDMA 1x Control"

#Region "Access Station"

    ''' <summary>
    ''' Sends FTM_ACQ_PILOT_FL with a payload of band class, channel and acquisition mode, in that
    ''' order. Both combo boxes must have a selection. The channel text box is not checked, so any
    ''' text Val cannot read is sent as channel 0.
    ''' </summary>
    Private Sub cmdAcquirePilot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcquirePilot.Click
        Dim bClassDataOnly, bClass, strChannel As String
        Try
            bClass = ""
            strChannel = ""
            bClassDataOnly = ""

            ' Resetting the colour first means that an early Exit Sub on a bad selection, or an
            ' exception, leaves the button neutral instead of showing the previous command's green
            ' or red.
            cmdAcquirePilot.BackColor = ButtonColorOrig

            ' SelectedIndex is -1 when no list item is chosen, so nothing is sent and the user
            ' sees a message box; IntResponse only receives the box's return value.
            If comboBandClass.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Band Class.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If comboACQMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for ACQ Mode.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Matching is on the exact item text, so renaming a combo item without changing the
            ' matching text here leaves bClass empty.
            If comboBandClass.Text = "CDMA" Then
                bClass = ByteSwap("00000000")              '  Current channel is "CDMA" band class
            ElseIf comboBandClass.Text = "PCS" Then
                bClass = ByteSwap("00000001")              '  Current channel is "PCS" band class
            ElseIf comboBandClass.Text = "AWS" Then
                bClass = ByteSwap("0000000F")              '  Current channel is "AWS" band class
            ElseIf comboBandClass.Text = "BC10" Then
                bClass = ByteSwap("0000000A")              '  Current channel is "BC10" band class
            ElseIf comboBandClass.Text = "BC14" Then
                bClass = ByteSwap("0000000E")              '  Current channel is "BC14" band class
            End If

            ' Only the first character of the ACQ mode item decides the value, so any item whose
            ' text starts with 2 maps to "00000002" whatever the rest of the text says.
            If Mid$(comboACQMode.Text, 1, 1) = "0" Then
                bClassDataOnly = ByteSwap("00000000")
            ElseIf Mid$(comboACQMode.Text, 1, 1) = "1" Then
                bClassDataOnly = ByteSwap("00000001")
            ElseIf Mid$(comboACQMode.Text, 1, 1) = "2" Then
                bClassDataOnly = ByteSwap("00000002")
            End If

            ' Val reads the leading number, so "283" gives 283 (hex 11B) and "283abc" also gives
            ' 283. The result is formatted by Dec2Hex with width argument 2 and then passed
            ' through ByteSwap, like the 8-digit constants above.
            strChannel = Dec2Hex(Val(txtChannel.Text), 2)
            strChannel = ByteSwap(strChannel)

            ' The three parts are joined with no separators, so the receiver depends on each
            ' part's width; changing a width argument above shifts every field after it.
            CommQC("FTM_ACQ_PILOT_FL", AnsQC, bClass & strChannel & bClassDataOnly, HexOut, True)

            ' Every send handler in this file uses the same success rule: AnsQC must be True, and
            ' then either FullSendData equals FullReturnData or characters 13 and 14 of HexOut are
            ' "00". Any other outcome turns the button red.
            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAcquirePilot.BackColor = ButtonColorGreen
                Else
                    ' Mid$ is 1-based, so this reads the seventh two-character pair. For HexOut
                    ' "4B0B1200000000", characters 13 and 14 are "00" and the button turns green.
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAcquirePilot.BackColor = ButtonColorGreen
                    Else
                        cmdAcquirePilot.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAcquirePilot.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ' Errors, including any raised inside CommQC, go to ErrorHandler, and the button keeps
            ' the neutral colour set at the start.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_ASGN_FFC with twelve fields taken from the FFC controls. Only the radio config
    ''' combo is validated, and empty or non-numeric text boxes are sent as 0.
    ''' </summary>
    Private Sub cmdAssignFFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAssignFFC.Click
        Dim bRadioConfig, bWalsh, bQOfMaskId, bBypassLongCode, bFrameOffset, bSubChanGain, bFFPCEnable, bFpcMode As String
        Dim bInitSetPt, bTargetFer, bMinSetPt, bMaxSetPt As String
        Try
            bRadioConfig = ""
            bWalsh = ""
            bQOfMaskId = ""
            bBypassLongCode = ""
            bFrameOffset = ""
            bSubChanGain = ""
            bFFPCEnable = ""
            bFpcMode = ""
            bInitSetPt = ""
            bTargetFer = ""
            bMinSetPt = ""
            bMaxSetPt = ""

            cmdAssignFFC.BackColor = ButtonColorOrig

            If comboRadioCFGFFC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Radio Config.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' This combo accepts RC_1 through RC_5. The other assign handlers match narrower sets:
            ' RC_1 to RC_4 for RFC, RC_3 to RC_5 for FSC and FDCC, and RC_3 and RC_4 for RSC and
            ' RDCC.
            If comboRadioCFGFFC.Text = "RC_1" Then
                bRadioConfig = ByteSwap("00000001")
            ElseIf comboRadioCFGFFC.Text = "RC_2" Then
                bRadioConfig = ByteSwap("00000002")
            ElseIf comboRadioCFGFFC.Text = "RC_3" Then
                bRadioConfig = ByteSwap("00000003")
            ElseIf comboRadioCFGFFC.Text = "RC_4" Then
                bRadioConfig = ByteSwap("00000004")
            ElseIf comboRadioCFGFFC.Text = "RC_5" Then
                bRadioConfig = ByteSwap("00000005")
            End If

            ' Fields built with width argument 1 are not passed through ByteSwap; only the wider
            ' fields are.
            bWalsh = Dec2Hex(Val(txtFFCWalsh.Text), 1)

            bQOfMaskId = Dec2Hex(Val(txtQofMaskIdFFC.Text), 1)

            bBypassLongCode = Dec2Hex(Val(txtBypassLcFFC.Text), 1)

            bFrameOffset = Dec2Hex(Val(txtFrameOffsetFFC.Text), 1)

            bSubChanGain = Dec2Hex(Val(txtSubChanGainFFC.Text), 1)

            bFFPCEnable = Dec2Hex(Val(txtFFPCEnableFFC.Text), 1)

            ' FpcMode is the only field here with width argument 4, and like the radio config it
            ' goes through ByteSwap.
            bFpcMode = Dec2Hex(Val(txtFpcModeFFC.Text), 4)
            bFpcMode = ByteSwap(bFpcMode)

            bInitSetPt = Dec2Hex(Val(txtInitSetPtFFC.Text), 1)

            bTargetFer = Dec2Hex(Val(txtTargetFerFFC.Text), 1)

            bMinSetPt = Dec2Hex(Val(txtMinSetPtFFC.Text), 1)

            bMaxSetPt = Dec2Hex(Val(txtMaxSetPtFFC.Text), 1)

            ' HexIn is a shared field that is overwritten on every send; the order of
            ' concatenation here is the field order of the payload.
            HexIn = bRadioConfig & bWalsh & bQOfMaskId & bBypassLongCode & bFrameOffset & _
                    bSubChanGain & bFFPCEnable & bFpcMode & bInitSetPt & bTargetFer & _
                    bMinSetPt & bMaxSetPt

            CommQC("FTM_ASGN_FFC", AnsQC, HexIn, HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAssignFFC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAssignFFC.BackColor = ButtonColorGreen
                    Else
                        cmdAssignFFC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAssignFFC.BackColor = ButtonColorRed
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_ACQ_SYNC_CHAN with an empty payload. The Handles clause, not the _1 suffix, ties
    ''' this method to the button.
    ''' </summary>
    Private Sub cmdAcquireSyncChan_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcquireSyncChan.Click
        Try
            cmdAcquireSyncChan.BackColor = ButtonColorOrig

            CommQC("FTM_ACQ_SYNC_CHAN", AnsQC, "", HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAcquireSyncChan.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAcquireSyncChan.BackColor = ButtonColorGreen
                    Else
                        cmdAcquireSyncChan.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAcquireSyncChan.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_DASGN_ALL with an empty payload and colours the button by the same success rule as
    ''' the assign handlers.
    ''' </summary>
    Private Sub cmdDeassignAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeassignAll.Click
        Try
            cmdDeassignAll.BackColor = ButtonColorOrig

            CommQC("FTM_DASGN_ALL", AnsQC, "", HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdDeassignAll.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdDeassignAll.BackColor = ButtonColorGreen
                    Else
                        cmdDeassignAll.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdDeassignAll.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Loopback Tests"

    ''' <summary>
    ''' Sends FTM_FC_LPBK with an empty payload; the three loopback handlers differ only in command
    ''' name and button.
    ''' </summary>
    Private Sub cmdLoopbackFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoopbackFC.Click
        Try
            cmdLoopbackFC.BackColor = ButtonColorOrig

            CommQC("FTM_FC_LPBK", AnsQC, "", HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdLoopbackFC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdLoopbackFC.BackColor = ButtonColorGreen
                    Else
                        cmdLoopbackFC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdLoopbackFC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_SC_LPBK with an empty payload and the shared success rule.
    ''' </summary>
    Private Sub cmdLoopbackSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoopbackSC.Click
        Try
            cmdLoopbackSC.BackColor = ButtonColorOrig

            CommQC("FTM_SC_LPBK", AnsQC, "", HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdLoopbackSC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdLoopbackSC.BackColor = ButtonColorGreen
                    Else
                        cmdLoopbackSC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdLoopbackSC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_DCC_LPBK with an empty payload and the shared success rule.
    ''' </summary>
    Private Sub cmdLoopbackDCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoopbackDCC.Click
        Try
            cmdLoopbackDCC.BackColor = ButtonColorOrig

            CommQC("FTM_DCC_LPBK", AnsQC, "", HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdLoopbackDCC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdLoopbackDCC.BackColor = ButtonColorGreen
                    Else
                        cmdLoopbackDCC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdLoopbackDCC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Radio Configuration"

#Region "RC_1 & RC_2 - Radio Config Forward Traffic Channel Control"

    ''' <summary>
    ''' Sends FTM_ASGN_RFC with six fields: radio config, frame offset, FCH rate, RPC enable,
    ''' preamble count and transmit pattern.
    ''' </summary>
    Private Sub cmdAssignRFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAssignRFC.Click
        Dim bRadioConfig, bFrameOffset, bFchRate, bEnableRpc, bNumPreamble, bTxPattern As String

        Try
            bRadioConfig = ""
            bFrameOffset = ""
            bFchRate = ""
            bEnableRpc = ""
            bNumPreamble = ""
            bTxPattern = ""

            cmdAssignRFC.BackColor = ButtonColorOrig

            If comboRadioCFGRFC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Radio Config.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If comboRadioCFGRFC.Text = "RC_1" Then
                bRadioConfig = ByteSwap("00000001")
            ElseIf comboRadioCFGRFC.Text = "RC_2" Then
                bRadioConfig = ByteSwap("00000002")
            ElseIf comboRadioCFGRFC.Text = "RC_3" Then
                bRadioConfig = ByteSwap("00000003")
            ElseIf comboRadioCFGRFC.Text = "RC_4" Then
                bRadioConfig = ByteSwap("00000004")
            End If

            bFrameOffset = Dec2Hex(Val(txtFrameOffsetRFC.Text), 1)

            ' FCH rate and transmit pattern use width argument 4 and preamble count uses width 2.
            ' All three go through ByteSwap, while frame offset and RPC enable do not.
            bFchRate = Dec2Hex(Val(txtFchRate.Text), 4)
            bFchRate = ByteSwap(bFchRate)

            bEnableRpc = Dec2Hex(Val(txtEnableRpc.Text), 1)

            bNumPreamble = Dec2Hex(Val(txtNumPreamblesRFC.Text), 2)
            bNumPreamble = ByteSwap(bNumPreamble)

            bTxPattern = Dec2Hex(Val(txtTxPatternRFC.Text), 4)
            bTxPattern = ByteSwap(bTxPattern)

            HexIn = bRadioConfig & bFrameOffset & bFchRate & bEnableRpc & _
                    bNumPreamble & bTxPattern

            CommQC("FTM_ASGN_RFC", AnsQC, HexIn, HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAssignRFC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAssignRFC.BackColor = ButtonColorGreen
                    Else
                        cmdAssignRFC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAssignRFC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "RC_3 & RC_4 - Radio Config Forward Supplemental Channel Control"

    ''' <summary>
    ''' Sends FTM_ASGN_FSC with eleven fields. Compared with FFC, it drops bypass long code, frame
    ''' offset and subchannel gain, and adds SCH rate and coding type.
    ''' </summary>
    Private Sub cmdAssignFSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAssignFSC.Click
        Dim bRadioConfig, bWalsh, bQOfMaskId, bSchRate, bCodingType As String
        Dim bFFPCEnable, bFpcMode, bInitSetPt, bTargetFer, bMinSetPt, bMaxSetPt As String
        Try
            bRadioConfig = ""
            bWalsh = ""
            bQOfMaskId = ""
            bSchRate = ""
            bCodingType = ""
            bFFPCEnable = ""
            bFpcMode = ""
            bInitSetPt = ""
            bTargetFer = ""
            bMinSetPt = ""
            bMaxSetPt = ""

            cmdAssignFSC.BackColor = ButtonColorOrig

            If comboRadioCFGFSC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Radio Config.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If comboRadioCFGFSC.Text = "RC_3" Then
                bRadioConfig = ByteSwap("00000003")
            ElseIf comboRadioCFGFSC.Text = "RC_4" Then
                bRadioConfig = ByteSwap("00000004")
            ElseIf comboRadioCFGFSC.Text = "RC_5" Then
                bRadioConfig = ByteSwap("00000005")
            End If

            bWalsh = Dec2Hex(Val(txtFSCWalsh.Text), 1)

            bQOfMaskId = Dec2Hex(Val(txtQofMaskIdFSC.Text), 1)

            ' After the radio config, SCH rate, coding type and FPC mode are the width-4 fields
            ' and the only ones passed through ByteSwap.
            bSchRate = Dec2Hex(Val(txtSchRateFSC.Text), 4)
            bSchRate = ByteSwap(bSchRate)

            bCodingType = Dec2Hex(Val(txtCodingTypeFSC.Text), 4)
            bCodingType = ByteSwap(bCodingType)

            bFFPCEnable = Dec2Hex(Val(txtFFPCEnableFSC.Text), 1)

            bFpcMode = Dec2Hex(Val(txtFpcModeFSC.Text), 4)
            bFpcMode = ByteSwap(bFpcMode)

            bInitSetPt = Dec2Hex(Val(txtInitSetPtFSC.Text), 1)

            bTargetFer = Dec2Hex(Val(txtTargetFerFSC.Text), 1)

            bMinSetPt = Dec2Hex(Val(txtMinSetPtFSC.Text), 1)

            bMaxSetPt = Dec2Hex(Val(txtMaxSetPtFSC.Text), 1)

            HexIn = bRadioConfig & bWalsh & bQOfMaskId & bSchRate & bCodingType & _
                    bFFPCEnable & bFpcMode & bInitSetPt & bTargetFer & bMinSetPt & _
                    bMaxSetPt

            CommQC("FTM_ASGN_FSC", AnsQC, HexIn, HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAssignFSC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAssignFSC.BackColor = ButtonColorGreen
                    Else
                        cmdAssignFSC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAssignFSC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Radio Config Reverse Traffic Channel Control"

    ''' <summary>
    ''' Sends FTM_ASGN_RSC: the radio config followed by SCH rate, coding type and transmit pattern,
    ''' each with width argument 4 and each passed through ByteSwap.
    ''' </summary>
    Private Sub cmdAssignRSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAssignRSC.Click
        Dim bRadioConfig, bSchRate, bCodingType, bTxPattern As String
        Try
            bRadioConfig = ""
            bSchRate = ""
            bCodingType = ""
            bTxPattern = ""

            cmdAssignRSC.BackColor = ButtonColorOrig

            If comboRadioCFGRSC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Radio Config.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If comboRadioCFGRSC.Text = "RC_3" Then
                bRadioConfig = ByteSwap("00000003")
            ElseIf comboRadioCFGRSC.Text = "RC_4" Then
                bRadioConfig = ByteSwap("00000004")
            End If

            bSchRate = Dec2Hex(Val(txtSchRateRSC.Text), 4)
            bSchRate = ByteSwap(bSchRate)

            bCodingType = Dec2Hex(Val(txtCodingTypeRSC.Text), 4)
            bCodingType = ByteSwap(bCodingType)

            bTxPattern = Dec2Hex(Val(txtTxPatternRSC.Text), 4)
            bTxPattern = ByteSwap(bTxPattern)

            HexIn = bRadioConfig & bSchRate & bCodingType & bTxPattern

            CommQC("FTM_ASGN_RSC", AnsQC, HexIn, HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAssignRSC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAssignRSC.BackColor = ButtonColorGreen
                    Else
                        cmdAssignRSC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAssignRSC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#End Region

#End Region


#Region "SER Logging"

    ''' <summary>
    ''' Starts SER logging. It changes the CommQCPtr buffer state, clears the global temp buffer,
    ''' reveals the SER result controls, and then starts Timer1, which does the polling.
    ''' </summary>
    Public Sub cmdEnableLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnableLogging.Click
        Try
            ' The call with False here is undone by the call with True in cmdDisableLogging, so
            ' the two handlers must stay paired.
            AnsGeneral = CommQCPtr.SetClearBufferState(False)
            AnsGeneral = CommQCPtr.ClearGlobalTempBuffer

            ' These controls are made visible only here; cmdDisableLogging leaves them shown.
            lblTotalFrames.Visible = True : txtTotalFrames.Visible = True
            lblFRErrors.Visible = True : txtFRErrors.Visible = True
            lblHRErrors.Visible = True : txtHRErrors.Visible = True
            lblQRErrors.Visible = True : txtQRErrors.Visible = True
            lblERErrors.Visible = True : txtERErrors.Visible = True
            txtFRSER.Visible = True : txtHRSER.Visible = True : txtQRSER.Visible = True : txtERSER.Visible = True
            txtFREnergy.Visible = True : txtHREnergy.Visible = True : txtQREnergy.Visible = True : txtEREnergy.Visible = True
            lblSER.Visible = True : lblSERErrors.Visible = True : lblEnergy.Visible = True
            lblRC.Visible = True : txtRC.Visible = True
            lblErrorFrames.Visible = True : txtErrorFrames.Visible = True
            lblFER.Visible = True : txtFER.Visible = True
            lblDB.Visible = True : txtDB.Visible = True
            chkShowRawData.Visible = True

            cmdEnableLogging.BackColor = ButtonColorGreen
            ' Enabling the timer last means the first tick can only arrive after the buffer calls
            ' and the control setup above have finished.
            Timer1.Enabled = True
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Stops polling before the buffer state call, so no tick can run between the two. Resetting
    ''' the enable button's colour is the only visible sign that logging has stopped.
    ''' </summary>
    Public Sub cmdDisableLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisableLogging.Click
        Try
            Timer1.Enabled = False
            AnsGeneral = CommQCPtr.SetClearBufferState(True)
            cmdEnableLogging.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Each tick reads CommQCPtr.GetGlobalTempBuffer into HexOut and, when raw display is on,
    ''' appends that text to txtRawSERData.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is off for the length of the tick, so a slow call or an ErrorHandler dialog
        ' cannot let further ticks stack up. It is switched back on after the Try, so polling
        ' continues even after an exception.
        Timer1.Enabled = False
        Try
            ' ClearGlobalTempBuffer runs before GetGlobalTempBuffer on every tick.
            AnsGeneral = CommQCPtr.ClearGlobalTempBuffer
            ' HexOut is the same shared field the send handlers read their replies from, so each
            ' tick replaces whatever reply was last stored there.
            HexOut = CommQCPtr.GetGlobalTempBuffer

            ' An empty read, or data read while the box is unticked, is discarded rather than kept
            ' for later display. The first block is appended as is, and each later block is
            ' preceded by a blank line.
            If HexOut <> "" And chkShowRawData.Checked = True Then
                If txtRawSERData.Text = "" Then
                    txtRawSERData.AppendText(HexOut)
                Else
                    txtRawSERData.AppendText(vbCrLf & vbCrLf & HexOut)
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows or hides the raw SER label and text box to match the check box.
    ''' </summary>
    Private Sub chkShowRawData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowRawData.CheckedChanged
        Try
            ' Nothing changes while FormCDMA1X_FTM5Ptr is Nothing, so CheckedChanged events raised
            ' before that reference is set are ignored.
            If (FormCDMA1X_FTM5Ptr Is Nothing) Then Exit Sub

            lblSERRawData.Visible = chkShowRawData.Checked
            txtRawSERData.Visible = chkShowRawData.Checked
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Radio Config Dedicated Control Channel"

    ''' <summary>
    ''' Sends FTM_ASGN_FDCC with fourteen fields. In place of FFC's single FFPC enable and FPC mode
    ''' it sends both ILPC and OLPC enables, and the payload ends with bSOPri and bSOSec.
    ''' </summary>
    Private Sub cmdAssignFDCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAssignFDCC.Click
        Dim bRadioConfig, bWalsh, bQOfMaskId, bBypassLongCode, bFrameOffset, bSubChanGain, bILPCEnable, bOLPCEnable As String
        Dim bInitSetPt, bTargetFer, bMinSetPt, bMaxSetPt, bSOPri, bSOSec As String
        Try
            ' Only bRadioConfig needs a starting value, because it is the only field set inside a
            ' conditional; every other field is assigned unconditionally before it is used.
            bRadioConfig = ""

            cmdAssignFDCC.BackColor = ButtonColorOrig

            If comboRadioCFGFDCC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Radio Config.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If comboRadioCFGFDCC.Text = "RC_3" Then
                bRadioConfig = ByteSwap("00000003")
            ElseIf comboRadioCFGFDCC.Text = "RC_4" Then
                bRadioConfig = ByteSwap("00000004")
            ElseIf comboRadioCFGFDCC.Text = "RC_5" Then
                bRadioConfig = ByteSwap("00000005")
            End If

            bWalsh = Dec2Hex(Val(txtFDCCWalsh.Text), 1)
            bQOfMaskId = Dec2Hex(Val(txtQofMaskIdFDCC.Text), 1)
            bBypassLongCode = Dec2Hex(Val(txtBypassLcFDCC.Text), 1)
            bFrameOffset = Dec2Hex(Val(txtFrameOffsetFDCC.Text), 1)
            bSubChanGain = Dec2Hex(Val(txtSubChanGainFDCC.Text), 1)
            bILPCEnable = Dec2Hex(Val(txtILPCEnable.Text), 1)
            bOLPCEnable = Dec2Hex(Val(txtOLPCEnable.Text), 1)
            bInitSetPt = Dec2Hex(Val(txtInitSetPtFDCC.Text), 1)
            bTargetFer = Dec2Hex(Val(txtTargetFerFDCC.Text), 1)
            bMinSetPt = Dec2Hex(Val(txtMinSetPtFDCC.Text), 1)
            bMaxSetPt = Dec2Hex(Val(txtMaxSetPtFDCC.Text), 1)
            ' Width argument 2 with ByteSwap, written as one nested call instead of the
            ' two-statement form used in the earlier handlers.
            bSOPri = ByteSwap(Dec2Hex(Val(txtSOPri.Text), 2))
            bSOSec = ByteSwap(Dec2Hex(Val(txtSOSec.Text), 2))

            HexIn = bRadioConfig & bWalsh & bQOfMaskId & bBypassLongCode & bFrameOffset & _
                    bSubChanGain & bILPCEnable & bOLPCEnable & bInitSetPt & bTargetFer & _
                    bMinSetPt & bMaxSetPt & bSOPri & bSOSec

            CommQC("FTM_ASGN_FDCC", AnsQC, HexIn, HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAssignFDCC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAssignFDCC.BackColor = ButtonColorGreen
                    Else
                        cmdAssignFDCC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAssignFDCC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends FTM_ASGN_RDCC with nine fields: radio config, frame offset, SCH on, SCH RC, SCH rate,
    ''' SCH turbo, LTU size, preamble count and transmit pattern.
    ''' </summary>
    Private Sub cmdAssignRDCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAssignRDCC.Click
        Dim bRadioConfig, bFrameOffset, bSchOn, bSchRc, bSchRate, bSchTurbo, bSchLtuSize, bNumPreamble, bTxPattern As String
        Try
            bRadioConfig = ""

            cmdAssignRDCC.BackColor = ButtonColorOrig

            If comboRadioCFGRDCC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Radio Config.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If comboRadioCFGRDCC.Text = "RC_3" Then
                bRadioConfig = ByteSwap("00000003")
            ElseIf comboRadioCFGRDCC.Text = "RC_4" Then
                bRadioConfig = ByteSwap("00000004")
            End If

            bFrameOffset = Dec2Hex(Val(txtFrameOffsetRDCC.Text), 1)
            bSchOn = Dec2Hex(Val(txtSchOn.Text), 1)
            ' SCH RC and SCH rate use width 4, and LTU size and preambles use width 2; all four go
            ' through ByteSwap. Frame offset, SCH on and SCH turbo use width 1 and do not.
            bSchRc = ByteSwap(Dec2Hex(Val(txtSchRc.Text), 4))
            bSchRate = ByteSwap(Dec2Hex(Val(txtSchRateRDCC.Text), 4))
            bSchTurbo = Dec2Hex(Val(txtSchTurbo.Text), 1)
            bSchLtuSize = ByteSwap(Dec2Hex(Val(txtSchLtuSize.Text), 2))
            bNumPreamble = ByteSwap(Dec2Hex(Val(txtNumPreamblesRDCC.Text), 2))
            bTxPattern = ByteSwap(Dec2Hex(Val(txtTxPatternRDCC.Text), 4))

            ' SCH turbo sits between the width-4 rate and the width-2 LTU size, so changing any
            ' width here shifts every field after it.
            HexIn = bRadioConfig & bFrameOffset & bSchOn & bSchRc & bSchRate & bSchTurbo & _
                    bSchLtuSize & bNumPreamble & bTxPattern

            CommQC("FTM_ASGN_RDCC", AnsQC, HexIn, HexOut, True)

            If AnsQC = True Then
                If FullSendData = FullReturnData Then
                    cmdAssignRDCC.BackColor = ButtonColorGreen
                Else
                    If Mid$(HexOut, 13, 2) = "00" Then
                        cmdAssignRDCC.BackColor = ButtonColorGreen
                    Else
                        cmdAssignRDCC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdAssignRDCC.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
