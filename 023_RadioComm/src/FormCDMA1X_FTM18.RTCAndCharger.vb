' Handles the form's PMIC test buttons for the real-time clock and the chargers. Each handler
' checks that its required combo boxes have a selection, builds a hex request string from the
' controls and sends it through Comm_QC.CommQC under a named FTM_PMIC_TEST command. The get
' handlers then read the shared AnsQC flag and HexOut reply string left after the call. They
' decode fixed hex offsets back into the same controls that their set partner reads. A set and get
' pair shares one command name and differs in the leading byte, 00 for set and 01 for get.
Imports System.IO.Ports

Partial Friend Class FormCDMA1X_FTM18
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sends the stop command with an empty payload; no reply is read and AnsQC is not checked.
    ''' </summary>
    Private Sub ButtonRTCStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCStop.Click
        Try
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_RTC_STOP", AnsQC, "", "", True)

        Catch ex As Exception
            ' Exceptions from building or sending the request go to General.ErrorHandler with
            ' empty context, so none of them leave the click handler.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonRTCSetGetTimeSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCSetGetTimeSet.Click
        Try
            ' A SelectedIndex of -1 means no item is chosen, so the handler warns and returns
            ' before anything is sent; every validated handler below follows this pattern.
            If ComboBoxRTCSetGetTimeTimeMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Time Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Builds a 9-byte payload of 18 hex digits: 00, the mode code from the first two
            ' characters of the selected item, month, day, a two-byte year passed through
            ' ByteSwap, hour, minute and second. Val turns empty or non-numeric text into 0, so a
            ' blank box sends 00 instead of raising an error.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_SET_GET_TIME", AnsQC, _
               "00" + _
               Mid(ComboBoxRTCSetGetTimeTimeMode.Text, 1, 2) + _
               Dec2Hex(Val(TextBoxRTCSetGetTimeMonth.Text), 1) + _
               Dec2Hex(Val(TextBoxRTCSetGetTimeDay.Text), 1) + _
               ByteSwap(Dec2Hex(Val(TextBoxRTCSetGetTimeYear.Text), 2)) + _
               Dec2Hex(Val(TextBoxRTCSetGetTimeHour.Text), 1) + _
               Dec2Hex(Val(TextBoxRTCSetGetTimeMinute.Text), 1) + _
               Dec2Hex(Val(TextBoxRTCSetGetTimeSecond.Text), 1), "", True)
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRTCSetGetTimeGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCSetGetTimeGet.Click
        Try
            ' The get request mirrors the set layout, with 01 in front and zeros in the remaining
            ' eight bytes, 18 hex digits in all.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_SET_GET_TIME", AnsQC, _
               "010000000000000000", HexOut, True)

            If AnsQC Then
                ' Drops the first reply byte (two hex digits) so the offsets below match the set
                ' payload after its leading 00: mode at 1, month at 3, day at 5, year at 7 to 10,
                ' hour at 11, minute at 13 and second at 15.
                HexOut = Mid(HexOut, 3)
                ' Mode codes 00 to 02 map straight to combo indexes 0 to 2; any other code leaves
                ' the current selection as it was.
                Select Case Mid(HexOut, 1, 2)
                    Case "00"
                        ComboBoxRTCSetGetTimeTimeMode.SelectedIndex = 0
                    Case "01"
                        ComboBoxRTCSetGetTimeTimeMode.SelectedIndex = 1
                    Case "02"
                        ComboBoxRTCSetGetTimeTimeMode.SelectedIndex = 2
                End Select
                TextBoxRTCSetGetTimeMonth.Text = Hex2Dec(Mid(HexOut, 3, 2), False)
                TextBoxRTCSetGetTimeDay.Text = Hex2Dec(Mid(HexOut, 5, 2), False)
                ' The year is the only two-byte field, so its four hex digits go through ByteSwap
                ' before conversion, matching the ByteSwap the set handler applies.
                TextBoxRTCSetGetTimeYear.Text = Hex2Dec(ByteSwap(Mid(HexOut, 7, 4)), False)
                TextBoxRTCSetGetTimeHour.Text = Hex2Dec(Mid(HexOut, 11, 2), False)
                TextBoxRTCSetGetTimeMinute.Text = Hex2Dec(Mid(HexOut, 13, 2), False)
                TextBoxRTCSetGetTimeSecond.Text = Hex2Dec(Mid(HexOut, 15, 2), False)
            End If

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRTCSetGetAlarmTimeGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCSetGetAlarmTimeGet.Click
        Try
            ' The alarm id is part of the get request, so it must be chosen first; the time mode
            ' is not needed because it is read from the reply.
            If ComboBoxRTCSetGetAlarmTimeAlarmId.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Alarm Id", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Ten bytes, 20 hex digits: 01, the alarm id, then 16 zero digits in the positions of
            ' mode, month, day, two-byte year, hour, minute and second.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_SET_GET_ALARM_TIME", AnsQC, _
               "01" + _
               Mid(ComboBoxRTCSetGetAlarmTimeAlarmId.Text, 1, 2) + _
               "0000000000000000", HexOut, True)

            If AnsQC Then
                ' Skips the first two reply bytes, the positions of the 01 and the alarm id in the
                ' request, so the remaining fields sit at the same offsets as in the time get
                ' handler.
                HexOut = Mid(HexOut, 5)
                ' Here mode code n selects index n for 01 to 03. A code of 00 or any other value
                ' leaves the selection unchanged, unlike the time handler, where 00 maps to index
                ' 0.
                Select Case Mid(HexOut, 1, 2)
                    Case "01"
                        ComboBoxRTCSetGetAlarmTimeTimeMode.SelectedIndex = 1
                    Case "02"
                        ComboBoxRTCSetGetAlarmTimeTimeMode.SelectedIndex = 2
                    Case "03"
                        ComboBoxRTCSetGetAlarmTimeTimeMode.SelectedIndex = 3
                End Select
                TextBoxRTCSetGetAlarmTimeMonth.Text = Hex2Dec(Mid(HexOut, 3, 2), False)
                TextBoxRTCSetGetAlarmTimeDay.Text = Hex2Dec(Mid(HexOut, 5, 2), False)
                ' Uses the same two-byte year handling as the time get handler, read from digits 7
                ' to 10.
                TextBoxRTCSetGetAlarmTimeYear.Text = Hex2Dec(ByteSwap(Mid(HexOut, 7, 4)), False)
                TextBoxRTCSetGetAlarmTimeHour.Text = Hex2Dec(Mid(HexOut, 11, 2), False)
                TextBoxRTCSetGetAlarmTimeMinute.Text = Hex2Dec(Mid(HexOut, 13, 2), False)
                TextBoxRTCSetGetAlarmTimeSecond.Text = Hex2Dec(Mid(HexOut, 15, 2), False)
            End If

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRTCSetGetAlarmTimeSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCSetGetAlarmTimeSet.Click
        Try
            ' Both the mode and the alarm id go into the payload, so both are checked, mode first.
            If ComboBoxRTCSetGetAlarmTimeTimeMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Time Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxRTCSetGetAlarmTimeAlarmId.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Alarm Id", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Payload order is 00, alarm id, mode, then the same date and time fields as the time
            ' set handler. This gives 10 bytes that line up with the alarm get request.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_SET_GET_ALARM_TIME", AnsQC, _
               "00" + _
               Mid(ComboBoxRTCSetGetAlarmTimeAlarmId.Text, 1, 2) + _
               Mid(ComboBoxRTCSetGetAlarmTimeTimeMode.Text, 1, 2) + _
               Dec2Hex(Val(TextBoxRTCSetGetAlarmTimeMonth.Text), 1) + _
               Dec2Hex(Val(TextBoxRTCSetGetAlarmTimeDay.Text), 1) + _
               ByteSwap(Dec2Hex(Val(TextBoxRTCSetGetAlarmTimeYear.Text), 2)) + _
               Dec2Hex(Val(TextBoxRTCSetGetAlarmTimeHour.Text), 1) + _
               Dec2Hex(Val(TextBoxRTCSetGetAlarmTimeMinute.Text), 1) + _
               Dec2Hex(Val(TextBoxRTCSetGetAlarmTimeSecond.Text), 1), "", True)
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRTCGetAlarmStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCGetAlarmStatus.Click
        Try
            ' Sends 00 as the only byte. AnsQC is not tested, so the decoding below depends on
            ' HexOut alone.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_GET_ALARM_STATUS", AnsQC, "00", HexOut, True)

            ' The whole reply is matched as one byte whose low three bits flag alarms 1, 2 and 3.
            ' For example, 05 is binary 101, so alarms 1 and 3 show as triggered. Any reply other
            ' than exactly 00 to 07 leaves the text box with its previous contents.
            Select Case HexOut
                Case "00"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 not triggered"
                Case "01"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 not triggered"
                Case "02"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 not triggered"
                Case "03"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 not triggered"
                Case "04"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 triggered"
                Case "05"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 triggered"
                Case "06"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 not triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 triggered"
                Case "07"
                    TextBoxRTCGetAlarmStatus.Text = "Alarm 1 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 2 triggered"
                    TextBoxRTCGetAlarmStatus.Text += vbCrLf + "Alarm 3 triggered"
            End Select

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRTCDisableAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCDisableAlarm.Click
        Try
            If ComboBoxRTCDisableAlarmAlarmId.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Alarm Id", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The payload is only the alarm id byte; HexOut is passed in but not read afterwards.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_DISABLE_ALARM", AnsQC, _
               Mid(ComboBoxRTCDisableAlarmAlarmId.Text, 1, 2), HexOut, True)

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRTCSetGetTimeAdjustGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCSetGetTimeAdjustGet.Click
        Try
            ' Unlike the other get handlers, this one converts the reply whole, with no leading
            ' bytes dropped, so the text box shows all of HexOut as one number.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_SET_GET_TIME_ADJUST", AnsQC, _
               "01", HexOut, True)
            If AnsQC Then
                TextBoxRTCSetGetTimeAdjust.Text = Hex2Dec(HexOut, False)
            End If

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRTCSetGetTimeAdjustSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTCSetGetTimeAdjustSet.Click
        Try
            ' 00 marks a set, followed by the adjust value as a single byte from Dec2Hex with
            ' width 1; a blank box sends zero through Val.
            Comm_QC.CommQC("FTM_PMIC_TEST_RTC_SET_GET_TIME_ADJUST", AnsQC, _
               "00" + Dec2Hex(Val(TextBoxRTCSetGetTimeAdjust.Text), 1), "", True)
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonChgSetSwitchState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChgSetSwitchState.Click
        Try
            If ComboBoxChgSetSwitchStateSwitchType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Switch Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxChgSetSwitchStateSwitchCmd.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Switch Cmd", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Two bytes, switch type then switch command, each taken from the first two characters
            ' of its combo item.
            Comm_QC.CommQC("FTM_PMIC_TEST_CHG_SET_SWITCH_STATE", AnsQC, _
            Mid(ComboBoxChgSetSwitchStateSwitchType.Text, 1, 2) + _
            Mid(ComboBoxChgSetSwitchStateSwitchCmd.Text, 1, 2), "", True)

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigWallPulseCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigWallPulseCharger.Click
        Try
            ' All four selections are required; the first missing one stops the handler with its
            ' own message.
            If ComboBoxConfigWallPulseChargerPulseType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Pulse Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigWallPulseChargerTon.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for T on", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigWallPulseChargerToff.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for T off", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigWallPulseChargerTdone.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for T done", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Four one-byte fields in a fixed order: pulse type, T on, T off and T done.
            Comm_QC.CommQC("FTM_PMIC_TEST_CHG_SET_CONFIG_WALL_PULSE_CHGR", AnsQC, _
               Mid(ComboBoxConfigWallPulseChargerPulseType.Text, 1, 2) + _
               Mid(ComboBoxConfigWallPulseChargerTon.Text, 1, 2) + _
               Mid(ComboBoxConfigWallPulseChargerToff.Text, 1, 2) + _
               Mid(ComboBoxConfigWallPulseChargerTdone.Text, 1, 2), "", True)
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigWallPulseChargerVBattDet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigWallPulseChargerVBattDet.Click
        Try
            ' Sends the detection value as two bytes passed through ByteSwap, the same encoding
            ' the RTC handlers use for the year; an empty box sends zero through Val.
            Comm_QC.CommQC("FTM_PMIC_TEST_CHG_SET_CONFIG_WALL_PULSE_CHGR_VBAT_DET", AnsQC, _
               ByteSwap(Dec2Hex(Val(TextBoxConfigWallPulseChargerVBattDet.Text), 2)), "", True)
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigWallChargerTransistorLimits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigWallChargerTransistorLimits.Click
        Try
            If ComboBoxConfigWallChargerTransistorLimitsIMax.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for I max", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigWallChargerTransistorLimitsVMax.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for V max", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Comm_QC.CommQC("FTM_PMIC_TEST_CHG_SET_CONFIG_WALL_CHGR_TRANSISTOR_LIMITS", AnsQC, _
               Mid(ComboBoxConfigWallChargerTransistorLimitsIMax.Text, 1, 2) + _
               Mid(ComboBoxConfigWallChargerTransistorLimitsVMax.Text, 1, 2), "", True)

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigTrickleCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigTrickleCharger.Click
        Try
            ' A single combo box supplies this one-byte payload.
            If ComboBoxConfigTrickleCharger.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for I max", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Comm_QC.CommQC("FTM_PMIC_TEST_CHG_SET_CONFIG_TRICKLE_CHARGER", AnsQC, _
               Mid(ComboBoxConfigTrickleCharger.Text, 1, 2), "", True)

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigCoinCellCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigCoinCellCharger.Click
        Try
            If ComboBoxConfigCoinCellChargerVset.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for V set", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigCoinCellChargerRset.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for R set", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Two bytes, V set before R set, both validated above.
            Comm_QC.CommQC("FTM_PMIC_TEST_CHG_SET_CONFIG_COIN_CELL_CHGR", AnsQC, _
               Mid(ComboBoxConfigCoinCellChargerVset.Text, 1, 2) + _
               Mid(ComboBoxConfigCoinCellChargerRset.Text, 1, 2), "", True)

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
