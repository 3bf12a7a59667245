Option Strict Off
Option Explicit On
''' <summary>
''' Handlers that each check a combo box selection, build a hex argument from the first two
''' characters of the selected item text, and pass it to CommQC with a command name. CommQC sets
''' AnsQC, which only the status handler checks before reading HexOut.
''' </summary>
Friend Class FormCDMA1X_FTM19
    Inherits System.Windows.Forms.Form
    Private Sub ButtonGetRealTimeStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGetRealTimeStatus.Click
        Try

            ' A SelectedIndex of -1 means nothing is chosen, so the handler returns before CommQC
            ' is called with an empty code.
            If ComboBoxGetRealTimeStatus.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Status Id", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The argument is the two-character status code padded with "00": an item "05 ..."
            ' sends "0500". HexOut is byte-swapped into the text box only when AnsQC comes back
            ' True.
            Call CommQC("FTM_PMIC_TEST_INT_GET_RT_STATUS", AnsQC, Mid(ComboBoxGetRealTimeStatus.Text, 1, 2) & "00", HexOut, True)
            If AnsQC = True Then
                TextBoxGetRealTimeStatus.Text = ByteSwap(HexOut)
            End If
        Catch exc As Exception
            ' Any exception from CommQC or the string handling goes to ErrorHandler and stops here
            ' instead of leaving the click handler.
            ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonClearIRQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearIRQ.Click
        Try

            If ComboBoxClearIRQIRQHandle.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for IRQ Handle", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Only the two-character handle is sent, with an empty reply string, and AnsQC is not
            ' checked afterwards.
            Call CommQC("FTM_PMIC_TEST_INT_IRQ_CLR", AnsQC, Mid(ComboBoxClearIRQIRQHandle.Text, 1, 2), "", True)
        Catch exc As Exception
            ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSetPMICDriveLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetPMICDriveLevel.Click
        Try

            If ComboBoxSetPMICDriveLevelHighDrivePinID.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Drive Pin ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The pin code is followed by the drive level converted by Dec2Hex. Val returns 0 for
            ' non-numeric text, so a blank or invalid box sends level 0.
            Call CommQC("FTM_PMIC_TEST_UI_SET_PMIC_DRIVE_LEVEL", AnsQC, Mid(ComboBoxSetPMICDriveLevelHighDrivePinID.Text, 1, 2) & Dec2Hex(Val(TextBoxSetPMICDriveLevelDriveLevel.Text), 1), "", True)
        Catch exc As Exception
            ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigWallChargerTransistorLimits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigWallChargerTransistorLimits.Click
        Try

            ' All three speaker selections must be present. Their two-character codes are joined
            ' in order, so "01", "02", "03" send "010203".
            If ComboBoxConfigSpeakerSpeakerCmd.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Speaker Cmd", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxConfigSpeakerSpeakerGain.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Speaker Gain", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxConfigSpeakerSpeakerDelay.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Speaker Delay", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Call CommQC("FTM_PMIC_TEST_UI_PMIC_CONFIG_SPKR", AnsQC, Mid(ComboBoxConfigSpeakerSpeakerCmd.Text, 1, 2) & Mid(ComboBoxConfigSpeakerSpeakerGain.Text, 1, 2) & Mid(ComboBoxConfigSpeakerSpeakerDelay.Text, 1, 2), "", True)
        Catch exc As Exception
            ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
End Class
