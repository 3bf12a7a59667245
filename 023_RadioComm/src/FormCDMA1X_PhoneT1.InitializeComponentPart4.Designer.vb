Partial Class FormCDMA1X_PhoneT1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lblIOffsetMin.Text = "0"
        Me.TrackBarIOffset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBarIOffset.Location = New System.Drawing.Point(10, 32)
        Me.TrackBarIOffset.Maximum = 255
        Me.TrackBarIOffset.Name = "TrackBarIOffset"
        Me.TrackBarIOffset.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarIOffset.Size = New System.Drawing.Size(42, 80)
        Me.TrackBarIOffset.TabIndex = 134
        Me.TrackBarIOffset.TickFrequency = 15
        Me.TrackBarIOffset.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarIOffset.Value = 128
        Me.UpDownSetIOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetIOffset.Location = New System.Drawing.Point(8, 112)
        Me.UpDownSetIOffset.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownSetIOffset.Name = "UpDownSetIOffset"
        Me.UpDownSetIOffset.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetIOffset.TabIndex = 133
        Me.UpDownSetIOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSetIOffset.Value = New Decimal(New Integer() {128, 0, 0, 0})
        Me.cmdSetIOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetIOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetIOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetIOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetIOffset.Location = New System.Drawing.Point(8, 136)
        Me.cmdSetIOffset.Name = "cmdSetIOffset"
        Me.cmdSetIOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetIOffset.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetIOffset.TabIndex = 51
        Me.cmdSetIOffset.Text = "Set"
        Me.cmdSetIOffset.UseVisualStyleBackColor = False
        Me.txtGetIOffset.AcceptsReturn = True
        Me.txtGetIOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetIOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetIOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetIOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetIOffset.Location = New System.Drawing.Point(16, 236)
        Me.txtGetIOffset.MaxLength = 4
        Me.txtGetIOffset.Name = "txtGetIOffset"
        Me.txtGetIOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetIOffset.Size = New System.Drawing.Size(35, 19)
        Me.txtGetIOffset.TabIndex = 50
        Me.txtGetIOffset.Text = "128"
        Me.txtGetIOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdPollIOffsetOFF.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPollIOffsetOFF.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPollIOffsetOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPollIOffsetOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPollIOffsetOFF.Location = New System.Drawing.Point(5, 212)
        Me.cmdPollIOffsetOFF.Name = "cmdPollIOffsetOFF"
        Me.cmdPollIOffsetOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPollIOffsetOFF.Size = New System.Drawing.Size(52, 19)
        Me.cmdPollIOffsetOFF.TabIndex = 49
        Me.cmdPollIOffsetOFF.Text = "Poll OFF "
        Me.cmdPollIOffsetOFF.UseVisualStyleBackColor = False
        Me.cmdPollIOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPollIOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPollIOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPollIOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPollIOffset.Location = New System.Drawing.Point(5, 194)
        Me.cmdPollIOffset.Name = "cmdPollIOffset"
        Me.cmdPollIOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPollIOffset.Size = New System.Drawing.Size(52, 19)
        Me.cmdPollIOffset.TabIndex = 48
        Me.cmdPollIOffset.Text = "Poll ON"
        Me.cmdPollIOffset.UseVisualStyleBackColor = False
        Me.cmdGetIOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetIOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetIOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetIOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetIOffset.Location = New System.Drawing.Point(5, 176)
        Me.cmdGetIOffset.Name = "cmdGetIOffset"
        Me.cmdGetIOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetIOffset.Size = New System.Drawing.Size(52, 19)
        Me.cmdGetIOffset.TabIndex = 47
        Me.cmdGetIOffset.Text = "Get"
        Me.cmdGetIOffset.UseVisualStyleBackColor = False
        Me.optIOffsetClose.BackColor = System.Drawing.SystemColors.Control
        Me.optIOffsetClose.Checked = True
        Me.optIOffsetClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.optIOffsetClose.Enabled = False
        Me.optIOffsetClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIOffsetClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optIOffsetClose.Location = New System.Drawing.Point(5, 17)
        Me.optIOffsetClose.Name = "optIOffsetClose"
        Me.optIOffsetClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optIOffsetClose.Size = New System.Drawing.Size(15, 17)
        Me.optIOffsetClose.TabIndex = 42
        Me.optIOffsetClose.TabStop = True
        Me.optIOffsetClose.UseVisualStyleBackColor = False
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(7, 165)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(52, 1)
        Me.Line1.TabIndex = 53
        Me.frmCompander.BackColor = System.Drawing.SystemColors.Control
        Me.frmCompander.Controls.Add(Me.cmdCompanderOff)
        Me.frmCompander.Controls.Add(Me.cmdCompanderOn)
        Me.frmCompander.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCompander.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCompander.Location = New System.Drawing.Point(832, 8)
        Me.frmCompander.Name = "frmCompander"
        Me.frmCompander.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCompander.Size = New System.Drawing.Size(76, 72)
        Me.frmCompander.TabIndex = 31
        Me.frmCompander.TabStop = False
        Me.frmCompander.Text = "Compander"
        Me.cmdCompanderOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCompanderOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCompanderOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompanderOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCompanderOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdCompanderOff.Name = "cmdCompanderOff"
        Me.cmdCompanderOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCompanderOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdCompanderOff.TabIndex = 32
        Me.cmdCompanderOff.Text = "OFF"
        Me.cmdCompanderOff.UseVisualStyleBackColor = False
        Me.cmdCompanderOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCompanderOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCompanderOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompanderOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCompanderOn.Location = New System.Drawing.Point(8, 16)
        Me.cmdCompanderOn.Name = "cmdCompanderOn"
        Me.cmdCompanderOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCompanderOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdCompanderOn.TabIndex = 33
        Me.cmdCompanderOn.Text = "ON"
        Me.cmdCompanderOn.UseVisualStyleBackColor = False
        Me.frmAudioPath.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudioPath.Controls.Add(Me.cmdBoomPath)
        Me.frmAudioPath.Controls.Add(Me.cmdInternalPath)
        Me.frmAudioPath.Controls.Add(Me.cmdExternalPath)
        Me.frmAudioPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudioPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudioPath.Location = New System.Drawing.Point(584, 8)
        Me.frmAudioPath.Name = "frmAudioPath"
        Me.frmAudioPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudioPath.Size = New System.Drawing.Size(82, 72)
        Me.frmAudioPath.TabIndex = 29
        Me.frmAudioPath.TabStop = False
        Me.frmAudioPath.Text = "Audio Path"
        Me.cmdBoomPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBoomPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBoomPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBoomPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBoomPath.Location = New System.Drawing.Point(14, 50)
        Me.cmdBoomPath.Name = "cmdBoomPath"
        Me.cmdBoomPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBoomPath.Size = New System.Drawing.Size(57, 19)
        Me.cmdBoomPath.TabIndex = 204
        Me.cmdBoomPath.Text = "Boom"
        Me.cmdBoomPath.UseVisualStyleBackColor = False
        Me.cmdInternalPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInternalPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInternalPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInternalPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInternalPath.Location = New System.Drawing.Point(14, 32)
        Me.cmdInternalPath.Name = "cmdInternalPath"
        Me.cmdInternalPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInternalPath.Size = New System.Drawing.Size(57, 19)
        Me.cmdInternalPath.TabIndex = 30
        Me.cmdInternalPath.Text = "Internal"
        Me.cmdInternalPath.UseVisualStyleBackColor = False
        Me.cmdExternalPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExternalPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExternalPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExternalPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExternalPath.Location = New System.Drawing.Point(14, 14)
        Me.cmdExternalPath.Name = "cmdExternalPath"
        Me.cmdExternalPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExternalPath.Size = New System.Drawing.Size(57, 19)
        Me.cmdExternalPath.TabIndex = 203
        Me.cmdExternalPath.Text = "External"
        Me.cmdExternalPath.UseVisualStyleBackColor = False
        Me.frmRxMute.BackColor = System.Drawing.SystemColors.Control
        Me.frmRxMute.Controls.Add(Me.cmdRxUnmute)
        Me.frmRxMute.Controls.Add(Me.cmdRxMute)
        Me.frmRxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRxMute.Location = New System.Drawing.Point(752, 8)
        Me.frmRxMute.Name = "frmRxMute"
        Me.frmRxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRxMute.Size = New System.Drawing.Size(76, 72)
        Me.frmRxMute.TabIndex = 26
        Me.frmRxMute.TabStop = False
        Me.frmRxMute.Text = "RX Mute"
        Me.cmdRxUnmute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxUnmute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxUnmute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxUnmute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxUnmute.Location = New System.Drawing.Point(8, 34)
        Me.cmdRxUnmute.Name = "cmdRxUnmute"
        Me.cmdRxUnmute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxUnmute.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxUnmute.TabIndex = 27
        Me.cmdRxUnmute.Text = "UNMUTE"
        Me.cmdRxUnmute.UseVisualStyleBackColor = False
        Me.cmdRxMute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxMute.Location = New System.Drawing.Point(8, 16)
        Me.cmdRxMute.Name = "cmdRxMute"
        Me.cmdRxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxMute.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxMute.TabIndex = 28
        Me.cmdRxMute.Text = "MUTE"
        Me.cmdRxMute.UseVisualStyleBackColor = False
        Me.frmTxMute.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxMute.Controls.Add(Me.cmdTxUnmute)
        Me.frmTxMute.Controls.Add(Me.cmdTxMute)
        Me.frmTxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxMute.Location = New System.Drawing.Point(672, 8)
        Me.frmTxMute.Name = "frmTxMute"
        Me.frmTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxMute.Size = New System.Drawing.Size(76, 72)
        Me.frmTxMute.TabIndex = 23
        Me.frmTxMute.TabStop = False
        Me.frmTxMute.Text = "TX Mute"
        Me.cmdTxUnmute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxUnmute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxUnmute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxUnmute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxUnmute.Location = New System.Drawing.Point(8, 34)
        Me.cmdTxUnmute.Name = "cmdTxUnmute"
        Me.cmdTxUnmute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxUnmute.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxUnmute.TabIndex = 24
        Me.cmdTxUnmute.Text = "UNMUTE"
        Me.cmdTxUnmute.UseVisualStyleBackColor = False
        Me.cmdTxMute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxMute.Location = New System.Drawing.Point(8, 16)
        Me.cmdTxMute.Name = "cmdTxMute"
        Me.cmdTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxMute.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxMute.TabIndex = 25
        Me.cmdTxMute.Text = "MUTE"
        Me.cmdTxMute.UseVisualStyleBackColor = False
        Me.frmLNARange.BackColor = System.Drawing.SystemColors.Control
        Me.frmLNARange.Controls.Add(Me.cmdSetLNARange)
        Me.frmLNARange.Controls.Add(Me.comboLNARange)
        Me.frmLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLNARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLNARange.Location = New System.Drawing.Point(177, 86)
        Me.frmLNARange.Name = "frmLNARange"
        Me.frmLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLNARange.Size = New System.Drawing.Size(94, 75)
        Me.frmLNARange.TabIndex = 20
        Me.frmLNARange.TabStop = False
        Me.frmLNARange.Text = "LNA Range"
        Me.cmdSetLNARange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetLNARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetLNARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetLNARange.Location = New System.Drawing.Point(16, 40)
        Me.cmdSetLNARange.Name = "cmdSetLNARange"
        Me.cmdSetLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetLNARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetLNARange.TabIndex = 22
        Me.cmdSetLNARange.Text = "Set"
        Me.cmdSetLNARange.UseVisualStyleBackColor = False
        Me.comboLNARange.BackColor = System.Drawing.SystemColors.Window
        Me.comboLNARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboLNARange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboLNARange.Items.AddRange(New Object() {"LNA_R0", "LNA_R1", "LNA_R2", "LNA_R3"})
        Me.comboLNARange.Location = New System.Drawing.Point(5, 16)
        Me.comboLNARange.Name = "comboLNARange"
        Me.comboLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboLNARange.Size = New System.Drawing.Size(80, 21)
        Me.comboLNARange.TabIndex = 21
        Me.comboLNARange.Text = "LNA Range"
        Me.frmPARange.BackColor = System.Drawing.SystemColors.Control
        Me.frmPARange.Controls.Add(Me.comboPARange)
        Me.frmPARange.Controls.Add(Me.cmdSetPARange)
        Me.frmPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPARange.Location = New System.Drawing.Point(82, 86)
        Me.frmPARange.Name = "frmPARange"
        Me.frmPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPARange.Size = New System.Drawing.Size(94, 75)
        Me.frmPARange.TabIndex = 13
        Me.frmPARange.TabStop = False
        Me.frmPARange.Text = "PA Range"
        Me.comboPARange.BackColor = System.Drawing.SystemColors.Window
        Me.comboPARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboPARange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboPARange.Items.AddRange(New Object() {"PA_R0", "PA_R1", "PA_R2", "PA_R3", "PA_R0_BIT", "PA_R1_BIT"})
        Me.comboPARange.Location = New System.Drawing.Point(8, 16)
        Me.comboPARange.Name = "comboPARange"
        Me.comboPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboPARange.Size = New System.Drawing.Size(73, 21)
        Me.comboPARange.TabIndex = 15
        Me.comboPARange.Text = "PA Range"
        Me.cmdSetPARange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetPARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetPARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetPARange.Location = New System.Drawing.Point(16, 40)
        Me.cmdSetPARange.Name = "cmdSetPARange"
        Me.cmdSetPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetPARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetPARange.TabIndex = 14
        Me.cmdSetPARange.Text = "Set"
        Me.cmdSetPARange.UseVisualStyleBackColor = False
        Me.frmPAOnOff.BackColor = System.Drawing.SystemColors.Control
        Me.frmPAOnOff.Controls.Add(Me.cmdPAOff)
        Me.frmPAOnOff.Controls.Add(Me.cmdPAOn)
        Me.frmPAOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPAOnOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPAOnOff.Location = New System.Drawing.Point(5, 86)
        Me.frmPAOnOff.Name = "frmPAOnOff"
        Me.frmPAOnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPAOnOff.Size = New System.Drawing.Size(76, 75)
        Me.frmPAOnOff.TabIndex = 10
        Me.frmPAOnOff.TabStop = False
        Me.frmPAOnOff.Text = "PA On/Off"
        Me.cmdPAOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPAOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPAOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPAOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPAOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdPAOff.Name = "cmdPAOff"
        Me.cmdPAOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPAOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdPAOff.TabIndex = 11
        Me.cmdPAOff.Text = "OFF"
        Me.cmdPAOff.UseVisualStyleBackColor = False
        Me.cmdPAOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPAOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPAOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPAOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPAOn.Location = New System.Drawing.Point(8, 16)
        Me.cmdPAOn.Name = "cmdPAOn"
        Me.cmdPAOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPAOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdPAOn.TabIndex = 12
        Me.cmdPAOn.Text = "ON"
        Me.cmdPAOn.UseVisualStyleBackColor = False
        Me.frmDataRate.BackColor = System.Drawing.SystemColors.Control
        Me.frmDataRate.Controls.Add(Me.cmdDataRateEighth)
        Me.frmDataRate.Controls.Add(Me.cmdDataRateQuarter)
        Me.frmDataRate.Controls.Add(Me.cmdDataRateHalf)
        Me.frmDataRate.Controls.Add(Me.cmdDataRateFull)
        Me.frmDataRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDataRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDataRate.Location = New System.Drawing.Point(359, 8)
        Me.frmDataRate.Name = "frmDataRate"
        Me.frmDataRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDataRate.Size = New System.Drawing.Size(129, 72)
        Me.frmDataRate.TabIndex = 9
        Me.frmDataRate.TabStop = False
        Me.frmDataRate.Text = "Data Rate"
        Me.cmdDataRateEighth.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataRateEighth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataRateEighth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataRateEighth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataRateEighth.Location = New System.Drawing.Point(64, 34)
        Me.cmdDataRateEighth.Name = "cmdDataRateEighth"
        Me.cmdDataRateEighth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataRateEighth.Size = New System.Drawing.Size(57, 19)
        Me.cmdDataRateEighth.TabIndex = 18
        Me.cmdDataRateEighth.Text = "Eighth"
        Me.cmdDataRateEighth.UseVisualStyleBackColor = False
        Me.cmdDataRateQuarter.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataRateQuarter.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataRateQuarter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataRateQuarter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataRateQuarter.Location = New System.Drawing.Point(64, 16)
        Me.cmdDataRateQuarter.Name = "cmdDataRateQuarter"
        Me.cmdDataRateQuarter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataRateQuarter.Size = New System.Drawing.Size(57, 19)
        Me.cmdDataRateQuarter.TabIndex = 19
        Me.cmdDataRateQuarter.Text = "Quarter"
        Me.cmdDataRateQuarter.UseVisualStyleBackColor = False
        Me.cmdDataRateHalf.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataRateHalf.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataRateHalf.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataRateHalf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataRateHalf.Location = New System.Drawing.Point(8, 34)
        Me.cmdDataRateHalf.Name = "cmdDataRateHalf"
        Me.cmdDataRateHalf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataRateHalf.Size = New System.Drawing.Size(57, 19)
        Me.cmdDataRateHalf.TabIndex = 16
        Me.cmdDataRateHalf.Text = "Half"
        Me.cmdDataRateHalf.UseVisualStyleBackColor = False
        Me.cmdDataRateFull.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataRateFull.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataRateFull.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataRateFull.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataRateFull.Location = New System.Drawing.Point(8, 16)
        Me.cmdDataRateFull.Name = "cmdDataRateFull"
        Me.cmdDataRateFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataRateFull.Size = New System.Drawing.Size(57, 19)
        Me.cmdDataRateFull.TabIndex = 17
        Me.cmdDataRateFull.Text = "Full"
        Me.cmdDataRateFull.UseVisualStyleBackColor = False
        Me.frmRinger.BackColor = System.Drawing.SystemColors.Control
        Me.frmRinger.Controls.Add(Me.cmdRingerOff)
        Me.frmRinger.Controls.Add(Me.cmdRingerOn)
        Me.frmRinger.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRinger.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRinger.Location = New System.Drawing.Point(672, 316)
        Me.frmRinger.Name = "frmRinger"
        Me.frmRinger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRinger.Size = New System.Drawing.Size(76, 64)
        Me.frmRinger.TabIndex = 6
        Me.frmRinger.TabStop = False
        Me.frmRinger.Text = "Set Ringer"
        Me.cmdRingerOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRingerOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRingerOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRingerOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRingerOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdRingerOff.Name = "cmdRingerOff"
        Me.cmdRingerOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRingerOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdRingerOff.TabIndex = 7
        Me.cmdRingerOff.Text = "OFF"
        Me.cmdRingerOff.UseVisualStyleBackColor = False
        Me.cmdRingerOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRingerOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRingerOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRingerOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRingerOn.Location = New System.Drawing.Point(8, 16)
        Me.cmdRingerOn.Name = "cmdRingerOn"
        Me.cmdRingerOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRingerOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdRingerOn.TabIndex = 8
        Me.cmdRingerOn.Text = "ON"
        Me.cmdRingerOn.UseVisualStyleBackColor = False
        Me.frmTxOnOff.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOff)
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOn)
        Me.frmTxOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxOnOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxOnOff.Location = New System.Drawing.Point(200, 8)
        Me.frmTxOnOff.Name = "frmTxOnOff"
        Me.frmTxOnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxOnOff.Size = New System.Drawing.Size(71, 64)
        Me.frmTxOnOff.TabIndex = 3
        Me.frmTxOnOff.TabStop = False
        Me.frmTxOnOff.Text = "TX On/Off"
        Me.cmdTXOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTXOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTXOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTXOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTXOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdTXOff.Name = "cmdTXOff"
        Me.cmdTXOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTXOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOff.TabIndex = 4
        Me.cmdTXOff.Text = "OFF"
        Me.cmdTXOff.UseVisualStyleBackColor = False
        Me.cmdTXOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTXOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTXOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTXOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTXOn.Location = New System.Drawing.Point(8, 16)
        Me.cmdTXOn.Name = "cmdTXOn"
        Me.cmdTXOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTXOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOn.TabIndex = 5
        Me.cmdTXOn.Text = "ON"
        Me.cmdTXOn.UseVisualStyleBackColor = False
        Me.frmTXWaveform.BackColor = System.Drawing.SystemColors.Control
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCW)
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCDMA)
        Me.frmTXWaveform.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTXWaveform.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTXWaveform.Location = New System.Drawing.Point(272, 8)
        Me.frmTXWaveform.Name = "frmTXWaveform"
        Me.frmTXWaveform.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTXWaveform.Size = New System.Drawing.Size(85, 72)
        Me.frmTXWaveform.TabIndex = 0
        Me.frmTXWaveform.TabStop = False
        Me.frmTXWaveform.Text = "TX Waveform"
        Me.cmdWaveformCW.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWaveformCW.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWaveformCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWaveformCW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWaveformCW.Location = New System.Drawing.Point(16, 34)
        Me.cmdWaveformCW.Name = "cmdWaveformCW"
        Me.cmdWaveformCW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWaveformCW.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCW.TabIndex = 1
        Me.cmdWaveformCW.Text = "CW"
        Me.cmdWaveformCW.UseVisualStyleBackColor = False
        Me.cmdWaveformCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWaveformCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWaveformCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWaveformCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWaveformCDMA.Location = New System.Drawing.Point(16, 16)
        Me.cmdWaveformCDMA.Name = "cmdWaveformCDMA"
        Me.cmdWaveformCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWaveformCDMA.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCDMA.TabIndex = 2
        Me.cmdWaveformCDMA.Text = "CDMA"
        Me.cmdWaveformCDMA.UseVisualStyleBackColor = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.frmGEN63WPA)
        Me.Controls.Add(Me.frmGPSAGC)
        Me.Controls.Add(Me.frmGetSynthLockState)
        Me.Controls.Add(Me.frmRxWbdFvc)
        Me.Controls.Add(Me.frmLOADCAGC)
        Me.Controls.Add(Me.frmTxWbdRvc)
        Me.Controls.Add(Me.frmSetLNAFall)
        Me.Controls.Add(Me.frmSetLNARise)
        Me.Controls.Add(Me.frmSetLNAOffset)
        Me.Controls.Add(Me.frmSetTXPWRLimit)
        Me.Controls.Add(Me.frmSAT)
        Me.Controls.Add(Me.frmTxST)
        Me.Controls.Add(Me.frmTxRxVoice)
        Me.Controls.Add(Me.frmCAGCRX)
        Me.Controls.Add(Me.frmCAGCTX)
        Me.Controls.Add(Me.frmGetRSSI)
        Me.Controls.Add(Me.frmADC)
        Me.Controls.Add(Me.frmPDM)
        Me.Controls.Add(Me.frmCompander)
        Me.Controls.Add(Me.frmAudioPath)
        Me.Controls.Add(Me.frmRxMute)
        Me.Controls.Add(Me.frmTxMute)
        Me.Controls.Add(Me.frmLNARange)
        Me.Controls.Add(Me.frmPARange)
        Me.Controls.Add(Me.frmPAOnOff)
        Me.Controls.Add(Me.frmDataRate)
        Me.Controls.Add(Me.frmRinger)
        Me.Controls.Add(Me.frmTxOnOff)
        Me.Controls.Add(Me.frmTXWaveform)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_PhoneT1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmGEN63WPA.ResumeLayout(False)
        Me.frmGPSAGC.ResumeLayout(False)
        Me.frmGetSynthLockState.ResumeLayout(False)
        Me.frmRxWbdFvc.ResumeLayout(False)
        Me.frmLOADCAGC.ResumeLayout(False)
        Me.frmTxWbdRvc.ResumeLayout(False)
        Me.frmSetLNAFall.ResumeLayout(False)
        Me.frmSetLNARise.ResumeLayout(False)
        Me.frmSetLNAOffset.ResumeLayout(False)
        Me.frmSetTXPWRLimit.ResumeLayout(False)
        Me.frmSAT.ResumeLayout(False)
        Me.frmTxST.ResumeLayout(False)
        Me.frmTxRxVoice.ResumeLayout(False)
        Me.frmCAGCRX.ResumeLayout(False)
        Me.frmCAGCTX.ResumeLayout(False)
        Me.frmGetRSSI.ResumeLayout(False)
        Me.frmADC.ResumeLayout(False)
        Me.frmPDM.ResumeLayout(False)
        Me.frmRxComp.ResumeLayout(False)
        Me.frmRxComp.PerformLayout()
        CType(Me.TrackBarRxComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetRxComp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmTxComp.ResumeLayout(False)
        Me.frmTxComp.PerformLayout()
        CType(Me.TrackBarTxComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetTxComp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmTRKLo.ResumeLayout(False)
        Me.frmTRKLo.PerformLayout()
        CType(Me.TrackBarTRKLo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetTRKLo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmRxAGC.ResumeLayout(False)
        Me.frmRxAGC.PerformLayout()
        CType(Me.TrackBarRxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetRxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmTxAGC.ResumeLayout(False)
        Me.frmTxAGC.PerformLayout()
        CType(Me.TrackBarTxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetTxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmQOffset.ResumeLayout(False)
        Me.frmQOffset.PerformLayout()
        CType(Me.TrackBarQOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetQOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmIOffset.ResumeLayout(False)
        Me.frmIOffset.PerformLayout()
        CType(Me.TrackBarIOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetIOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmCompander.ResumeLayout(False)
        Me.frmAudioPath.ResumeLayout(False)
        Me.frmRxMute.ResumeLayout(False)
        Me.frmTxMute.ResumeLayout(False)
        Me.frmLNARange.ResumeLayout(False)
        Me.frmPARange.ResumeLayout(False)
        Me.frmPAOnOff.ResumeLayout(False)
        Me.frmDataRate.ResumeLayout(False)
        Me.frmRinger.ResumeLayout(False)
        Me.frmTxOnOff.ResumeLayout(False)
        Me.frmTXWaveform.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
