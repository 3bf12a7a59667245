Partial Class FormCDMA1X_FTM16
#Region "Windows Form Designer generated code "
	Public Sub New()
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
	Public WithEvents frmBT As System.Windows.Forms.GroupBox
	Public WithEvents lblBTContTxChannel As System.Windows.Forms.Label
	Public WithEvents ButtonEnableContTX As System.Windows.Forms.Button
	Public WithEvents txtBTContTxChannel As System.Windows.Forms.TextBox
	Public WithEvents ButtonEnableHoppedTX As System.Windows.Forms.Button
	Public WithEvents cmdSetBTADDR As System.Windows.Forms.Button
	Public WithEvents txtBTADDR As System.Windows.Forms.TextBox
	Public WithEvents cmdBTISDisabled As System.Windows.Forms.Button
	Public WithEvents cmdBTISEnabled As System.Windows.Forms.Button
	Public WithEvents cmdBTOff As System.Windows.Forms.Button
	Public WithEvents cmdBTOn As System.Windows.Forms.Button
	Public WithEvents lblBTADDR As System.Windows.Forms.Label
	Public WithEvents ButtonBTHCIReset As System.Windows.Forms.Button
	Public WithEvents ButtonLocalLoopbackDisable As System.Windows.Forms.Button
	Public WithEvents ButtonLocalLoopbackEnable As System.Windows.Forms.Button
	Public WithEvents cmdGetBTADDR As System.Windows.Forms.Button
	Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Public WithEvents ButtonDeepSleepDisable As System.Windows.Forms.Button
	Public WithEvents ButtonDeepSleepEnable As System.Windows.Forms.Button
	Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxBTAddress As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents ButtonBTS4020EnableCWTrans As System.Windows.Forms.Button
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents TextBoxBTS4020BTChannel As System.Windows.Forms.TextBox
	Public WithEvents TextBoxBTS4020NVTag As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents ButtonBTS4020NVSet As System.Windows.Forms.Button
	Public WithEvents ButtonBTS4020NVGet As System.Windows.Forms.Button
	Public WithEvents TextBoxBTS4020NVTagParameters As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Public WithEvents ButtonAuxPCMLoopbackStop As System.Windows.Forms.Button
	Public WithEvents ButtonAuxPCMLoopbackStart As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.frmBT = New System.Windows.Forms.GroupBox
		Me.ButtonLocalLoopbackDisable = New System.Windows.Forms.Button
		Me.ButtonLocalLoopbackEnable = New System.Windows.Forms.Button
		Me.ButtonBTHCIReset = New System.Windows.Forms.Button
		Me.cmdBTISDisabled = New System.Windows.Forms.Button
		Me.cmdBTISEnabled = New System.Windows.Forms.Button
		Me.cmdBTOff = New System.Windows.Forms.Button
		Me.cmdBTOn = New System.Windows.Forms.Button
		Me.cmdGetBTADDR = New System.Windows.Forms.Button
		Me.lblBTContTxChannel = New System.Windows.Forms.Label
		Me.ButtonEnableContTX = New System.Windows.Forms.Button
		Me.txtBTContTxChannel = New System.Windows.Forms.TextBox
		Me.ButtonEnableHoppedTX = New System.Windows.Forms.Button
		Me.cmdSetBTADDR = New System.Windows.Forms.Button
		Me.txtBTADDR = New System.Windows.Forms.TextBox
		Me.lblBTADDR = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.TextBoxBTS4020NVTagParameters = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.TextBoxBTS4020NVTag = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.ButtonBTS4020NVSet = New System.Windows.Forms.Button
		Me.ButtonBTS4020NVGet = New System.Windows.Forms.Button
		Me.ButtonBTS4020EnableCWTrans = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.TextBoxBTS4020BTChannel = New System.Windows.Forms.TextBox
		Me.TextBoxBTAddress = New System.Windows.Forms.TextBox
		Me.ButtonDeepSleepDisable = New System.Windows.Forms.Button
		Me.ButtonDeepSleepEnable = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.ButtonAuxPCMLoopbackStop = New System.Windows.Forms.Button
		Me.ButtonAuxPCMLoopbackStart = New System.Windows.Forms.Button
		Me.frmBT.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(7, 9)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(158, 13)
		Me.Label1.TabIndex = 166
		Me.Label1.Text = "FTM BlueTooth Commands"
		'
		'frmBT
		'
		Me.frmBT.BackColor = System.Drawing.SystemColors.Control
		Me.frmBT.Controls.Add(Me.ButtonLocalLoopbackDisable)
		Me.frmBT.Controls.Add(Me.ButtonLocalLoopbackEnable)
		Me.frmBT.Controls.Add(Me.ButtonBTHCIReset)
		Me.frmBT.Controls.Add(Me.cmdBTISDisabled)
		Me.frmBT.Controls.Add(Me.cmdBTISEnabled)
		Me.frmBT.Controls.Add(Me.cmdBTOff)
		Me.frmBT.Controls.Add(Me.cmdBTOn)
		Me.frmBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmBT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmBT.Location = New System.Drawing.Point(10, 25)
		Me.frmBT.Name = "frmBT"
		Me.frmBT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmBT.Size = New System.Drawing.Size(285, 112)
		Me.frmBT.TabIndex = 167
		Me.frmBT.TabStop = False
		Me.frmBT.Text = "BT Common Commands (1.x and 2.x)"
		'
		'ButtonLocalLoopbackDisable
		'
		Me.ButtonLocalLoopbackDisable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonLocalLoopbackDisable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonLocalLoopbackDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonLocalLoopbackDisable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonLocalLoopbackDisable.Location = New System.Drawing.Point(145, 81)
		Me.ButtonLocalLoopbackDisable.Name = "ButtonLocalLoopbackDisable"
		Me.ButtonLocalLoopbackDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonLocalLoopbackDisable.Size = New System.Drawing.Size(130, 21)
		Me.ButtonLocalLoopbackDisable.TabIndex = 125
		Me.ButtonLocalLoopbackDisable.Text = "Local Loopback Disable"
		Me.ButtonLocalLoopbackDisable.UseVisualStyleBackColor = False
		'
		'ButtonLocalLoopbackEnable
		'
		Me.ButtonLocalLoopbackEnable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonLocalLoopbackEnable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonLocalLoopbackEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonLocalLoopbackEnable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonLocalLoopbackEnable.Location = New System.Drawing.Point(145, 61)
		Me.ButtonLocalLoopbackEnable.Name = "ButtonLocalLoopbackEnable"
		Me.ButtonLocalLoopbackEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonLocalLoopbackEnable.Size = New System.Drawing.Size(130, 21)
		Me.ButtonLocalLoopbackEnable.TabIndex = 126
		Me.ButtonLocalLoopbackEnable.Text = "Local Loopback Enable"
		Me.ButtonLocalLoopbackEnable.UseVisualStyleBackColor = False
		'
		'ButtonBTHCIReset
		'
		Me.ButtonBTHCIReset.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBTHCIReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBTHCIReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBTHCIReset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBTHCIReset.Location = New System.Drawing.Point(145, 15)
		Me.ButtonBTHCIReset.Name = "ButtonBTHCIReset"
		Me.ButtonBTHCIReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBTHCIReset.Size = New System.Drawing.Size(130, 21)
		Me.ButtonBTHCIReset.TabIndex = 124
		Me.ButtonBTHCIReset.Text = "HCI Reset"
		Me.ButtonBTHCIReset.UseVisualStyleBackColor = False
		'
		'cmdBTISDisabled
		'
		Me.cmdBTISDisabled.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBTISDisabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBTISDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBTISDisabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBTISDisabled.Location = New System.Drawing.Point(8, 81)
		Me.cmdBTISDisabled.Name = "cmdBTISDisabled"
		Me.cmdBTISDisabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBTISDisabled.Size = New System.Drawing.Size(121, 21)
		Me.cmdBTISDisabled.TabIndex = 115
		Me.cmdBTISDisabled.Text = "Inquiry Scan Disabled "
		Me.cmdBTISDisabled.UseVisualStyleBackColor = False
		'
		'cmdBTISEnabled
		'
		Me.cmdBTISEnabled.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBTISEnabled.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBTISEnabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBTISEnabled.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBTISEnabled.Location = New System.Drawing.Point(8, 61)
		Me.cmdBTISEnabled.Name = "cmdBTISEnabled"
		Me.cmdBTISEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBTISEnabled.Size = New System.Drawing.Size(121, 21)
		Me.cmdBTISEnabled.TabIndex = 116
		Me.cmdBTISEnabled.Text = "Inquiry Scan Enabled "
		Me.cmdBTISEnabled.UseVisualStyleBackColor = False
		'
		'cmdBTOff
		'
		Me.cmdBTOff.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBTOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBTOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBTOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBTOff.Location = New System.Drawing.Point(8, 35)
		Me.cmdBTOff.Name = "cmdBTOff"
		Me.cmdBTOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBTOff.Size = New System.Drawing.Size(121, 21)
		Me.cmdBTOff.TabIndex = 22
		Me.cmdBTOff.Text = "Disable DUT Mode"
		Me.cmdBTOff.UseVisualStyleBackColor = False
		'
		'cmdBTOn
		'
		Me.cmdBTOn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBTOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBTOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBTOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBTOn.Location = New System.Drawing.Point(8, 15)
		Me.cmdBTOn.Name = "cmdBTOn"
		Me.cmdBTOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBTOn.Size = New System.Drawing.Size(121, 21)
		Me.cmdBTOn.TabIndex = 23
		Me.cmdBTOn.Text = "Enable DUT Mode"
		Me.cmdBTOn.UseVisualStyleBackColor = False
		'
		'cmdGetBTADDR
		'
		Me.cmdGetBTADDR.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetBTADDR.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetBTADDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetBTADDR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetBTADDR.Location = New System.Drawing.Point(110, 68)
		Me.cmdGetBTADDR.Name = "cmdGetBTADDR"
		Me.cmdGetBTADDR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetBTADDR.Size = New System.Drawing.Size(63, 35)
		Me.cmdGetBTADDR.TabIndex = 127
		Me.cmdGetBTADDR.Text = "Get from BT IC"
		Me.cmdGetBTADDR.UseVisualStyleBackColor = False
		'
		'lblBTContTxChannel
		'
		Me.lblBTContTxChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTContTxChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTContTxChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTContTxChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTContTxChannel.Location = New System.Drawing.Point(24, 116)
		Me.lblBTContTxChannel.Name = "lblBTContTxChannel"
		Me.lblBTContTxChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTContTxChannel.Size = New System.Drawing.Size(64, 17)
		Me.lblBTContTxChannel.TabIndex = 123
		Me.lblBTContTxChannel.Text = "BT Channel:"
		'
		'ButtonEnableContTX
		'
		Me.ButtonEnableContTX.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonEnableContTX.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonEnableContTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonEnableContTX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonEnableContTX.Location = New System.Drawing.Point(8, 92)
		Me.ButtonEnableContTX.Name = "ButtonEnableContTX"
		Me.ButtonEnableContTX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonEnableContTX.Size = New System.Drawing.Size(121, 21)
		Me.ButtonEnableContTX.TabIndex = 122
		Me.ButtonEnableContTX.Text = "Enable Cont. TX "
		Me.ButtonEnableContTX.UseVisualStyleBackColor = False
		'
		'txtBTContTxChannel
		'
		Me.txtBTContTxChannel.AcceptsReturn = True
		Me.txtBTContTxChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTContTxChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTContTxChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTContTxChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTContTxChannel.Location = New System.Drawing.Point(88, 116)
		Me.txtBTContTxChannel.MaxLength = 12
		Me.txtBTContTxChannel.Name = "txtBTContTxChannel"
		Me.txtBTContTxChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTContTxChannel.Size = New System.Drawing.Size(32, 20)
		Me.txtBTContTxChannel.TabIndex = 121
		Me.txtBTContTxChannel.Text = "39"
		Me.txtBTContTxChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ButtonEnableHoppedTX
		'
		Me.ButtonEnableHoppedTX.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonEnableHoppedTX.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonEnableHoppedTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonEnableHoppedTX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonEnableHoppedTX.Location = New System.Drawing.Point(7, 20)
		Me.ButtonEnableHoppedTX.Name = "ButtonEnableHoppedTX"
		Me.ButtonEnableHoppedTX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonEnableHoppedTX.Size = New System.Drawing.Size(121, 21)
		Me.ButtonEnableHoppedTX.TabIndex = 120
		Me.ButtonEnableHoppedTX.Text = "Enable Hopped TX"
		Me.ButtonEnableHoppedTX.UseVisualStyleBackColor = False
		'
		'cmdSetBTADDR
		'
		Me.cmdSetBTADDR.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetBTADDR.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetBTADDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetBTADDR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetBTADDR.Location = New System.Drawing.Point(96, 62)
		Me.cmdSetBTADDR.Name = "cmdSetBTADDR"
		Me.cmdSetBTADDR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetBTADDR.Size = New System.Drawing.Size(33, 21)
		Me.cmdSetBTADDR.TabIndex = 118
		Me.cmdSetBTADDR.Text = "Set"
		Me.cmdSetBTADDR.UseVisualStyleBackColor = False
		'
		'txtBTADDR
		'
		Me.txtBTADDR.AcceptsReturn = True
		Me.txtBTADDR.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTADDR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTADDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTADDR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTADDR.Location = New System.Drawing.Point(8, 60)
		Me.txtBTADDR.MaxLength = 12
		Me.txtBTADDR.Name = "txtBTADDR"
		Me.txtBTADDR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTADDR.Size = New System.Drawing.Size(81, 20)
		Me.txtBTADDR.TabIndex = 117
		Me.txtBTADDR.Text = "060504030201"
		Me.txtBTADDR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblBTADDR
		'
		Me.lblBTADDR.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTADDR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTADDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTADDR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTADDR.Location = New System.Drawing.Point(8, 44)
		Me.lblBTADDR.Name = "lblBTADDR"
		Me.lblBTADDR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTADDR.Size = New System.Drawing.Size(97, 17)
		Me.lblBTADDR.TabIndex = 119
		Me.lblBTADDR.Text = "BT Address: (Hex)"
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox1.Controls.Add(Me.TextBoxBTS4020NVTagParameters)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.TextBoxBTS4020NVTag)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.ButtonBTS4020NVSet)
		Me.GroupBox1.Controls.Add(Me.ButtonBTS4020NVGet)
		Me.GroupBox1.Controls.Add(Me.ButtonBTS4020EnableCWTrans)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.TextBoxBTS4020BTChannel)
		Me.GroupBox1.Controls.Add(Me.TextBoxBTAddress)
		Me.GroupBox1.Controls.Add(Me.cmdGetBTADDR)
		Me.GroupBox1.Controls.Add(Me.ButtonDeepSleepDisable)
		Me.GroupBox1.Controls.Add(Me.ButtonDeepSleepEnable)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(301, 12)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(333, 203)
		Me.GroupBox1.TabIndex = 168
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "BT  2.x (QCOM BTS4020 only)"
		'
		'TextBoxBTS4020NVTagParameters
		'
		Me.TextBoxBTS4020NVTagParameters.AcceptsReturn = True
		Me.TextBoxBTS4020NVTagParameters.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBTS4020NVTagParameters.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBTS4020NVTagParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBTS4020NVTagParameters.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBTS4020NVTagParameters.Location = New System.Drawing.Point(196, 107)
		Me.TextBoxBTS4020NVTagParameters.MaxLength = 0
		Me.TextBoxBTS4020NVTagParameters.Multiline = True
		Me.TextBoxBTS4020NVTagParameters.Name = "TextBoxBTS4020NVTagParameters"
		Me.TextBoxBTS4020NVTagParameters.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBTS4020NVTagParameters.Size = New System.Drawing.Size(126, 85)
		Me.TextBoxBTS4020NVTagParameters.TabIndex = 137
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(196, 91)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(132, 17)
		Me.Label5.TabIndex = 138
		Me.Label5.Text = "NV Tag Parameters (HEX):"
		'
		'TextBoxBTS4020NVTag
		'
		Me.TextBoxBTS4020NVTag.AcceptsReturn = True
		Me.TextBoxBTS4020NVTag.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBTS4020NVTag.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBTS4020NVTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBTS4020NVTag.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBTS4020NVTag.Location = New System.Drawing.Point(196, 68)
		Me.TextBoxBTS4020NVTag.MaxLength = 0
		Me.TextBoxBTS4020NVTag.Name = "TextBoxBTS4020NVTag"
		Me.TextBoxBTS4020NVTag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBTS4020NVTag.Size = New System.Drawing.Size(126, 20)
		Me.TextBoxBTS4020NVTag.TabIndex = 135
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(196, 52)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(97, 17)
		Me.Label4.TabIndex = 136
		Me.Label4.Text = "NV Tag (dec):"
		'
		'ButtonBTS4020NVSet
		'
		Me.ButtonBTS4020NVSet.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBTS4020NVSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBTS4020NVSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBTS4020NVSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBTS4020NVSet.Location = New System.Drawing.Point(254, 17)
		Me.ButtonBTS4020NVSet.Name = "ButtonBTS4020NVSet"
		Me.ButtonBTS4020NVSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBTS4020NVSet.Size = New System.Drawing.Size(52, 21)
		Me.ButtonBTS4020NVSet.TabIndex = 134
		Me.ButtonBTS4020NVSet.Text = "NV Set"
		Me.ButtonBTS4020NVSet.UseVisualStyleBackColor = False
		'
		'ButtonBTS4020NVGet
		'
		Me.ButtonBTS4020NVGet.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBTS4020NVGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBTS4020NVGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBTS4020NVGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBTS4020NVGet.Location = New System.Drawing.Point(196, 17)
		Me.ButtonBTS4020NVGet.Name = "ButtonBTS4020NVGet"
		Me.ButtonBTS4020NVGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBTS4020NVGet.Size = New System.Drawing.Size(52, 21)
		Me.ButtonBTS4020NVGet.TabIndex = 133
		Me.ButtonBTS4020NVGet.Text = "NV Get"
		Me.ButtonBTS4020NVGet.UseVisualStyleBackColor = False
		'
		'ButtonBTS4020EnableCWTrans
		'
		Me.ButtonBTS4020EnableCWTrans.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBTS4020EnableCWTrans.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBTS4020EnableCWTrans.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBTS4020EnableCWTrans.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBTS4020EnableCWTrans.Location = New System.Drawing.Point(9, 119)
		Me.ButtonBTS4020EnableCWTrans.Name = "ButtonBTS4020EnableCWTrans"
		Me.ButtonBTS4020EnableCWTrans.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBTS4020EnableCWTrans.Size = New System.Drawing.Size(121, 21)
		Me.ButtonBTS4020EnableCWTrans.TabIndex = 131
		Me.ButtonBTS4020EnableCWTrans.Text = "Enable CW Transmitter"
		Me.ButtonBTS4020EnableCWTrans.UseVisualStyleBackColor = False
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(25, 143)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(64, 17)
		Me.Label3.TabIndex = 132
		Me.Label3.Text = "BT Channel:"
		'
		'TextBoxBTS4020BTChannel
		'
		Me.TextBoxBTS4020BTChannel.AcceptsReturn = True
		Me.TextBoxBTS4020BTChannel.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBTS4020BTChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBTS4020BTChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBTS4020BTChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBTS4020BTChannel.Location = New System.Drawing.Point(89, 143)
		Me.TextBoxBTS4020BTChannel.MaxLength = 12
		Me.TextBoxBTS4020BTChannel.Name = "TextBoxBTS4020BTChannel"
		Me.TextBoxBTS4020BTChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBTS4020BTChannel.Size = New System.Drawing.Size(32, 20)
		Me.TextBoxBTS4020BTChannel.TabIndex = 130
		Me.TextBoxBTS4020BTChannel.Text = "39"
		Me.TextBoxBTS4020BTChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxBTAddress
		'
		Me.TextBoxBTAddress.AcceptsReturn = True
		Me.TextBoxBTAddress.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBTAddress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBTAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBTAddress.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBTAddress.Location = New System.Drawing.Point(6, 82)
		Me.TextBoxBTAddress.MaxLength = 12
		Me.TextBoxBTAddress.Name = "TextBoxBTAddress"
		Me.TextBoxBTAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBTAddress.Size = New System.Drawing.Size(97, 20)
		Me.TextBoxBTAddress.TabIndex = 128
		Me.TextBoxBTAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ButtonDeepSleepDisable
		'
		Me.ButtonDeepSleepDisable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDeepSleepDisable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDeepSleepDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDeepSleepDisable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDeepSleepDisable.Location = New System.Drawing.Point(6, 35)
		Me.ButtonDeepSleepDisable.Name = "ButtonDeepSleepDisable"
		Me.ButtonDeepSleepDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDeepSleepDisable.Size = New System.Drawing.Size(130, 21)
		Me.ButtonDeepSleepDisable.TabIndex = 125
		Me.ButtonDeepSleepDisable.Text = "Deep Sleep Disable"
		Me.ButtonDeepSleepDisable.UseVisualStyleBackColor = False
		'
		'ButtonDeepSleepEnable
		'
		Me.ButtonDeepSleepEnable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDeepSleepEnable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDeepSleepEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDeepSleepEnable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDeepSleepEnable.Location = New System.Drawing.Point(6, 15)
		Me.ButtonDeepSleepEnable.Name = "ButtonDeepSleepEnable"
		Me.ButtonDeepSleepEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDeepSleepEnable.Size = New System.Drawing.Size(130, 21)
		Me.ButtonDeepSleepEnable.TabIndex = 126
		Me.ButtonDeepSleepEnable.Text = "Deep Sleep Enable"
		Me.ButtonDeepSleepEnable.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(6, 66)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(97, 17)
		Me.Label2.TabIndex = 129
		Me.Label2.Text = "BT Address: (Hex)"
		'
		'GroupBox2
		'
		Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox2.Controls.Add(Me.ButtonEnableContTX)
		Me.GroupBox2.Controls.Add(Me.lblBTADDR)
		Me.GroupBox2.Controls.Add(Me.txtBTADDR)
		Me.GroupBox2.Controls.Add(Me.cmdSetBTADDR)
		Me.GroupBox2.Controls.Add(Me.lblBTContTxChannel)
		Me.GroupBox2.Controls.Add(Me.ButtonEnableHoppedTX)
		Me.GroupBox2.Controls.Add(Me.txtBTContTxChannel)
		Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox2.Location = New System.Drawing.Point(10, 143)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox2.Size = New System.Drawing.Size(145, 148)
		Me.GroupBox2.TabIndex = 169
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "BT 1.x (BlueQ only)"
		'
		'GroupBox3
		'
		Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox3.Controls.Add(Me.ButtonAuxPCMLoopbackStop)
		Me.GroupBox3.Controls.Add(Me.ButtonAuxPCMLoopbackStart)
		Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox3.Location = New System.Drawing.Point(301, 235)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox3.Size = New System.Drawing.Size(285, 112)
		Me.GroupBox3.TabIndex = 170
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "BT Common Commands (2.x only)"
		'
		'ButtonAuxPCMLoopbackStop
		'
		Me.ButtonAuxPCMLoopbackStop.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonAuxPCMLoopbackStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonAuxPCMLoopbackStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonAuxPCMLoopbackStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonAuxPCMLoopbackStop.Location = New System.Drawing.Point(9, 35)
		Me.ButtonAuxPCMLoopbackStop.Name = "ButtonAuxPCMLoopbackStop"
		Me.ButtonAuxPCMLoopbackStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonAuxPCMLoopbackStop.Size = New System.Drawing.Size(146, 21)
		Me.ButtonAuxPCMLoopbackStop.TabIndex = 125
		Me.ButtonAuxPCMLoopbackStop.Text = "Aux PCM  Loopback Stop"
		Me.ButtonAuxPCMLoopbackStop.UseVisualStyleBackColor = False
		'
		'ButtonAuxPCMLoopbackStart
		'
		Me.ButtonAuxPCMLoopbackStart.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonAuxPCMLoopbackStart.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonAuxPCMLoopbackStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonAuxPCMLoopbackStart.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonAuxPCMLoopbackStart.Location = New System.Drawing.Point(9, 15)
		Me.ButtonAuxPCMLoopbackStart.Name = "ButtonAuxPCMLoopbackStart"
		Me.ButtonAuxPCMLoopbackStart.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonAuxPCMLoopbackStart.Size = New System.Drawing.Size(146, 21)
		Me.ButtonAuxPCMLoopbackStart.TabIndex = 126
		Me.ButtonAuxPCMLoopbackStart.Text = "Aux PCM Loopback Start"
		Me.ButtonAuxPCMLoopbackStart.UseVisualStyleBackColor = False
		'
		'FormCDMA1X_FTM16
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(889, 476)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.frmBT)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "FormCDMA1X_FTM16"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "FormCDMA1X_FTM16"
		Me.frmBT.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
