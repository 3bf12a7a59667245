Partial Friend Class FormCDMA1X_FTM1
	Inherits System.Windows.Forms.Form

#Region "Radio Control Settings Form"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        lblTestGetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTestGetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetLNAOffsetValue.Location = New System.Drawing.Point(8, 80)
        Me.lblTestGetLNAOffsetValue.Name = "lblTestGetLNAOffsetValue"
        Me.lblTestGetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetLNAOffsetValue.Size = New System.Drawing.Size(41, 17)
        Me.lblTestGetLNAOffsetValue.TabIndex = 84
        Me.lblTestGetLNAOffsetValue.Text = "Value:"
        Me.lblTestGetLNAOffsetValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(16, 72)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(120, 1)
        Me.Line1.TabIndex = 85
        lblTestGetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Control
        lblTestGetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.Default
        lblTestGetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTestGetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetLNAOffsetIndex.Location = New System.Drawing.Point(64, 40)
        Me.lblTestGetLNAOffsetIndex.Name = "lblTestGetLNAOffsetIndex"
        Me.lblTestGetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetLNAOffsetIndex.Size = New System.Drawing.Size(41, 17)
        Me.lblTestGetLNAOffsetIndex.TabIndex = 83
        Me.lblTestGetLNAOffsetIndex.Text = "Index:"
        Me.lblTestGetLNAOffsetIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.frmtestsetlnaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestsetlnaoffset.Controls.Add(Me.cmdTestSetLNAOffset)
        Me.frmtestsetlnaoffset.Controls.Add(Me.txtTestSetLNAOffsetIndex)
        Me.frmtestsetlnaoffset.Controls.Add(Me.txtTestSetLNAOffsetValue)
        Me.frmtestsetlnaoffset.Controls.Add(Me.lblTestSetLNAOffsetIndex)
        Me.frmtestsetlnaoffset.Controls.Add(Me.lblTestSetLNAOffsetValue)
        Me.frmtestsetlnaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestsetlnaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestsetlnaoffset.Location = New System.Drawing.Point(128, 407)
        Me.frmtestsetlnaoffset.Name = "frmtestsetlnaoffset"
        Me.frmtestsetlnaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestsetlnaoffset.Size = New System.Drawing.Size(149, 79)
        Me.frmtestsetlnaoffset.TabIndex = 73
        Me.frmtestsetlnaoffset.TabStop = False
        Me.frmtestsetlnaoffset.Text = "SET_LNA_OFFSET"
        Me.cmdTestSetLNAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestSetLNAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestSetLNAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestSetLNAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestSetLNAOffset.Location = New System.Drawing.Point(16, 24)
        Me.cmdTestSetLNAOffset.Name = "cmdTestSetLNAOffset"
        Me.cmdTestSetLNAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestSetLNAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestSetLNAOffset.TabIndex = 76
        Me.cmdTestSetLNAOffset.Text = "Set"
        Me.cmdTestSetLNAOffset.UseVisualStyleBackColor = False
        Me.txtTestSetLNAOffsetIndex.AcceptsReturn = True
        Me.txtTestSetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestSetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestSetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestSetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestSetLNAOffsetIndex.Location = New System.Drawing.Point(112, 24)
        Me.txtTestSetLNAOffsetIndex.MaxLength = 0
        Me.txtTestSetLNAOffsetIndex.Name = "txtTestSetLNAOffsetIndex"
        Me.txtTestSetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestSetLNAOffsetIndex.Size = New System.Drawing.Size(25, 20)
        Me.txtTestSetLNAOffsetIndex.TabIndex = 75
        Me.txtTestSetLNAOffsetIndex.Text = "0"
        Me.txtTestSetLNAOffsetIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTestSetLNAOffsetValue.AcceptsReturn = True
        Me.txtTestSetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestSetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestSetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestSetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestSetLNAOffsetValue.Location = New System.Drawing.Point(96, 48)
        Me.txtTestSetLNAOffsetValue.MaxLength = 0
        Me.txtTestSetLNAOffsetValue.Name = "txtTestSetLNAOffsetValue"
        Me.txtTestSetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestSetLNAOffsetValue.Size = New System.Drawing.Size(41, 20)
        Me.txtTestSetLNAOffsetValue.TabIndex = 74
        Me.txtTestSetLNAOffsetValue.Text = "0"
        Me.txtTestSetLNAOffsetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblTestSetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestSetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestSetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestSetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestSetLNAOffsetIndex.Location = New System.Drawing.Point(64, 24)
        Me.lblTestSetLNAOffsetIndex.Name = "lblTestSetLNAOffsetIndex"
        Me.lblTestSetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestSetLNAOffsetIndex.Size = New System.Drawing.Size(41, 17)
        Me.lblTestSetLNAOffsetIndex.TabIndex = 78
        Me.lblTestSetLNAOffsetIndex.Text = "Index:"
        Me.lblTestSetLNAOffsetIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblTestSetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestSetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestSetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestSetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestSetLNAOffsetValue.Location = New System.Drawing.Point(48, 48)
        Me.lblTestSetLNAOffsetValue.Name = "lblTestSetLNAOffsetValue"
        Me.lblTestSetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestSetLNAOffsetValue.Size = New System.Drawing.Size(41, 17)
        Me.lblTestSetLNAOffsetValue.TabIndex = 77
        Me.lblTestSetLNAOffsetValue.Text = "Value:"
        Me.lblTestSetLNAOffsetValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.frmPDM.BackColor = System.Drawing.SystemColors.Control
        Me.frmPDM.Controls.Add(Me.frmTxAGC)
        Me.frmPDM.Controls.Add(Me.frmTRKLo)
        Me.frmPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPDM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPDM.Location = New System.Drawing.Point(288, 0)
        Me.frmPDM.Name = "frmPDM"
        Me.frmPDM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPDM.Size = New System.Drawing.Size(145, 225)
        Me.frmPDM.TabIndex = 21
        Me.frmPDM.TabStop = False
        Me.frmPDM.Text = "SET_PDM"
        Me.frmTxAGC.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxAGC.Controls.Add(Me.cmdTxAGCClose)
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMax)
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMin)
        Me.frmTxAGC.Controls.Add(Me.TrackBarTxAGC)
        Me.frmTxAGC.Controls.Add(Me.UpDownSetTxAGC)
        Me.frmTxAGC.Controls.Add(Me.cmdSetTxAGC)
        Me.frmTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxAGC.Location = New System.Drawing.Point(8, 16)
        Me.frmTxAGC.Name = "frmTxAGC"
        Me.frmTxAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxAGC.Size = New System.Drawing.Size(65, 207)
        Me.frmTxAGC.TabIndex = 29
        Me.frmTxAGC.TabStop = False
        Me.frmTxAGC.Text = "Tx AGC"
        Me.cmdTxAGCClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxAGCClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxAGCClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxAGCClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxAGCClose.Location = New System.Drawing.Point(8, 184)
        Me.cmdTxAGCClose.Name = "cmdTxAGCClose"
        Me.cmdTxAGCClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxAGCClose.Size = New System.Drawing.Size(49, 19)
        Me.cmdTxAGCClose.TabIndex = 147
        Me.cmdTxAGCClose.Text = "Close"
        Me.cmdTxAGCClose.UseVisualStyleBackColor = False
        Me.lblTxAGCMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxAGCMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxAGCMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxAGCMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxAGCMax.Location = New System.Drawing.Point(32, 16)
        Me.lblTxAGCMax.Name = "lblTxAGCMax"
        Me.lblTxAGCMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxAGCMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMax.TabIndex = 34
        Me.lblTxAGCMax.Text = "511"
        Me.lblTxAGCMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxAGCMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxAGCMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxAGCMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxAGCMin.Location = New System.Drawing.Point(32, 64)
        Me.lblTxAGCMin.Name = "lblTxAGCMin"
        Me.lblTxAGCMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxAGCMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMin.TabIndex = 35
        Me.lblTxAGCMin.Text = "0"
        Me.TrackBarTxAGC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBarTxAGC.Location = New System.Drawing.Point(8, 15)
        Me.TrackBarTxAGC.Maximum = 511
        Me.TrackBarTxAGC.Name = "TrackBarTxAGC"
        Me.TrackBarTxAGC.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarTxAGC.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTxAGC.TabIndex = 142
        Me.TrackBarTxAGC.TickFrequency = 15
        Me.TrackBarTxAGC.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarTxAGC.Value = 256
        Me.UpDownSetTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetTxAGC.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTxAGC.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTxAGC.Name = "UpDownSetTxAGC"
        Me.UpDownSetTxAGC.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTxAGC.TabIndex = 36
        Me.UpDownSetTxAGC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSetTxAGC.Value = New Decimal(New Integer() {256, 0, 0, 0})
        Me.cmdSetTxAGC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTxAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTxAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTxAGC.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTxAGC.Name = "cmdSetTxAGC"
        Me.cmdSetTxAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTxAGC.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTxAGC.TabIndex = 31
        Me.cmdSetTxAGC.Text = "Set"
        Me.cmdSetTxAGC.UseVisualStyleBackColor = False
        Me.frmTRKLo.BackColor = System.Drawing.SystemColors.Control
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMax)
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMin)
        Me.frmTRKLo.Controls.Add(Me.TrackBarTRKLo)
        Me.frmTRKLo.Controls.Add(Me.UpDownSetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.cmdTRKLoClose)
        Me.frmTRKLo.Controls.Add(Me.txtGetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.cmdGetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.cmdSetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.Line5)
        Me.frmTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTRKLo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTRKLo.Location = New System.Drawing.Point(72, 16)
        Me.frmTRKLo.Name = "frmTRKLo"
        Me.frmTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTRKLo.Size = New System.Drawing.Size(65, 207)
        Me.frmTRKLo.TabIndex = 22
        Me.frmTRKLo.TabStop = False
        Me.frmTRKLo.Text = "TRK_LO"
        Me.lblTRKLoMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblTRKLoMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTRKLoMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTRKLoMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTRKLoMax.Location = New System.Drawing.Point(33, 16)
        Me.lblTRKLoMax.Name = "lblTRKLoMax"
        Me.lblTRKLoMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTRKLoMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMax.TabIndex = 27
        Me.lblTRKLoMax.Text = "511"
        Me.lblTRKLoMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTRKLoMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTRKLoMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTRKLoMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTRKLoMin.Location = New System.Drawing.Point(33, 64)
        Me.lblTRKLoMin.Name = "lblTRKLoMin"
        Me.lblTRKLoMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTRKLoMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMin.TabIndex = 28
        Me.lblTRKLoMin.Text = "0"
        Me.TrackBarTRKLo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBarTRKLo.Location = New System.Drawing.Point(8, 15)
        Me.TrackBarTRKLo.Maximum = 511
        Me.TrackBarTRKLo.Name = "TrackBarTRKLo"
        Me.TrackBarTRKLo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarTRKLo.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTRKLo.TabIndex = 148
        Me.TrackBarTRKLo.TickFrequency = 15
        Me.TrackBarTRKLo.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarTRKLo.Value = 256
        Me.UpDownSetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetTRKLo.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTRKLo.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTRKLo.Name = "UpDownSetTRKLo"
        Me.UpDownSetTRKLo.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTRKLo.TabIndex = 147
        Me.UpDownSetTRKLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSetTRKLo.Value = New Decimal(New Integer() {256, 0, 0, 0})
        Me.cmdTRKLoClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTRKLoClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTRKLoClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTRKLoClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTRKLoClose.Location = New System.Drawing.Point(9, 184)
        Me.cmdTRKLoClose.Name = "cmdTRKLoClose"
        Me.cmdTRKLoClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTRKLoClose.Size = New System.Drawing.Size(49, 19)
        Me.cmdTRKLoClose.TabIndex = 145
        Me.cmdTRKLoClose.Text = "Close"
        Me.cmdTRKLoClose.UseVisualStyleBackColor = False
        Me.txtGetTRKLo.AcceptsReturn = True
        Me.txtGetTRKLo.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetTRKLo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetTRKLo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetTRKLo.Location = New System.Drawing.Point(16, 160)
        Me.txtGetTRKLo.MaxLength = 4
        Me.txtGetTRKLo.Name = "txtGetTRKLo"
        Me.txtGetTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetTRKLo.Size = New System.Drawing.Size(35, 20)
        Me.txtGetTRKLo.TabIndex = 144
        Me.txtGetTRKLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdGetTRKLo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetTRKLo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetTRKLo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetTRKLo.Location = New System.Drawing.Point(9, 139)
        Me.cmdGetTRKLo.Name = "cmdGetTRKLo"
        Me.cmdGetTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetTRKLo.Size = New System.Drawing.Size(49, 19)
        Me.cmdGetTRKLo.TabIndex = 143
        Me.cmdGetTRKLo.Text = "Get"
        Me.cmdGetTRKLo.UseVisualStyleBackColor = False
        Me.cmdSetTRKLo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTRKLo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTRKLo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTRKLo.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTRKLo.Name = "cmdSetTRKLo"
        Me.cmdSetTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTRKLo.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTRKLo.TabIndex = 24
        Me.cmdSetTRKLo.Text = "Set"
        Me.cmdSetTRKLo.UseVisualStyleBackColor = False
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(8, 128)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(52, 1)
        Me.Line5.TabIndex = 146
        Me.frmLNARange.BackColor = System.Drawing.SystemColors.Control
        Me.frmLNARange.Controls.Add(Me.comboLNARange)
        Me.frmLNARange.Controls.Add(Me.cmdSetLNARange)
        Me.frmLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLNARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLNARange.Location = New System.Drawing.Point(128, 239)
        Me.frmLNARange.Name = "frmLNARange"
        Me.frmLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLNARange.Size = New System.Drawing.Size(149, 64)
        Me.frmLNARange.TabIndex = 18
        Me.frmLNARange.TabStop = False
        Me.frmLNARange.Text = "SET_LNA_RANGE"
        Me.comboLNARange.BackColor = System.Drawing.SystemColors.Window
        Me.comboLNARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboLNARange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboLNARange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboLNARange.Items.AddRange(New Object() {"LNA_R0", "LNA_R1", "LNA_R2", "LNA_R3", "LNA_R4"})
        Me.comboLNARange.Location = New System.Drawing.Point(5, 16)
        Me.comboLNARange.Name = "comboLNARange"
        Me.comboLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboLNARange.Size = New System.Drawing.Size(120, 21)
        Me.comboLNARange.TabIndex = 20
        Me.cmdSetLNARange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetLNARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetLNARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetLNARange.Location = New System.Drawing.Point(48, 40)
        Me.cmdSetLNARange.Name = "cmdSetLNARange"
        Me.cmdSetLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetLNARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetLNARange.TabIndex = 19
        Me.cmdSetLNARange.Text = "Set"
        Me.cmdSetLNARange.UseVisualStyleBackColor = False
        Me.frmPARange.BackColor = System.Drawing.SystemColors.Control
        Me.frmPARange.Controls.Add(Me.cmdSetPARange)
        Me.frmPARange.Controls.Add(Me.comboPARange)
        Me.frmPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPARange.Location = New System.Drawing.Point(0, 62)
        Me.frmPARange.Name = "frmPARange"
        Me.frmPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPARange.Size = New System.Drawing.Size(125, 60)
        Me.frmPARange.TabIndex = 15
        Me.frmPARange.TabStop = False
        Me.frmPARange.Text = "SET_PA_RANGE"
        Me.cmdSetPARange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetPARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetPARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetPARange.Location = New System.Drawing.Point(48, 38)
        Me.cmdSetPARange.Name = "cmdSetPARange"
        Me.cmdSetPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetPARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetPARange.TabIndex = 17
        Me.cmdSetPARange.Text = "Set"
        Me.cmdSetPARange.UseVisualStyleBackColor = False
        Me.comboPARange.BackColor = System.Drawing.SystemColors.Window
        Me.comboPARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboPARange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboPARange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboPARange.Items.AddRange(New Object() {"PA_R0", "PA_R1", "PA_R2", "PA_R3"})
        Me.comboPARange.Location = New System.Drawing.Point(8, 14)
        Me.comboPARange.Name = "comboPARange"
        Me.comboPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboPARange.Size = New System.Drawing.Size(105, 21)
        Me.comboPARange.TabIndex = 16
        Me.frmTxOnOff.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOff)
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOn)
        Me.frmTxOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxOnOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxOnOff.Location = New System.Drawing.Point(0, -2)
        Me.frmTxOnOff.Name = "frmTxOnOff"
        Me.frmTxOnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxOnOff.Size = New System.Drawing.Size(79, 64)
        Me.frmTxOnOff.TabIndex = 12
        Me.frmTxOnOff.TabStop = False
        Me.frmTxOnOff.Text = "SET_TX"
        Me.cmdTXOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTXOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTXOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTXOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTXOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdTXOff.Name = "cmdTXOff"
        Me.cmdTXOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTXOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOff.TabIndex = 13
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
        Me.cmdTXOn.TabIndex = 14
        Me.cmdTXOn.Text = "ON"
        Me.cmdTXOn.UseVisualStyleBackColor = False
        Me.frmTXWaveform.BackColor = System.Drawing.SystemColors.Control
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCW)
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCDMA)
        Me.frmTXWaveform.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTXWaveform.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTXWaveform.Location = New System.Drawing.Point(80, -2)
        Me.frmTXWaveform.Name = "frmTXWaveform"
        Me.frmTXWaveform.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTXWaveform.Size = New System.Drawing.Size(105, 64)
        Me.frmTXWaveform.TabIndex = 9
        Me.frmTXWaveform.TabStop = False
        Me.frmTXWaveform.Text = "CDMA_WVFRM"
        Me.cmdWaveformCW.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWaveformCW.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWaveformCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWaveformCW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWaveformCW.Location = New System.Drawing.Point(25, 34)
        Me.cmdWaveformCW.Name = "cmdWaveformCW"
        Me.cmdWaveformCW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWaveformCW.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCW.TabIndex = 10
        Me.cmdWaveformCW.Text = "CW"
        Me.cmdWaveformCW.UseVisualStyleBackColor = False
        Me.cmdWaveformCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWaveformCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWaveformCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWaveformCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWaveformCDMA.Location = New System.Drawing.Point(25, 16)
        Me.cmdWaveformCDMA.Name = "cmdWaveformCDMA"
        Me.cmdWaveformCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWaveformCDMA.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCDMA.TabIndex = 11
        Me.cmdWaveformCDMA.Text = "CDMA"
        Me.cmdWaveformCDMA.UseVisualStyleBackColor = False
        Me.frmADC.BackColor = System.Drawing.SystemColors.Control
        Me.frmADC.Controls.Add(Me.comboGetADCVal)
        Me.frmADC.Controls.Add(Me.txtADC)
        Me.frmADC.Controls.Add(Me.cmdGetADC)
        Me.frmADC.Controls.Add(Me.lblGetADC)
        Me.frmADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmADC.Location = New System.Drawing.Point(640, 260)
        Me.frmADC.Name = "frmADC"
        Me.frmADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmADC.Size = New System.Drawing.Size(269, 68)
        Me.frmADC.TabIndex = 0
        Me.frmADC.TabStop = False
        Me.frmADC.Text = "GET_ADC_VAL"
        Me.comboGetADCVal.BackColor = System.Drawing.SystemColors.Window
        Me.comboGetADCVal.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboGetADCVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGetADCVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGetADCVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboGetADCVal.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "0A", "0B", "0C", "0D", "0E", "0F", "10", "11", "FF - Manual Entry"})
        Me.comboGetADCVal.Location = New System.Drawing.Point(16, 32)
        Me.comboGetADCVal.Name = "comboGetADCVal"
        Me.comboGetADCVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboGetADCVal.Size = New System.Drawing.Size(120, 21)
        Me.comboGetADCVal.TabIndex = 114
        Me.txtADC.AcceptsReturn = True
        Me.txtADC.BackColor = System.Drawing.SystemColors.Window
        Me.txtADC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtADC.Location = New System.Drawing.Point(176, 40)
        Me.txtADC.MaxLength = 0
        Me.txtADC.Name = "txtADC"
        Me.txtADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtADC.Size = New System.Drawing.Size(33, 20)
        Me.txtADC.TabIndex = 2
        Me.cmdGetADC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetADC.Location = New System.Drawing.Point(176, 16)
        Me.cmdGetADC.Name = "cmdGetADC"
        Me.cmdGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetADC.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetADC.TabIndex = 1
        Me.cmdGetADC.Text = "Get"
        Me.cmdGetADC.UseVisualStyleBackColor = False
        Me.lblGetADC.BackColor = System.Drawing.SystemColors.Control
        Me.lblGetADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGetADC.Location = New System.Drawing.Point(16, 16)
        Me.lblGetADC.Name = "lblGetADC"
        Me.lblGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGetADC.Size = New System.Drawing.Size(105, 17)
        Me.lblGetADC.TabIndex = 115
        Me.lblGetADC.Text = "ADC Channel:"
        Me.frmGetCTON.BackColor = System.Drawing.SystemColors.Control
        Me.frmGetCTON.Controls.Add(Me.lblCN)
        Me.frmGetCTON.Controls.Add(Me.txtGetCTON)
        Me.frmGetCTON.Controls.Add(Me.cmdGetCTON)
        Me.frmGetCTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGetCTON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGetCTON.Location = New System.Drawing.Point(280, 312)
        Me.frmGetCTON.Name = "frmGetCTON"
        Me.frmGetCTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGetCTON.Size = New System.Drawing.Size(176, 48)
        Me.frmGetCTON.TabIndex = 141
        Me.frmGetCTON.TabStop = False
        Me.frmGetCTON.Text = "GET_CTON"
        Me.lblCN.BackColor = System.Drawing.SystemColors.Control
        Me.lblCN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCN.Location = New System.Drawing.Point(64, 16)
        Me.lblCN.Name = "lblCN"
        Me.lblCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCN.Size = New System.Drawing.Size(60, 17)
        Me.lblCN.TabIndex = 107
        Me.lblCN.Text = "Actual C/N:"
        Me.txtGetCTON.AcceptsReturn = True
        Me.txtGetCTON.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetCTON.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetCTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetCTON.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetCTON.Location = New System.Drawing.Point(120, 16)
        Me.txtGetCTON.MaxLength = 0
        Me.txtGetCTON.Name = "txtGetCTON"
        Me.txtGetCTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetCTON.Size = New System.Drawing.Size(51, 20)
        Me.txtGetCTON.TabIndex = 101
        Me.txtGetCTON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdGetCTON.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetCTON.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetCTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetCTON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetCTON.Location = New System.Drawing.Point(16, 16)
        Me.cmdGetCTON.Name = "cmdGetCTON"
        Me.cmdGetCTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetCTON.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetCTON.TabIndex = 100
        Me.cmdGetCTON.Text = "Get"
        Me.cmdGetCTON.UseVisualStyleBackColor = False
        Me.frmWriteTxGainAccum.BackColor = System.Drawing.SystemColors.Control
        Me.frmWriteTxGainAccum.Controls.Add(Me.lblTxGainAccum)
        Me.frmWriteTxGainAccum.Controls.Add(Me.txtWriteTxGainAccum)
        Me.frmWriteTxGainAccum.Controls.Add(Me.cmdWriteTxGainAccum)
        Me.frmWriteTxGainAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWriteTxGainAccum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWriteTxGainAccum.Location = New System.Drawing.Point(728, 41)
        Me.frmWriteTxGainAccum.Name = "frmWriteTxGainAccum"
        Me.frmWriteTxGainAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWriteTxGainAccum.Size = New System.Drawing.Size(176, 48)
        Me.frmWriteTxGainAccum.TabIndex = 145
        Me.frmWriteTxGainAccum.TabStop = False
        Me.frmWriteTxGainAccum.Text = "Write Tx Gain Accum"
        Me.lblTxGainAccum.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxGainAccum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxGainAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxGainAccum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxGainAccum.Location = New System.Drawing.Point(48, 16)
        Me.lblTxGainAccum.Name = "lblTxGainAccum"
        Me.lblTxGainAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxGainAccum.Size = New System.Drawing.Size(84, 17)
        Me.lblTxGainAccum.TabIndex = 107
        Me.lblTxGainAccum.Text = "Tx Gain Setting:"
        Me.txtWriteTxGainAccum.AcceptsReturn = True
        Me.txtWriteTxGainAccum.BackColor = System.Drawing.SystemColors.Window
        Me.txtWriteTxGainAccum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWriteTxGainAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWriteTxGainAccum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWriteTxGainAccum.Location = New System.Drawing.Point(136, 16)
        Me.txtWriteTxGainAccum.MaxLength = 0
        Me.txtWriteTxGainAccum.Name = "txtWriteTxGainAccum"
        Me.txtWriteTxGainAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWriteTxGainAccum.Size = New System.Drawing.Size(32, 20)
        Me.txtWriteTxGainAccum.TabIndex = 101
        Me.txtWriteTxGainAccum.Text = "-128"
        Me.txtWriteTxGainAccum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdWriteTxGainAccum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWriteTxGainAccum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWriteTxGainAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWriteTxGainAccum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWriteTxGainAccum.Location = New System.Drawing.Point(8, 16)
        Me.cmdWriteTxGainAccum.Name = "cmdWriteTxGainAccum"
        Me.cmdWriteTxGainAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWriteTxGainAccum.Size = New System.Drawing.Size(33, 19)
        Me.cmdWriteTxGainAccum.TabIndex = 100
        Me.cmdWriteTxGainAccum.Text = "Set"
        Me.cmdWriteTxGainAccum.UseVisualStyleBackColor = False
        Me.frmTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.frmTestMode.Controls.Add(Me.cmdPhoneTestMode)
        Me.frmTestMode.Controls.Add(Me.cmdPhasingTestMode)
        Me.frmTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTestMode.Location = New System.Drawing.Point(4, 122)
        Me.frmTestMode.Name = "frmTestMode"
        Me.frmTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTestMode.Size = New System.Drawing.Size(112, 58)
        Me.frmTestMode.TabIndex = 146
        Me.frmTestMode.TabStop = False
        Me.frmTestMode.Text = "FTM_TEST_MODE"
        Me.cmdPhoneTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneTestMode.Location = New System.Drawing.Point(8, 34)
        Me.cmdPhoneTestMode.Name = "cmdPhoneTestMode"
        Me.cmdPhoneTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneTestMode.Size = New System.Drawing.Size(96, 19)
        Me.cmdPhoneTestMode.TabIndex = 101
        Me.cmdPhoneTestMode.Text = "Phone Test Mode"
        Me.cmdPhoneTestMode.UseVisualStyleBackColor = False
        Me.cmdPhasingTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhasingTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhasingTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhasingTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhasingTestMode.Location = New System.Drawing.Point(8, 16)
        Me.cmdPhasingTestMode.Name = "cmdPhasingTestMode"
        Me.cmdPhasingTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhasingTestMode.Size = New System.Drawing.Size(96, 19)
        Me.cmdPhasingTestMode.TabIndex = 100
        Me.cmdPhasingTestMode.Text = "Phasing Mode"
        Me.cmdPhasingTestMode.UseVisualStyleBackColor = False
        Me.frmTXSweepCal.BackColor = System.Drawing.SystemColors.Control
        Me.frmTXSweepCal.Controls.Add(Me.ButtonSetTxSweepCal)
        Me.frmTXSweepCal.Controls.Add(Me.ButtonTxSweepCalSetStepSize)
        Me.frmTXSweepCal.Controls.Add(Me.cmdTxSweepCalOff)
        Me.frmTXSweepCal.Controls.Add(Me.cmdTxSweepCalOn)
        Me.frmTXSweepCal.Controls.Add(Me.txtPDMStep)
        Me.frmTXSweepCal.Controls.Add(Me.lblPDMStep)
        Me.frmTXSweepCal.Controls.Add(Me.txtPDMEnd)
        Me.frmTXSweepCal.Controls.Add(Me.lblPDMEnd)
        Me.frmTXSweepCal.Controls.Add(Me.txtNumberHDET)
        Me.frmTXSweepCal.Controls.Add(Me.lblNumberHDET)
        Me.frmTXSweepCal.Controls.Add(Me.txtStepInterval)
        Me.frmTXSweepCal.Controls.Add(Me.Label2)
        Me.frmTXSweepCal.Controls.Add(Me.Label1)
        Me.frmTXSweepCal.Controls.Add(Me.lblStepInterval)
        Me.frmTXSweepCal.Controls.Add(Me.cmdTxSweepCalUserInput)
        Me.frmTXSweepCal.Controls.Add(Me.cmdTxSweepCalQCDefaults)
        Me.frmTXSweepCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTXSweepCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTXSweepCal.Location = New System.Drawing.Point(440, 0)
        Me.frmTXSweepCal.Name = "frmTXSweepCal"
        Me.frmTXSweepCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTXSweepCal.Size = New System.Drawing.Size(282, 168)
        Me.frmTXSweepCal.TabIndex = 147
        Me.frmTXSweepCal.TabStop = False
        Me.frmTXSweepCal.Text = "TX_SWEEP_CAL"
        Me.ButtonTxSweepCalSetStepSize.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTxSweepCalSetStepSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTxSweepCalSetStepSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTxSweepCalSetStepSize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTxSweepCalSetStepSize.Location = New System.Drawing.Point(152, 32)
        Me.ButtonTxSweepCalSetStepSize.Name = "ButtonTxSweepCalSetStepSize"
        Me.ButtonTxSweepCalSetStepSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTxSweepCalSetStepSize.Size = New System.Drawing.Size(120, 21)
        Me.ButtonTxSweepCalSetStepSize.TabIndex = 116
        Me.ButtonTxSweepCalSetStepSize.Text = "Set Step Size"
        Me.ButtonTxSweepCalSetStepSize.UseVisualStyleBackColor = False
        Me.cmdTxSweepCalOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxSweepCalOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxSweepCalOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxSweepCalOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxSweepCalOff.Location = New System.Drawing.Point(220, 138)
        Me.cmdTxSweepCalOff.Name = "cmdTxSweepCalOff"
        Me.cmdTxSweepCalOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxSweepCalOff.Size = New System.Drawing.Size(40, 19)
        Me.cmdTxSweepCalOff.TabIndex = 113
    End Sub

