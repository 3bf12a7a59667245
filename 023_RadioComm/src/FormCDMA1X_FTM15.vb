''' <summary>
''' Sends the FTM_MF_NS family of test commands through CommQC from a Windows form and shows the
''' decoded replies. Each button handler builds a hex payload from text boxes and combo boxes, sends
''' it by command name, and reads the reply from the shared HexOut hex string. Every handler first
''' resets its button to ButtonColorOrig, then turns it green when the first reply byte is "00" and
''' red otherwise, so the color reflects only the status byte of the latest call. Decoded fields are
''' appended to RichTextBoxResults, and several handlers copy a flow ID, MLC ID or frequency into a
''' sibling text box so that related commands reuse the same value.
''' </summary>
Public Class FormCDMA1X_FTM15

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Media FLO"
    ''' <summary>
    ''' Sends the command with an empty payload and checks only the status byte, so nothing is
    ''' written to RichTextBoxResults and the previous results stay visible.
    ''' </summary>
    Private Sub ButtonSet_NS_Mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSet_NS_Mode.Click
        Try
            ButtonSet_NS_Mode.BackColor = ButtonColorOrig
            Call CommQC("FTM_MF_NS_SET_NS_MODE", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonSet_NS_Mode.BackColor = ButtonColorGreen
            Else
                ButtonSet_NS_Mode.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ' The button was reset to its original color before CommQC, so an exception leaves it
            ' neither green nor red; the same holds in every handler below.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The payload is the wait time, converted by Dec2Hex with a width argument of 2 and then
    ''' passed through ByteSwap. Val returns 0 for blank or non-numeric text, so an empty box sends
    ''' a zero wait time rather than failing.
    ''' </summary>
    Private Sub ButtonAcquireFloSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcquireFloSystem.Click
        Try
            ButtonAcquireFloSystem.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            Call CommQC("FTM_MF_NS_ACQUIRE_FLO_SYSTEM", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxAcquireFloSystemWaitTime.Text), 2)), HexOut, True)
            ' Mid is 1-based and each byte takes two hex characters: characters 1-2 are the status
            ' byte, 3-4 the second byte (local system) and 5-6 the third byte (wide system).
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonAcquireFloSystem.BackColor = ButtonColorGreen
                ' In this reply "01" means valid and "00" invalid; any other value falls through
                ' the ElseIf and prints no line for that system.
                If Mid(HexOut, 3, 2) = "01" Then
                    RichTextBoxResults.AppendText("Local system is valid (acquired)" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "00" Then
                    RichTextBoxResults.AppendText("Local system is invalid (not acquired)" & vbCrLf)
                End If
                If Mid(HexOut, 5, 2) = "01" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Wide system is valid (acquired)" & vbCrLf)
                ElseIf Mid(HexOut, 5, 2) = "00" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Wide system is invalid (not acquired)" & vbCrLf)
                End If
            Else
                ButtonAcquireFloSystem.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' All three flow buttons are reset together because activate, deactivate and deactivate-all
    ''' change the same flow state, and a leftover green on a sibling would misreport the current
    ''' state.
    ''' </summary>
    Private Sub ButtonActivate_Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonActivate_Flow.Click
        Try
            ButtonActivate_Flow.BackColor = ButtonColorOrig
            ButtonDeactivateFlow.BackColor = ButtonColorOrig
            ButtonDeactivateAllFlows.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            ' A SelectedIndex of -1 means no list item is chosen. The handler stops before sending
            ' anything, because the binding byte is taken from the first two characters of the
            ' combo text.
            If ComboBoxActivate_FlowBindingType.SelectedIndex = -1 Then
                ' Invalid Selection for Binding Type
                IntResponse = MsgBox("Not a Valid Selection for Binding Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Copies the flow ID into the Get Stream Info box so that a later stream query targets
            ' the flow that was just activated.
            TextBoxGetStreamInfoFlowID.Text = TextBoxFlowControlFlowID.Text
            ' Payload layout: a 2-byte wait time, then the flow ID built with Dec2Hex width 4,
            ' each passed through ByteSwap, then one byte taken verbatim from the combo text. For
            ' this to work, combo items must begin with two hex digits; for example, an item
            ' starting "03" sends 03.
            Call CommQC("FTM_MF_NS_ACTIVATE_FLOW", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxActivate_FlowWaitTime.Text), 2)) _
                        & ByteSwap(Dec2Hex(Val(TextBoxFlowControlFlowID.Text), 4)) _
                        & Mid(ComboBoxActivate_FlowBindingType.Text, 1, 2), HexOut, True)
            ' Green means only that the command was accepted. The activation result in the second
            ' byte can still read "Activation Failed".
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonActivate_Flow.BackColor = ButtonColorGreen
                If Mid(HexOut, 3, 2) = "00" Then
                    RichTextBoxResults.AppendText("Activation Failed" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "01" Then
                    RichTextBoxResults.AppendText("Activating Flow" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "02" Then
                    RichTextBoxResults.AppendText("Activation Success" & vbCrLf)
                End If
                ' Characters 5-12 hold four one-byte fields (MLC ID, stream ID, both-layers flag,
                ' interleave flag), each converted to decimal by Hex2Dec without byte swapping,
                ' since one byte needs no reordering.
                RichTextBoxResults.AppendText(vbCrLf & "MLC ID:" & Hex2Dec(Mid(HexOut, 5, 2), False) & vbCrLf)
                RichTextBoxResults.AppendText(vbCrLf & "Stream ID:" & Hex2Dec(Mid(HexOut, 7, 2), False) & vbCrLf)
                RichTextBoxResults.AppendText(vbCrLf & "Both Layers ?:" & Hex2Dec(Mid(HexOut, 9, 2), False) & vbCrLf)
                RichTextBoxResults.AppendText(vbCrLf & "Interleave Enabled ?:" & Hex2Dec(Mid(HexOut, 11, 2), False) & vbCrLf)
                ' Characters 13-14 hold the binding code, where 00 through 06 map to the labels
                ' below. An unlisted code prints no binding line.
                If Mid(HexOut, 13, 2) = "00" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Overhead" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "01" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Video Codec" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "02" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Audio Codec" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "03" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: NRT Media" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "04" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Datacast" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "05" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Tap" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "06" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Fixed Tap" & vbCrLf)
                End If
                ' Characters 15-16 give the system; here 00 is wide and 01 is local.
                If Mid(HexOut, 15, 2) = "00" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Wide System" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "01" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Local System" & vbCrLf)
                End If
            Else
                ButtonActivate_Flow.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The payload is only the 4-byte flow ID. Like activation, it also copies the ID into the Get
    ''' Stream Info box so a follow-up query checks the same flow.
    ''' </summary>
    Private Sub ButtonDeactivateFlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeactivateFlow.Click
        Try
            ButtonActivate_Flow.BackColor = ButtonColorOrig
            ButtonDeactivateFlow.BackColor = ButtonColorOrig
            ButtonDeactivateAllFlows.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            TextBoxGetStreamInfoFlowID.Text = TextBoxFlowControlFlowID.Text
            Call CommQC("FTM_MF_NS_DEACTIVATE_FLOW", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxFlowControlFlowID.Text), 4)), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonDeactivateFlow.BackColor = ButtonColorGreen
                ' The second reply byte reports whether the flow was active: 00 prints "Flow Not
                ' Activated" and 01 prints "Flow Deactivating". Other values print nothing.
                If Mid(HexOut, 3, 2) = "00" Then
                    RichTextBoxResults.AppendText("Flow Not Activated" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "01" Then
                    RichTextBoxResults.AppendText("Flow Deactivating" & vbCrLf)
                End If
            Else
                ButtonDeactivateFlow.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the flow ID in the opposite direction from the activate and deactivate handlers, so
    ''' the two boxes stay in step whichever one the user edits last.
    ''' </summary>
    Private Sub ButtonGetStreamInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetStreamInfo.Click
        Try
            ButtonGetStreamInfo.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            TextBoxFlowControlFlowID.Text = TextBoxGetStreamInfoFlowID.Text
            Call CommQC("FTM_MF_NS_GET_STREAM_INFO", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxGetStreamInfoFlowID.Text), 4)), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonGetStreamInfo.BackColor = ButtonColorGreen
                ' The second byte is an activated flag. From character 5 onward the reply uses the
                ' same field layout as the activate reply, so changes to one decoder usually
                ' belong in both.
                If Mid(HexOut, 3, 2) = "00" Then
                    RichTextBoxResults.AppendText("Flow Not Activated" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "01" Then
                    RichTextBoxResults.AppendText("Flow Activated" & vbCrLf)
                End If
                RichTextBoxResults.AppendText(vbCrLf & "MLC ID:" & Hex2Dec(Mid(HexOut, 5, 2), False) & vbCrLf)
                RichTextBoxResults.AppendText(vbCrLf & "Stream ID:" & Hex2Dec(Mid(HexOut, 7, 2), False) & vbCrLf)
                RichTextBoxResults.AppendText(vbCrLf & "Both Layers ?:" & Hex2Dec(Mid(HexOut, 9, 2), False) & vbCrLf)
                RichTextBoxResults.AppendText(vbCrLf & "Interleave Enabled ?:" & Hex2Dec(Mid(HexOut, 11, 2), False) & vbCrLf)
                If Mid(HexOut, 13, 2) = "00" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Overhead" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "01" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Video Codec" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "02" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Audio Codec" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "03" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: NRT Media" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "04" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Datacast" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "05" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Tap" & vbCrLf)
                ElseIf Mid(HexOut, 13, 2) = "06" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Binding: Fixed Tap" & vbCrLf)
                End If
                If Mid(HexOut, 15, 2) = "00" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Wide System" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "01" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Local System" & vbCrLf)
                End If
            Else
                ButtonGetStreamInfo.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The MLC ID is sent as a single byte (Dec2Hex width 1, no ByteSwap), followed by the system
    ''' byte from the combo text. The ID is also copied into the Get MLC Dyn Params box.
    ''' </summary>
    Private Sub ButtonReset_MLC_PLP_Stats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset_MLC_PLP_Stats.Click
        Try
            ButtonReset_MLC_PLP_Stats.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            ' Stops before sending if no system item is chosen, because the system byte is read
            ' from the combo text.
            If ComboBoxReset_MLC_PLP_StatsSystem.SelectedIndex = -1 Then
                ' Invalid Selection for System
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            TextBoxGet_MLC_Dyn_ParamsMLCID.Text = TextBoxReset_MLC_PLP_StatsMLC_ID.Text
            Call CommQC("FTM_MF_NS_RESET_MLC_PLP_STATS", AnsQC, Dec2Hex(Val(TextBoxReset_MLC_PLP_StatsMLC_ID.Text), 1) & Mid(ComboBoxReset_MLC_PLP_StatsSystem.Text, 1, 2), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonReset_MLC_PLP_Stats.BackColor = ButtonColorGreen
            Else
                ButtonReset_MLC_PLP_Stats.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends with no payload and checks only the status byte. The results box is left as it was.
    ''' </summary>
    Private Sub ButtonReset_All_PLP_Stats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset_All_PLP_Stats.Click
        Try
            ButtonReset_All_PLP_Stats.BackColor = ButtonColorOrig
            Call CommQC("FTM_MF_NS_RESET_ALL_PLP_STATS", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonReset_All_PLP_Stats.BackColor = ButtonColorGreen
            Else
                ButtonReset_All_PLP_Stats.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the single-flow buttons as well as its own, because after deactivating every flow
    ''' their earlier green or red no longer describes the device.
    ''' </summary>
    Private Sub ButtonDeactivateAllFlows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeactivateAllFlows.Click
        Try
            ButtonActivate_Flow.BackColor = ButtonColorOrig
            ButtonDeactivateFlow.BackColor = ButtonColorOrig
            ButtonDeactivateAllFlows.BackColor = ButtonColorOrig
            Call CommQC("FTM_MF_NS_DEACTIVATE_ALL_FLOWS", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonDeactivateAllFlows.BackColor = ButtonColorGreen
            Else
                ButtonDeactivateAllFlows.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The second byte describes the wide system and the third the local system. In this reply "01"
    ''' means not valid and "00" valid, which is the reverse of the acquire reply's mapping, so keep
    ''' the two decoders separate.
    ''' </summary>
    Private Sub ButtonGet_OIS_State_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_OIS_State.Click
        Try
            ButtonGet_OIS_State.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            Call CommQC("FTM_MF_NS_GET_OIS_STATE", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonGet_OIS_State.BackColor = ButtonColorGreen
                If Mid(HexOut, 3, 2) = "01" Then
                    RichTextBoxResults.AppendText("Wide system is not valid" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "00" Then
                    RichTextBoxResults.AppendText("Wide system is valid" & vbCrLf)
                End If
                If Mid(HexOut, 5, 2) = "01" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Local system is not valid" & vbCrLf)
                ElseIf Mid(HexOut, 5, 2) = "00" Then
                    RichTextBoxResults.AppendText(vbCrLf & "Local system is valid" & vbCrLf)
                End If
            Else
                ButtonGet_OIS_State.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The payload is one byte taken from the first two characters of the sleep-setting combo text.
    ''' The handler stops with a message box if no item is selected.
    ''' </summary>
    Private Sub ButtonSetFlowSleep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetFlowSleep.Click
        Try
            ButtonSetFlowSleep.BackColor = ButtonColorOrig
            If ComboBoxSetFlowSleepSleepSetting.SelectedIndex = -1 Then
                ' Invalid Selection for Sleep Setting
                IntResponse = MsgBox("Not a Valid Selection for Sleep Setting", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Call CommQC("FTM_MF_NS_SET_FLO_SLEEP", AnsQC, Mid(ComboBoxSetFlowSleepSleepSetting.Text, 1, 2), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonSetFlowSleep.BackColor = ButtonColorGreen
            Else
                ButtonSetFlowSleep.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The second byte is a validity flag, but the RSSI value is printed whatever that flag says.
    ''' </summary>
    Private Sub ButtonGet_RSSI_Value_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_RSSI_Value.Click
        Try
            ButtonGet_RSSI_Value.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            Call CommQC("FTM_MF_NS_GET_RSSI", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonGet_RSSI_Value.BackColor = ButtonColorGreen
                If Mid(HexOut, 3, 2) = "00" Then
                    RichTextBoxResults.AppendText("RSSI not valid" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "01" Then
                    RichTextBoxResults.AppendText("RSSI valid" & vbCrLf)
                End If
                ' Characters 5-8 are a 2-byte value. It is passed through ByteSwap, converted by
                ' Hex2Dec, turned into a number by Val and divided by 100; for example, if Hex2Dec
                ' yields 1234, the line reads "RSSI: 12.34".
                RichTextBoxResults.AppendText(vbCrLf & "RSSI: " & Val(Hex2Dec(ByteSwap(Mid(HexOut, 5, 4)), False)) / 100 & vbCrLf)
            Else
                ButtonGet_RSSI_Value.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the frequency into the Initialize RF box so that both RF commands share one frequency
    ''' value.
    ''' </summary>
    Private Sub ButtonTuneFreq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTuneFreq.Click
        Try
            ButtonTuneFreq.BackColor = ButtonColorOrig
            TextBoxInitializeRFFreq.Text = TextBoxTuneFreqFreq.Text
            ' Payload: the frequency as a 4-byte value passed through ByteSwap, followed by a
            ' fixed "00" byte that the user cannot set from this form.
            Call CommQC("FTM_MF_NS_TUNE_FREQ_AND_BW", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxTuneFreqFreq.Text), 4)) & "00", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonTuneFreq.BackColor = ButtonColorGreen
            Else
                ButtonTuneFreq.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Characters 3-6 hold a 2-byte channel number, which is passed through ByteSwap and shown in
    ''' decimal.
    ''' </summary>
    Private Sub ButtonGet_AIS_Channel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_AIS_Channel.Click
        Try
            ButtonGet_AIS_Channel.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            Call CommQC("FTM_MF_NS_GET_AIS_CHANNEL", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonGet_AIS_Channel.BackColor = ButtonColorGreen
                RichTextBoxResults.AppendText(vbCrLf & "RF Channel: " & Hex2Dec(ByteSwap(Mid(HexOut, 3, 4)), False) & vbCrLf)
            Else
                ButtonGet_AIS_Channel.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Both combo boxes must have a selection, because each supplies one raw payload byte from the
    ''' first two characters of its text.
    ''' </summary>
    Private Sub ButtonInitializeRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInitializeRF.Click
        Try
            ButtonInitializeRF.BackColor = ButtonColorOrig
            If ComboBoxInitializeRFRFMode.SelectedIndex = -1 Then
                ' Invalid Selection for RF Mode
                IntResponse = MsgBox("Not a Valid Selection for RF Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxInitializeRFBandwidth.SelectedIndex = -1 Then
                ' Invalid Selection for Bandwidth
                IntResponse = MsgBox("Not a Valid Selection for Bandwidth", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The copy must come before CommQC, because the payload reads TextBoxTuneFreqFreq.
            ' Moving the copy after the call would send the previous Tune Freq value instead of
            ' the one typed here.
            TextBoxTuneFreqFreq.Text = TextBoxInitializeRFFreq.Text
            ' Payload layout: the RF mode byte, the 4-byte frequency passed through ByteSwap, then
            ' the bandwidth byte.
            Call CommQC("FTM_MF_NS_INITIALIZE_RF", AnsQC, Mid(ComboBoxInitializeRFRFMode.Text, 1, 2) _
                        & ByteSwap(Dec2Hex(Val(TextBoxTuneFreqFreq.Text), 4)) _
                        & Mid(ComboBoxInitializeRFBandwidth.Text, 1, 2), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonInitializeRF.BackColor = ButtonColorGreen
            Else
                ButtonInitializeRF.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Decodes a list of flow IDs by repeatedly trimming HexOut, so each field is read from
    ''' position 1.
    ''' </summary>
    Private Sub ButtonGet_Active_Flow_List_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_Active_Flow_List.Click
        Try
            ButtonGet_Active_Flow_List.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            Call CommQC("FTM_MF_NS_GET_ALL_ACTIVE_FLOW_IDS", AnsQC, "", HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ' Drops the status byte so the first flow entry starts at character 1.
                HexOut = Mid(HexOut, 3)
                ButtonGet_Active_Flow_List.BackColor = ButtonColorGreen
                ' The loop always reads 20 slots of 4 bytes (8 hex characters each) and prints
                ' them as byte-swapped hex, not decimal. If the reply is shorter, Mid returns an
                ' empty string and blank lines are printed.
                For x As Integer = 1 To 20
                    RichTextBoxResults.AppendText(ByteSwap(Mid(HexOut, 1, 8)) & vbCrLf)
                    HexOut = Mid(HexOut, 9)
                Next x
                ' Whatever is left after the 160 characters of flow slots is taken as the count.
                ' For example, a reply of 2 status, 160 slot and 2 count characters leaves a
                ' one-byte count here.
                RichTextBoxResults.AppendText(vbCrLf & "Active Flow Count: " & Hex2Dec(HexOut, False) & vbCrLf)
            Else
                ButtonGet_Active_Flow_List.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fields are consumed by trimming HexOut after each one, so all offsets inside the record loop
    ''' are relative to the current record.
    ''' </summary>
    Private Sub ButtonGet_Control_Channel_Records_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_Control_Channel_Records.Click
        Try
            ButtonGet_Control_Channel_Records.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            If ComboBoxGet_Control_Channel_RecordsSystem.SelectedIndex = -1 Then
                ' Invalid Selection for System
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Payload: the system byte from the combo text, then the starting record number as a
            ' 2-byte value passed through ByteSwap.
            Call CommQC("FTM_MF_NS_GET_CONTROL_CHANNEL_RECORDS", AnsQC, Mid(ComboBoxGet_Control_Channel_RecordsSystem.Text, 1, 2) _
                        & ByteSwap(Dec2Hex(Val(TextBoxGet_Control_Channel_Records_StartingRecord.Text), 2)), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ' Removes the status byte; the next two characters are the retrieval result flag.
                HexOut = Mid(HexOut, 3)
                ButtonGet_Control_Channel_Records.BackColor = ButtonColorGreen
                If Mid(HexOut, 1, 2) = "00" Then
                    RichTextBoxResults.AppendText("Start Record invalid or no records avail" & vbCrLf)
                ElseIf Mid(HexOut, 1, 2) = "01" Then
                    RichTextBoxResults.AppendText("Records Retrieved" & vbCrLf)
                End If
                HexOut = Mid(HexOut, 3)
                ' Total and next record are 2-byte values (4 hex characters each), each passed
                ' through ByteSwap and shown in decimal, with HexOut trimmed by 4 characters after
                ' each.
                RichTextBoxResults.AppendText(vbCrLf & "Total Records: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False) & vbCrLf)
                HexOut = Mid(HexOut, 5)
                RichTextBoxResults.AppendText(vbCrLf & "Next Record: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False) & vbCrLf)
                HexOut = Mid(HexOut, 5)
                ' Decodes exactly 8 records of 8 bytes (16 hex characters) each, even when the
                ' result flag reported no records. In each record, characters 1-4 are the service
                ' ID, 5-6 the flow descriptor, 7-8 the MLC ID, 9-10 the system, 11-12 the stream
                ' ID, 13-14 the transmit mode and 15-16 the outer code.
                For x As Integer = 1 To 8
                    RichTextBoxResults.AppendText(vbCrLf)
                    ' The service ID is shown as byte-swapped hex, not converted to decimal like
                    ' the other fields.
                    RichTextBoxResults.AppendText("Service ID: " & ByteSwap(Mid(HexOut, 1, 4)) & vbCrLf)
                    RichTextBoxResults.AppendText("Flow Descriptor: " & Hex2Dec(Mid(HexOut, 5, 2), False) & vbCrLf)
                    RichTextBoxResults.AppendText("MLC ID: " & Hex2Dec(Mid(HexOut, 7, 2), False) & vbCrLf)
                    If Mid(HexOut, 9, 2) = "00" Then
                        RichTextBoxResults.AppendText("Wide System" & vbCrLf)
                    ElseIf Mid(HexOut, 9, 2) = "01" Then
                        RichTextBoxResults.AppendText("Local System" & vbCrLf)
                    End If
                    RichTextBoxResults.AppendText("Stream ID: " & Hex2Dec(Mid(HexOut, 11, 2), False) & vbCrLf)
                    ' Transmit mode codes 00 through 0B map to the labels below. An unlisted code
                    ' prints no transmit-mode line for that record.
                    If Mid(HexOut, 13, 2) = "00" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Regular QPSK 1/3" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "01" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Regular QPSK 1/2" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "02" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QAM 1/3" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "03" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QAM 1/2" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "04" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QAM 2/3" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "05" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QPSK 1/5" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "06" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/3 energy ratio 4" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "07" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/2 energy ratio 4" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "08" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 2/3 energy ratio 4" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "09" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/3 energy ratio 6.25" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "0A" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/2 energy ratio 6.25" & vbCrLf)
                    ElseIf Mid(HexOut, 13, 2) = "0B" Then
                        RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 2/3 energy ratio 6.25" & vbCrLf)
                    End If
                    ' Outer code values 00 through 04 map to the labels below; any other value
                    ' prints nothing.
                    If Mid(HexOut, 15, 2) = "00" Then
                        RichTextBoxResults.AppendText("Outer Code: " & "None" & vbCrLf)
                    ElseIf Mid(HexOut, 15, 2) = "01" Then
                        RichTextBoxResults.AppendText("Outer Code: " & "7/8" & vbCrLf)
                    ElseIf Mid(HexOut, 15, 2) = "02" Then
                        RichTextBoxResults.AppendText("Outer Code: " & "3/4" & vbCrLf)
                    ElseIf Mid(HexOut, 15, 2) = "03" Then
                        RichTextBoxResults.AppendText("Outer Code: " & "1/2" & vbCrLf)
                    ElseIf Mid(HexOut, 15, 2) = "04" Then
                        RichTextBoxResults.AppendText("Outer Code: " & "Rep 4" & vbCrLf)
                    End If
                    ' Advances past the 16 characters of this record so the next pass reads the
                    ' following one.
                    HexOut = Mid(HexOut, 17)
                Next x
            Else
                ButtonGet_Control_Channel_Records.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole reply by absolute offsets without trimming HexOut. A complete reply is 132
    ''' hex characters (66 bytes).
    ''' </summary>
    Private Sub ButtonGet_MLC_Dyn_Params_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_MLC_Dyn_Params.Click
        Try
            ButtonGet_MLC_Dyn_Params.BackColor = ButtonColorOrig
            RichTextBoxResults.Clear()
            If ComboBoxGet_MLC_Dyn_ParamsSystem.SelectedIndex = -1 Then
                ' Invalid Selection for System
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Copies the MLC ID back into the reset box, mirroring the copy made by the reset
            ' handler.
            TextBoxReset_MLC_PLP_StatsMLC_ID.Text = TextBoxGet_MLC_Dyn_ParamsMLCID.Text
            ' Same payload shape as the reset command: a one-byte MLC ID without ByteSwap,
            ' followed by the system byte.
            Call CommQC("FTM_MF_NS_GET_MLC_DYN_PARAMS", AnsQC, Dec2Hex(Val(TextBoxGet_MLC_Dyn_ParamsMLCID.Text), 1) & Mid(ComboBoxGet_MLC_Dyn_ParamsSystem.Text, 1, 2), HexOut, True)
            If Mid(HexOut, 1, 2) = "00" Then
                ButtonGet_MLC_Dyn_Params.BackColor = ButtonColorGreen
                ' The second byte is the MLC active flag, and the third (characters 5-6) is the
                ' MLC ID.
                If Mid(HexOut, 3, 2) = "00" Then
                    RichTextBoxResults.AppendText("MLC not active" & vbCrLf)
                ElseIf Mid(HexOut, 3, 2) = "01" Then
                    RichTextBoxResults.AppendText("MLC active" & vbCrLf)
                End If
                RichTextBoxResults.AppendText("MLC ID: " & Hex2Dec(Mid(HexOut, 5, 2), False) & vbCrLf)
                ' Characters 7-14 are a 4-byte address, shown as byte-swapped hex rather than
                ' decimal.
                RichTextBoxResults.AppendText("Base FFT Address: " & ByteSwap(Mid(HexOut, 7, 8)) & vbCrLf)
                ' Transmit mode sits at characters 15-16 here, not 13-14 as in the control channel
                ' records, because this reply places the address before it. The code table is the
                ' same.
                If Mid(HexOut, 15, 2) = "00" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Regular QPSK 1/3" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "01" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Regular QPSK 1/2" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "02" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QAM 1/3" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "03" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QAM 1/2" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "04" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QAM 2/3" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "05" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Regular 16 QPSK 1/5" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "06" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/3 energy ratio 4" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "07" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/2 energy ratio 4" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "08" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 2/3 energy ratio 4" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "09" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/3 energy ratio 6.25" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "0A" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 1/2 energy ratio 6.25" & vbCrLf)
                ElseIf Mid(HexOut, 15, 2) = "0B" Then
                    RichTextBoxResults.AppendText("Transmit Mode: " & "Layered QPSK 2/3 energy ratio 6.25" & vbCrLf)
                End If
                ' The outer code byte is at characters 17-18, and the code-block count at 19-20 is
                ' shown in decimal.
                If Mid(HexOut, 17, 2) = "00" Then
                    RichTextBoxResults.AppendText("Outer Code: " & "None" & vbCrLf)
                ElseIf Mid(HexOut, 17, 2) = "01" Then
                    RichTextBoxResults.AppendText("Outer Code: " & "7/8" & vbCrLf)
                ElseIf Mid(HexOut, 17, 2) = "02" Then
                    RichTextBoxResults.AppendText("Outer Code: " & "3/4" & vbCrLf)
                ElseIf Mid(HexOut, 17, 2) = "03" Then
                    RichTextBoxResults.AppendText("Outer Code: " & "1/2" & vbCrLf)
                ElseIf Mid(HexOut, 17, 2) = "04" Then
                    RichTextBoxResults.AppendText("Outer Code: " & "Rep 4" & vbCrLf)
                End If
                RichTextBoxResults.AppendText("Code blocks in SF: " & Hex2Dec(Mid(HexOut, 19, 2), False) & vbCrLf)
                ' Characters 21-22 and 23-24 are the bound flags for streams 1 and 2. There is no
                ' bound flag for stream 0.
                If Mid(HexOut, 21, 2) = "00" Then
                    RichTextBoxResults.AppendText("Stream 1 not bound" & vbCrLf)
                ElseIf Mid(HexOut, 21, 2) = "01" Then
                    RichTextBoxResults.AppendText("Stream 1 bound" & vbCrLf)
                End If
                If Mid(HexOut, 23, 2) = "00" Then
                    RichTextBoxResults.AppendText("Stream 2 not bound" & vbCrLf)
                ElseIf Mid(HexOut, 23, 2) = "01" Then
                    RichTextBoxResults.AppendText("Stream 2 bound" & vbCrLf)
                End If
                ' Three 2-byte stream lengths occupy characters 25-36 (4 hex characters each),
                ' each passed through ByteSwap and shown in decimal.
                RichTextBoxResults.AppendText("Stream 0 length: " & Hex2Dec(ByteSwap(Mid(HexOut, 25, 4)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Stream 1 length: " & Hex2Dec(ByteSwap(Mid(HexOut, 29, 4)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Stream 2 length: " & Hex2Dec(ByteSwap(Mid(HexOut, 33, 4)), False) & vbCrLf)
                ' Twelve 4-byte counters follow, each 8 hex characters wide, starting at character
                ' 37 and stepping by 8. The last one, at 125, ends at character 132, the end of
                ' the reply.
                RichTextBoxResults.AppendText("Base PLP Good Packets pre-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 37, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Base PLP Erasure Packets pre-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 45, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Base PLP Good Packets post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 53, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Base PLP Erasure Packets post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 61, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Enhanced PLP Good Packets pre-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 69, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Enhanced PLP Erasure Packets pre-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 77, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Enhanced PLP Good Packets post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 85, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Enhanced PLP Erasure Packets post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 93, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Base Code Block Good blocks post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 101, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Base Code Block Erasure blocks post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 109, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Enhanced Code Block Good blocks post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 117, 8)), False) & vbCrLf)
                RichTextBoxResults.AppendText("Enhanced Code Block Erasure blocks post-RS: " & Hex2Dec(ByteSwap(Mid(HexOut, 125, 8)), False) & vbCrLf)
            Else
                ButtonGet_MLC_Dyn_Params.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
