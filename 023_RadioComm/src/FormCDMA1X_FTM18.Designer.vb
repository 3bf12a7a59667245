Partial Class FormCDMA1X_FTM18
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonRTCStop = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonRTCSetGetTimeSet = New System.Windows.Forms.Button
        Me.TextBoxRTCSetGetTimeSecond = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetTimeMinute = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetTimeHour = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetTimeYear = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetTimeDay = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetTimeMonth = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxRTCSetGetTimeTimeMode = New System.Windows.Forms.ComboBox
        Me.ButtonRTCSetGetTimeGet = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId = New System.Windows.Forms.ComboBox
        Me.ButtonRTCSetGetAlarmTimeSet = New System.Windows.Forms.Button
        Me.TextBoxRTCSetGetAlarmTimeSecond = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetAlarmTimeMinute = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetAlarmTimeHour = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetAlarmTimeYear = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetAlarmTimeDay = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxRTCSetGetAlarmTimeMonth = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode = New System.Windows.Forms.ComboBox
        Me.ButtonRTCSetGetAlarmTimeGet = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBoxRTCGetAlarmStatus = New System.Windows.Forms.TextBox
        Me.ButtonRTCGetAlarmStatus = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBoxRTCDisableAlarmAlarmId = New System.Windows.Forms.ComboBox
        Me.ButtonRTCDisableAlarm = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBoxRTCSetGetTimeAdjust = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ButtonRTCSetGetTimeAdjustSet = New System.Windows.Forms.Button
        Me.ButtonRTCSetGetTimeAdjustGet = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBoxChgSetSwitchStateSwitchType = New System.Windows.Forms.ComboBox
        Me.ComboBoxChgSetSwitchStateSwitchCmd = New System.Windows.Forms.ComboBox
        Me.ButtonChgSetSwitchState = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigWallPulseChargerTdone = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigWallPulseChargerToff = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigWallPulseChargerPulseType = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigWallPulseChargerTon = New System.Windows.Forms.ComboBox
        Me.ButtonConfigWallPulseCharger = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TextBoxConfigWallPulseChargerVBattDet = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ButtonConfigWallPulseChargerVBattDet = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax = New System.Windows.Forms.ComboBox
        Me.ButtonConfigWallChargerTransistorLimits = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigTrickleCharger = New System.Windows.Forms.ComboBox
        Me.ButtonConfigTrickleCharger = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigCoinCellChargerVset = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigCoinCellChargerRset = New System.Windows.Forms.ComboBox
        Me.ButtonConfigCoinCellCharger = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ButtonConfigBattAlarm = New System.Windows.Forms.Button
        Me.TextBoxConfigBattAlarmLowerLim = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBoxConfigBattAlarmUpperLim = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBoxConfigBattAlarmHysteresis = New System.Windows.Forms.ComboBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigUSBTransistorLimits = New System.Windows.Forms.ComboBox
        Me.ButtonConfigUSBTransistorLimits = New System.Windows.Forms.Button
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigPrwControlLimitSelect = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigPrwControlLimitPmax = New System.Windows.Forms.ComboBox
        Me.ButtonConfigPwrControlLimit = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigAmuxMuxSel = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigAmuxMuxScale = New System.Windows.Forms.ComboBox
        Me.ButtonConfigAmux = New System.Windows.Forms.Button
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.ComboBoxVregControlCmd = New System.Windows.Forms.ComboBox
        Me.ComboBoxVregControlSelect = New System.Windows.Forms.ComboBox
        Me.ButtonVregControl = New System.Windows.Forms.Button
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.TextBoxVregSetLevel = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBoxVregSetLevel = New System.Windows.Forms.ComboBox
        Me.ButtonVregSetLevel = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigSMPSVreg = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigSMPSMode = New System.Windows.Forms.ComboBox
        Me.ButtonConfigSMPS = New System.Windows.Forms.Button
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigLDOPDSWCmd = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigLDOPDSWSelect = New System.Windows.Forms.ComboBox
        Me.ButtonConfigLDOPDSW = New System.Windows.Forms.Button
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigLowPowerModeControlCmd = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigLowPowerModeControlSelect = New System.Windows.Forms.ComboBox
        Me.ButtonConfigLowPowerModeControl = New System.Windows.Forms.Button
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigSMPSClockCmd = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigSMPSClockConfig = New System.Windows.Forms.ComboBox
        Me.ButtonConfigSMPSClock = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 13)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "Misc or Common commands"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonRTCStop)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 430)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(87, 52)
        Me.GroupBox1.TabIndex = 168
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RTC Stop"
        '
        'ButtonRTCStop
        '
        Me.ButtonRTCStop.Location = New System.Drawing.Point(6, 19)
        Me.ButtonRTCStop.Name = "ButtonRTCStop"
        Me.ButtonRTCStop.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRTCStop.TabIndex = 0
        Me.ButtonRTCStop.Text = "Execute"
        Me.ButtonRTCStop.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonRTCSetGetTimeSet)
        Me.GroupBox2.Controls.Add(Me.TextBoxRTCSetGetTimeSecond)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBoxRTCSetGetTimeMinute)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBoxRTCSetGetTimeHour)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBoxRTCSetGetTimeYear)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBoxRTCSetGetTimeDay)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBoxRTCSetGetTimeMonth)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBoxRTCSetGetTimeTimeMode)
        Me.GroupBox2.Controls.Add(Me.ButtonRTCSetGetTimeGet)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(166, 238)
        Me.GroupBox2.TabIndex = 169
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RTC Set Get Time"
        '
        'ButtonRTCSetGetTimeSet
        '
        Me.ButtonRTCSetGetTimeSet.Location = New System.Drawing.Point(94, 205)
        Me.ButtonRTCSetGetTimeSet.Name = "ButtonRTCSetGetTimeSet"
        Me.ButtonRTCSetGetTimeSet.Size = New System.Drawing.Size(43, 23)
        Me.ButtonRTCSetGetTimeSet.TabIndex = 14
        Me.ButtonRTCSetGetTimeSet.Text = "Set"
        Me.ButtonRTCSetGetTimeSet.UseVisualStyleBackColor = True
        '
        'TextBoxRTCSetGetTimeSecond
        '
        Me.TextBoxRTCSetGetTimeSecond.Location = New System.Drawing.Point(51, 179)
        Me.TextBoxRTCSetGetTimeSecond.Name = "TextBoxRTCSetGetTimeSecond"
        Me.TextBoxRTCSetGetTimeSecond.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetTimeSecond.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Second:"
        '
        'TextBoxRTCSetGetTimeMinute
        '
        Me.TextBoxRTCSetGetTimeMinute.Location = New System.Drawing.Point(51, 153)
        Me.TextBoxRTCSetGetTimeMinute.Name = "TextBoxRTCSetGetTimeMinute"
        Me.TextBoxRTCSetGetTimeMinute.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetTimeMinute.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Minute:"
        '
        'TextBoxRTCSetGetTimeHour
        '
        Me.TextBoxRTCSetGetTimeHour.Location = New System.Drawing.Point(51, 127)
        Me.TextBoxRTCSetGetTimeHour.Name = "TextBoxRTCSetGetTimeHour"
        Me.TextBoxRTCSetGetTimeHour.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetTimeHour.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Hour:"
        '
        'TextBoxRTCSetGetTimeYear
        '
        Me.TextBoxRTCSetGetTimeYear.Location = New System.Drawing.Point(51, 101)
        Me.TextBoxRTCSetGetTimeYear.Name = "TextBoxRTCSetGetTimeYear"
        Me.TextBoxRTCSetGetTimeYear.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetTimeYear.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Year:"
        '
        'TextBoxRTCSetGetTimeDay
        '
        Me.TextBoxRTCSetGetTimeDay.Location = New System.Drawing.Point(51, 75)
        Me.TextBoxRTCSetGetTimeDay.Name = "TextBoxRTCSetGetTimeDay"
        Me.TextBoxRTCSetGetTimeDay.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetTimeDay.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Day:"
        '
        'TextBoxRTCSetGetTimeMonth
        '
        Me.TextBoxRTCSetGetTimeMonth.Location = New System.Drawing.Point(51, 49)
        Me.TextBoxRTCSetGetTimeMonth.Name = "TextBoxRTCSetGetTimeMonth"
        Me.TextBoxRTCSetGetTimeMonth.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetTimeMonth.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Month:"
        '
        'ComboBoxRTCSetGetTimeTimeMode
        '
        Me.ComboBoxRTCSetGetTimeTimeMode.FormattingEnabled = True
        Me.ComboBoxRTCSetGetTimeTimeMode.Items.AddRange(New Object() {"00 - 12 Hour format (AM)", "01 - 12 Hour format (PM)", "02 - 24 Hour format"})
        Me.ComboBoxRTCSetGetTimeTimeMode.Location = New System.Drawing.Point(6, 19)
        Me.ComboBoxRTCSetGetTimeTimeMode.Name = "ComboBoxRTCSetGetTimeTimeMode"
        Me.ComboBoxRTCSetGetTimeTimeMode.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxRTCSetGetTimeTimeMode.TabIndex = 1
        Me.ComboBoxRTCSetGetTimeTimeMode.Text = "Select Time Mode"
        '
        'ButtonRTCSetGetTimeGet
        '
        Me.ButtonRTCSetGetTimeGet.Location = New System.Drawing.Point(32, 205)
        Me.ButtonRTCSetGetTimeGet.Name = "ButtonRTCSetGetTimeGet"
        Me.ButtonRTCSetGetTimeGet.Size = New System.Drawing.Size(43, 23)
        Me.ButtonRTCSetGetTimeGet.TabIndex = 0
        Me.ButtonRTCSetGetTimeGet.Text = "Get"
        Me.ButtonRTCSetGetTimeGet.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBoxRTCSetGetAlarmTimeAlarmId)
        Me.GroupBox3.Controls.Add(Me.ButtonRTCSetGetAlarmTimeSet)
        Me.GroupBox3.Controls.Add(Me.TextBoxRTCSetGetAlarmTimeSecond)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBoxRTCSetGetAlarmTimeMinute)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TextBoxRTCSetGetAlarmTimeHour)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TextBoxRTCSetGetAlarmTimeYear)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBoxRTCSetGetAlarmTimeDay)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.TextBoxRTCSetGetAlarmTimeMonth)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.ComboBoxRTCSetGetAlarmTimeTimeMode)
        Me.GroupBox3.Controls.Add(Me.ButtonRTCSetGetAlarmTimeGet)
        Me.GroupBox3.Location = New System.Drawing.Point(177, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(166, 256)
        Me.GroupBox3.TabIndex = 170
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "RTC Set Get Alarm Time"
        '
        'ComboBoxRTCSetGetAlarmTimeAlarmId
        '
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId.FormattingEnabled = True
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId.Items.AddRange(New Object() {"01 - RTC Alarm 1", "02 - RTC Alarm 2", "03 - RTC Alarm 3"})
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId.Name = "ComboBoxRTCSetGetAlarmTimeAlarmId"
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId.TabIndex = 15
        Me.ComboBoxRTCSetGetAlarmTimeAlarmId.Text = "Select Alarm Id"
        '
        'ButtonRTCSetGetAlarmTimeSet
        '
        Me.ButtonRTCSetGetAlarmTimeSet.Location = New System.Drawing.Point(98, 222)
        Me.ButtonRTCSetGetAlarmTimeSet.Name = "ButtonRTCSetGetAlarmTimeSet"
        Me.ButtonRTCSetGetAlarmTimeSet.Size = New System.Drawing.Size(43, 23)
        Me.ButtonRTCSetGetAlarmTimeSet.TabIndex = 14
        Me.ButtonRTCSetGetAlarmTimeSet.Text = "Set"
        Me.ButtonRTCSetGetAlarmTimeSet.UseVisualStyleBackColor = True
        '
        'TextBoxRTCSetGetAlarmTimeSecond
        '
        Me.TextBoxRTCSetGetAlarmTimeSecond.Location = New System.Drawing.Point(55, 196)
        Me.TextBoxRTCSetGetAlarmTimeSecond.Name = "TextBoxRTCSetGetAlarmTimeSecond"
        Me.TextBoxRTCSetGetAlarmTimeSecond.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetAlarmTimeSecond.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 199)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Second:"
        '
        'TextBoxRTCSetGetAlarmTimeMinute
        '
        Me.TextBoxRTCSetGetAlarmTimeMinute.Location = New System.Drawing.Point(55, 170)
        Me.TextBoxRTCSetGetAlarmTimeMinute.Name = "TextBoxRTCSetGetAlarmTimeMinute"
        Me.TextBoxRTCSetGetAlarmTimeMinute.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetAlarmTimeMinute.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Minute:"
        '
        'TextBoxRTCSetGetAlarmTimeHour
        '
        Me.TextBoxRTCSetGetAlarmTimeHour.Location = New System.Drawing.Point(55, 144)
        Me.TextBoxRTCSetGetAlarmTimeHour.Name = "TextBoxRTCSetGetAlarmTimeHour"
        Me.TextBoxRTCSetGetAlarmTimeHour.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetAlarmTimeHour.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 147)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Hour:"
        '
        'TextBoxRTCSetGetAlarmTimeYear
        '
        Me.TextBoxRTCSetGetAlarmTimeYear.Location = New System.Drawing.Point(55, 118)
        Me.TextBoxRTCSetGetAlarmTimeYear.Name = "TextBoxRTCSetGetAlarmTimeYear"
        Me.TextBoxRTCSetGetAlarmTimeYear.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetAlarmTimeYear.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Year:"
        '
        'TextBoxRTCSetGetAlarmTimeDay
        '
        Me.TextBoxRTCSetGetAlarmTimeDay.Location = New System.Drawing.Point(55, 92)
        Me.TextBoxRTCSetGetAlarmTimeDay.Name = "TextBoxRTCSetGetAlarmTimeDay"
        Me.TextBoxRTCSetGetAlarmTimeDay.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetAlarmTimeDay.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Day:"
        '
        'TextBoxRTCSetGetAlarmTimeMonth
        '
        Me.TextBoxRTCSetGetAlarmTimeMonth.Location = New System.Drawing.Point(55, 66)
        Me.TextBoxRTCSetGetAlarmTimeMonth.Name = "TextBoxRTCSetGetAlarmTimeMonth"
        Me.TextBoxRTCSetGetAlarmTimeMonth.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxRTCSetGetAlarmTimeMonth.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Month:"
        '
        'ComboBoxRTCSetGetAlarmTimeTimeMode
        '
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode.FormattingEnabled = True
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode.Items.AddRange(New Object() {"00 - 12 Hour format (AM)", "01 - 12 Hour format (PM)", "02 - 24 Hour format"})
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode.Name = "ComboBoxRTCSetGetAlarmTimeTimeMode"
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode.TabIndex = 1
        Me.ComboBoxRTCSetGetAlarmTimeTimeMode.Text = "Select Time Mode"
        '
        'ButtonRTCSetGetAlarmTimeGet
        '
        Me.ButtonRTCSetGetAlarmTimeGet.Location = New System.Drawing.Point(36, 222)
        Me.ButtonRTCSetGetAlarmTimeGet.Name = "ButtonRTCSetGetAlarmTimeGet"
        Me.ButtonRTCSetGetAlarmTimeGet.Size = New System.Drawing.Size(43, 23)
        Me.ButtonRTCSetGetAlarmTimeGet.TabIndex = 0
        Me.ButtonRTCSetGetAlarmTimeGet.Text = "Get"
        Me.ButtonRTCSetGetAlarmTimeGet.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxRTCGetAlarmStatus)
        Me.GroupBox4.Controls.Add(Me.ButtonRTCGetAlarmStatus)
        Me.GroupBox4.Location = New System.Drawing.Point(158, 284)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(160, 102)
        Me.GroupBox4.TabIndex = 171
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "RTC Get Alarm Status"
        '
        'TextBoxRTCGetAlarmStatus
        '
        Me.TextBoxRTCGetAlarmStatus.Location = New System.Drawing.Point(6, 47)
        Me.TextBoxRTCGetAlarmStatus.Multiline = True
        Me.TextBoxRTCGetAlarmStatus.Name = "TextBoxRTCGetAlarmStatus"
        Me.TextBoxRTCGetAlarmStatus.Size = New System.Drawing.Size(148, 48)
        Me.TextBoxRTCGetAlarmStatus.TabIndex = 1
        '
        'ButtonRTCGetAlarmStatus
        '
        Me.ButtonRTCGetAlarmStatus.Location = New System.Drawing.Point(6, 19)
        Me.ButtonRTCGetAlarmStatus.Name = "ButtonRTCGetAlarmStatus"
        Me.ButtonRTCGetAlarmStatus.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRTCGetAlarmStatus.TabIndex = 0
        Me.ButtonRTCGetAlarmStatus.Text = "Execute"
        Me.ButtonRTCGetAlarmStatus.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBoxRTCDisableAlarmAlarmId)
        Me.GroupBox5.Controls.Add(Me.ButtonRTCDisableAlarm)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 264)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(123, 77)
        Me.GroupBox5.TabIndex = 172
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "RTC Disable Alarm"
        '
        'ComboBoxRTCDisableAlarmAlarmId
        '
        Me.ComboBoxRTCDisableAlarmAlarmId.FormattingEnabled = True
        Me.ComboBoxRTCDisableAlarmAlarmId.Items.AddRange(New Object() {"01 - RTC Alarm 1", "02 - RTC Alarm 2", "03 - RTC Alarm 3"})
        Me.ComboBoxRTCDisableAlarmAlarmId.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxRTCDisableAlarmAlarmId.Name = "ComboBoxRTCDisableAlarmAlarmId"
        Me.ComboBoxRTCDisableAlarmAlarmId.Size = New System.Drawing.Size(103, 21)
        Me.ComboBoxRTCDisableAlarmAlarmId.TabIndex = 16
        Me.ComboBoxRTCDisableAlarmAlarmId.Text = "Select Alarm Id"
        '
        'ButtonRTCDisableAlarm
        '
        Me.ButtonRTCDisableAlarm.Location = New System.Drawing.Point(17, 44)
        Me.ButtonRTCDisableAlarm.Name = "ButtonRTCDisableAlarm"
        Me.ButtonRTCDisableAlarm.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRTCDisableAlarm.TabIndex = 0
        Me.ButtonRTCDisableAlarm.Text = "Execute"
        Me.ButtonRTCDisableAlarm.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBoxRTCSetGetTimeAdjust)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.ButtonRTCSetGetTimeAdjustSet)
        Me.GroupBox6.Controls.Add(Me.ButtonRTCSetGetTimeAdjustGet)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 347)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(150, 77)
        Me.GroupBox6.TabIndex = 173
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "RTC Set Get Time Adjust"
        '
        'TextBoxRTCSetGetTimeAdjust
        '
        Me.TextBoxRTCSetGetTimeAdjust.Location = New System.Drawing.Point(68, 19)
        Me.TextBoxRTCSetGetTimeAdjust.Name = "TextBoxRTCSetGetTimeAdjust"
        Me.TextBoxRTCSetGetTimeAdjust.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxRTCSetGetTimeAdjust.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Time Adjust:"
        '
        'ButtonRTCSetGetTimeAdjustSet
        '
        Me.ButtonRTCSetGetTimeAdjustSet.Location = New System.Drawing.Point(80, 45)
        Me.ButtonRTCSetGetTimeAdjustSet.Name = "ButtonRTCSetGetTimeAdjustSet"
        Me.ButtonRTCSetGetTimeAdjustSet.Size = New System.Drawing.Size(43, 23)
        Me.ButtonRTCSetGetTimeAdjustSet.TabIndex = 16
        Me.ButtonRTCSetGetTimeAdjustSet.Text = "Set"
        Me.ButtonRTCSetGetTimeAdjustSet.UseVisualStyleBackColor = True
        '
        'ButtonRTCSetGetTimeAdjustGet
        '
        Me.ButtonRTCSetGetTimeAdjustGet.Location = New System.Drawing.Point(18, 45)
        Me.ButtonRTCSetGetTimeAdjustGet.Name = "ButtonRTCSetGetTimeAdjustGet"
        Me.ButtonRTCSetGetTimeAdjustGet.Size = New System.Drawing.Size(43, 23)
        Me.ButtonRTCSetGetTimeAdjustGet.TabIndex = 15
        Me.ButtonRTCSetGetTimeAdjustGet.Text = "Get"
        Me.ButtonRTCSetGetTimeAdjustGet.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBoxChgSetSwitchStateSwitchType)
        Me.GroupBox7.Controls.Add(Me.ComboBoxChgSetSwitchStateSwitchCmd)
        Me.GroupBox7.Controls.Add(Me.ButtonChgSetSwitchState)
        Me.GroupBox7.Location = New System.Drawing.Point(346, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(166, 101)
        Me.GroupBox7.TabIndex = 174
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Chg Set Switch State"
        '
        'ComboBoxChgSetSwitchStateSwitchType
        '
        Me.ComboBoxChgSetSwitchStateSwitchType.FormattingEnabled = True
        Me.ComboBoxChgSetSwitchStateSwitchType.Items.AddRange(New Object() {"00 - Wall Charger", "01 - Batt Therm", "02 - Wall Pulse Charger", "03 - VCP", "04 - Batt Alarm", "05 - Coin Cell", "06 - USB Charger", "07 - App Code"})
        Me.ComboBoxChgSetSwitchStateSwitchType.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxChgSetSwitchStateSwitchType.Name = "ComboBoxChgSetSwitchStateSwitchType"
        Me.ComboBoxChgSetSwitchStateSwitchType.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxChgSetSwitchStateSwitchType.TabIndex = 15
        Me.ComboBoxChgSetSwitchStateSwitchType.Text = "Select Switch Type"
        '
        'ComboBoxChgSetSwitchStateSwitchCmd
        '
        Me.ComboBoxChgSetSwitchStateSwitchCmd.FormattingEnabled = True
        Me.ComboBoxChgSetSwitchStateSwitchCmd.Items.AddRange(New Object() {"00 - Disable", "01 - Enable"})
        Me.ComboBoxChgSetSwitchStateSwitchCmd.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxChgSetSwitchStateSwitchCmd.Name = "ComboBoxChgSetSwitchStateSwitchCmd"
        Me.ComboBoxChgSetSwitchStateSwitchCmd.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxChgSetSwitchStateSwitchCmd.TabIndex = 1
        Me.ComboBoxChgSetSwitchStateSwitchCmd.Text = "Select Cmd"
        '
        'ButtonChgSetSwitchState
        '
        Me.ButtonChgSetSwitchState.Location = New System.Drawing.Point(48, 67)
        Me.ButtonChgSetSwitchState.Name = "ButtonChgSetSwitchState"
        Me.ButtonChgSetSwitchState.Size = New System.Drawing.Size(62, 23)
        Me.ButtonChgSetSwitchState.TabIndex = 0
        Me.ButtonChgSetSwitchState.Text = "Execute"
        Me.ButtonChgSetSwitchState.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBoxConfigWallPulseChargerTdone)
        Me.GroupBox8.Controls.Add(Me.ComboBoxConfigWallPulseChargerToff)
        Me.GroupBox8.Controls.Add(Me.ComboBoxConfigWallPulseChargerPulseType)
        Me.GroupBox8.Controls.Add(Me.ComboBoxConfigWallPulseChargerTon)
        Me.GroupBox8.Controls.Add(Me.ButtonConfigWallPulseCharger)
        Me.GroupBox8.Location = New System.Drawing.Point(349, 103)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(166, 148)
        Me.GroupBox8.TabIndex = 175
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Config Wall Pulse Charger"
        '
        'ComboBoxConfigWallPulseChargerTdone
        '
        Me.ComboBoxConfigWallPulseChargerTdone.FormattingEnabled = True
        Me.ComboBoxConfigWallPulseChargerTdone.Items.AddRange(New Object() {"00 - T off X 16", "01 - T off X 32", "02 - T off X 64", "03 - T off X 128"})
        Me.ComboBoxConfigWallPulseChargerTdone.Location = New System.Drawing.Point(10, 91)
        Me.ComboBoxConfigWallPulseChargerTdone.Name = "ComboBoxConfigWallPulseChargerTdone"
        Me.ComboBoxConfigWallPulseChargerTdone.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigWallPulseChargerTdone.TabIndex = 17
        Me.ComboBoxConfigWallPulseChargerTdone.Text = "Select T done"
        '
        'ComboBoxConfigWallPulseChargerToff
        '
        Me.ComboBoxConfigWallPulseChargerToff.FormattingEnabled = True
        Me.ComboBoxConfigWallPulseChargerToff.Items.AddRange(New Object() {"00 - 62.5 mS", "01 - 125 mS", "02 - 250 mS", "03 - 500 mS"})
        Me.ComboBoxConfigWallPulseChargerToff.Location = New System.Drawing.Point(10, 65)
        Me.ComboBoxConfigWallPulseChargerToff.Name = "ComboBoxConfigWallPulseChargerToff"
        Me.ComboBoxConfigWallPulseChargerToff.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigWallPulseChargerToff.TabIndex = 16
        Me.ComboBoxConfigWallPulseChargerToff.Text = "Select T off"
        '
        'ComboBoxConfigWallPulseChargerPulseType
        '
        Me.ComboBoxConfigWallPulseChargerPulseType.FormattingEnabled = True
        Me.ComboBoxConfigWallPulseChargerPulseType.Items.AddRange(New Object() {"00 - Q Low Side", "01 - Q High Side"})
        Me.ComboBoxConfigWallPulseChargerPulseType.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigWallPulseChargerPulseType.Name = "ComboBoxConfigWallPulseChargerPulseType"
        Me.ComboBoxConfigWallPulseChargerPulseType.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigWallPulseChargerPulseType.TabIndex = 15
        Me.ComboBoxConfigWallPulseChargerPulseType.Text = "Select Pulse Type"
        '
        'ComboBoxConfigWallPulseChargerTon
        '
        Me.ComboBoxConfigWallPulseChargerTon.FormattingEnabled = True
        Me.ComboBoxConfigWallPulseChargerTon.Items.AddRange(New Object() {"00 - 62.5 mS", "01 - 125 mS", "02 - 250 mS", "03 - 500mS"})
        Me.ComboBoxConfigWallPulseChargerTon.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigWallPulseChargerTon.Name = "ComboBoxConfigWallPulseChargerTon"
        Me.ComboBoxConfigWallPulseChargerTon.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigWallPulseChargerTon.TabIndex = 1
        Me.ComboBoxConfigWallPulseChargerTon.Text = "Select T on"
        '
        'ButtonConfigWallPulseCharger
        '
        Me.ButtonConfigWallPulseCharger.Location = New System.Drawing.Point(47, 118)
        Me.ButtonConfigWallPulseCharger.Name = "ButtonConfigWallPulseCharger"
        Me.ButtonConfigWallPulseCharger.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigWallPulseCharger.TabIndex = 0
        Me.ButtonConfigWallPulseCharger.Text = "Execute"
        Me.ButtonConfigWallPulseCharger.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBoxConfigWallPulseChargerVBattDet)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.ButtonConfigWallPulseChargerVBattDet)
        Me.GroupBox9.Location = New System.Drawing.Point(345, 252)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(172, 77)
        Me.GroupBox9.TabIndex = 176
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Cfg Wall Pulse Chgr VBatt Det"
        '
        'TextBoxConfigWallPulseChargerVBattDet
        '
        Me.TextBoxConfigWallPulseChargerVBattDet.Location = New System.Drawing.Point(68, 19)
        Me.TextBoxConfigWallPulseChargerVBattDet.Name = "TextBoxConfigWallPulseChargerVBattDet"
        Me.TextBoxConfigWallPulseChargerVBattDet.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxConfigWallPulseChargerVBattDet.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(5, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Voltage:"
        '
        'ButtonConfigWallPulseChargerVBattDet
        '
        Me.ButtonConfigWallPulseChargerVBattDet.Location = New System.Drawing.Point(56, 45)
        Me.ButtonConfigWallPulseChargerVBattDet.Name = "ButtonConfigWallPulseChargerVBattDet"
        Me.ButtonConfigWallPulseChargerVBattDet.Size = New System.Drawing.Size(67, 23)
        Me.ButtonConfigWallPulseChargerVBattDet.TabIndex = 16
        Me.ButtonConfigWallPulseChargerVBattDet.Text = "Execute"
        Me.ButtonConfigWallPulseChargerVBattDet.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBoxConfigWallChargerTransistorLimitsIMax)
        Me.GroupBox10.Controls.Add(Me.ComboBoxConfigWallChargerTransistorLimitsVMax)
        Me.GroupBox10.Controls.Add(Me.ButtonConfigWallChargerTransistorLimits)
        Me.GroupBox10.Location = New System.Drawing.Point(343, 330)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(172, 101)
        Me.GroupBox10.TabIndex = 177
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Cfg Wall Chgr Transistor Limits"
        '
        'ComboBoxConfigWallChargerTransistorLimitsIMax
        '
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax.FormattingEnabled = True
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax.Items.AddRange(New Object() {"00 - 10 mV / R", "01 - 20 mV / R", "02 - 30 mV / R", "03 - 40 mV / R", "04 - 50 mV / R", "05 - 60 mV / R", "06 - 70 mV / R", "07 - 80 mV / R", "08 - 90 mV / R", "09 - 100 mV / R", "0A - 110 mV / R", "0B - 120 mV / R", "0C - 130 mV / R", "0D - 140 mV / R", "0E - 150 mV / R", "0F - 160 mV / R", "10 - 170 mV / R", "11 - 180 mV / R", "12 - 190 mV / R", "13 - 200 mV / R", "14 - 210 mV / R", "15 - 220 mV / R", "16 - 230 mV / R", "17 - 240 mV / R", "18 - 250 mV / R", "19 - 260 mV / R", "1A - 270 mV / R", "1B - 280 mV / R", "1C - 290 mV / R", "1D - 300 mV / R"})
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax.Name = "ComboBoxConfigWallChargerTransistorLimitsIMax"
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax.TabIndex = 15
        Me.ComboBoxConfigWallChargerTransistorLimitsIMax.Text = "Select Imax"
        '
        'ComboBoxConfigWallChargerTransistorLimitsVMax
        '
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax.FormattingEnabled = True
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax.Items.AddRange(New Object() {"00 - 4000 mV", "01 - 4025 mV", "02 - 4050 mV", "03 - 4075 mV", "04 - 4100 mV", "05 - 4125 mV", "06 - 4150 mV", "07 - 4175 mV", "08 - 4200 mV", "09 - 4225 mV", "0A - 4250 mV", "0B - 4275 mV", "0C - 4300 mV", "0D - 4325 mV", "0E - 4350 mV", "0F - 4375 mV"})
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax.Name = "ComboBoxConfigWallChargerTransistorLimitsVMax"
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax.TabIndex = 1
        Me.ComboBoxConfigWallChargerTransistorLimitsVMax.Text = "Select Vmax"
        '
        'ButtonConfigWallChargerTransistorLimits
        '
        Me.ButtonConfigWallChargerTransistorLimits.Location = New System.Drawing.Point(48, 67)
        Me.ButtonConfigWallChargerTransistorLimits.Name = "ButtonConfigWallChargerTransistorLimits"
        Me.ButtonConfigWallChargerTransistorLimits.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigWallChargerTransistorLimits.TabIndex = 0
        Me.ButtonConfigWallChargerTransistorLimits.Text = "Execute"
        Me.ButtonConfigWallChargerTransistorLimits.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ComboBoxConfigTrickleCharger)
        Me.GroupBox11.Controls.Add(Me.ButtonConfigTrickleCharger)
        Me.GroupBox11.Location = New System.Drawing.Point(349, 432)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(166, 70)
        Me.GroupBox11.TabIndex = 178
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Cfg Trickle Charger"
        '
        'ComboBoxConfigTrickleCharger
        '
        Me.ComboBoxConfigTrickleCharger.FormattingEnabled = True
        Me.ComboBoxConfigTrickleCharger.Items.AddRange(New Object() {"00 - 00 mA", "01 - 20 mA", "02 - 30 mA", "03 - 40 mA", "04 - 50 mA", "05 - 60 mA", "06 - 70 mA", "07 - 80 mA"})
        Me.ComboBoxConfigTrickleCharger.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigTrickleCharger.Name = "ComboBoxConfigTrickleCharger"
        Me.ComboBoxConfigTrickleCharger.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigTrickleCharger.TabIndex = 15
        Me.ComboBoxConfigTrickleCharger.Text = "Select Imax"
        '
        'ButtonConfigTrickleCharger
        '
        Me.ButtonConfigTrickleCharger.Location = New System.Drawing.Point(47, 42)
        Me.ButtonConfigTrickleCharger.Name = "ButtonConfigTrickleCharger"
        Me.ButtonConfigTrickleCharger.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigTrickleCharger.TabIndex = 0
        Me.ButtonConfigTrickleCharger.Text = "Execute"
        Me.ButtonConfigTrickleCharger.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ComboBoxConfigCoinCellChargerVset)
        Me.GroupBox12.Controls.Add(Me.ComboBoxConfigCoinCellChargerRset)
        Me.GroupBox12.Controls.Add(Me.ButtonConfigCoinCellCharger)
        Me.GroupBox12.Location = New System.Drawing.Point(515, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(166, 101)
        Me.GroupBox12.TabIndex = 179
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Config Coin Cell Charger"
        '
        'ComboBoxConfigCoinCellChargerVset
        '
        Me.ComboBoxConfigCoinCellChargerVset.FormattingEnabled = True
        Me.ComboBoxConfigCoinCellChargerVset.Items.AddRange(New Object() {"00 - 3.0 V", "01 - 3.1 V", "02 - 3.2 V"})
        Me.ComboBoxConfigCoinCellChargerVset.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigCoinCellChargerVset.Name = "ComboBoxConfigCoinCellChargerVset"
        Me.ComboBoxConfigCoinCellChargerVset.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigCoinCellChargerVset.TabIndex = 15
        Me.ComboBoxConfigCoinCellChargerVset.Text = "Select Vset"
        '
        'ComboBoxConfigCoinCellChargerRset
        '
        Me.ComboBoxConfigCoinCellChargerRset.FormattingEnabled = True
        Me.ComboBoxConfigCoinCellChargerRset.Items.AddRange(New Object() {"00 - 2100 Ohms", "01 - 1700 Ohms", "02 - 1200 Ohms", "03 - 800 Ohms"})
        Me.ComboBoxConfigCoinCellChargerRset.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigCoinCellChargerRset.Name = "ComboBoxConfigCoinCellChargerRset"
        Me.ComboBoxConfigCoinCellChargerRset.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigCoinCellChargerRset.TabIndex = 1
        Me.ComboBoxConfigCoinCellChargerRset.Text = "Select Rset"
        '
        'ButtonConfigCoinCellCharger
        '
        Me.ButtonConfigCoinCellCharger.Location = New System.Drawing.Point(48, 67)
        Me.ButtonConfigCoinCellCharger.Name = "ButtonConfigCoinCellCharger"
        Me.ButtonConfigCoinCellCharger.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigCoinCellCharger.TabIndex = 0
        Me.ButtonConfigCoinCellCharger.Text = "Execute"
        Me.ButtonConfigCoinCellCharger.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ButtonConfigBattAlarm)
        Me.GroupBox13.Controls.Add(Me.TextBoxConfigBattAlarmLowerLim)
        Me.GroupBox13.Controls.Add(Me.Label20)
        Me.GroupBox13.Controls.Add(Me.TextBoxConfigBattAlarmUpperLim)
        Me.GroupBox13.Controls.Add(Me.Label21)
        Me.GroupBox13.Controls.Add(Me.ComboBoxConfigBattAlarmHysteresis)
        Me.GroupBox13.Location = New System.Drawing.Point(517, 104)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(166, 127)
        Me.GroupBox13.TabIndex = 180
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Config Batt Alarm"
        '
        'ButtonConfigBattAlarm
        '
        Me.ButtonConfigBattAlarm.Location = New System.Drawing.Point(55, 94)
        Me.ButtonConfigBattAlarm.Name = "ButtonConfigBattAlarm"
        Me.ButtonConfigBattAlarm.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigBattAlarm.TabIndex = 6
        Me.ButtonConfigBattAlarm.Text = "Execute"
        Me.ButtonConfigBattAlarm.UseVisualStyleBackColor = True
        '
        'TextBoxConfigBattAlarmLowerLim
        '
        Me.TextBoxConfigBattAlarmLowerLim.Location = New System.Drawing.Point(74, 41)
        Me.TextBoxConfigBattAlarmLowerLim.Name = "TextBoxConfigBattAlarmLowerLim"
        Me.TextBoxConfigBattAlarmLowerLim.Size = New System.Drawing.Size(83, 20)
        Me.TextBoxConfigBattAlarmLowerLim.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Lower Lim:"
        '
        'TextBoxConfigBattAlarmUpperLim
        '
        Me.TextBoxConfigBattAlarmUpperLim.Location = New System.Drawing.Point(74, 15)
        Me.TextBoxConfigBattAlarmUpperLim.Name = "TextBoxConfigBattAlarmUpperLim"
        Me.TextBoxConfigBattAlarmUpperLim.Size = New System.Drawing.Size(83, 20)
        Me.TextBoxConfigBattAlarmUpperLim.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Upper Lim:"
        '
        'ComboBoxConfigBattAlarmHysteresis
        '
        Me.ComboBoxConfigBattAlarmHysteresis.FormattingEnabled = True
        Me.ComboBoxConfigBattAlarmHysteresis.Items.AddRange(New Object() {"00 - 122 uS", "01 - 244 uS", "02 - 488 uS", "03 - 976 uS"})
        Me.ComboBoxConfigBattAlarmHysteresis.Location = New System.Drawing.Point(10, 67)
        Me.ComboBoxConfigBattAlarmHysteresis.Name = "ComboBoxConfigBattAlarmHysteresis"
        Me.ComboBoxConfigBattAlarmHysteresis.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigBattAlarmHysteresis.TabIndex = 1
        Me.ComboBoxConfigBattAlarmHysteresis.Text = "Select Hysteresis"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBoxConfigUSBTransistorLimits)
        Me.GroupBox14.Controls.Add(Me.ButtonConfigUSBTransistorLimits)
        Me.GroupBox14.Location = New System.Drawing.Point(518, 231)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(166, 68)
        Me.GroupBox14.TabIndex = 181
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Cfg USB Transistor Limits"
        '
        'ComboBoxConfigUSBTransistorLimits
        '
        Me.ComboBoxConfigUSBTransistorLimits.FormattingEnabled = True
        Me.ComboBoxConfigUSBTransistorLimits.Items.AddRange(New Object() {"00 - 10 mV / R", "01 - 20 mV / R", "02 - 30 mV / R", "03 - 40 mV / R", "04 - 50 mV / R", "05 - 60 mV / R", "06 - 70 mV / R", "07 - 80 mV / R", "08 - 90 mV / R", "09 - 100 mV / R", "0A - 110 mV / R", "0B - 120 mV / R", "0C - 130 mV / R", "0D - 140 mV / R", "0E - 150 mV / R", "0F - 160 mV / R", "10 - 170 mV / R", "11 - 180 mV / R", "12 - 190 mV / R", "13 - 200 mV / R"})
        Me.ComboBoxConfigUSBTransistorLimits.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigUSBTransistorLimits.Name = "ComboBoxConfigUSBTransistorLimits"
        Me.ComboBoxConfigUSBTransistorLimits.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigUSBTransistorLimits.TabIndex = 15
        Me.ComboBoxConfigUSBTransistorLimits.Text = "Select Imax"
        '
        'ButtonConfigUSBTransistorLimits
        '
        Me.ButtonConfigUSBTransistorLimits.Location = New System.Drawing.Point(42, 39)
        Me.ButtonConfigUSBTransistorLimits.Name = "ButtonConfigUSBTransistorLimits"
        Me.ButtonConfigUSBTransistorLimits.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigUSBTransistorLimits.TabIndex = 0
        Me.ButtonConfigUSBTransistorLimits.Text = "Execute"
        Me.ButtonConfigUSBTransistorLimits.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ComboBoxConfigPrwControlLimitSelect)
        Me.GroupBox15.Controls.Add(Me.ComboBoxConfigPrwControlLimitPmax)
        Me.GroupBox15.Controls.Add(Me.ButtonConfigPwrControlLimit)
        Me.GroupBox15.Location = New System.Drawing.Point(517, 299)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(166, 101)
        Me.GroupBox15.TabIndex = 182
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Config Pwr Control Limit"
        '
        'ComboBoxConfigPrwControlLimitSelect
        '
        Me.ComboBoxConfigPrwControlLimitSelect.FormattingEnabled = True
        Me.ComboBoxConfigPrwControlLimitSelect.Items.AddRange(New Object() {"00 - Wall Charger", "01 - USB Charger"})
        Me.ComboBoxConfigPrwControlLimitSelect.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigPrwControlLimitSelect.Name = "ComboBoxConfigPrwControlLimitSelect"
        Me.ComboBoxConfigPrwControlLimitSelect.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigPrwControlLimitSelect.TabIndex = 15
        Me.ComboBoxConfigPrwControlLimitSelect.Text = "Select Select"
        '
        'ComboBoxConfigPrwControlLimitPmax
        '
        Me.ComboBoxConfigPrwControlLimitPmax.FormattingEnabled = True
        Me.ComboBoxConfigPrwControlLimitPmax.Items.AddRange(New Object() {"00 - Disable", "01 - 400 mW", "02 - 500 mW", "03 - 600 mW", "04 - 750 mW", "05 - 1000 mW", "06 - 1500 mW", "07 - 2000 mW"})
        Me.ComboBoxConfigPrwControlLimitPmax.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigPrwControlLimitPmax.Name = "ComboBoxConfigPrwControlLimitPmax"
        Me.ComboBoxConfigPrwControlLimitPmax.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigPrwControlLimitPmax.TabIndex = 1
        Me.ComboBoxConfigPrwControlLimitPmax.Text = "Select Pmax"
        '
        'ButtonConfigPwrControlLimit
        '
        Me.ButtonConfigPwrControlLimit.Location = New System.Drawing.Point(48, 67)
        Me.ButtonConfigPwrControlLimit.Name = "ButtonConfigPwrControlLimit"
        Me.ButtonConfigPwrControlLimit.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigPwrControlLimit.TabIndex = 0
        Me.ButtonConfigPwrControlLimit.Text = "Execute"
        Me.ButtonConfigPwrControlLimit.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.ComboBoxConfigAmuxMuxSel)
        Me.GroupBox16.Controls.Add(Me.ComboBoxConfigAmuxMuxScale)
        Me.GroupBox16.Controls.Add(Me.ButtonConfigAmux)
        Me.GroupBox16.Location = New System.Drawing.Point(516, 401)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(166, 101)
        Me.GroupBox16.TabIndex = 183
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Config Amux"
        '
        'ComboBoxConfigAmuxMuxSel
        '
        Me.ComboBoxConfigAmuxMuxSel.FormattingEnabled = True
        Me.ComboBoxConfigAmuxMuxSel.Items.AddRange(New Object() {"00 - Mux Sel 0 (2/3)", "01 - Mux Sel 1 (1/2)", "02 - Mux Sel 2 (1/8)", "03 - Mux Sel 3 (none)", "04 - Mux Sel 4 (1/2)", "05 - Mux Sel 5 (none)", "06 - Mux Sel 6 (none)", "07 - Mux Sel 7 (none)", "08 - Mux Sel 8 (none)", "09 - Mux Sel 9 (none)", "0A - Mux Sel 10 (2/5)", "0B - Mux Sel 11 (none)", "0C - Mux Sel 12 (none)", "0D - Mux Sel 13 (none)", "0E - Mux Sel 14 (none)", "0F - Mux Sel 15 (disable)"})
        Me.ComboBoxConfigAmuxMuxSel.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigAmuxMuxSel.Name = "ComboBoxConfigAmuxMuxSel"
        Me.ComboBoxConfigAmuxMuxSel.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigAmuxMuxSel.TabIndex = 15
        Me.ComboBoxConfigAmuxMuxSel.Text = "Select Mux Sel"
        '
        'ComboBoxConfigAmuxMuxScale
        '
        Me.ComboBoxConfigAmuxMuxScale.FormattingEnabled = True
        Me.ComboBoxConfigAmuxMuxScale.Items.AddRange(New Object() {"00 - Mux Scale 0 (0,1)", "01 - Mux Scale 1 (0,1.25)", "02 - Mux Scale 2 (0,1667)", "03 - Mux Scale 3 (0,2.5)", "04 - Mux Scale 4 (0,5)", "05 - Mux Scale 5 (0.5,1.25)", "06 - Mux Scale 6 (0.5,1.667)", "07 - Mux Scale 7 (0.5,2.5)", "08 - Mux Scale 8 (0.5,5)", "09 - Mux Scale 9 (1,1.667)", "0A - Mux Scale 10 (1,2.5)", "0B - Mux Scale 11 (1,5)", "0C - Mux Scale 12 (1.5,2.5)", "0D - Mux Scale 13 (1.5,5)", "0E - Mux Scale 14 (2,5)", "0F - Mux Scale 15 (0,1 bypass)"})
        Me.ComboBoxConfigAmuxMuxScale.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigAmuxMuxScale.Name = "ComboBoxConfigAmuxMuxScale"
        Me.ComboBoxConfigAmuxMuxScale.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigAmuxMuxScale.TabIndex = 1
        Me.ComboBoxConfigAmuxMuxScale.Text = "Select Mux Scale"
        '
        'ButtonConfigAmux
        '
        Me.ButtonConfigAmux.Location = New System.Drawing.Point(48, 67)
        Me.ButtonConfigAmux.Name = "ButtonConfigAmux"
        Me.ButtonConfigAmux.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigAmux.TabIndex = 0
        Me.ButtonConfigAmux.Text = "Execute"
        Me.ButtonConfigAmux.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ComboBoxVregControlCmd)
        Me.GroupBox17.Controls.Add(Me.ComboBoxVregControlSelect)
        Me.GroupBox17.Controls.Add(Me.ButtonVregControl)
        Me.GroupBox17.Location = New System.Drawing.Point(685, 2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(225, 72)
        Me.GroupBox17.TabIndex = 184
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Vreg Control"
        '
        'ComboBoxVregControlCmd
        '
        Me.ComboBoxVregControlCmd.FormattingEnabled = True
        Me.ComboBoxVregControlCmd.Items.AddRange(New Object() {"00 - Disable", "01 - Enable"})
        Me.ComboBoxVregControlCmd.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxVregControlCmd.Name = "ComboBoxVregControlCmd"
        Me.ComboBoxVregControlCmd.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxVregControlCmd.TabIndex = 15
        Me.ComboBoxVregControlCmd.Text = "Select Cmd"
        '
        'ComboBoxVregControlSelect
        '
        Me.ComboBoxVregControlSelect.FormattingEnabled = True
        Me.ComboBoxVregControlSelect.Items.AddRange(New Object() {"00000004 - MSME", "00000008 - MSMC1", "00000010 - MSMC2", "00000020 - MSMS", "00000040 - MEM", "00000080 - GP", "00000100 - CAM", "00000200 - TCXO", "00000400 - PA", "00000800 - RFTX", "00001000 - RFRX1", "00002000 - RFRX2", "00004000 - SYNT", "00008000 - WLAN", "00010000 - USB", "00020000 - BOOST", "00040000 - MMC", "00080000 - RUIM"})
        Me.ComboBoxVregControlSelect.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxVregControlSelect.Name = "ComboBoxVregControlSelect"
        Me.ComboBoxVregControlSelect.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxVregControlSelect.TabIndex = 1
        Me.ComboBoxVregControlSelect.Text = "Select Select"
        '
        'ButtonVregControl
        '
        Me.ButtonVregControl.Location = New System.Drawing.Point(160, 13)
        Me.ButtonVregControl.Name = "ButtonVregControl"
        Me.ButtonVregControl.Size = New System.Drawing.Size(62, 23)
        Me.ButtonVregControl.TabIndex = 0
        Me.ButtonVregControl.Text = "Execute"
        Me.ButtonVregControl.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBoxVregSetLevel)
        Me.GroupBox18.Controls.Add(Me.Label16)
        Me.GroupBox18.Controls.Add(Me.ComboBoxVregSetLevel)
        Me.GroupBox18.Controls.Add(Me.ButtonVregSetLevel)
        Me.GroupBox18.Location = New System.Drawing.Point(685, 74)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(225, 71)
        Me.GroupBox18.TabIndex = 185
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Vreg Set Level"
        '
        'TextBoxVregSetLevel
        '
        Me.TextBoxVregSetLevel.Location = New System.Drawing.Point(80, 43)
        Me.TextBoxVregSetLevel.Name = "TextBoxVregSetLevel"
        Me.TextBoxVregSetLevel.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxVregSetLevel.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(17, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Level:"
        '
        'ComboBoxVregSetLevel
        '
        Me.ComboBoxVregSetLevel.FormattingEnabled = True
        Me.ComboBoxVregSetLevel.Items.AddRange(New Object() {"00 - MSMA", "01 - MSMP", "02 - MSME", "03 - MSMC1", "04 - MSMC2", "05 - MSMS", "06 - MEM", "07 - GP", "08 - CAM", "09 - TCXO", "0A - PA", "0B - RFTX", "0C - RFRX1", "0D - RFRX2", "0E - SYNT", "0F - WLAN", "10 - USB", "11 - BOOST", "12 - MMC", "13 - RUIM"})
        Me.ComboBoxVregSetLevel.Location = New System.Drawing.Point(10, 17)
        Me.ComboBoxVregSetLevel.Name = "ComboBoxVregSetLevel"
        Me.ComboBoxVregSetLevel.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxVregSetLevel.TabIndex = 1
        Me.ComboBoxVregSetLevel.Text = "Select Select"
        '
        'ButtonVregSetLevel
        '
        Me.ButtonVregSetLevel.Location = New System.Drawing.Point(157, 38)
        Me.ButtonVregSetLevel.Name = "ButtonVregSetLevel"
        Me.ButtonVregSetLevel.Size = New System.Drawing.Size(62, 23)
        Me.ButtonVregSetLevel.TabIndex = 0
        Me.ButtonVregSetLevel.Text = "Execute"
        Me.ButtonVregSetLevel.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.ComboBoxConfigSMPSVreg)
        Me.GroupBox19.Controls.Add(Me.ComboBoxConfigSMPSMode)
        Me.GroupBox19.Controls.Add(Me.ButtonConfigSMPS)
        Me.GroupBox19.Location = New System.Drawing.Point(685, 145)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(225, 67)
        Me.GroupBox19.TabIndex = 186
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Config SMPS"
        '
        'ComboBoxConfigSMPSVreg
        '
        Me.ComboBoxConfigSMPSVreg.FormattingEnabled = True
        Me.ComboBoxConfigSMPSVreg.Items.AddRange(New Object() {"00 - PA", "01 - MSME", "02 - MSMC1", "03 - MSMC2", "04 - BOOST"})
        Me.ComboBoxConfigSMPSVreg.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigSMPSVreg.Name = "ComboBoxConfigSMPSVreg"
        Me.ComboBoxConfigSMPSVreg.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigSMPSVreg.TabIndex = 15
        Me.ComboBoxConfigSMPSVreg.Text = "Select Vreg"
        '
        'ComboBoxConfigSMPSMode
        '
        Me.ComboBoxConfigSMPSMode.FormattingEnabled = True
        Me.ComboBoxConfigSMPSMode.Items.AddRange(New Object() {"00 - TCXO_EN", "01 - PWM", "02 - PBM", "03 - AUTO"})
        Me.ComboBoxConfigSMPSMode.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigSMPSMode.Name = "ComboBoxConfigSMPSMode"
        Me.ComboBoxConfigSMPSMode.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigSMPSMode.TabIndex = 1
        Me.ComboBoxConfigSMPSMode.Text = "Select Mode"
        '
        'ButtonConfigSMPS
        '
        Me.ButtonConfigSMPS.Location = New System.Drawing.Point(160, 13)
        Me.ButtonConfigSMPS.Name = "ButtonConfigSMPS"
        Me.ButtonConfigSMPS.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigSMPS.TabIndex = 0
        Me.ButtonConfigSMPS.Text = "Execute"
        Me.ButtonConfigSMPS.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ComboBoxConfigLDOPDSWCmd)
        Me.GroupBox20.Controls.Add(Me.ComboBoxConfigLDOPDSWSelect)
        Me.GroupBox20.Controls.Add(Me.ButtonConfigLDOPDSW)
        Me.GroupBox20.Location = New System.Drawing.Point(685, 214)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(225, 69)
        Me.GroupBox20.TabIndex = 187
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Config LDO PD SW"
        '
        'ComboBoxConfigLDOPDSWCmd
        '
        Me.ComboBoxConfigLDOPDSWCmd.FormattingEnabled = True
        Me.ComboBoxConfigLDOPDSWCmd.Items.AddRange(New Object() {"00 - Disable", "01 - Enable"})
        Me.ComboBoxConfigLDOPDSWCmd.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigLDOPDSWCmd.Name = "ComboBoxConfigLDOPDSWCmd"
        Me.ComboBoxConfigLDOPDSWCmd.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigLDOPDSWCmd.TabIndex = 15
        Me.ComboBoxConfigLDOPDSWCmd.Text = "Select Cmd"
        '
        'ComboBoxConfigLDOPDSWSelect
        '
        Me.ComboBoxConfigLDOPDSWSelect.FormattingEnabled = True
        Me.ComboBoxConfigLDOPDSWSelect.Items.AddRange(New Object() {"00 - MSMP", "01 - MSMA", "02 - WLAN", "03 - RFRX1", "04 - RFRX2", "05 - RFTX", "06 - SYNT", "07 - TCXO", "08 - USB", "09 - MMC", "0A - RUIM", "0B - MSMS", "0C - MEM", "0D - CAM", "0E - GP", "0F - MSMC0_ID", "10 - PA_ID", "11 - MSME_ID", "12 - MSMC1_ID", "13 - MSMC2_ID"})
        Me.ComboBoxConfigLDOPDSWSelect.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigLDOPDSWSelect.Name = "ComboBoxConfigLDOPDSWSelect"
        Me.ComboBoxConfigLDOPDSWSelect.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigLDOPDSWSelect.TabIndex = 1
        Me.ComboBoxConfigLDOPDSWSelect.Text = "Select Select"
        '
        'ButtonConfigLDOPDSW
        '
        Me.ButtonConfigLDOPDSW.Location = New System.Drawing.Point(159, 15)
        Me.ButtonConfigLDOPDSW.Name = "ButtonConfigLDOPDSW"
        Me.ButtonConfigLDOPDSW.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigLDOPDSW.TabIndex = 0
        Me.ButtonConfigLDOPDSW.Text = "Execute"
        Me.ButtonConfigLDOPDSW.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ComboBoxConfigLowPowerModeControlCmd)
        Me.GroupBox21.Controls.Add(Me.ComboBoxConfigLowPowerModeControlSelect)
        Me.GroupBox21.Controls.Add(Me.ButtonConfigLowPowerModeControl)
        Me.GroupBox21.Location = New System.Drawing.Point(685, 292)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(166, 101)
        Me.GroupBox21.TabIndex = 188
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Config LP Mode Control"
        '
        'ComboBoxConfigLowPowerModeControlCmd
        '
        Me.ComboBoxConfigLowPowerModeControlCmd.FormattingEnabled = True
        Me.ComboBoxConfigLowPowerModeControlCmd.Items.AddRange(New Object() {"00 - Disable", "01 - Enable"})
        Me.ComboBoxConfigLowPowerModeControlCmd.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigLowPowerModeControlCmd.Name = "ComboBoxConfigLowPowerModeControlCmd"
        Me.ComboBoxConfigLowPowerModeControlCmd.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigLowPowerModeControlCmd.TabIndex = 15
        Me.ComboBoxConfigLowPowerModeControlCmd.Text = "Select Cmd"
        '
        'ComboBoxConfigLowPowerModeControlSelect
        '
        Me.ComboBoxConfigLowPowerModeControlSelect.FormattingEnabled = True
        Me.ComboBoxConfigLowPowerModeControlSelect.Items.AddRange(New Object() {"00 - MSMA_ID", "01 - MSMP_ID", "02 - MMC_ID", "03 - RFRX1_ID", "04 - RFRX2_ID", "05 - RFTX_ID", "06 - RUIM_ID", "07 - WLAN_ID", "08 - MSMC0_ID"})
        Me.ComboBoxConfigLowPowerModeControlSelect.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigLowPowerModeControlSelect.Name = "ComboBoxConfigLowPowerModeControlSelect"
        Me.ComboBoxConfigLowPowerModeControlSelect.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigLowPowerModeControlSelect.TabIndex = 1
        Me.ComboBoxConfigLowPowerModeControlSelect.Text = "Select Select"
        '
        'ButtonConfigLowPowerModeControl
        '
        Me.ButtonConfigLowPowerModeControl.Location = New System.Drawing.Point(48, 67)
        Me.ButtonConfigLowPowerModeControl.Name = "ButtonConfigLowPowerModeControl"
        Me.ButtonConfigLowPowerModeControl.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigLowPowerModeControl.TabIndex = 0
        Me.ButtonConfigLowPowerModeControl.Text = "Execute"
        Me.ButtonConfigLowPowerModeControl.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ComboBoxConfigSMPSClockCmd)
        Me.GroupBox22.Controls.Add(Me.ComboBoxConfigSMPSClockConfig)
        Me.GroupBox22.Controls.Add(Me.ButtonConfigSMPSClock)
        Me.GroupBox22.Location = New System.Drawing.Point(688, 398)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(166, 101)
        Me.GroupBox22.TabIndex = 189
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Config SMPS Clock"
        '
        'ComboBoxConfigSMPSClockCmd
        '
        Me.ComboBoxConfigSMPSClockCmd.FormattingEnabled = True
        Me.ComboBoxConfigSMPSClockCmd.Items.AddRange(New Object() {"00 - Sel Source for clock", "01 - Sel TCXO div for clock"})
        Me.ComboBoxConfigSMPSClockCmd.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigSMPSClockCmd.Name = "ComboBoxConfigSMPSClockCmd"
        Me.ComboBoxConfigSMPSClockCmd.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigSMPSClockCmd.TabIndex = 15
        Me.ComboBoxConfigSMPSClockCmd.Text = "Select Cmd"
        '
        'ComboBoxConfigSMPSClockConfig
        '
        Me.ComboBoxConfigSMPSClockConfig.FormattingEnabled = True
        Me.ComboBoxConfigSMPSClockConfig.Items.AddRange(New Object() {"00 - TCXO", "01 - RC", "00 - TCXO / 8", "01 - TCXO / 10", "02 - TCXO / 12", "03 - TCXO / 14", "04 - TCXO / 16", "05 - TCXO / 18"})
        Me.ComboBoxConfigSMPSClockConfig.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigSMPSClockConfig.Name = "ComboBoxConfigSMPSClockConfig"
        Me.ComboBoxConfigSMPSClockConfig.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigSMPSClockConfig.TabIndex = 1
        Me.ComboBoxConfigSMPSClockConfig.Text = "Select Config"
        '
        'ButtonConfigSMPSClock
        '
        Me.ButtonConfigSMPSClock.Location = New System.Drawing.Point(48, 67)
        Me.ButtonConfigSMPSClock.Name = "ButtonConfigSMPSClock"
        Me.ButtonConfigSMPSClock.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigSMPSClock.TabIndex = 0
        Me.ButtonConfigSMPSClock.Text = "Execute"
        Me.ButtonConfigSMPSClock.UseVisualStyleBackColor = True
        '
        'FormCDMA1X_FTM18
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_FTM18"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