#End Region


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Controls.Add(Me.frmGetSynthLockState)
        Me.Controls.Add(Me.frmTEST_FM_IQ)
        Me.Controls.Add(Me.frmCAGCRX)
        Me.Controls.Add(Me.frmtestgetdvgaoffset)
        Me.Controls.Add(Me.frmtestsetdvgaoffset)
        Me.Controls.Add(Me.frmTestGetCDMAIM2)
        Me.Controls.Add(Me.frmtestgetlnaoffset)
        Me.Controls.Add(Me.frmtestsetlnaoffset)
        Me.Controls.Add(Me.frmPDM)
        Me.Controls.Add(Me.frmLNARange)
        Me.Controls.Add(Me.frmPARange)
        Me.Controls.Add(Me.frmTxOnOff)
        Me.Controls.Add(Me.frmADC)
        Me.Controls.Add(Me.frmTXWaveform)
        Me.Controls.Add(Me.frmGetCTON)
        Me.Controls.Add(Me.frmWriteTxGainAccum)
        Me.Controls.Add(Me.frmTestMode)
        Me.Controls.Add(Me.frmTXSweepCal)
        Me.Controls.Add(Me.frmGetHDETSweepTorlalio)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.lblNumberReadings)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.txtNumberReadings)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.lblHDETSweepParsedData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.txtHDETSweepParsedData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.lblHDETSweepRawData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.txtHDETSweepRawData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.cmdGetAllHDETFromSweepTorlalio)
        Me.Controls.Add(Me.frmGetHDETSweep)
        Me.frmGetHDETSweep.Controls.Add(Me.lblHDETValue)
        Me.frmGetHDETSweep.Controls.Add(Me.txtHDETValue)
        Me.frmGetHDETSweep.Controls.Add(Me.lblHDETIndex)
        Me.frmGetHDETSweep.Controls.Add(Me.txtHDETIndex)
        Me.frmGetHDETSweep.Controls.Add(Me.cmdGetHDETFromSweep)
        Me.Controls.Add(Me.frmHDETTracking)
        Me.frmHDETTracking.Controls.Add(Me.cmdDisableHDETTracking)
        Me.frmHDETTracking.Controls.Add(Me.txtHDETTracking)
        Me.frmHDETTracking.Controls.Add(Me.cmdSetHDETTracking)
        Me.Controls.Add(Me.frmMisc)
        Me.frmMisc.Controls.Add(Me.cmdPWROFF)
        Me.Controls.Add(Me.GroupBoxFTM_SET_SECONDARY_CHAIN)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINDisabled)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINDiversity)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINOffset)
        Me.Controls.Add(Me.RadioButtonSecondaryReceiver)
        Me.Controls.Add(Me.LabelDiversity)
        Me.Controls.Add(Me.frmtestgetdvgaoffsetEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.txtDVGARFLevelEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.lblDVGARFLevelEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.cmdTestGetDVGAOffsetEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.txtTestGetDVGAOffsetEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.txtDVGADeltaEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.lblDVGADeltaEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.txtDVGAWindowSizeEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.lblDVGAWindowSizeEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.txtDVGAMaxSamplesEnhanced)
        Me.frmtestgetdvgaoffsetEnhanced.Controls.Add(Me.lblDVGAMaxSamplesEnhanced)
        Me.Controls.Add(Me.frmtestgetlnaoffsetEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.txtLNARFLevelEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.lblLNARFLevelEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.txtTestGetLNAOffsetValueEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.txtTestGetLNAOffsetIndexEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.cmdTestGetLNAOffsetEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.lblTestGetLNAOffsetIndexEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.txtTestGetLNAOffsetMaxSamplesEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.lblTestGetLNAOffsetMaxSamplesEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.txtTestGetLNAOffsetWindowSizeEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.lblTestGetLNAOffsetWindowSizeEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.txtTestGetLNAOffsetDeltaEnhanced)
        Me.frmtestgetlnaoffsetEnhanced.Controls.Add(Me.lblTestGetLNAOffsetDeltaEnhanced)
        Me.Controls.Add(Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled)
        Me.Controls.Add(Me.GroupBoxAP_BP_SW)
        Me.GroupBoxAP_BP_SW.Controls.Add(Me.ButtonAP_BP_SW_AP)
        Me.GroupBoxAP_BP_SW.Controls.Add(Me.ButtonAP_BP_SW_BP)
        Me.Controls.Add(Me.GroupBoxGetRawHDET)
        Me.GroupBoxGetRawHDET.Controls.Add(Me.TextBoxGetRawHDET)
        Me.GroupBoxGetRawHDET.Controls.Add(Me.ButtonGetRawHDET)
        Me.Controls.Add(Me.GroupBox1)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSetTxWaveform192khz)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSetTxWaveform0khz)
        Me.GroupBox1.Controls.Add(Me.ButtonSetTxWaveformCW)
        Me.GroupBox1.Controls.Add(Me.ButtonSetTxWaveformCDMA)
        Me.Controls.Add(Me.GroupBox2)
        Me.GroupBox2.Controls.Add(Me.ButtonSetCalStateActive)
        Me.GroupBox2.Controls.Add(Me.ButtonSetCalStateInactive)
        Me.Controls.Add(Me.GroupBox3)
        Me.GroupBox3.Controls.Add(Me.ButtonSelectRxAntennaSecondary)
        Me.GroupBox3.Controls.Add(Me.ButtonSelectRxAntennaPrimary)
        Me.frmGetHDETSweep.Controls.Add(Me.cmdGetAllHDETFromSweep)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled)
        Me.Controls.Add(Me.RadioButtonPrimaryReceiver)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.frmTXSweepCal.Location = New System.Drawing.Point(4, 507)
        Me.frmTXSweepCal.Size = New System.Drawing.Size(282, 214)
        Me.cmdTxSweepCalOn.Location = New System.Drawing.Point(8, 18)
        Me.cmdTxSweepCalOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxSweepCalOn.Text = "On"
        Me.txtPDMStep.Location = New System.Drawing.Point(114, 18)
        Me.txtPDMStep.Size = New System.Drawing.Size(100, 20)
        Me.lblPDMStep.Location = New System.Drawing.Point(8, 47)
        Me.lblPDMStep.Size = New System.Drawing.Size(100, 17)
        Me.lblPDMStep.Text = "PDMStep:"
        Me.txtPDMEnd.Location = New System.Drawing.Point(114, 47)
        Me.txtPDMEnd.Size = New System.Drawing.Size(100, 20)
        Me.lblPDMEnd.Location = New System.Drawing.Point(8, 73)
        Me.lblPDMEnd.Size = New System.Drawing.Size(100, 17)
        Me.lblPDMEnd.Text = "PDMEnd:"
        Me.txtNumberHDET.Location = New System.Drawing.Point(114, 73)
        Me.txtNumberHDET.Size = New System.Drawing.Size(100, 20)
        Me.lblNumberHDET.Location = New System.Drawing.Point(8, 99)
        Me.lblNumberHDET.Size = New System.Drawing.Size(100, 17)
        Me.lblNumberHDET.Text = "Number HDET:"
        Me.txtStepInterval.Location = New System.Drawing.Point(114, 99)
        Me.txtStepInterval.Size = New System.Drawing.Size(100, 20)
        Me.lblStepInterval.Location = New System.Drawing.Point(8, 125)
        Me.lblStepInterval.Size = New System.Drawing.Size(100, 17)
        Me.lblStepInterval.Text = "Step Interval:"
        Me.cmdTxSweepCalUserInput.Location = New System.Drawing.Point(114, 125)
        Me.cmdTxSweepCalUserInput.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxSweepCalUserInput.Text = "User Input"
        Me.cmdTxSweepCalQCDefaults.Location = New System.Drawing.Point(8, 154)
        Me.cmdTxSweepCalQCDefaults.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxSweepCalQCDefaults.Text = "QCDefaults"
        Me.frmGetHDETSweepTorlalio.Location = New System.Drawing.Point(284, 507)
        Me.frmGetHDETSweepTorlalio.Size = New System.Drawing.Size(270, 127)
        Me.frmGetHDETSweepTorlalio.Text = "Get HDETSweep Torlalio"
        Me.lblNumberReadings.Location = New System.Drawing.Point(8, 18)
        Me.lblNumberReadings.Size = New System.Drawing.Size(100, 17)
        Me.lblNumberReadings.Text = "Number Readings:"
        Me.txtNumberReadings.Location = New System.Drawing.Point(114, 18)
        Me.txtNumberReadings.Size = New System.Drawing.Size(100, 20)
        Me.lblHDETSweepParsedData.Location = New System.Drawing.Point(8, 44)
        Me.lblHDETSweepParsedData.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETSweepParsedData.Text = "HDETSweep Parsed Data:"
        Me.txtHDETSweepParsedData.Location = New System.Drawing.Point(114, 44)
        Me.txtHDETSweepParsedData.Size = New System.Drawing.Size(100, 20)
        Me.lblHDETSweepRawData.Location = New System.Drawing.Point(8, 70)
        Me.lblHDETSweepRawData.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETSweepRawData.Text = "HDETSweep Raw Data:"
        Me.txtHDETSweepRawData.Location = New System.Drawing.Point(114, 70)
        Me.txtHDETSweepRawData.Size = New System.Drawing.Size(100, 20)
        Me.cmdGetAllHDETFromSweepTorlalio.Location = New System.Drawing.Point(8, 96)
        Me.cmdGetAllHDETFromSweepTorlalio.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetAllHDETFromSweepTorlalio.Text = "Get All HDETFrom Sweep Torlalio"
        Me.frmGetHDETSweep.Location = New System.Drawing.Point(564, 507)
        Me.frmGetHDETSweep.Size = New System.Drawing.Size(270, 101)
        Me.frmGetHDETSweep.Text = "Get HDETSweep"
        Me.lblHDETValue.Location = New System.Drawing.Point(8, 18)
        Me.lblHDETValue.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETValue.Text = "HDETValue:"
        Me.txtHDETValue.Location = New System.Drawing.Point(114, 18)
        Me.txtHDETValue.Size = New System.Drawing.Size(100, 20)
        Me.lblHDETIndex.Location = New System.Drawing.Point(8, 44)
        Me.lblHDETIndex.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETIndex.Text = "HDETIndex:"
        Me.txtHDETIndex.Location = New System.Drawing.Point(114, 44)
        Me.txtHDETIndex.Size = New System.Drawing.Size(100, 20)
        Me.cmdGetHDETFromSweep.Location = New System.Drawing.Point(8, 70)
        Me.cmdGetHDETFromSweep.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetHDETFromSweep.Text = "Get HDETFrom Sweep"
        Me.frmHDETTracking.Location = New System.Drawing.Point(844, 507)
        Me.frmHDETTracking.Size = New System.Drawing.Size(270, 78)
        Me.frmHDETTracking.Text = "HDETTracking"
        Me.cmdDisableHDETTracking.Location = New System.Drawing.Point(8, 18)
        Me.cmdDisableHDETTracking.Size = New System.Drawing.Size(100, 23)
        Me.cmdDisableHDETTracking.Text = "Disable HDETTracking"
        Me.txtHDETTracking.Location = New System.Drawing.Point(114, 18)
        Me.txtHDETTracking.Size = New System.Drawing.Size(100, 20)
        Me.cmdSetHDETTracking.Location = New System.Drawing.Point(8, 47)
        Me.cmdSetHDETTracking.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetHDETTracking.Text = "Set HDETTracking"
        Me.frmMisc.Location = New System.Drawing.Point(844, 591)
        Me.frmMisc.Size = New System.Drawing.Size(270, 49)
        Me.frmMisc.Text = "Misc"
        Me.cmdPWROFF.Location = New System.Drawing.Point(8, 18)
        Me.cmdPWROFF.Size = New System.Drawing.Size(100, 23)
        Me.cmdPWROFF.Text = "PWROFF"
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Location = New System.Drawing.Point(564, 614)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Size = New System.Drawing.Size(270, 78)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Text = "FTM_SET_SECONDARY_CHAIN"
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.Text = "Disabled"
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.Location = New System.Drawing.Point(114, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.Text = "Diversity"
        Me.ButtonFTM_SET_SECONDARY_CHAINOffset.Location = New System.Drawing.Point(8, 47)
        Me.ButtonFTM_SET_SECONDARY_CHAINOffset.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINOffset.Text = "Offset"
        Me.RadioButtonSecondaryReceiver.Location = New System.Drawing.Point(4, 867)
        Me.RadioButtonSecondaryReceiver.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonSecondaryReceiver.Text = "Secondary Receiver"
        Me.LabelDiversity.Location = New System.Drawing.Point(130, 867)
        Me.LabelDiversity.Size = New System.Drawing.Size(100, 17)
        Me.LabelDiversity.Text = "Diversity:"
        Me.frmtestgetdvgaoffsetEnhanced.Location = New System.Drawing.Point(284, 640)
        Me.frmtestgetdvgaoffsetEnhanced.Size = New System.Drawing.Size(270, 153)
        Me.frmtestgetdvgaoffsetEnhanced.Text = "testgetdvgaoffset Enhanced"
        Me.txtDVGARFLevelEnhanced.Location = New System.Drawing.Point(8, 18)
        Me.txtDVGARFLevelEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblDVGARFLevelEnhanced.Location = New System.Drawing.Point(114, 18)
        Me.lblDVGARFLevelEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblDVGARFLevelEnhanced.Text = "DVGARFLevel Enhanced:"
        Me.cmdTestGetDVGAOffsetEnhanced.Location = New System.Drawing.Point(8, 44)
        Me.cmdTestGetDVGAOffsetEnhanced.Size = New System.Drawing.Size(100, 23)
        Me.cmdTestGetDVGAOffsetEnhanced.Text = "Test Get DVGAOffset Enhanced"
        Me.txtTestGetDVGAOffsetEnhanced.Location = New System.Drawing.Point(114, 44)
        Me.txtTestGetDVGAOffsetEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.txtDVGADeltaEnhanced.Location = New System.Drawing.Point(8, 73)
        Me.txtDVGADeltaEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblDVGADeltaEnhanced.Location = New System.Drawing.Point(114, 73)
        Me.lblDVGADeltaEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblDVGADeltaEnhanced.Text = "DVGADelta Enhanced:"
        Me.txtDVGAWindowSizeEnhanced.Location = New System.Drawing.Point(8, 99)
        Me.txtDVGAWindowSizeEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblDVGAWindowSizeEnhanced.Location = New System.Drawing.Point(114, 99)
        Me.lblDVGAWindowSizeEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblDVGAWindowSizeEnhanced.Text = "DVGAWindow Size Enhanced:"
        Me.txtDVGAMaxSamplesEnhanced.Location = New System.Drawing.Point(8, 125)
        Me.txtDVGAMaxSamplesEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblDVGAMaxSamplesEnhanced.Location = New System.Drawing.Point(114, 125)
        Me.lblDVGAMaxSamplesEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblDVGAMaxSamplesEnhanced.Text = "DVGAMax Samples Enhanced:"
        Me.frmtestgetlnaoffsetEnhanced.Location = New System.Drawing.Point(844, 646)
        Me.frmtestgetlnaoffsetEnhanced.Size = New System.Drawing.Size(270, 179)
        Me.frmtestgetlnaoffsetEnhanced.Text = "testgetlnaoffset Enhanced"
        Me.txtLNARFLevelEnhanced.Location = New System.Drawing.Point(8, 18)
        Me.txtLNARFLevelEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblLNARFLevelEnhanced.Location = New System.Drawing.Point(114, 18)
        Me.lblLNARFLevelEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblLNARFLevelEnhanced.Text = "LNARFLevel Enhanced:"
        Me.txtTestGetLNAOffsetValueEnhanced.Location = New System.Drawing.Point(8, 44)
        Me.txtTestGetLNAOffsetValueEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.txtTestGetLNAOffsetIndexEnhanced.Location = New System.Drawing.Point(114, 44)
        Me.txtTestGetLNAOffsetIndexEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.cmdTestGetLNAOffsetEnhanced.Location = New System.Drawing.Point(8, 70)
        Me.cmdTestGetLNAOffsetEnhanced.Size = New System.Drawing.Size(100, 23)
        Me.cmdTestGetLNAOffsetEnhanced.Text = "Test Get LNAOffset Enhanced"
        Me.lblTestGetLNAOffsetIndexEnhanced.Location = New System.Drawing.Point(114, 70)
        Me.lblTestGetLNAOffsetIndexEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblTestGetLNAOffsetIndexEnhanced.Text = "Test Get LNAOffset Index Enhanced:"
        Me.txtTestGetLNAOffsetMaxSamplesEnhanced.Location = New System.Drawing.Point(8, 99)
        Me.txtTestGetLNAOffsetMaxSamplesEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblTestGetLNAOffsetMaxSamplesEnhanced.Location = New System.Drawing.Point(114, 99)
        Me.lblTestGetLNAOffsetMaxSamplesEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblTestGetLNAOffsetMaxSamplesEnhanced.Text = "Test Get LNAOffset Max Samples Enhanced:"
        Me.txtTestGetLNAOffsetWindowSizeEnhanced.Location = New System.Drawing.Point(8, 125)
        Me.txtTestGetLNAOffsetWindowSizeEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblTestGetLNAOffsetWindowSizeEnhanced.Location = New System.Drawing.Point(114, 125)
        Me.lblTestGetLNAOffsetWindowSizeEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblTestGetLNAOffsetWindowSizeEnhanced.Text = "Test Get LNAOffset Window Size Enhanced:"
        Me.txtTestGetLNAOffsetDeltaEnhanced.Location = New System.Drawing.Point(8, 151)
        Me.txtTestGetLNAOffsetDeltaEnhanced.Size = New System.Drawing.Size(100, 20)
        Me.lblTestGetLNAOffsetDeltaEnhanced.Location = New System.Drawing.Point(114, 151)
        Me.lblTestGetLNAOffsetDeltaEnhanced.Size = New System.Drawing.Size(100, 17)
        Me.lblTestGetLNAOffsetDeltaEnhanced.Text = "Test Get LNAOffset Delta Enhanced:"
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Location = New System.Drawing.Point(564, 698)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Size = New System.Drawing.Size(270, 49)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Text = "FTM_SET_SECONDARY_CHAINCallMode"
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.Text = "Enabled"
        Me.GroupBoxAP_BP_SW.Location = New System.Drawing.Point(4, 727)
        Me.GroupBoxAP_BP_SW.Size = New System.Drawing.Size(270, 49)
        Me.GroupBoxAP_BP_SW.Text = "AP_BP_SW"
        Me.ButtonAP_BP_SW_AP.Location = New System.Drawing.Point(8, 18)
        Me.ButtonAP_BP_SW_AP.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAP_BP_SW_AP.Text = "AP"
        Me.ButtonAP_BP_SW_BP.Location = New System.Drawing.Point(114, 18)
        Me.ButtonAP_BP_SW_BP.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAP_BP_SW_BP.Text = "BP"
        Me.GroupBoxGetRawHDET.Location = New System.Drawing.Point(564, 753)
        Me.GroupBoxGetRawHDET.Size = New System.Drawing.Size(270, 49)
        Me.GroupBoxGetRawHDET.Text = "Get Raw HDET"
        Me.TextBoxGetRawHDET.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxGetRawHDET.Size = New System.Drawing.Size(100, 20)
        Me.ButtonGetRawHDET.Location = New System.Drawing.Point(114, 18)
        Me.ButtonGetRawHDET.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGetRawHDET.Text = "Get Raw HDET"
        Me.GroupBox1.Location = New System.Drawing.Point(4, 782)
        Me.GroupBox1.Size = New System.Drawing.Size(270, 75)
        Me.GroupBox1.Text = "SET_TX_WAVEFORM"
        Me.RadioButtonSetTxWaveform192khz.Location = New System.Drawing.Point(8, 18)
        Me.RadioButtonSetTxWaveform192khz.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonSetTxWaveform192khz.Text = "19.2 kHz"
        Me.RadioButtonSetTxWaveform0khz.Location = New System.Drawing.Point(134, 18)
        Me.RadioButtonSetTxWaveform0khz.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonSetTxWaveform0khz.Text = "0 kHz"
        Me.ButtonSetTxWaveformCW.Location = New System.Drawing.Point(8, 44)
        Me.ButtonSetTxWaveformCW.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetTxWaveformCW.Text = "CW"
        Me.ButtonSetTxWaveformCDMA.Location = New System.Drawing.Point(114, 44)
        Me.ButtonSetTxWaveformCDMA.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetTxWaveformCDMA.Text = "CDMA"
        Me.GroupBox2.Location = New System.Drawing.Point(284, 799)
        Me.GroupBox2.Size = New System.Drawing.Size(270, 49)
        Me.GroupBox2.Text = "SET_CALIBRATION_STATE"
        Me.ButtonSetCalStateActive.Location = New System.Drawing.Point(8, 18)
        Me.ButtonSetCalStateActive.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetCalStateActive.Text = "Active"
        Me.ButtonSetCalStateInactive.Location = New System.Drawing.Point(114, 18)
        Me.ButtonSetCalStateInactive.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetCalStateInactive.Text = "Inactive"
        Me.GroupBox3.Location = New System.Drawing.Point(564, 808)
        Me.GroupBox3.Size = New System.Drawing.Size(270, 49)
        Me.GroupBox3.Text = "SELECT_RX_ANTENNA"
        Me.ButtonSelectRxAntennaSecondary.Location = New System.Drawing.Point(8, 18)
        Me.ButtonSelectRxAntennaSecondary.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSelectRxAntennaSecondary.Text = "Secondary"
        Me.ButtonSelectRxAntennaPrimary.Location = New System.Drawing.Point(114, 18)
        Me.ButtonSelectRxAntennaPrimary.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSelectRxAntennaPrimary.Text = "Primary"
        Me.cmdGetAllHDETFromSweep.Location = New System.Drawing.Point(114, 70)
        Me.cmdGetAllHDETFromSweep.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetAllHDETFromSweep.Text = "Get All HDETFrom Sweep"
        Me.Label1.Location = New System.Drawing.Point(114, 154)
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.Text = "1:"
        Me.Label2.Location = New System.Drawing.Point(8, 183)
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.Text = "2:"
        Me.ButtonSetTxSweepCal.Location = New System.Drawing.Point(114, 183)
        Me.ButtonSetTxSweepCal.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetTxSweepCal.Text = "Set Tx Sweep Cal"
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.Location = New System.Drawing.Point(114, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.Text = "Disabled"
        Me.RadioButtonPrimaryReceiver.Location = New System.Drawing.Point(236, 867)
        Me.RadioButtonPrimaryReceiver.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonPrimaryReceiver.Text = "Primary Receiver"
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1128, 895)
        Me.Name = "FormCDMA1X_FTM1"
        Me.Text = "FTM CDMA"
        Me.frmGetSynthLockState.ResumeLayout(False)
        Me.frmTEST_FM_IQ.ResumeLayout(False)
        Me.frmCAGCRX.ResumeLayout(False)
        Me.frmtestgetdvgaoffset.ResumeLayout(False)
        Me.frmtestsetdvgaoffset.ResumeLayout(False)
        Me.frmTestGetCDMAIM2.ResumeLayout(False)
        Me.frmtestgetlnaoffset.ResumeLayout(False)
        Me.frmtestsetlnaoffset.ResumeLayout(False)
        Me.frmPDM.ResumeLayout(False)
        Me.frmTxAGC.ResumeLayout(False)
        Me.frmTRKLo.ResumeLayout(False)
        Me.frmLNARange.ResumeLayout(False)
        Me.frmPARange.ResumeLayout(False)
        Me.frmTxOnOff.ResumeLayout(False)
        Me.frmTXWaveform.ResumeLayout(False)
        Me.frmADC.ResumeLayout(False)
        Me.frmGetCTON.ResumeLayout(False)
        Me.frmWriteTxGainAccum.ResumeLayout(False)
        Me.frmTestMode.ResumeLayout(False)
        Me.frmTXSweepCal.ResumeLayout(False)
        Me.frmGetHDETSweepTorlalio.ResumeLayout(False)
        Me.frmGetHDETSweep.ResumeLayout(False)
        Me.frmHDETTracking.ResumeLayout(False)
        Me.frmMisc.ResumeLayout(False)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.ResumeLayout(False)
        Me.frmtestgetdvgaoffsetEnhanced.ResumeLayout(False)
        Me.frmtestgetlnaoffsetEnhanced.ResumeLayout(False)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.ResumeLayout(False)
        Me.GroupBoxAP_BP_SW.ResumeLayout(False)
        Me.GroupBoxGetRawHDET.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
