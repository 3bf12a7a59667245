' Sends power-management test commands from the form's configuration buttons. Every click handler
' checks that its required combo boxes have a list item selected, builds a write string from the
' leading characters of combo text and from numeric text-box values, and passes a fixed command
' name with that string to CommQC. The form-level AnsQC goes to every CommQC call, and IntResponse
' receives each validation message-box result, so all handlers share both. Each handler builds its
' request only from its own controls. Exceptions raised while building or sending go to
' ErrorHandler instead of leaving the event.
Partial Friend Class FormCDMA1X_FTM18
    Inherits System.Windows.Forms.Form

    Private Sub ButtonConfigBattAlarm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigBattAlarm.Click

        Try
            'Flags
            If ComboBoxConfigBattAlarmHysteresis.SelectedIndex = -1 Then
                ' Returning here sends nothing when the hysteresis choice is missing. The two
                ' limit text boxes are not checked, so an empty limit still goes out as Val's
                ' result of 0.
                IntResponse = MsgBox("Not a Valid Selection for Hysteresis", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_CHG_SET_CONFIG_BATT_ALARM"
            ' The fields go in this order: upper limit, lower limit, hysteresis. Val reads only
            ' the leading number of each limit, so "4200mV" gives 4200 and an empty box gives 0.
            ' That number then passes through Dec2Hex with width 2 and then ByteSwap. The
            ' hysteresis adds only the first two characters of the combo text, so an item
            ' beginning "01" adds "01".
            Dim WriteString As String = ByteSwap(Dec2Hex(Val(Me.TextBoxConfigBattAlarmUpperLim.Text), 2)) & ByteSwap(Dec2Hex(Val(Me.TextBoxConfigBattAlarmLowerLim.Text), 2)) & Mid(Me.ComboBoxConfigBattAlarmHysteresis.Text, 1, 2)
            Dim CmdParam As String = ""

            ' The command name selects the request and WriteString carries the whole payload.
            ' CmdParam stays empty.
            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ' An exception from the string building or from CommQC is reported through
            ' ErrorHandler rather than leaving the click event unhandled.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonConfigUSBTransistorLimits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigUSBTransistorLimits.Click

        Try
            'Flags
            If ComboBoxConfigUSBTransistorLimits.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for I max", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_CHG_SET_CONFIG_USB_TRANSISTOR_LIMITS"
            ' The payload is only the two leading characters of the selected item's text. Combo
            ' items must therefore begin with their two-character code for the request to carry
            ' the intended value.
            Dim WriteString As String = Mid(Me.ComboBoxConfigUSBTransistorLimits.Text, 1, 2)
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonConfigPwrControlLimit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigPwrControlLimit.Click

        Try
            'Flags
            If ComboBoxConfigPrwControlLimitSelect.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Select", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxConfigPrwControlLimitPmax.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for P max", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_CHG_SET_CONFIG_PWR_CTRL_LIMIT"
            ' Select comes before P max in the payload. Swapping the concatenation would swap the
            ' fields the command receives.
            Dim WriteString As String = Mid(Me.ComboBoxConfigPrwControlLimitSelect.Text, 1, 2) & Mid(Me.ComboBoxConfigPrwControlLimitPmax.Text, 1, 2)
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonConfigAmux_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigAmux.Click

        Try
            'Flags
            If ComboBoxConfigAmuxMuxSel.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Amux Sel", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxConfigAmuxMuxScale.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Amux Scale", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_AMUX_CONFIG"
            ' Mux selection comes first, then scale, at two characters each. This gives a
            ' four-character payload when both items start with two-character codes.
            Dim WriteString As String = Mid(Me.ComboBoxConfigAmuxMuxSel.Text, 1, 2) & Mid(Me.ComboBoxConfigAmuxMuxScale.Text, 1, 2)
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonVregControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonVregControl.Click

        Try
            If Me.ComboBoxVregControlCmd.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Cmd", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If Me.ComboBoxVregControlSelect.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Select", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_VREG_CONTROL"
            ' Cmd keeps two characters. Select keeps up to eight and also passes through ByteSwap,
            ' which no other combo value here does. An item text shorter than eight characters
            ' hands ByteSwap a shorter string.
            Dim WriteString As String = Mid(Me.ComboBoxVregControlCmd.Text, 1, 2) & ByteSwap(Mid(Me.ComboBoxVregControlSelect.Text, 1, 8))
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonVregSetLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonVregSetLevel.Click

        Try
            If Me.ComboBoxVregSetLevel.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Select", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_VREG_SET_LEVEL"
            ' Only the regulator choice is validated. Val parses the level box, so a blank or
            ' non-numeric entry becomes 0 and is sent rather than rejected. The level is encoded
            ' like the battery-alarm limits, with Dec2Hex width 2 and then ByteSwap, after the
            ' two-character regulator code.
            Dim WriteString As String = Mid(Me.ComboBoxVregSetLevel.Text, 1, 2) & ByteSwap(Dec2Hex(Val(Me.TextBoxVregSetLevel.Text), 2))
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonConfigSMPS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigSMPS.Click

        Try
            If ComboBoxConfigSMPSVreg.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Vreg", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigSMPSMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_VREG_CONFIG_SMPS_MODE"
            ' The regulator code comes first, then the mode, each cut to two characters by Mid.
            Dim WriteString As String = Mid(Me.ComboBoxConfigSMPSVreg.Text, 1, 2) & Mid(Me.ComboBoxConfigSMPSMode.Text, 1, 2)
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonConfigLDOPDSW_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigLDOPDSW.Click

        Try
            If ComboBoxConfigLDOPDSWCmd.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Cmd", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigLDOPDSWSelect.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Select", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_VREG_CONFIG_LDO_PD_SW"
            ' The Cmd code precedes the Select code, each limited to its first two characters.
            Dim WriteString As String = Mid(Me.ComboBoxConfigLDOPDSWCmd.Text, 1, 2) & Mid(Me.ComboBoxConfigLDOPDSWSelect.Text, 1, 2)
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonConfigLowPowerModeControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigLowPowerModeControl.Click

        Try
            If ComboBoxConfigLowPowerModeControlCmd.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Cmd", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigLowPowerModeControlSelect.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Select", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_VREG_CONFIG_LP_MODE_CONTROL"
            ' The Cmd and Select codes are joined in that order, two characters each.
            Dim WriteString As String = Mid(Me.ComboBoxConfigLowPowerModeControlCmd.Text, 1, 2) & Mid(Me.ComboBoxConfigLowPowerModeControlSelect.Text, 1, 2)
            Dim CmdParam As String = ""

            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonConfigSMPSClock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConfigSMPSClock.Click

        Try
            If ComboBoxConfigSMPSClockCmd.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Cmd", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxConfigSMPSClockConfig.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Config", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'Create the command string
            Dim CmdString As String = "FTM_PMIC_TEST_VREG_SMPS_CLK_CONFIG"
            ' The Cmd code comes first, then the clock Config code, each taken as the first two
            ' characters of its item text.
            Dim WriteString As String = Mid(Me.ComboBoxConfigSMPSClockCmd.Text, 1, 2) & Mid(Me.ComboBoxConfigSMPSClockConfig.Text, 1, 2)
            Dim CmdParam As String = ""

            ' Only the command name and payload differ between buttons. CmdParam is empty and the
            ' last argument is True here too.
            Call CommQC(CmdString, AnsQC, WriteString, CmdParam, True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
