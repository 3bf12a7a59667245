' Windows form that sends GPS and geolocation commands to the radio through CommP2K with the
' target "GPS" and a hex command string, then reads the reply that the call leaves in HexOut. Each
' button handler first returns the buttons in its group to ButtonColorOrig and then marks the
' pressed one green for a reply of "00" or red for "01", so only the latest result in a group
' shows. The C/NO and TCXO reads check only the first two reply characters as status and decode
' the rest. FormGPSPtr links the handlers: it is cleared on close, and the CheckedChanged handlers
' do nothing while it is Nothing.
Partial Public Class FormGPS
    Inherits System.Windows.Forms.Form

    Private Sub FormGPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The GPS window takes the main MDI window's icon when it first loads.
        FormGPSPtr.Icon = FormMDIMainPtr.Icon
    End Sub

    Private Sub FormGPS_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Clearing the pointer marks the form as gone; the CheckedChanged handlers test it and
        ' exit early while it is Nothing.
        FormGPSPtr = Nothing
    End Sub

    Private Sub cmdGPSNormalPowerControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSNormalPowerControl.Click
        ' All three power buttons are reset before sending, so at most one of them is colored
        ' after the reply.
        cmdGPSNormalPowerControl.BackColor = ButtonColorOrig
        cmdGPSExternalPowerControl.BackColor = ButtonColorOrig
        cmdGPSBatteryPowerControl.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "0000", HexOut, True)
        ' The test matches the whole reply, so a reply that is neither exactly "00" nor exactly
        ' "01" leaves every power button at its original color.
        If HexOut = "00" Then cmdGPSNormalPowerControl.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSNormalPowerControl.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' Same flow as the normal power button, but with command "0001".
    ''' </summary>
    Private Sub cmdGPSExternalPowerControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSExternalPowerControl.Click
        cmdGPSNormalPowerControl.BackColor = ButtonColorOrig
        cmdGPSExternalPowerControl.BackColor = ButtonColorOrig
        cmdGPSBatteryPowerControl.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "0001", HexOut, True)
        If HexOut = "00" Then cmdGPSExternalPowerControl.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSExternalPowerControl.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' Same flow as the other power buttons, with command "0002".
    ''' </summary>
    Private Sub cmdGPSBatteryPowerControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSBatteryPowerControl.Click
        cmdGPSNormalPowerControl.BackColor = ButtonColorOrig
        cmdGPSExternalPowerControl.BackColor = ButtonColorOrig
        cmdGPSBatteryPowerControl.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "0002", HexOut, True)
        If HexOut = "00" Then cmdGPSBatteryPowerControl.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSBatteryPowerControl.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' Enter and Exit share one pair of result colors, so both are reset before either command is
    ''' sent.
    ''' </summary>
    Private Sub cmdGPSTestModeEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSTestModeEnter.Click
        cmdGPSTestModeEnter.BackColor = ButtonColorOrig
        cmdGPSTestModeExit.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "05", HexOut, True)
        If HexOut = "00" Then cmdGPSTestModeEnter.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSTestModeEnter.BackColor = ButtonColorRed
    End Sub

    Private Sub cmdGPSTestModeExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSTestModeExit.Click
        cmdGPSTestModeEnter.BackColor = ButtonColorOrig
        cmdGPSTestModeExit.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "06", HexOut, True)
        If HexOut = "00" Then cmdGPSTestModeExit.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSTestModeExit.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' A single button with its own result color, sent as command "09".
    ''' </summary>
    Private Sub cmdGPSCNOTrackingStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSCNOTrackingStop.Click
        cmdGPSCNOTrackingStop.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "09", HexOut, True)
        If HexOut = "00" Then cmdGPSCNOTrackingStop.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGPSCNOTrackingStop.BackColor = ButtonColorRed
    End Sub

    Private Sub cmdGPSCNOTrackingRetrieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSCNOTrackingRetrieve.Click
        Dim GroupOffset As Short
        Dim Group As Short

        cmdGPSCNOTrackingRetrieve.BackColor = ButtonColorOrig
        ' The text box is emptied before sending, so old data never stays beside a failed or
        ' unrecognised reply.
        txtCNO.Text = ""

        'Send command
        CommP2K("GPS", AnsP2K, "08", HexOut, True)
        If Mid(HexOut, 1, 2) = "00" Then
            cmdGPSCNOTrackingRetrieve.BackColor = ButtonColorGreen
            ' If the mode code is neither "00" nor "01", no mode line is written and the text
            ' starts with a line break.
            If Mid(HexOut, 3, 2) = "00" Then txtCNO.Text = "GPS C/NO Tracking Mode = Normal"
            If Mid(HexOut, 3, 2) = "01" Then txtCNO.Text = "GPS C/NO Tracking Mode = Test"
            txtCNO.Text = txtCNO.Text & Chr(13) & Chr(10) & "GPS C/NO Total Points = " & Val("&H" & Mid(HexOut, 5, 4))
            txtCNO.Text = txtCNO.Text & Chr(13) & Chr(10) & "GPS C/NO I Count = " & Val("&H" & Mid(HexOut, 9, 4))
            GroupOffset = 13
            For Group = 1 To 12
                ' The group offset moves by 12 each pass: group 1 starts at 13 and group 12 at 13
                ' + 11 × 12 = 145. Its last field ends at 156, so a complete reply is 156
                ' characters long.
                txtCNO.Text = txtCNO.Text & Chr(13) & Chr(10) & "Satellite Tracked = " & Val("&H" & Mid(HexOut, GroupOffset, 4))
                txtCNO.Text = txtCNO.Text & Chr(13) & Chr(10) & "State = " & Val("&H" & Mid(HexOut, GroupOffset + 4, 4))
                txtCNO.Text = txtCNO.Text & Chr(13) & Chr(10) & "Sum of Mean C/NO = " & Val("&H" & Mid(HexOut, GroupOffset + 8, 4))
                GroupOffset = GroupOffset + 12
            Next
        End If
        ' A failed status wipes anything written above; a full reply always starts with a single
        ' status code, so only one of the two branches runs.
        If Mid(HexOut, 1, 2) = "01" Then
            cmdGPSCNOTrackingRetrieve.BackColor = ButtonColorRed
            txtCNO.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' A single button with its own result color, sent as command "0A".
    ''' </summary>
    Private Sub cmdGAMGPSReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMGPSReset.Click
        cmdGAMGPSReset.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "0A", HexOut, True)
        If HexOut = "00" Then cmdGAMGPSReset.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGAMGPSReset.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' A single button with its own result color, sent as command "0D".
    ''' </summary>
    Private Sub cmdGAMStopGeolocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMStopGeolocation.Click
        cmdGAMStopGeolocation.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "0D", HexOut, True)
        If HexOut = "00" Then cmdGAMStopGeolocation.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGAMStopGeolocation.BackColor = ButtonColorRed
    End Sub

    Private Sub chkPeriodic_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPeriodic.CheckedChanged
        If FormGPSPtr Is Nothing Then Exit Sub
        ' Only a change to checked is handled; unchecking changes nothing here. Periodic mode
        ' enables the reporting interval and disables the measurement and threshold fields, the
        ' opposite of the motion protection handler below.
        If sender.Checked = True Then
            lblMeasurementInterval.Enabled = False
            comboMeasurementInterval.Enabled = False
            lblChangeThreshold.Enabled = False
            comboChangeThreshold.Enabled = False
            lblReportingInterval.Enabled = True
            txtReportingInterval.Enabled = True
        End If
    End Sub

    Private Sub chkMotionProtection_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMotionProtection.CheckedChanged
        If FormGPSPtr Is Nothing Then Exit Sub
        ' Checking motion protection enables the measurement interval and change threshold fields
        ' and disables the reporting interval, undoing what the periodic handler set.
        If sender.Checked = True Then
            lblMeasurementInterval.Enabled = True
            comboMeasurementInterval.Enabled = True
            lblChangeThreshold.Enabled = True
            comboChangeThreshold.Enabled = True
            lblReportingInterval.Enabled = False
            txtReportingInterval.Enabled = False
        End If
    End Sub

    Private Sub cmdGAMReadTCXO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMReadTCXO.Click
        cmdGAMReadTCXO.BackColor = ButtonColorOrig
        cmdGAMStoreTCXO.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "0E", HexOut, True)
        If Mid(HexOut, 1, 2) = "00" Then
            cmdGAMReadTCXO.BackColor = ButtonColorGreen
            ' Everything after the status code is shown as raw hex text. The store button sends
            ' this text back unchanged, so reading and then storing writes the same value.
            txtTCXO.Text = Mid(HexOut, 3)
        End If
        If Mid(HexOut, 1, 2) = "01" Then
            cmdGAMReadTCXO.BackColor = ButtonColorRed
            txtTCXO.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The store command is "0F" followed directly by whatever txtTCXO holds; the text is not
    ''' checked or converted here.
    ''' </summary>
    Private Sub cmdGAMStoreTCXO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMStoreTCXO.Click
        cmdGAMReadTCXO.BackColor = ButtonColorOrig
        cmdGAMStoreTCXO.BackColor = ButtonColorOrig

        'Send command
        CommP2K("GPS", AnsP2K, "0F" & txtTCXO.Text, HexOut, True)
        If HexOut = "00" Then cmdGAMStoreTCXO.BackColor = ButtonColorGreen
        If HexOut = "01" Then cmdGAMStoreTCXO.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' The label changes on any state change of this option, whether it becomes checked or
    ''' unchecked.
    ''' </summary>
    Private Sub optGeolocation3GPP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGeolocation3GPP.CheckedChanged
        If FormGPSPtr Is Nothing Then Exit Sub
        lblGPSGEolocationAccuracy.Text = "Accuracy (3GPP)"
    End Sub

    ''' <summary>
    ''' Same as the 3GPP option, but the label shows metres.
    ''' </summary>
    Private Sub optGeolocationM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGeolocationM.CheckedChanged
        If FormGPSPtr Is Nothing Then Exit Sub
        lblGPSGEolocationAccuracy.Text = "Accuracy (m)"
    End Sub

    ''' <summary>
    ''' The three cold-start buttons share one set of result colors. The command goes through HexIn:
    ''' "1001" enables, "1002" disables and "1000" is the one-shot.
    ''' </summary>
    Private Sub cmdGAMColdStartEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMColdStartEnable.Click
        cmdGAMColdStartEnable.BackColor = ButtonColorOrig
        cmdGAMColdStartDisable.BackColor = ButtonColorOrig
        cmdGAMColdStartOneShot.BackColor = ButtonColorOrig

        'Specify command
        HexIn = "1001"

        'Send command
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        If HexOut = "00" Then
            cmdGAMColdStartEnable.BackColor = ButtonColorGreen
        End If
        If HexOut = "01" Then
            cmdGAMColdStartEnable.BackColor = ButtonColorRed
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the enable button, with command "1002".
    ''' </summary>
    Private Sub cmdGAMColdStartDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMColdStartDisable.Click
        cmdGAMColdStartEnable.BackColor = ButtonColorOrig
        cmdGAMColdStartDisable.BackColor = ButtonColorOrig
        cmdGAMColdStartOneShot.BackColor = ButtonColorOrig

        'Specify command
        HexIn = "1002"

        'Send command
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        If HexOut = "00" Then
            cmdGAMColdStartDisable.BackColor = ButtonColorGreen
        End If
        If HexOut = "01" Then
            cmdGAMColdStartDisable.BackColor = ButtonColorRed
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the other cold-start buttons, with command "1000".
    ''' </summary>
    Private Sub cmdGAMColdStartOneShot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMColdStartOneShot.Click
        cmdGAMColdStartEnable.BackColor = ButtonColorOrig
        cmdGAMColdStartDisable.BackColor = ButtonColorOrig
        cmdGAMColdStartOneShot.BackColor = ButtonColorOrig

        'Specify command
        HexIn = "1000"

        'Send command
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        If HexOut = "00" Then
            cmdGAMColdStartOneShot.BackColor = ButtonColorGreen
        End If
        If HexOut = "01" Then
            cmdGAMColdStartOneShot.BackColor = ButtonColorRed
        End If
    End Sub

End Class
