' Button handlers that send MediaFlo diagnostic commands by name through Comm_QC.CommQC and show
' decoded replies in RichTextBoxResults. Each handler clears the results box and checks any
' required combo selection. It then builds a hex payload from the form's controls and, for
' queries, reads the reply from HexOut, usually after checking AnsQC, and decodes fixed byte
' positions. Combo boxes add the first two characters of their text as a code, numbers go through
' Dec2Hex, and ByteSwap is applied to multibyte flow IDs. Five MLC ID text boxes are kept in step:
' both reset handlers copy their own box into the others, and the active-flow listing fills all
' five from the first flow.
Partial Public Class FormCDMA1X_Diag4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These boxes, with TextBoxReset_PLP_StatsMLC_ID, hold one shared MLC ID for several MLC
    ''' commands. The reset handlers and the active-flow listing copy a single value into all of
    ''' them, so the user enters it only once.
    ''' </summary>
    Public WithEvents TextBoxReset_MLC_PLP_StatsMLC_ID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxMLC_Dynamic_ParamsMLC_ID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxGet_MLC_PLPMLC_ID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxGet_MLC_InfoMLC_ID As System.Windows.Forms.TextBox

#Region " User Interface Control Events "
    ''' <summary>
    ''' Resets PLP stats for one MLC on the chosen system. The payload is the MLC ID from Dec2Hex
    ''' with width argument 1, followed by the two-character system code from the combo text.
    ''' </summary>
    Private Sub ButtonReset_PLP_Stats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset_PLP_Stats.Click
        Try
            Me.RichTextBoxResults.Clear()

            ' Nothing is sent without a system selection, because the payload's system code comes
            ' from this combo's text.
            If Me.ComboBoxReset_PLP_StatsSystem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If


            ' Copying this MLC ID into the other four MLC ID boxes keeps every MLC command on the
            ' form aimed at the same MLC after this reset.
            Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Text = Me.TextBoxReset_PLP_StatsMLC_ID.Text
            Me.TextBoxMLC_Dynamic_ParamsMLC_ID.Text = Me.TextBoxReset_PLP_StatsMLC_ID.Text
            Me.TextBoxGet_MLC_PLPMLC_ID.Text = Me.TextBoxReset_PLP_StatsMLC_ID.Text
            Me.TextBoxGet_MLC_InfoMLC_ID.Text = Me.TextBoxReset_PLP_StatsMLC_ID.Text


            ' Val returns 0 for empty or non-numeric text, so a bad MLC ID box sends MLC 0 instead
            ' of failing. Each combo item must begin with its two-character code, because Mid
            ' keeps only those characters.
            Comm_QC.CommQC("MediaFlo_Reset_PLP_Stats", _
                              AnsQC, _
                              Dec2Hex(Val(Me.TextBoxReset_PLP_StatsMLC_ID.Text), 1) & _
                              Mid(Me.ComboBoxReset_PLP_StatsSystem.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ' Any exception from input conversion, the command call or reply decoding ends the
            ' handler here and is reported through ErrorHandler.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Queries the FLO state for the chosen system and maps the one-byte reply to a state name.
    ''' </summary>
    Private Sub ButtonGet_FLO_State_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_FLO_State.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxGet_FLO_StateSystem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Comm_QC.CommQC("MediaFlo_Get_FLO_State", _
                              AnsQC, Mid(Me.ComboBoxGet_FLO_StateSystem.Text, 1, 2), HexOut, True)

            ' The whole of HexOut is compared and AnsQC is not checked first. Anything other than
            ' exactly one of these two-character codes, including an empty reply, shows Unknown.
            Select Case HexOut
                Case "00"
                    Me.RichTextBoxResults.AppendText("Invalid")
                Case "01"
                    Me.RichTextBoxResults.AppendText("Acquiring")
                Case "02"
                    Me.RichTextBoxResults.AppendText("Idle")
                Case "03"
                    Me.RichTextBoxResults.AppendText("Active")
                Case "04"
                    Me.RichTextBoxResults.AppendText("Unavailable")
                Case Else
                    Me.RichTextBoxResults.AppendText("Unknown")
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the start command with an empty payload; the reply is not decoded here.
    ''' </summary>
    Private Sub ButtonStart_FLO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart_FLO.Click
        Try
            Me.RichTextBoxResults.Clear()

            Comm_QC.CommQC("MediaFlo_Start_FLO", _
                            AnsQC, "", HexOut, True)


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads hardware and software version bytes from the reply and prints each as dotted decimal
    ''' numbers.
    ''' </summary>
    Private Sub ButtonGet_FLO_Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_FLO_Version.Click
        Try
            Me.RichTextBoxResults.Clear()

            Comm_QC.CommQC("MediaFlo_Get_FLO_Version", _
                            AnsQC, "", HexOut, True)

            If AnsQC = True Then
                ' The hardware version is the three bytes at hex positions 1, 3 and 5, printed
                ' last byte first. Example: a reply starting 030201 prints HW Version: 1.2.3.
                Me.RichTextBoxResults.AppendText("HW Version: " & CStr(Hex2Dec(Mid(HexOut, 5, 2), False)) & "." & CStr(Hex2Dec(Mid(HexOut, 3, 2), False)) & "." & CStr(Hex2Dec(Mid(HexOut, 1, 2), False)))
                Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                ' The software version takes the next four bytes, hex positions 7 to 13, again
                ' printed last byte first. A reply shorter than 14 hex characters makes Mid return
                ' empty strings for the missing fields.
                Me.RichTextBoxResults.AppendText("SW Version: " & CStr(Hex2Dec(Mid(HexOut, 13, 2), False)) & "." & CStr(Hex2Dec(Mid(HexOut, 11, 2), False)) & "." & CStr(Hex2Dec(Mid(HexOut, 9, 2), False)) & "." & CStr(Hex2Dec(Mid(HexOut, 7, 2), False)))

            Else
                Me.RichTextBoxResults.AppendText("Error")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonActivate_Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonActivate_Flow.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxActivate_FlowBindingType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Binding Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The flow ID is converted with width argument 3 and then byte-swapped, so it goes out
            ' in reversed byte order ahead of the two-character binding code. Deactivate_Flow
            ' encodes the ID the same way, and the active-flow listing swaps it back when
            ' decoding.
            Comm_QC.CommQC("MediaFlo_Activate_Flow", _
                  AnsQC, ByteSwap(Dec2Hex(Val(Me.TextBoxFlowID.Text), 3)) & Mid(Me.ComboBoxActivate_FlowBindingType.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Decodes the active flow list into one text block per flow and seeds the MLC ID boxes from
    ''' the first flow.
    ''' </summary>
    Private Sub ButtonGet_Active_Flow_List_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_Active_Flow_List.Click
        Try
            Dim intNumCount As Integer

            Dim strFlowInfo As String

            Dim intLoopCount As Integer

            Me.RichTextBoxResults.Clear()

            Comm_QC.CommQC("MediaFlo_Get_Active_Flow_List", _
                   AnsQC, "", HexOut, True)

            If AnsQC = True Then
                ' The first reply byte is the number of flow records that follow. A count of 00
                ' skips the loop and leaves the results box empty.
                intNumCount = CInt(Hex2Dec(Mid(HexOut, 1, 2), False))

                'Get rid of the first byte
                HexOut = Mid(HexOut, 3)

                'Loop for each stream
                For intLoopCount = 1 To intNumCount

                    ' Each record is 9 bytes, or 18 hex characters. It holds a 3-byte flow ID,
                    ' then one byte each for MLC ID, stream ID, both-layer flag, interleave flag,
                    ' binding type and system. Example: a count byte of 02 consumes 36 hex
                    ' characters over two passes.
                    strFlowInfo = Mid(HexOut, 1, 18)

                    'Get rid of the first 9 bytes
                    HexOut = Mid(HexOut, 19)

                    Me.RichTextBoxResults.AppendText("Stream info for Count=" & CStr(intLoopCount))
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                    ' The flow ID arrives in reversed byte order, so it is byte-swapped back
                    ' before conversion, matching the encoding used by Activate_Flow and
                    ' Deactivate_Flow.
                    Me.RichTextBoxResults.AppendText("Flow ID: " & CStr(Hex2Dec(ByteSwap(Mid(strFlowInfo, 1, 6)), False)))
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                    Me.RichTextBoxResults.AppendText("MLC_ID: " & CStr(Hex2Dec(Mid(strFlowInfo, 7, 2), False)))
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                    ' Only the first record's MLC ID is copied into all five MLC ID boxes. Later
                    ' records never overwrite it, so the MLC commands target the first active
                    ' flow's MLC.
                    If intLoopCount = 1 Then
                        Me.TextBoxGet_MLC_InfoMLC_ID.Text = CStr(Hex2Dec(Mid(strFlowInfo, 7, 2), False))
                        Me.TextBoxReset_PLP_StatsMLC_ID.Text = CStr(Hex2Dec(Mid(strFlowInfo, 7, 2), False))
                        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Text = CStr(Hex2Dec(Mid(strFlowInfo, 7, 2), False))
                        Me.TextBoxMLC_Dynamic_ParamsMLC_ID.Text = CStr(Hex2Dec(Mid(strFlowInfo, 7, 2), False))
                        Me.TextBoxGet_MLC_PLPMLC_ID.Text = CStr(Hex2Dec(Mid(strFlowInfo, 7, 2), False))
                    End If

                    ' The stream ID is shown as raw hex, unlike the other numeric fields, which
                    ' are converted to decimal.
                    Me.RichTextBoxResults.AppendText("STRM_ID: " & Mid(strFlowInfo, 9, 2))
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                    ' If the count byte claims more records than the reply holds, Mid returns
                    ' empty strings and these lookups fall through to the ????? cases.
                    Select Case Mid(strFlowInfo, 11, 2)
                        Case "00"
                            Me.RichTextBoxResults.AppendText("Both Layer: FALSE")
                        Case "01"
                            Me.RichTextBoxResults.AppendText("Both Layer: TRUE")
                        Case Else
                            Me.RichTextBoxResults.AppendText("Both Layer: ?????")
                    End Select
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                    Select Case Mid(strFlowInfo, 13, 2)
                        Case "00"
                            Me.RichTextBoxResults.AppendText("Interleave Enable: FALSE")
                        Case "01"
                            Me.RichTextBoxResults.AppendText("Interleave Enable: TRUE")
                        Case Else
                            Me.RichTextBoxResults.AppendText("Interleave Enable: ?????")
                    End Select
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                    ' Binding codes 00 to 06 name the binding kind, and FF marks the binding as
                    ' not used.
                    Select Case Mid(strFlowInfo, 15, 2)
                        Case "00"
                            Me.RichTextBoxResults.AppendText("Binding: Overhead")
                        Case "01"
                            Me.RichTextBoxResults.AppendText("Binding: Video Codec")
                        Case "02"
                            Me.RichTextBoxResults.AppendText("Binding: Audio Codec")
                        Case "03"
                            Me.RichTextBoxResults.AppendText("Binding: NRT Media")
                        Case "04"
                            Me.RichTextBoxResults.AppendText("Binding: Datacast")
                        Case "05"
                            Me.RichTextBoxResults.AppendText("Binding: Tap")
                        Case "06"
                            Me.RichTextBoxResults.AppendText("Binding: Fixed Tap")
                        Case "FF"
                            Me.RichTextBoxResults.AppendText("Binding: Not Used")
                        Case Else
                            Me.RichTextBoxResults.AppendText("Binding: ?????")
                    End Select
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                    Select Case Mid(strFlowInfo, 17, 2)
                        Case "00"
                            Me.RichTextBoxResults.AppendText("System: Wide")
                        Case "01"
                            Me.RichTextBoxResults.AppendText("System: Local")
                        Case Else
                            Me.RichTextBoxResults.AppendText("System: ?????")
                    End Select
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)
                    ' A second line break leaves a blank line between records.
                    Me.RichTextBoxResults.AppendText(ControlChars.CrLf)

                Next intLoopCount

            Else
                Me.RichTextBoxResults.AppendText("Error")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the RSSI reply as a signed number with an integer part and a one-byte fractional part.
    ''' </summary>
    Private Sub ButtonGet_RSSI_Value_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_RSSI_Value.Click
        Try
            Dim strTemp As String

            Me.RichTextBoxResults.Clear()

            Comm_QC.CommQC("MediaFlo_Get_RSSI_Value", _
                   AnsQC, "", HexOut, True)

            If AnsQC = True Then

                ' The first byte acts as a sign flag. A value of 00 adds a minus sign, while 01 or
                ' any other value leaves the number unsigned, because strTemp starts empty.
                strTemp = ""
                If Mid(HexOut, 1, 2) = "00" Then
                    strTemp = "-"
                End If
                If Mid(HexOut, 1, 2) = "01" Then
                    strTemp = ""
                End If

                ' The integer part is a 2-byte value at hex positions 3 to 6, byte-swapped before
                ' conversion. The fraction is the byte at positions 7 and 8, printed in decimal.
                ' Example: 002A0005 gives a minus sign, 2A00 swapped to 002A = 42, and 05 = 5, so
                ' it prints -42.5.
                Me.RichTextBoxResults.AppendText(strTemp & CStr(Hex2Dec(ByteSwap(Mid(HexOut, 3, 4)), False)) & "." & CStr(Hex2Dec(Mid(HexOut, 7, 2), False)))

            Else
                Me.RichTextBoxResults.AppendText("Error")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Deactivates the flow in TextBoxFlowID, using the same byte-swapped ID encoding as
    ''' Activate_Flow but with no binding code.
    ''' </summary>
    Private Sub ButtonDeactivate_Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeactivate_Flow.Click
        Try
            Me.RichTextBoxResults.Clear()

            Comm_QC.CommQC("MediaFlo_Deactivate_Flow", _
                      AnsQC, ByteSwap(Dec2Hex(Val(Me.TextBoxFlowID.Text), 3)), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSetChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetChannel.Click
        Try
            Me.RichTextBoxResults.Clear()

            ' The channel number is passed straight to Dec2Hex with width argument 1. The
            ' control's Minimum and Maximum bound what can be sent.
            Comm_QC.CommQC("MediaFlo_Set_Channel", _
                      AnsQC, Dec2Hex(Me.NumericUpDownChannel.Value, 1), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetChannel.Click
        Try
            Me.RichTextBoxResults.Clear()

            Comm_QC.CommQC("MediaFlo_Get_Channel", _
            AnsQC, "", HexOut, True)

            If AnsQC = True Then
                ' The whole reply is taken as the channel number. If it falls outside the
                ' control's Minimum and Maximum, setting Value throws ArgumentOutOfRangeException;
                ' ErrorHandler then reports it and the control keeps its old value.
                Me.NumericUpDownChannel.Value = Hex2Dec(HexOut, False)
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the PLP stats reset: this box's MLC ID is copied to the other four boxes and then
    ''' sent with the chosen system code.
    ''' </summary>
    Private Sub ButtonReset_MLC_PLP_Stats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset_MLC_PLP_Stats.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxReset_MLC_PLP_StatsSystem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Me.TextBoxReset_PLP_StatsMLC_ID.Text = Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Text
            Me.TextBoxMLC_Dynamic_ParamsMLC_ID.Text = Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Text
            Me.TextBoxGet_MLC_PLPMLC_ID.Text = TextBoxReset_MLC_PLP_StatsMLC_ID.Text
            Me.TextBoxGet_MLC_InfoMLC_ID.Text = TextBoxReset_MLC_PLP_StatsMLC_ID.Text


            ' The payload uses the same encoding as the PLP stats reset, so the two commands
            ' differ only by command name.
            Comm_QC.CommQC("MediaFlo_Reset_MLC_PLP_Stats", _
                              AnsQC, Dec2Hex(Val(Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Text), 1) & _
                              Mid(Me.ComboBoxReset_MLC_PLP_StatsSystem.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Queries the FLO substate for the chosen system. As with the state query, the whole reply is
    ''' matched without checking AnsQC.
    ''' </summary>
    Private Sub ButtonGet_FLO_Substate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_FLO_Substate.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxGet_FLO_SubstateSystem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Comm_QC.CommQC("MediaFlo_Get_FLO_Substate", _
                              AnsQC, Mid(Me.ComboBoxGet_FLO_SubstateSystem.Text, 1, 2), HexOut, True)

            Select Case HexOut
                Case "00"
                    Me.RichTextBoxResults.AppendText("Idle")
                Case "01"
                    Me.RichTextBoxResults.AppendText("Getting Info Symbols")
                Case "02"
                    Me.RichTextBoxResults.AppendText("Getting Ctrl Chan")
                Case Else
                    Me.RichTextBoxResults.AppendText("Unknown")
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the three FTAP handlers sends only the first two characters of its action combo's
    ''' text as the payload and does not decode the reply.
    ''' </summary>
    Private Sub ButtonFTAP_PLP_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFTAP_PLP_Data.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxFTAP_PLP_DataAction.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Action", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Comm_QC.CommQC("MediaFlo_Enable_FTAP_PLP_Data", _
                              AnsQC, Mid(Me.ComboBoxFTAP_PLP_DataAction.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTAP_OIS_Reception_Mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFTAP_OIS_Reception_Mode.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxFTAP_OIS_Reception_Mode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Action", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Comm_QC.CommQC("MediaFlo_Enable_FTAP_OIS_Reception_Mode", _
                              AnsQC, Mid(Me.ComboBoxFTAP_OIS_Reception_Mode.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTAP_WICLIC_Reception_Mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFTAP_WICLIC_Reception_Mode.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxFTAP_WICLIC_Reception_Mode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Action", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Comm_QC.CommQC("MediaFlo_Enable_FTAP_WICLIC_Reception_Mode", _
                              AnsQC, Mid(Me.ComboBoxFTAP_WICLIC_Reception_Mode.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Resets OIS PLP stats for the system whose two-character code begins the combo text; no MLC
    ''' ID is involved.
    ''' </summary>
    Private Sub ButtonReset_OIS_PLPs_Stats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset_OIS_PLPs_Stats.Click
        Try
            Me.RichTextBoxResults.Clear()

            If Me.ComboBoxReset_OIS_PLPs_Stats.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Comm_QC.CommQC("MediaFlo_Reset_OIS_PLPs_Stats", _
                              AnsQC, Mid(Me.ComboBoxReset_OIS_PLPs_Stats.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region


End Class
