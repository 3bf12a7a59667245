<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM19
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxGetRealTimeStatus As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetRealTimeStatus As System.Windows.Forms.Button
    Friend WithEvents TextBoxGetRealTimeStatus As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxClearIRQIRQHandle As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonClearIRQ As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSetPMICDriveLevel As System.Windows.Forms.Button
    Friend WithEvents TextBoxSetPMICDriveLevelDriveLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSetPMICDriveLevelHighDrivePinID As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigSpeakerSpeakerDelay As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigSpeakerSpeakerCmd As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigSpeakerSpeakerGain As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConfigWallChargerTransistorLimits As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBoxGetRealTimeStatus = New System.Windows.Forms.TextBox
        Me.ComboBoxGetRealTimeStatus = New System.Windows.Forms.ComboBox
        Me.ButtonGetRealTimeStatus = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxClearIRQIRQHandle = New System.Windows.Forms.ComboBox
        Me.ButtonClearIRQ = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ButtonSetPMICDriveLevel = New System.Windows.Forms.Button
        Me.TextBoxSetPMICDriveLevelDriveLevel = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID = New System.Windows.Forms.ComboBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigSpeakerSpeakerCmd = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigSpeakerSpeakerGain = New System.Windows.Forms.ComboBox
        Me.ButtonConfigWallChargerTransistorLimits = New System.Windows.Forms.Button
        Me.ComboBoxConfigSpeakerSpeakerDelay = New System.Windows.Forms.ComboBox
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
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
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBoxGetRealTimeStatus)
        Me.GroupBox11.Controls.Add(Me.ComboBoxGetRealTimeStatus)
        Me.GroupBox11.Controls.Add(Me.ButtonGetRealTimeStatus)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(166, 94)
        Me.GroupBox11.TabIndex = 179
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Get Realtime Status"
        '
        'TextBoxGetRealTimeStatus
        '
        Me.TextBoxGetRealTimeStatus.Location = New System.Drawing.Point(10, 68)
        Me.TextBoxGetRealTimeStatus.Name = "TextBoxGetRealTimeStatus"
        Me.TextBoxGetRealTimeStatus.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxGetRealTimeStatus.TabIndex = 19
        '
        'ComboBoxGetRealTimeStatus
        '
        Me.ComboBoxGetRealTimeStatus.FormattingEnabled = True
        Me.ComboBoxGetRealTimeStatus.Items.AddRange(New Object() {"00 - VALID_CHG_RT_ST", "01 - INVALID_CHG_RT_ST", "02 - VALID_USB_CHG_RT_ST", "03 - INVALID_USB_CHG_RT_ST", "04 - CHG_I_LIMITING_RT_ST", "05 - CHG_P_LIMITING_RT_ST", "06 - PULSE_CHG_DONE_RT_ST", "07 - VCP_IRQ_RT_ST", "08 - T_STAT_CHANGED_RT_ST", "09 - BAT_STAT_CHANGED_RT_ST", "0A - VBAT_DET_RT_ST", "0B- BAT_FET_ON_RT_ST", "0C - KPD_PWR_KEY_ON_RT_ST", "0D - KPD_PWR_KEY_OFF_RT_ST", "0E - RTC_ALRM_RT_ST", "0F - OSC_HALT_RT_ST", "10 - PWR_RST_RT_ST", "11 - SMPL_RT_ST", "12 - CABLE_IN_RT_ST", "13 - OVER_TEMP_RT_ST", "14 - WDOG_TOUT_RT_ST", "15 - KPD_PWRON_EVENT_RT_ST", "16 - USB_BUS_VALID_RT_ST", "17 - USB_SN_VALID_RT_ST", "18 - USB_D_PLUS_HI_RT_ST", "19 - USB_ID_GND_RT_ST", "1A - USB_D_MINUS_HI_RT_ST", "1B - USB_ID_FLOATING_RT_ST", "1C - USB_BOFF_AON_RT_ST", "1D - USB_CARKIT_INT_RT_ST", "1E - MPP01_CHGED_RT_ST", "1F - MPP02_CHGED_RT_ST", "20 - MPP03_CHGED_RT_ST", "21 - MPP04_CHGED_RT_ST", "22 - MPP05_CHGED_RT_ST", "23 - MPP06_CHGED_RT_ST", "24 - MPP07_CHGED_RT_ST", "25 - MPP08_CHGED_RT_ST", "26 - MPP09_CHGED_RT_ST", "27 - MPP10_CHGED_RT_ST", "28 - MPP11_CHGED_RT_ST", "29 - MPP12_CHGED_RT_ST", "2A - MPP13_CHGED_RT_ST", "2B - MPP14_CHGED_RT_ST", "2C - MPP15_CHGED_RT_ST", "2D - MPP16_CHGED_RT_ST"})
        Me.ComboBoxGetRealTimeStatus.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxGetRealTimeStatus.Name = "ComboBoxGetRealTimeStatus"
        Me.ComboBoxGetRealTimeStatus.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxGetRealTimeStatus.TabIndex = 15
        Me.ComboBoxGetRealTimeStatus.Text = "Select Status Id"
        '
        'ButtonGetRealTimeStatus
        '
        Me.ButtonGetRealTimeStatus.Location = New System.Drawing.Point(47, 42)
        Me.ButtonGetRealTimeStatus.Name = "ButtonGetRealTimeStatus"
        Me.ButtonGetRealTimeStatus.Size = New System.Drawing.Size(62, 23)
        Me.ButtonGetRealTimeStatus.TabIndex = 0
        Me.ButtonGetRealTimeStatus.Text = "Execute"
        Me.ButtonGetRealTimeStatus.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxClearIRQIRQHandle)
        Me.GroupBox1.Controls.Add(Me.ButtonClearIRQ)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 72)
        Me.GroupBox1.TabIndex = 180
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Clear IRQ"
        '
        'ComboBoxClearIRQIRQHandle
        '
        Me.ComboBoxClearIRQIRQHandle.FormattingEnabled = True
        Me.ComboBoxClearIRQIRQHandle.Items.AddRange(New Object() {"00 - VALID_CHG_IRQ_HDL", "01 - INVALID_CHG_IRQ_HDL", "02 - VALID_USB_CHG_IRQ_HDL", "03 - INVALID_USB_CHG_IRQ_HDL", "04 - CHG_I_LIMITING_IRQ_HDL", "05 - CHG_P_LIMITING_IRQ_HDL", "06 - PULSE_CHG_DONE_IRQ_HDL", "07 - VCP_IRQ_HDL", "08 - T_STAT_CHANGED_IRQ_HDL", "09 - BAT_STAT_CHANGED_IRQ_HDL", "0A - VBAT_DET_IRQ_HDL", "0B - BAT_FET_ON_IRQ_HDL", "0C - KPD_PWR_KEY_ON_IRQ_HDL", "0D - KPD_PWR_KEY_OFF_IRQ_HDL", "0E - RTC_ALRM_IRQ_HDL", "0F - OSC_HALT_IRQ_HDL", "10 - PWR_RST_IRQ_HDL", "11 - SMPL_IRQ_HDL", "12 - CABLE_IN_IRQ_HDL", "13 - OVER_TEMP_IRQ_HDL", "14 - WDOG_TOUT_IRQ_HDL", "15 - KPD_PWRON_EVENT_IRQ_HDL", "16 - USB_BUS_VALID_RE_IRQ_HDL", "17 - USB_SN_VALID_RE_IRQ_HDL", "18 - USB_D_PLUS_HI_RE_IRQ_HDL", "19 - USB_ID_GND_RE_IRQ_HDL", "1A - USB_D_MINUS_HI_RE_IRQ_HDL", "1B - USB_ID_FLOATING_RE_IRQ_HDL", "1C - USB_BOFF_AON_RE_IRQ_HDL", "1D - USB_CARKIT_INT_RE_IRQ_HDL", "1E - USB_BUS_VALID_FE_IRQ_HDL", "1F - USB_SN_VALID_FE_IRQ_HDL", "20 - USB_D_PLUS_HI_FE_IRQ_HDL", "21 - USB_ID_GND_FE_IRQ_HDL", "22 - USB_D_MINUS_HI_FE_IRQ_HDL", "23 - USB_ID_FLOATING_FE_IRQ_HDL", "24 - USB_BOFF_AON_FE_IRQ_HDL", "25 - USB_CARKIT_INT_FE_IRQ_HDL", "26 - MPP01_CHGED_ST_IRQ_HDL", "27 - MPP02_CHGED_ST_IRQ_HDL", "28 - MPP03_CHGED_ST_IRQ_HDL", "29 - MPP04_CHGED_ST_IRQ_HDL", "2A - MPP05_CHGED_ST_IRQ_HDL", "2B - MPP06_CHGED_ST_IRQ_HDL", "2C - MPP07_CHGED_ST_IRQ_HDL", "2D - MPP08_CHGED_ST_IRQ_HDL", "2E - MPP09_CHGED_ST_IRQ_HDL", "2F - MPP10_CHGED_ST_IRQ_HDL", "30 - MPP11_CHGED_ST_IRQ_HDL", "31 - MPP12_CHGED_ST_IRQ_HDL", "32 - MPP13_CHGED_ST_IRQ_HDL", "33 - MPP14_CHGED_ST_IRQ_HDL", "34 - MPP15_CHGED_ST_IRQ_HDL", "35 - MPP16_CHGED_ST_IRQ_HDL"})
        Me.ComboBoxClearIRQIRQHandle.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxClearIRQIRQHandle.Name = "ComboBoxClearIRQIRQHandle"
        Me.ComboBoxClearIRQIRQHandle.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxClearIRQIRQHandle.TabIndex = 15
        Me.ComboBoxClearIRQIRQHandle.Text = "Select IRQ Handle"
        '
        'ButtonClearIRQ
        '
        Me.ButtonClearIRQ.Location = New System.Drawing.Point(47, 42)
        Me.ButtonClearIRQ.Name = "ButtonClearIRQ"
        Me.ButtonClearIRQ.Size = New System.Drawing.Size(62, 23)
        Me.ButtonClearIRQ.TabIndex = 0
        Me.ButtonClearIRQ.Text = "Execute"
        Me.ButtonClearIRQ.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ButtonSetPMICDriveLevel)
        Me.GroupBox13.Controls.Add(Me.TextBoxSetPMICDriveLevelDriveLevel)
        Me.GroupBox13.Controls.Add(Me.Label21)
        Me.GroupBox13.Controls.Add(Me.ComboBoxSetPMICDriveLevelHighDrivePinID)
        Me.GroupBox13.Location = New System.Drawing.Point(180, 24)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(166, 96)
        Me.GroupBox13.TabIndex = 181
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Set PMIC Drive Level"
        '
        'ButtonSetPMICDriveLevel
        '
        Me.ButtonSetPMICDriveLevel.Location = New System.Drawing.Point(55, 65)
        Me.ButtonSetPMICDriveLevel.Name = "ButtonSetPMICDriveLevel"
        Me.ButtonSetPMICDriveLevel.Size = New System.Drawing.Size(62, 23)
        Me.ButtonSetPMICDriveLevel.TabIndex = 6
        Me.ButtonSetPMICDriveLevel.Text = "Execute"
        Me.ButtonSetPMICDriveLevel.UseVisualStyleBackColor = True
        '
        'TextBoxSetPMICDriveLevelDriveLevel
        '
        Me.TextBoxSetPMICDriveLevelDriveLevel.Location = New System.Drawing.Point(74, 39)
        Me.TextBoxSetPMICDriveLevelDriveLevel.Name = "TextBoxSetPMICDriveLevelDriveLevel"
        Me.TextBoxSetPMICDriveLevelDriveLevel.Size = New System.Drawing.Size(83, 20)
        Me.TextBoxSetPMICDriveLevelDriveLevel.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Drive Level:"
        '
        'ComboBoxSetPMICDriveLevelHighDrivePinID
        '
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID.FormattingEnabled = True
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID.Items.AddRange(New Object() {"00 - LCD_DRV", "01 - KPD_DRV", "02 - VIB_DRV"})
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID.Name = "ComboBoxSetPMICDriveLevelHighDrivePinID"
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID.TabIndex = 1
        Me.ComboBoxSetPMICDriveLevelHighDrivePinID.Text = "Select Drive Pin ID"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBoxConfigSpeakerSpeakerDelay)
        Me.GroupBox10.Controls.Add(Me.ComboBoxConfigSpeakerSpeakerCmd)
        Me.GroupBox10.Controls.Add(Me.ComboBoxConfigSpeakerSpeakerGain)
        Me.GroupBox10.Controls.Add(Me.ButtonConfigWallChargerTransistorLimits)
        Me.GroupBox10.Location = New System.Drawing.Point(352, 24)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(166, 124)
        Me.GroupBox10.TabIndex = 182
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Config Speaker"
        '
        'ComboBoxConfigSpeakerSpeakerCmd
        '
        Me.ComboBoxConfigSpeakerSpeakerCmd.FormattingEnabled = True
        Me.ComboBoxConfigSpeakerSpeakerCmd.Items.AddRange(New Object() {"00 - Disable", "01 - Enable", "02 - Mute Off", "03 - Mute On", "04 - Off", "05 - On"})
        Me.ComboBoxConfigSpeakerSpeakerCmd.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxConfigSpeakerSpeakerCmd.Name = "ComboBoxConfigSpeakerSpeakerCmd"
        Me.ComboBoxConfigSpeakerSpeakerCmd.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigSpeakerSpeakerCmd.TabIndex = 15
        Me.ComboBoxConfigSpeakerSpeakerCmd.Text = "Select Speaker Cmd"
        '
        'ComboBoxConfigSpeakerSpeakerGain
        '
        Me.ComboBoxConfigSpeakerSpeakerGain.FormattingEnabled = True
        Me.ComboBoxConfigSpeakerSpeakerGain.Items.AddRange(New Object() {"00 - -16 DB", "01 - -12 DB", "02 - -8 DB", "03 - -4 DB", "04 - 0 DB", "05 - +4 DB", "06 - +8 DB", "07 - +12 DB"})
        Me.ComboBoxConfigSpeakerSpeakerGain.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxConfigSpeakerSpeakerGain.Name = "ComboBoxConfigSpeakerSpeakerGain"
        Me.ComboBoxConfigSpeakerSpeakerGain.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigSpeakerSpeakerGain.TabIndex = 1
        Me.ComboBoxConfigSpeakerSpeakerGain.Text = "Select Speaker Gain"
        '
        'ButtonConfigWallChargerTransistorLimits
        '
        Me.ButtonConfigWallChargerTransistorLimits.Location = New System.Drawing.Point(48, 95)
        Me.ButtonConfigWallChargerTransistorLimits.Name = "ButtonConfigWallChargerTransistorLimits"
        Me.ButtonConfigWallChargerTransistorLimits.Size = New System.Drawing.Size(62, 23)
        Me.ButtonConfigWallChargerTransistorLimits.TabIndex = 0
        Me.ButtonConfigWallChargerTransistorLimits.Text = "Execute"
        Me.ButtonConfigWallChargerTransistorLimits.UseVisualStyleBackColor = True
        '
        'ComboBoxConfigSpeakerSpeakerDelay
        '
        Me.ComboBoxConfigSpeakerSpeakerDelay.FormattingEnabled = True
        Me.ComboBoxConfigSpeakerSpeakerDelay.Items.AddRange(New Object() {"00 - 10 mS", "01 - 100 mS"})
        Me.ComboBoxConfigSpeakerSpeakerDelay.Location = New System.Drawing.Point(10, 65)
        Me.ComboBoxConfigSpeakerSpeakerDelay.Name = "ComboBoxConfigSpeakerSpeakerDelay"
        Me.ComboBoxConfigSpeakerSpeakerDelay.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxConfigSpeakerSpeakerDelay.TabIndex = 16
        Me.ComboBoxConfigSpeakerSpeakerDelay.Text = "Select Speaker Delay"
        '
        'FormCDMA1X_FTM19
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_FTM19"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
