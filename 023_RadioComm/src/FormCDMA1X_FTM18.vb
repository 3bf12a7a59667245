' Defines a Windows Forms dialog whose fields hold one control per input or action, arranged as
' group boxes that each pair entry fields (text boxes and drop-down combo boxes, with captions)
' with one or two buttons. The constructor runs the base Form setup and then InitializeComponent,
' which must happen before any of these fields are read, since each stays Nothing until then.
' Dispose releases the shared components container before handing off to the base class. Every
' control field is declared WithEvents, so event handlers attached with Handles clauses follow
' whichever control instance the field currently holds.
Partial Friend Class FormCDMA1X_FTM18
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Order matters here: MyBase.New sets up the underlying Form state first, and only after that
    ''' may InitializeComponent create and place the controls; code added below that call can rely
    ''' on every control field being non-Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True for an explicit Dispose call and False when reached from finalization;
        ' managed objects such as the component container are only released in the True case,
        ' because during finalization they may already have been collected.
        If Disposing Then
            ' The container can be Nothing when no non-visual component was ever registered, so
            ' the guard avoids a NullReferenceException on that path.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both the True and False paths, so the form's own window and child
        ' controls are released even when the container was skipped; removing it would leak those
        ' resources.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one of them detaches
    ''' its Handles-based handlers from the old instance and attaches them to the new one; replacing
    ''' a control by reassignment therefore keeps its handlers wired.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRTCStop As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The time-of-day group repeats a fixed layout: a mode selector, Get and Set buttons, and six
    ''' text boxes for month, day, year, hour, minute and second, each with a caption label; the
    ''' alarm group further down repeats the same six fields plus an alarm selector.
    ''' </summary>
    Friend WithEvents ComboBoxRTCSetGetTimeTimeMode As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRTCSetGetTimeGet As System.Windows.Forms.Button
    Friend WithEvents TextBoxRTCSetGetTimeMonth As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetTimeSecond As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetTimeMinute As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetTimeHour As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetTimeYear As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetTimeDay As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonRTCSetGetTimeSet As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRTCSetGetAlarmTimeSet As System.Windows.Forms.Button
    Friend WithEvents TextBoxRTCSetGetAlarmTimeSecond As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetAlarmTimeMinute As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetAlarmTimeHour As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetAlarmTimeYear As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetAlarmTimeDay As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRTCSetGetAlarmTimeMonth As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRTCSetGetAlarmTimeTimeMode As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRTCSetGetAlarmTimeGet As System.Windows.Forms.Button
    ''' <summary>
    ''' This selector is separate from the one in the disable-alarm group, so choosing an alarm here
    ''' has no effect on the other group's choice.
    ''' </summary>
    Friend WithEvents ComboBoxRTCSetGetAlarmTimeAlarmId As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A text box paired with a single button, with no selector, is the shape used where one value
    ''' is read back and shown.
    ''' </summary>
    Friend WithEvents TextBoxRTCGetAlarmStatus As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRTCGetAlarmStatus As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxRTCDisableAlarmAlarmId As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRTCDisableAlarm As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This group holds one text box with Set and Get buttons that share it, unlike the time
    ''' groups, which spread a value across several fields.
    ''' </summary>
    Friend WithEvents TextBoxRTCSetGetTimeAdjust As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ButtonRTCSetGetTimeAdjustSet As System.Windows.Forms.Button
    Friend WithEvents ButtonRTCSetGetTimeAdjustGet As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' From here on, most groups follow a two-selector-plus-button shape: two combo boxes supply
    ''' the parameters and a single button acts on them, with no read-back field.
    ''' </summary>
    Friend WithEvents ComboBoxChgSetSwitchStateSwitchType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChgSetSwitchStateSwitchCmd As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonChgSetSwitchState As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The wall pulse group is the widest of the selector groups, with four combo boxes feeding one
    ''' button, so all four need a selection whenever that button's input is gathered.
    ''' </summary>
    Friend WithEvents ComboBoxConfigWallPulseChargerToff As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigWallPulseChargerPulseType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigWallPulseChargerTon As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigWallPulseCharger As System.Windows.Forms.Button
    Friend WithEvents ComboBoxConfigWallPulseChargerTdone As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxConfigWallPulseChargerVBattDet As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonConfigWallPulseChargerVBattDet As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigWallChargerTransistorLimitsIMax As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigWallChargerTransistorLimitsVMax As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigWallChargerTransistorLimits As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigTrickleCharger As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigTrickleCharger As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigCoinCellChargerVset As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigCoinCellChargerRset As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigCoinCellCharger As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The battery alarm group mixes entry styles: lower and upper limits are typed into text
    ''' boxes, while hysteresis is picked from a list, so the typed values are free text and the
    ''' hysteresis comes from fixed choices.
    ''' </summary>
    Friend WithEvents TextBoxConfigBattAlarmLowerLim As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxConfigBattAlarmUpperLim As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxConfigBattAlarmHysteresis As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigBattAlarm As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigUSBTransistorLimits As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigUSBTransistorLimits As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigPrwControlLimitSelect As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigPrwControlLimitPmax As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigPwrControlLimit As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigAmuxMuxSel As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigAmuxMuxScale As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigAmux As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVregControlCmd As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxVregControlSelect As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonVregControl As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The set-level group pairs a free-text level box with a selector combo box and one button,
    ''' combining both entry styles in a single action.
    ''' </summary>
    Friend WithEvents TextBoxVregSetLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxVregSetLevel As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonVregSetLevel As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigSMPSVreg As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigSMPSMode As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigSMPS As System.Windows.Forms.Button
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigLDOPDSWCmd As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigLDOPDSWSelect As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigLDOPDSW As System.Windows.Forms.Button
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigLowPowerModeControlCmd As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigLowPowerModeControlSelect As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigLowPowerModeControl As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigSMPSClockCmd As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigSMPSClockConfig As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigSMPSClock As System.Windows.Forms.Button
    ''' <summary>
    ''' Label1 is declared after all the groups rather than beside a particular group's fields, so
    ''' its placement on the form is not tied to any of the group boxes declared above.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region

End Class
