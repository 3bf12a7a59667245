Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_PhoneT1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'
		'cmdTxSTOFF
		'
		Me.cmdTxSTOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxSTOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxSTOFF.Location = New System.Drawing.Point(8, 34)
		Me.cmdTxSTOFF.Name = "cmdTxSTOFF"
		Me.cmdTxSTOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxSTOFF.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxSTOFF.TabIndex = 169
		Me.cmdTxSTOFF.Text = "OFF"
		Me.cmdTxSTOFF.UseVisualStyleBackColor = False
		'
		'cmdTxSTON
		'
		Me.cmdTxSTON.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxSTON.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxSTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxSTON.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxSTON.Location = New System.Drawing.Point(8, 16)
		Me.cmdTxSTON.Name = "cmdTxSTON"
		Me.cmdTxSTON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxSTON.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxSTON.TabIndex = 170
		Me.cmdTxSTON.Text = "ON"
		Me.cmdTxSTON.UseVisualStyleBackColor = False
		'
		'frmTxRxVoice
		'
		Me.frmTxRxVoice.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxRxVoice.Controls.Add(Me.cmdTxRxVoiceOFF)
		Me.frmTxRxVoice.Controls.Add(Me.cmdTxRxVoiceON)
		Me.frmTxRxVoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxRxVoice.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxRxVoice.Location = New System.Drawing.Point(744, 86)
		Me.frmTxRxVoice.Name = "frmTxRxVoice"
		Me.frmTxRxVoice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxRxVoice.Size = New System.Drawing.Size(90, 75)
		Me.frmTxRxVoice.TabIndex = 165
		Me.frmTxRxVoice.TabStop = False
		Me.frmTxRxVoice.Text = "TXRX_VOICE"
		'
		'cmdTxRxVoiceOFF
		'
		Me.cmdTxRxVoiceOFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxRxVoiceOFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxRxVoiceOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxRxVoiceOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxRxVoiceOFF.Location = New System.Drawing.Point(16, 34)
		Me.cmdTxRxVoiceOFF.Name = "cmdTxRxVoiceOFF"
		Me.cmdTxRxVoiceOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxRxVoiceOFF.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxRxVoiceOFF.TabIndex = 166
		Me.cmdTxRxVoiceOFF.Text = "OFF"
		Me.cmdTxRxVoiceOFF.UseVisualStyleBackColor = False
		'
		'cmdTxRxVoiceON
		'
		Me.cmdTxRxVoiceON.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxRxVoiceON.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxRxVoiceON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxRxVoiceON.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxRxVoiceON.Location = New System.Drawing.Point(16, 16)
		Me.cmdTxRxVoiceON.Name = "cmdTxRxVoiceON"
		Me.cmdTxRxVoiceON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxRxVoiceON.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxRxVoiceON.TabIndex = 167
		Me.cmdTxRxVoiceON.Text = "ON"
		Me.cmdTxRxVoiceON.UseVisualStyleBackColor = False
		'
		'frmCAGCRX
		'
		Me.frmCAGCRX.BackColor = System.Drawing.SystemColors.Control
		Me.frmCAGCRX.Controls.Add(Me.cmdCAGC_RX_AGCPollOff)
		Me.frmCAGCRX.Controls.Add(Me.cmdCAGC_RX_AGCPollOn)
		Me.frmCAGCRX.Controls.Add(Me.cmdGetCAGCRX)
		Me.frmCAGCRX.Controls.Add(Me.txtCAGCRX)
		Me.frmCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCAGCRX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCAGCRX.Location = New System.Drawing.Point(364, 86)
		Me.frmCAGCRX.Name = "frmCAGCRX"
		Me.frmCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCAGCRX.Size = New System.Drawing.Size(97, 75)
		Me.frmCAGCRX.TabIndex = 160
		Me.frmCAGCRX.TabStop = False
		Me.frmCAGCRX.Text = "CAGC_RX_AGC"
		'
		'cmdCAGC_RX_AGCPollOff
		'
		Me.cmdCAGC_RX_AGCPollOff.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCAGC_RX_AGCPollOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCAGC_RX_AGCPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCAGC_RX_AGCPollOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCAGC_RX_AGCPollOff.Location = New System.Drawing.Point(37, 54)
		Me.cmdCAGC_RX_AGCPollOff.Name = "cmdCAGC_RX_AGCPollOff"
		Me.cmdCAGC_RX_AGCPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCAGC_RX_AGCPollOff.Size = New System.Drawing.Size(52, 19)
		Me.cmdCAGC_RX_AGCPollOff.TabIndex = 211
		Me.cmdCAGC_RX_AGCPollOff.Text = "Poll OFF "
		Me.cmdCAGC_RX_AGCPollOff.UseVisualStyleBackColor = False
		'
		'cmdCAGC_RX_AGCPollOn
		'
		Me.cmdCAGC_RX_AGCPollOn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCAGC_RX_AGCPollOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCAGC_RX_AGCPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCAGC_RX_AGCPollOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCAGC_RX_AGCPollOn.Location = New System.Drawing.Point(37, 35)
		Me.cmdCAGC_RX_AGCPollOn.Name = "cmdCAGC_RX_AGCPollOn"
		Me.cmdCAGC_RX_AGCPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCAGC_RX_AGCPollOn.Size = New System.Drawing.Size(52, 19)
		Me.cmdCAGC_RX_AGCPollOn.TabIndex = 212
		Me.cmdCAGC_RX_AGCPollOn.Text = "Poll ON"
		Me.cmdCAGC_RX_AGCPollOn.UseVisualStyleBackColor = False
		'
		'cmdGetCAGCRX
		'
		Me.cmdGetCAGCRX.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetCAGCRX.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetCAGCRX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetCAGCRX.Location = New System.Drawing.Point(3, 40)
		Me.cmdGetCAGCRX.Name = "cmdGetCAGCRX"
		Me.cmdGetCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetCAGCRX.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetCAGCRX.TabIndex = 164
		Me.cmdGetCAGCRX.Text = "Get"
		Me.cmdGetCAGCRX.UseVisualStyleBackColor = False
		'
		'txtCAGCRX
		'
		Me.txtCAGCRX.AcceptsReturn = True
		Me.txtCAGCRX.BackColor = System.Drawing.SystemColors.Window
		Me.txtCAGCRX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCAGCRX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCAGCRX.Location = New System.Drawing.Point(8, 13)
		Me.txtCAGCRX.MaxLength = 0
		Me.txtCAGCRX.Name = "txtCAGCRX"
		Me.txtCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCAGCRX.Size = New System.Drawing.Size(51, 19)
		Me.txtCAGCRX.TabIndex = 163
		Me.txtCAGCRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'frmCAGCTX
		'
		Me.frmCAGCTX.BackColor = System.Drawing.SystemColors.Control
		Me.frmCAGCTX.Controls.Add(Me.cmdGetCAGCTX)
		Me.frmCAGCTX.Controls.Add(Me.txtCAGCTX)
		Me.frmCAGCTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCAGCTX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCAGCTX.Location = New System.Drawing.Point(270, 86)
		Me.frmCAGCTX.Name = "frmCAGCTX"
		Me.frmCAGCTX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCAGCTX.Size = New System.Drawing.Size(94, 75)
		Me.frmCAGCTX.TabIndex = 159
		Me.frmCAGCTX.TabStop = False
		Me.frmCAGCTX.Text = "CAGC_TX_CTL"
		'
		'cmdGetCAGCTX
		'
		Me.cmdGetCAGCTX.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetCAGCTX.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetCAGCTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetCAGCTX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetCAGCTX.Location = New System.Drawing.Point(20, 40)
		Me.cmdGetCAGCTX.Name = "cmdGetCAGCTX"
		Me.cmdGetCAGCTX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetCAGCTX.Size = New System.Drawing.Size(51, 19)
		Me.cmdGetCAGCTX.TabIndex = 162
		Me.cmdGetCAGCTX.Text = "Get"
		Me.cmdGetCAGCTX.UseVisualStyleBackColor = False
		'
		'txtCAGCTX
		'
		Me.txtCAGCTX.AcceptsReturn = True
		Me.txtCAGCTX.BackColor = System.Drawing.SystemColors.Window
		Me.txtCAGCTX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCAGCTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCAGCTX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCAGCTX.Location = New System.Drawing.Point(20, 16)
		Me.txtCAGCTX.MaxLength = 0
		Me.txtCAGCTX.Name = "txtCAGCTX"
		Me.txtCAGCTX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCAGCTX.Size = New System.Drawing.Size(51, 19)
		Me.txtCAGCTX.TabIndex = 161
		Me.txtCAGCTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'frmGetRSSI
		'
		Me.frmGetRSSI.BackColor = System.Drawing.SystemColors.Control
		Me.frmGetRSSI.Controls.Add(Me.cmdGetRSSI)
		Me.frmGetRSSI.Controls.Add(Me.txtGetRSSI)
		Me.frmGetRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGetRSSI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGetRSSI.Location = New System.Drawing.Point(672, 86)
		Me.frmGetRSSI.Name = "frmGetRSSI"
		Me.frmGetRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGetRSSI.Size = New System.Drawing.Size(67, 75)
		Me.frmGetRSSI.TabIndex = 156
		Me.frmGetRSSI.TabStop = False
		Me.frmGetRSSI.Text = "GetRSSI"
		'
		'cmdGetRSSI
		'
		Me.cmdGetRSSI.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetRSSI.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetRSSI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetRSSI.Location = New System.Drawing.Point(8, 40)
		Me.cmdGetRSSI.Name = "cmdGetRSSI"
		Me.cmdGetRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetRSSI.Size = New System.Drawing.Size(51, 19)
		Me.cmdGetRSSI.TabIndex = 158
		Me.cmdGetRSSI.Text = "Get"
		Me.cmdGetRSSI.UseVisualStyleBackColor = False
		'
		'txtGetRSSI
		'
		Me.txtGetRSSI.AcceptsReturn = True
		Me.txtGetRSSI.BackColor = System.Drawing.SystemColors.Window
		Me.txtGetRSSI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGetRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGetRSSI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGetRSSI.Location = New System.Drawing.Point(8, 16)
		Me.txtGetRSSI.MaxLength = 0
		Me.txtGetRSSI.Name = "txtGetRSSI"
		Me.txtGetRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGetRSSI.Size = New System.Drawing.Size(51, 19)
		Me.txtGetRSSI.TabIndex = 157
		Me.txtGetRSSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'frmADC
		'
		Me.frmADC.BackColor = System.Drawing.SystemColors.Control
		Me.frmADC.Controls.Add(Me.cmdGetADCAll)
		Me.frmADC.Controls.Add(Me.cmdGetADC1)
		Me.frmADC.Controls.Add(Me.cmdGetADC2)
		Me.frmADC.Controls.Add(Me.cmdGetADC3)
		Me.frmADC.Controls.Add(Me.cmdGetADC4)
		Me.frmADC.Controls.Add(Me.cmdGetADC5)
		Me.frmADC.Controls.Add(Me.cmdGetADC6)
		Me.frmADC.Controls.Add(Me.cmdGetADC0)
		Me.frmADC.Controls.Add(Me.txtADC1)
		Me.frmADC.Controls.Add(Me.txtADC2)
		Me.frmADC.Controls.Add(Me.txtADC3)
		Me.frmADC.Controls.Add(Me.txtADC4)
		Me.frmADC.Controls.Add(Me.txtADC5)
		Me.frmADC.Controls.Add(Me.txtADC6)
		Me.frmADC.Controls.Add(Me.txtADC0)
		Me.frmADC.Controls.Add(Me.lblADC1)
		Me.frmADC.Controls.Add(Me.lblADC2)
		Me.frmADC.Controls.Add(Me.lblADC3)
		Me.frmADC.Controls.Add(Me.lblADC4)
		Me.frmADC.Controls.Add(Me.lblADC5)
		Me.frmADC.Controls.Add(Me.lblADC6)
		Me.frmADC.Controls.Add(Me.lblADC0)
		Me.frmADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmADC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmADC.Location = New System.Drawing.Point(480, 236)
		Me.frmADC.Name = "frmADC"
		Me.frmADC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmADC.Size = New System.Drawing.Size(181, 185)
		Me.frmADC.TabIndex = 133
		Me.frmADC.TabStop = False
		Me.frmADC.Text = "ADC"
		'
		'cmdGetADCAll
		'
		Me.cmdGetADCAll.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADCAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADCAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADCAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADCAll.Location = New System.Drawing.Point(72, 160)
		Me.cmdGetADCAll.Name = "cmdGetADCAll"
		Me.cmdGetADCAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADCAll.Size = New System.Drawing.Size(48, 20)
		Me.cmdGetADCAll.TabIndex = 155
		Me.cmdGetADCAll.Text = "Get ALL"
		Me.cmdGetADCAll.UseVisualStyleBackColor = False
		'
		'cmdGetADC1
		'
		Me.cmdGetADC1.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC1.Location = New System.Drawing.Point(131, 36)
		Me.cmdGetADC1.Name = "cmdGetADC1"
		Me.cmdGetADC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC1.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC1.TabIndex = 154
		Me.cmdGetADC1.Text = "Get"
		Me.cmdGetADC1.UseVisualStyleBackColor = False
		'
		'cmdGetADC2
		'
		Me.cmdGetADC2.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC2.Location = New System.Drawing.Point(131, 56)
		Me.cmdGetADC2.Name = "cmdGetADC2"
		Me.cmdGetADC2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC2.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC2.TabIndex = 153
		Me.cmdGetADC2.Text = "Get"
		Me.cmdGetADC2.UseVisualStyleBackColor = False
		'
		'cmdGetADC3
		'
		Me.cmdGetADC3.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC3.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC3.Location = New System.Drawing.Point(131, 76)
		Me.cmdGetADC3.Name = "cmdGetADC3"
		Me.cmdGetADC3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC3.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC3.TabIndex = 152
		Me.cmdGetADC3.Text = "Get"
		Me.cmdGetADC3.UseVisualStyleBackColor = False
		'
		'cmdGetADC4
		'
		Me.cmdGetADC4.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC4.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC4.Location = New System.Drawing.Point(131, 96)
		Me.cmdGetADC4.Name = "cmdGetADC4"
		Me.cmdGetADC4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC4.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC4.TabIndex = 151
		Me.cmdGetADC4.Text = "Get"
		Me.cmdGetADC4.UseVisualStyleBackColor = False
		'
		'cmdGetADC5
		'
		Me.cmdGetADC5.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC5.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC5.Location = New System.Drawing.Point(131, 116)
		Me.cmdGetADC5.Name = "cmdGetADC5"
		Me.cmdGetADC5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC5.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC5.TabIndex = 150
		Me.cmdGetADC5.Text = "Get"
		Me.cmdGetADC5.UseVisualStyleBackColor = False
		'
		'cmdGetADC6
		'
		Me.cmdGetADC6.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC6.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC6.Location = New System.Drawing.Point(131, 136)
		Me.cmdGetADC6.Name = "cmdGetADC6"
		Me.cmdGetADC6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC6.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC6.TabIndex = 149
		Me.cmdGetADC6.Text = "Get"
		Me.cmdGetADC6.UseVisualStyleBackColor = False
		'
		'cmdGetADC0
		'
		Me.cmdGetADC0.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC0.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC0.Location = New System.Drawing.Point(131, 16)
		Me.cmdGetADC0.Name = "cmdGetADC0"
		Me.cmdGetADC0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC0.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC0.TabIndex = 148
		Me.cmdGetADC0.Text = "Get"
		Me.cmdGetADC0.UseVisualStyleBackColor = False
		'
		'txtADC1
		'
		Me.txtADC1.AcceptsReturn = True
		Me.txtADC1.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC1.Location = New System.Drawing.Point(93, 36)
		Me.txtADC1.MaxLength = 0
		Me.txtADC1.Name = "txtADC1"
		Me.txtADC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC1.Size = New System.Drawing.Size(33, 19)
		Me.txtADC1.TabIndex = 146
		'
		'txtADC2
		'
		Me.txtADC2.AcceptsReturn = True
		Me.txtADC2.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC2.Location = New System.Drawing.Point(93, 56)
		Me.txtADC2.MaxLength = 0
		Me.txtADC2.Name = "txtADC2"
		Me.txtADC2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC2.Size = New System.Drawing.Size(33, 19)
		Me.txtADC2.TabIndex = 144
		'
		'txtADC3
		'
		Me.txtADC3.AcceptsReturn = True
		Me.txtADC3.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC3.Location = New System.Drawing.Point(93, 76)
		Me.txtADC3.MaxLength = 0
		Me.txtADC3.Name = "txtADC3"
		Me.txtADC3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC3.Size = New System.Drawing.Size(33, 19)
		Me.txtADC3.TabIndex = 142
		'
		'txtADC4
		'
		Me.txtADC4.AcceptsReturn = True
		Me.txtADC4.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC4.Location = New System.Drawing.Point(93, 96)
		Me.txtADC4.MaxLength = 0
		Me.txtADC4.Name = "txtADC4"
		Me.txtADC4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC4.Size = New System.Drawing.Size(33, 19)
		Me.txtADC4.TabIndex = 140
		'
		'txtADC5
		'
		Me.txtADC5.AcceptsReturn = True
		Me.txtADC5.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC5.Location = New System.Drawing.Point(93, 116)
		Me.txtADC5.MaxLength = 0
		Me.txtADC5.Name = "txtADC5"
		Me.txtADC5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC5.Size = New System.Drawing.Size(33, 19)
		Me.txtADC5.TabIndex = 138
		'
		'txtADC6
		'
		Me.txtADC6.AcceptsReturn = True
		Me.txtADC6.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC6.Location = New System.Drawing.Point(93, 136)
		Me.txtADC6.MaxLength = 0
		Me.txtADC6.Name = "txtADC6"
		Me.txtADC6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC6.Size = New System.Drawing.Size(33, 19)
		Me.txtADC6.TabIndex = 136
		'
		'txtADC0
		'
		Me.txtADC0.AcceptsReturn = True
		Me.txtADC0.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC0.Location = New System.Drawing.Point(93, 16)
		Me.txtADC0.MaxLength = 0
		Me.txtADC0.Name = "txtADC0"
		Me.txtADC0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC0.Size = New System.Drawing.Size(33, 19)
		Me.txtADC0.TabIndex = 134
		'
		'lblADC1
		'
		Me.lblADC1.BackColor = System.Drawing.SystemColors.Control
		Me.lblADC1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADC1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADC1.Location = New System.Drawing.Point(3, 39)
		Me.lblADC1.Name = "lblADC1"
		Me.lblADC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADC1.Size = New System.Drawing.Size(89, 17)
		Me.lblADC1.TabIndex = 147
		Me.lblADC1.Text = "RF Detect:"
		Me.lblADC1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblADC2
		'
		Me.lblADC2.BackColor = System.Drawing.SystemColors.Control
		Me.lblADC2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADC2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADC2.Location = New System.Drawing.Point(3, 59)
		Me.lblADC2.Name = "lblADC2"
		Me.lblADC2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADC2.Size = New System.Drawing.Size(89, 17)
		Me.lblADC2.TabIndex = 145
		Me.lblADC2.Text = "Battery Voltage:"
		Me.lblADC2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblADC3
		'
		Me.lblADC3.BackColor = System.Drawing.SystemColors.Control
		Me.lblADC3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADC3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADC3.Location = New System.Drawing.Point(3, 79)
		Me.lblADC3.Name = "lblADC3"
		Me.lblADC3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADC3.Size = New System.Drawing.Size(89, 17)
		Me.lblADC3.TabIndex = 143
		Me.lblADC3.Text = "PA Temp:"
		Me.lblADC3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblADC4
		'
		Me.lblADC4.BackColor = System.Drawing.SystemColors.Control
		Me.lblADC4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADC4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADC4.Location = New System.Drawing.Point(3, 99)
		Me.lblADC4.Name = "lblADC4"
		Me.lblADC4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADC4.Size = New System.Drawing.Size(89, 17)
		Me.lblADC4.TabIndex = 141
		Me.lblADC4.Text = "Charge Current:"
		Me.lblADC4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblADC5
		'
		Me.lblADC5.BackColor = System.Drawing.SystemColors.Control
		Me.lblADC5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADC5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADC5.Location = New System.Drawing.Point(3, 119)
		Me.lblADC5.Name = "lblADC5"
		Me.lblADC5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADC5.Size = New System.Drawing.Size(89, 17)
		Me.lblADC5.TabIndex = 139
		Me.lblADC5.Text = "Battery Thermistor:"
		Me.lblADC5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblADC6
		'
		Me.lblADC6.BackColor = System.Drawing.SystemColors.Control
		Me.lblADC6.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADC6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADC6.Location = New System.Drawing.Point(3, 139)
		Me.lblADC6.Name = "lblADC6"
		Me.lblADC6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADC6.Size = New System.Drawing.Size(89, 17)
		Me.lblADC6.TabIndex = 137
		Me.lblADC6.Text = "Battery Feedback:"
		Me.lblADC6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblADC0
		'
		Me.lblADC0.BackColor = System.Drawing.SystemColors.Control
		Me.lblADC0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADC0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADC0.Location = New System.Drawing.Point(3, 19)
		Me.lblADC0.Name = "lblADC0"
		Me.lblADC0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADC0.Size = New System.Drawing.Size(89, 17)
		Me.lblADC0.TabIndex = 135
		Me.lblADC0.Text = "RF Detect:"
		Me.lblADC0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmPDM
		'
		Me.frmPDM.BackColor = System.Drawing.SystemColors.Control
		Me.frmPDM.Controls.Add(Me.cmdPollALLOFF)
		Me.frmPDM.Controls.Add(Me.cmdPollALL)
		Me.frmPDM.Controls.Add(Me.frmRxComp)
		Me.frmPDM.Controls.Add(Me.frmTxComp)
		Me.frmPDM.Controls.Add(Me.frmTRKLo)
		Me.frmPDM.Controls.Add(Me.frmRxAGC)
		Me.frmPDM.Controls.Add(Me.frmTxAGC)
		Me.frmPDM.Controls.Add(Me.frmQOffset)
		Me.frmPDM.Controls.Add(Me.frmIOffset)
		Me.frmPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmPDM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPDM.Location = New System.Drawing.Point(8, 164)
		Me.frmPDM.Name = "frmPDM"
		Me.frmPDM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPDM.Size = New System.Drawing.Size(465, 305)
		Me.frmPDM.TabIndex = 39
		Me.frmPDM.TabStop = False
		Me.frmPDM.Text = "PDM"
		'
		'cmdPollALLOFF
		'
		Me.cmdPollALLOFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPollALLOFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPollALLOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPollALLOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPollALLOFF.Location = New System.Drawing.Point(232, 280)
		Me.cmdPollALLOFF.Name = "cmdPollALLOFF"
		Me.cmdPollALLOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPollALLOFF.Size = New System.Drawing.Size(57, 19)
		Me.cmdPollALLOFF.TabIndex = 132
		Me.cmdPollALLOFF.Text = "Poll OFF"
		Me.cmdPollALLOFF.UseVisualStyleBackColor = False
		'
		'cmdPollALL
		'
		Me.cmdPollALL.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPollALL.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPollALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPollALL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPollALL.Location = New System.Drawing.Point(176, 280)
		Me.cmdPollALL.Name = "cmdPollALL"
		Me.cmdPollALL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPollALL.Size = New System.Drawing.Size(57, 19)
		Me.cmdPollALL.TabIndex = 131
		Me.cmdPollALL.Text = "Poll ALL"
		Me.cmdPollALL.UseVisualStyleBackColor = False
		'
		'frmRxComp
		'
		Me.frmRxComp.BackColor = System.Drawing.SystemColors.Control
		Me.frmRxComp.Controls.Add(Me.cmdRxCompClose)
		Me.frmRxComp.Controls.Add(Me.lblRxCompMax)
		Me.frmRxComp.Controls.Add(Me.lblRxCompMin)
		Me.frmRxComp.Controls.Add(Me.TrackBarRxComp)
		Me.frmRxComp.Controls.Add(Me.UpDownSetRxComp)
		Me.frmRxComp.Controls.Add(Me.cmdPollRxCompOFF)
		Me.frmRxComp.Controls.Add(Me.cmdPollRxComp)
		Me.frmRxComp.Controls.Add(Me.optRxCompClose)
		Me.frmRxComp.Controls.Add(Me.cmdGetRxComp)
		Me.frmRxComp.Controls.Add(Me.txtGetRxComp)
		Me.frmRxComp.Controls.Add(Me.cmdSetRxComp)
		Me.frmRxComp.Controls.Add(Me.Line7)
		Me.frmRxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRxComp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRxComp.Location = New System.Drawing.Point(392, 16)
		Me.frmRxComp.Name = "frmRxComp"
		Me.frmRxComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRxComp.Size = New System.Drawing.Size(65, 260)
		Me.frmRxComp.TabIndex = 118
		Me.frmRxComp.TabStop = False
		Me.frmRxComp.Text = "Rx Comp"
		'
		'cmdRxCompClose
		'
		Me.cmdRxCompClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxCompClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxCompClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxCompClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxCompClose.Location = New System.Drawing.Point(20, 17)
		Me.cmdRxCompClose.Name = "cmdRxCompClose"
		Me.cmdRxCompClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxCompClose.Size = New System.Drawing.Size(41, 19)
		Me.cmdRxCompClose.TabIndex = 119
		Me.cmdRxCompClose.Text = "Close"
		Me.cmdRxCompClose.UseVisualStyleBackColor = False
		'
		'lblRxCompMax
		'
		Me.lblRxCompMax.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxCompMax.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxCompMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxCompMax.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxCompMax.Location = New System.Drawing.Point(33, 34)
		Me.lblRxCompMax.Name = "lblRxCompMax"
		Me.lblRxCompMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxCompMax.Size = New System.Drawing.Size(20, 17)
		Me.lblRxCompMax.TabIndex = 130
		Me.lblRxCompMax.Text = "255"
		'
		'lblRxCompMin
		'
		Me.lblRxCompMin.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxCompMin.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxCompMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxCompMin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxCompMin.Location = New System.Drawing.Point(33, 96)
		Me.lblRxCompMin.Name = "lblRxCompMin"
		Me.lblRxCompMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxCompMin.Size = New System.Drawing.Size(20, 17)
		Me.lblRxCompMin.TabIndex = 129
		Me.lblRxCompMin.Text = "0"
		'
		'TrackBarRxComp
		'
		Me.TrackBarRxComp.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.TrackBarRxComp.Location = New System.Drawing.Point(10, 32)
		Me.TrackBarRxComp.Maximum = 255
		Me.TrackBarRxComp.Name = "TrackBarRxComp"
		Me.TrackBarRxComp.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.TrackBarRxComp.Size = New System.Drawing.Size(42, 80)
		Me.TrackBarRxComp.TabIndex = 136
		Me.TrackBarRxComp.TickFrequency = 15
		Me.TrackBarRxComp.TickStyle = System.Windows.Forms.TickStyle.None
		Me.TrackBarRxComp.Value = 128
		'
		'UpDownSetRxComp
		'
		Me.UpDownSetRxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetRxComp.Location = New System.Drawing.Point(8, 112)
		Me.UpDownSetRxComp.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.UpDownSetRxComp.Name = "UpDownSetRxComp"
		Me.UpDownSetRxComp.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetRxComp.TabIndex = 132
		Me.UpDownSetRxComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetRxComp.Value = New Decimal(New Integer() {128, 0, 0, 0})
		'
		'cmdPollRxCompOFF
		'
		Me.cmdPollRxCompOFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPollRxCompOFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPollRxCompOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPollRxCompOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPollRxCompOFF.Location = New System.Drawing.Point(5, 212)
		Me.cmdPollRxCompOFF.Name = "cmdPollRxCompOFF"
		Me.cmdPollRxCompOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPollRxCompOFF.Size = New System.Drawing.Size(52, 19)
		Me.cmdPollRxCompOFF.TabIndex = 122
		Me.cmdPollRxCompOFF.Text = "Poll OFF"
		Me.cmdPollRxCompOFF.UseVisualStyleBackColor = False
		'
		'cmdPollRxComp
		'
		Me.cmdPollRxComp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPollRxComp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPollRxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPollRxComp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPollRxComp.Location = New System.Drawing.Point(5, 194)
		Me.cmdPollRxComp.Name = "cmdPollRxComp"
		Me.cmdPollRxComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPollRxComp.Size = New System.Drawing.Size(52, 19)
		Me.cmdPollRxComp.TabIndex = 123
		Me.cmdPollRxComp.Text = "Poll ON"
		Me.cmdPollRxComp.UseVisualStyleBackColor = False
		'
		'optRxCompClose
		'
		Me.optRxCompClose.BackColor = System.Drawing.SystemColors.Control
		Me.optRxCompClose.Checked = True
		Me.optRxCompClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.optRxCompClose.Enabled = False
		Me.optRxCompClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optRxCompClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRxCompClose.Location = New System.Drawing.Point(5, 17)
		Me.optRxCompClose.Name = "optRxCompClose"
		Me.optRxCompClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRxCompClose.Size = New System.Drawing.Size(15, 17)
		Me.optRxCompClose.TabIndex = 126
		Me.optRxCompClose.TabStop = True
		Me.optRxCompClose.UseVisualStyleBackColor = False
		'
		'cmdGetRxComp
		'
		Me.cmdGetRxComp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetRxComp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetRxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetRxComp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetRxComp.Location = New System.Drawing.Point(5, 176)
		Me.cmdGetRxComp.Name = "cmdGetRxComp"
		Me.cmdGetRxComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetRxComp.Size = New System.Drawing.Size(52, 19)
		Me.cmdGetRxComp.TabIndex = 124
		Me.cmdGetRxComp.Text = "Get"
		Me.cmdGetRxComp.UseVisualStyleBackColor = False
		'
		'txtGetRxComp
		'
		Me.txtGetRxComp.AcceptsReturn = True
		Me.txtGetRxComp.BackColor = System.Drawing.SystemColors.Window
		Me.txtGetRxComp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGetRxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGetRxComp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGetRxComp.Location = New System.Drawing.Point(16, 236)
		Me.txtGetRxComp.MaxLength = 4
		Me.txtGetRxComp.Name = "txtGetRxComp"
		Me.txtGetRxComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGetRxComp.Size = New System.Drawing.Size(35, 19)
		Me.txtGetRxComp.TabIndex = 121
		Me.txtGetRxComp.Text = "128"
		Me.txtGetRxComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdSetRxComp
		'
		Me.cmdSetRxComp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetRxComp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetRxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetRxComp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetRxComp.Location = New System.Drawing.Point(8, 136)
		Me.cmdSetRxComp.Name = "cmdSetRxComp"
		Me.cmdSetRxComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetRxComp.Size = New System.Drawing.Size(49, 19)
		Me.cmdSetRxComp.TabIndex = 120
		Me.cmdSetRxComp.Text = "Set"
		Me.cmdSetRxComp.UseVisualStyleBackColor = False
		'
		'Line7
		'
		Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line7.Location = New System.Drawing.Point(7, 165)
		Me.Line7.Name = "Line7"
		Me.Line7.Size = New System.Drawing.Size(52, 1)
		Me.Line7.TabIndex = 131
		'
		'frmTxComp
		'
		Me.frmTxComp.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxComp.Controls.Add(Me.cmdTxCompClose)
		Me.frmTxComp.Controls.Add(Me.lblTxCompMax)
		Me.frmTxComp.Controls.Add(Me.lblTxCompMin)
		Me.frmTxComp.Controls.Add(Me.TrackBarTxComp)
		Me.frmTxComp.Controls.Add(Me.UpDownSetTxComp)
		Me.frmTxComp.Controls.Add(Me.cmdPollTxCompOFF)
		Me.frmTxComp.Controls.Add(Me.cmdPollTxComp)
		Me.frmTxComp.Controls.Add(Me.optTxCompClose)
		Me.frmTxComp.Controls.Add(Me.cmdGetTxComp)
		Me.frmTxComp.Controls.Add(Me.txtGetTxComp)
		Me.frmTxComp.Controls.Add(Me.cmdSetTxComp)
		Me.frmTxComp.Controls.Add(Me.Line6)
		Me.frmTxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxComp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxComp.Location = New System.Drawing.Point(328, 16)
		Me.frmTxComp.Name = "frmTxComp"
		Me.frmTxComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxComp.Size = New System.Drawing.Size(65, 260)
		Me.frmTxComp.TabIndex = 105
		Me.frmTxComp.TabStop = False
		Me.frmTxComp.Text = "Tx Comp"
		'
		'cmdTxCompClose
		'
		Me.cmdTxCompClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxCompClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxCompClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxCompClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxCompClose.Location = New System.Drawing.Point(20, 17)
		Me.cmdTxCompClose.Name = "cmdTxCompClose"
		Me.cmdTxCompClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxCompClose.Size = New System.Drawing.Size(41, 19)
		Me.cmdTxCompClose.TabIndex = 106
		Me.cmdTxCompClose.Text = "Close"
		Me.cmdTxCompClose.UseVisualStyleBackColor = False
		'
		'lblTxCompMax
		'
		Me.lblTxCompMax.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxCompMax.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxCompMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxCompMax.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxCompMax.Location = New System.Drawing.Point(33, 34)
		Me.lblTxCompMax.Name = "lblTxCompMax"
		Me.lblTxCompMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxCompMax.Size = New System.Drawing.Size(20, 17)
		Me.lblTxCompMax.TabIndex = 117
		Me.lblTxCompMax.Text = "255"
		'
		'lblTxCompMin
		'
		Me.lblTxCompMin.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxCompMin.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxCompMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxCompMin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxCompMin.Location = New System.Drawing.Point(33, 96)
		Me.lblTxCompMin.Name = "lblTxCompMin"
		Me.lblTxCompMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxCompMin.Size = New System.Drawing.Size(20, 17)
		Me.lblTxCompMin.TabIndex = 116
		Me.lblTxCompMin.Text = "0"
		'
		'TrackBarTxComp
		'
		Me.TrackBarTxComp.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.TrackBarTxComp.Location = New System.Drawing.Point(10, 32)
		Me.TrackBarTxComp.Maximum = 255
		Me.TrackBarTxComp.Name = "TrackBarTxComp"
		Me.TrackBarTxComp.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.TrackBarTxComp.Size = New System.Drawing.Size(42, 80)
		Me.TrackBarTxComp.TabIndex = 136
		Me.TrackBarTxComp.TickFrequency = 15
		Me.TrackBarTxComp.TickStyle = System.Windows.Forms.TickStyle.None
		Me.TrackBarTxComp.Value = 128
		'
		'UpDownSetTxComp
		'
		Me.UpDownSetTxComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetTxComp.Location = New System.Drawing.Point(8, 112)
		Me.UpDownSetTxComp.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.UpDownSetTxComp.Name = "UpDownSetTxComp"
		Me.UpDownSetTxComp.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetTxComp.TabIndex = 133
		Me.UpDownSetTxComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetTxComp.Value = New Decimal(New Integer() {128, 0, 0, 0})
		'
		'cmdPollTxCompOFF
		'
		Me.cmdPollTxCompOFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPollTxCompOFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPollTxCompOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPollTxCompOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPollTxCompOFF.Location = New System.Drawing.Point(5, 212)
		Me.cmdPollTxCompOFF.Name = "cmdPollTxCompOFF"
	End Sub
#End Region
End Class
