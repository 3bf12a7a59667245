Partial Class FormMain
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
		Me.lblRadioConnection = New System.Windows.Forms.Label()
		Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox()
		Me.MainMenu1 = New System.Windows.Forms.MainMenu()
		Me.MenuSettings = New System.Windows.Forms.MenuItem()
		Me.MenuItem2 = New System.Windows.Forms.MenuItem()
		Me.MenuGNPOUSB = New System.Windows.Forms.MenuItem()
		Me.MenuPSTUSB = New System.Windows.Forms.MenuItem()
		Me.MenuMLinkUSB = New System.Windows.Forms.MenuItem()
		Me.MenuItem8 = New System.Windows.Forms.MenuItem()
		Me.MenuGNPOBLAN = New System.Windows.Forms.MenuItem()
		Me.MenuPSTBLAN = New System.Windows.Forms.MenuItem()
		Me.MenuMLinkBLAN = New System.Windows.Forms.MenuItem()
		Me.MenuItem3 = New System.Windows.Forms.MenuItem()
		Me.MenuItem5 = New System.Windows.Forms.MenuItem()
		Me.MenuCmdFormatP2K = New System.Windows.Forms.MenuItem()
		Me.MenuCmdFormatP2K05 = New System.Windows.Forms.MenuItem()
		Me.txtStatus = New System.Windows.Forms.RichTextBox()
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.frmGetPanic = New System.Windows.Forms.GroupBox()
		Me.optPanicDataBlockedRaw = New System.Windows.Forms.RadioButton()
		Me.grpProcessorChoice = New System.Windows.Forms.GroupBox()
		Me.chkDontUse = New System.Windows.Forms.RadioButton()
		Me.chkAP = New System.Windows.Forms.RadioButton()
		Me.chkBP = New System.Windows.Forms.RadioButton()
		Me.grpMaxSize = New System.Windows.Forms.GroupBox()
		Me.chk42TFormat = New System.Windows.Forms.RadioButton()
		Me.chk65kFormat = New System.Windows.Forms.RadioButton()
		Me.txtScreen = New System.Windows.Forms.RichTextBox()
		Me.CmdPanicSaveToFile = New System.Windows.Forms.Button()
		Me.TxtInterval = New System.Windows.Forms.TextBox()
		Me.optPanicDataRaw = New System.Windows.Forms.RadioButton()
		Me.optPanicDataParsed = New System.Windows.Forms.RadioButton()
		Me.txtOffset = New System.Windows.Forms.TextBox()
		Me.txtSize = New System.Windows.Forms.TextBox()
		Me.cmdGetPanic = New System.Windows.Forms.Button()
		Me.txtBytesReturned = New System.Windows.Forms.TextBox()
		Me.cmdClearScreen = New System.Windows.Forms.Button()
		Me.lblInterval = New System.Windows.Forms.Label()
		Me.lblOffset = New System.Windows.Forms.Label()
		Me.lblSize = New System.Windows.Forms.Label()
		Me.lblNumOfByteReturned = New System.Windows.Forms.Label()
		Me.frmErsPanic = New System.Windows.Forms.GroupBox()
		Me.cmdErsPanicAP = New System.Windows.Forms.Button()
		Me.cmdErsPanicBP = New System.Windows.Forms.Button()
		Me.cmdErsPanic = New System.Windows.Forms.Button()
		Me.TabPage2 = New System.Windows.Forms.TabPage()
		Me.ButtonGET_PANIC_DESCRIPTORS = New System.Windows.Forms.Button()
		Me.ButtonGET_PANIC_STATUS = New System.Windows.Forms.Button()
		Me.RichTextBox3GSMPanic = New System.Windows.Forms.RichTextBox()
		Me.Button3GSMSavetoFile = New System.Windows.Forms.Button()
		Me.Button3GSMGetAllPanic = New System.Windows.Forms.Button()
		Me.Button3GSMClearScreen = New System.Windows.Forms.Button()
		Me.GroupBoxGetPanicData = New System.Windows.Forms.GroupBox()
		Me.LabelGetPanicDataResult = New System.Windows.Forms.Label()
		Me.TextBoxGetPanicDataResult = New System.Windows.Forms.TextBox()
		Me.LabelGetPanicDataSize = New System.Windows.Forms.Label()
		Me.TextBoxGetPanicDataSize = New System.Windows.Forms.TextBox()
		Me.LabelGetPanicDataOffset = New System.Windows.Forms.Label()
		Me.TextBoxGetPanicDataOffset = New System.Windows.Forms.TextBox()
		Me.LabelGetPanicDataPanicID = New System.Windows.Forms.Label()
		Me.TextBoxGetPanicDataPanicID = New System.Windows.Forms.TextBox()
		Me.LabelGetPanicDataPanicType = New System.Windows.Forms.Label()
		Me.TextBoxGetPanicDataPanicType = New System.Windows.Forms.TextBox()
		Me.ButtonGetPanicData = New System.Windows.Forms.Button()
		Me.GroupBoxErasePanic = New System.Windows.Forms.GroupBox()
		Me.ButtonEraseAllPanic = New System.Windows.Forms.Button()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.frmGetPanic.SuspendLayout()
		Me.grpProcessorChoice.SuspendLayout()
		Me.grpMaxSize.SuspendLayout()
		Me.frmErsPanic.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.GroupBoxGetPanicData.SuspendLayout()
		Me.GroupBoxErasePanic.SuspendLayout()
		Me.SuspendLayout()
		'
		'lblRadioConnection
		'
		Me.lblRadioConnection.Location = New System.Drawing.Point(32, 8)
		Me.lblRadioConnection.Name = "lblRadioConnection"
		Me.lblRadioConnection.Size = New System.Drawing.Size(64, 32)
		Me.lblRadioConnection.TabIndex = 56
		Me.lblRadioConnection.Text = "Radio Detection"
		'
		'PictureBoxRadioConnection
		'
		Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(8, 8)
		Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
		Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
		Me.PictureBoxRadioConnection.TabIndex = 55
		Me.PictureBoxRadioConnection.TabStop = False
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuSettings})
		'
		'MenuSettings
		'
		Me.MenuSettings.Index = 0
		Me.MenuSettings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem8, Me.MenuItem3, Me.MenuItem5})
		Me.MenuSettings.Text = "Settings"
		'
		'MenuItem2
		'
		Me.MenuItem2.Index = 0
		Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOUSB, Me.MenuPSTUSB, Me.MenuMLinkUSB})
		Me.MenuItem2.Text = "USB"
		'
		'MenuGNPOUSB
		'
		Me.MenuGNPOUSB.Index = 0
		Me.MenuGNPOUSB.Text = "GNPO USB Driver"
		'
		'MenuPSTUSB
		'
		Me.MenuPSTUSB.Index = 1
		Me.MenuPSTUSB.Text = "PST USB Driver"
		'
		'MenuMLinkUSB
		'
		Me.MenuMLinkUSB.Index = 2
		Me.MenuMLinkUSB.Text = "M Link USB Driver"
		'
		'MenuItem8
		'
		Me.MenuItem8.Index = 1
		Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOBLAN, Me.MenuPSTBLAN, Me.MenuMLinkBLAN})
		Me.MenuItem8.Text = "TCPIP over USB (BLAN)"
		'
		'MenuGNPOBLAN
		'
		Me.MenuGNPOBLAN.Index = 0
		Me.MenuGNPOBLAN.Text = "GNPO BLAN Driver"
		'
		'MenuPSTBLAN
		'
		Me.MenuPSTBLAN.Index = 1
		Me.MenuPSTBLAN.Text = "PST BLAN Driver"
		'
		'MenuMLinkBLAN
		'
		Me.MenuMLinkBLAN.Index = 2
		Me.MenuMLinkBLAN.Text = "M Link BLAN Driver"
		'
		'MenuItem3
		'
		Me.MenuItem3.Index = 2
		Me.MenuItem3.Text = "-"
		'
		'MenuItem5
		'
		Me.MenuItem5.Index = 3
		Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdFormatP2K, Me.MenuCmdFormatP2K05})
		Me.MenuItem5.Text = "Command Format"
		'
		'MenuCmdFormatP2K
		'
		Me.MenuCmdFormatP2K.Index = 0
		Me.MenuCmdFormatP2K.Text = "P2K"
		'
		'MenuCmdFormatP2K05
		'
		Me.MenuCmdFormatP2K05.Index = 1
		Me.MenuCmdFormatP2K05.Text = "P2K05"
		'
		'txtStatus
		'
		Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtStatus.Location = New System.Drawing.Point(96, 0)
		Me.txtStatus.Name = "txtStatus"
		Me.txtStatus.Size = New System.Drawing.Size(232, 72)
		Me.txtStatus.TabIndex = 61
		Me.txtStatus.Text = ""
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabControl1.Location = New System.Drawing.Point(0, 80)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(696, 390)
		Me.TabControl1.TabIndex = 64
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.frmGetPanic)
		Me.TabPage1.Controls.Add(Me.frmErsPanic)
		Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabPage1.Location = New System.Drawing.Point(4, 24)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(688, 362)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "3G / CDMA1X / GSM"
		'
		'frmGetPanic
		'
		Me.frmGetPanic.BackColor = System.Drawing.SystemColors.Control
		Me.frmGetPanic.Controls.Add(Me.optPanicDataBlockedRaw)
		Me.frmGetPanic.Controls.Add(Me.grpProcessorChoice)
		Me.frmGetPanic.Controls.Add(Me.grpMaxSize)
		Me.frmGetPanic.Controls.Add(Me.txtScreen)
		Me.frmGetPanic.Controls.Add(Me.CmdPanicSaveToFile)
		Me.frmGetPanic.Controls.Add(Me.TxtInterval)
		Me.frmGetPanic.Controls.Add(Me.optPanicDataRaw)
		Me.frmGetPanic.Controls.Add(Me.optPanicDataParsed)
		Me.frmGetPanic.Controls.Add(Me.txtOffset)
		Me.frmGetPanic.Controls.Add(Me.txtSize)
		Me.frmGetPanic.Controls.Add(Me.cmdGetPanic)
		Me.frmGetPanic.Controls.Add(Me.txtBytesReturned)
		Me.frmGetPanic.Controls.Add(Me.cmdClearScreen)
		Me.frmGetPanic.Controls.Add(Me.lblInterval)
		Me.frmGetPanic.Controls.Add(Me.lblOffset)
		Me.frmGetPanic.Controls.Add(Me.lblSize)
		Me.frmGetPanic.Controls.Add(Me.lblNumOfByteReturned)
		Me.frmGetPanic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGetPanic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGetPanic.Location = New System.Drawing.Point(0, 0)
		Me.frmGetPanic.Name = "frmGetPanic"
		Me.frmGetPanic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGetPanic.Size = New System.Drawing.Size(584, 360)
		Me.frmGetPanic.TabIndex = 65
		Me.frmGetPanic.TabStop = False
		Me.frmGetPanic.Text = "GET_PANIC"
		'
		'optPanicDataBlockedRaw
		'
		Me.optPanicDataBlockedRaw.BackColor = System.Drawing.SystemColors.Control
		Me.optPanicDataBlockedRaw.Cursor = System.Windows.Forms.Cursors.Default
		Me.optPanicDataBlockedRaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optPanicDataBlockedRaw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPanicDataBlockedRaw.Location = New System.Drawing.Point(368, 64)
		Me.optPanicDataBlockedRaw.Name = "optPanicDataBlockedRaw"
		Me.optPanicDataBlockedRaw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optPanicDataBlockedRaw.Size = New System.Drawing.Size(104, 17)
		Me.optPanicDataBlockedRaw.TabIndex = 20
		Me.optPanicDataBlockedRaw.Text = "Blocked Raw Data"
		'
		'grpProcessorChoice
		'
		Me.grpProcessorChoice.Controls.Add(Me.chkDontUse)
		Me.grpProcessorChoice.Controls.Add(Me.chkAP)
		Me.grpProcessorChoice.Controls.Add(Me.chkBP)
		Me.grpProcessorChoice.Location = New System.Drawing.Point(216, 11)
		Me.grpProcessorChoice.Name = "grpProcessorChoice"
		Me.grpProcessorChoice.Size = New System.Drawing.Size(136, 45)
		Me.grpProcessorChoice.TabIndex = 19
		Me.grpProcessorChoice.TabStop = False
		Me.grpProcessorChoice.Text = "Processor Selection"
		'
		'chkDontUse
		'
		Me.chkDontUse.BackColor = System.Drawing.SystemColors.Control
		Me.chkDontUse.Checked = True
		Me.chkDontUse.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDontUse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDontUse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDontUse.Location = New System.Drawing.Point(56, 11)
		Me.chkDontUse.Name = "chkDontUse"
		Me.chkDontUse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDontUse.Size = New System.Drawing.Size(72, 17)
		Me.chkDontUse.TabIndex = 11
		Me.chkDontUse.TabStop = True
		Me.chkDontUse.Text = "Don't Use"
		'
		'chkAP
		'
		Me.chkAP.BackColor = System.Drawing.SystemColors.Control
		Me.chkAP.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAP.Location = New System.Drawing.Point(16, 26)
		Me.chkAP.Name = "chkAP"
		Me.chkAP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAP.Size = New System.Drawing.Size(40, 17)
		Me.chkAP.TabIndex = 10
		Me.chkAP.Text = "AP"
		'
		'chkBP
		'
		Me.chkBP.BackColor = System.Drawing.SystemColors.Control
		Me.chkBP.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBP.Location = New System.Drawing.Point(16, 11)
		Me.chkBP.Name = "chkBP"
		Me.chkBP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBP.Size = New System.Drawing.Size(40, 17)
		Me.chkBP.TabIndex = 9
		Me.chkBP.Text = "BP"
		'
		'grpMaxSize
		'
		Me.grpMaxSize.Controls.Add(Me.chk42TFormat)
		Me.grpMaxSize.Controls.Add(Me.chk65kFormat)
		Me.grpMaxSize.Location = New System.Drawing.Point(16, 11)
		Me.grpMaxSize.Name = "grpMaxSize"
		Me.grpMaxSize.Size = New System.Drawing.Size(192, 45)
		Me.grpMaxSize.TabIndex = 18
		Me.grpMaxSize.TabStop = False
		'
		'chk42TFormat
		'
		Me.chk42TFormat.BackColor = System.Drawing.SystemColors.Control
		Me.chk42TFormat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chk42TFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chk42TFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chk42TFormat.Location = New System.Drawing.Point(16, 25)
		Me.chk42TFormat.Name = "chk42TFormat"
		Me.chk42TFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chk42TFormat.Size = New System.Drawing.Size(168, 17)
		Me.chk42TFormat.TabIndex = 10
		Me.chk42TFormat.TabStop = True
		Me.chk42TFormat.Text = "4.2T Max Format (New Method)"
		'
		'chk65kFormat
		'
		Me.chk65kFormat.BackColor = System.Drawing.SystemColors.Control
		Me.chk65kFormat.Checked = True
		Me.chk65kFormat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chk65kFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chk65kFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chk65kFormat.Location = New System.Drawing.Point(16, 9)
		Me.chk65kFormat.Name = "chk65kFormat"
		Me.chk65kFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chk65kFormat.Size = New System.Drawing.Size(160, 17)
		Me.chk65kFormat.TabIndex = 9
		Me.chk65kFormat.TabStop = True
		Me.chk65kFormat.Text = "65k Max Format (Old Method)"
		'
		'txtScreen
		'
		Me.txtScreen.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtScreen.Location = New System.Drawing.Point(8, 128)
		Me.txtScreen.Name = "txtScreen"
		Me.txtScreen.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
		Me.txtScreen.Size = New System.Drawing.Size(569, 225)
		Me.txtScreen.TabIndex = 17
		Me.txtScreen.Text = ""
		'
		'CmdPanicSaveToFile
		'
		Me.CmdPanicSaveToFile.BackColor = System.Drawing.SystemColors.Control
		Me.CmdPanicSaveToFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdPanicSaveToFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmdPanicSaveToFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdPanicSaveToFile.Location = New System.Drawing.Point(488, 24)
		Me.CmdPanicSaveToFile.Name = "CmdPanicSaveToFile"
		Me.CmdPanicSaveToFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdPanicSaveToFile.Size = New System.Drawing.Size(73, 25)
		Me.CmdPanicSaveToFile.TabIndex = 16
		Me.CmdPanicSaveToFile.Text = "Save to File"
		'
		'TxtInterval
		'
		Me.TxtInterval.AcceptsReturn = True
		Me.TxtInterval.AutoSize = False
		Me.TxtInterval.BackColor = System.Drawing.Color.White
		Me.TxtInterval.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtInterval.ForeColor = System.Drawing.Color.Black
		Me.TxtInterval.Location = New System.Drawing.Point(296, 64)
		Me.TxtInterval.MaxLength = 0
		Me.TxtInterval.Name = "TxtInterval"
		Me.TxtInterval.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtInterval.Size = New System.Drawing.Size(54, 19)
		Me.TxtInterval.TabIndex = 14
		Me.TxtInterval.Text = "0"
		Me.TxtInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'optPanicDataRaw
		'
		Me.optPanicDataRaw.BackColor = System.Drawing.SystemColors.Control
		Me.optPanicDataRaw.Cursor = System.Windows.Forms.Cursors.Default
		Me.optPanicDataRaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optPanicDataRaw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPanicDataRaw.Location = New System.Drawing.Point(368, 80)
		Me.optPanicDataRaw.Name = "optPanicDataRaw"
		Me.optPanicDataRaw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optPanicDataRaw.Size = New System.Drawing.Size(81, 17)
		Me.optPanicDataRaw.TabIndex = 8
		Me.optPanicDataRaw.Text = "Raw Data"
		'
		'optPanicDataParsed
		'
		Me.optPanicDataParsed.BackColor = System.Drawing.SystemColors.Control
		Me.optPanicDataParsed.Checked = True
		Me.optPanicDataParsed.Cursor = System.Windows.Forms.Cursors.Default
		Me.optPanicDataParsed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optPanicDataParsed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPanicDataParsed.Location = New System.Drawing.Point(368, 48)
		Me.optPanicDataParsed.Name = "optPanicDataParsed"
		Me.optPanicDataParsed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optPanicDataParsed.Size = New System.Drawing.Size(81, 17)
		Me.optPanicDataParsed.TabIndex = 7
		Me.optPanicDataParsed.TabStop = True
		Me.optPanicDataParsed.Text = "Parsed Data"
		'
		'txtOffset
		'
		Me.txtOffset.AcceptsReturn = True
		Me.txtOffset.AutoSize = False
		Me.txtOffset.BackColor = System.Drawing.Color.White
		Me.txtOffset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOffset.ForeColor = System.Drawing.Color.Black
		Me.txtOffset.Location = New System.Drawing.Point(48, 64)
		Me.txtOffset.MaxLength = 0
		Me.txtOffset.Name = "txtOffset"
		Me.txtOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOffset.Size = New System.Drawing.Size(52, 19)
		Me.txtOffset.TabIndex = 6
		Me.txtOffset.Text = "0"
		Me.txtOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSize
		'
		Me.txtSize.AcceptsReturn = True
		Me.txtSize.AutoSize = False
		Me.txtSize.BackColor = System.Drawing.Color.White
		Me.txtSize.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSize.ForeColor = System.Drawing.Color.Black
		Me.txtSize.Location = New System.Drawing.Point(144, 64)
		Me.txtSize.MaxLength = 0
		Me.txtSize.Name = "txtSize"
		Me.txtSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSize.Size = New System.Drawing.Size(54, 19)
		Me.txtSize.TabIndex = 5
		Me.txtSize.Text = "0"
		Me.txtSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdGetPanic
		'
		Me.cmdGetPanic.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetPanic.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetPanic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetPanic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetPanic.Location = New System.Drawing.Point(264, 96)
		Me.cmdGetPanic.Name = "cmdGetPanic"
		Me.cmdGetPanic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetPanic.Size = New System.Drawing.Size(77, 25)
		Me.cmdGetPanic.TabIndex = 4
		Me.cmdGetPanic.Text = "GET_PANIC"
		'
		'txtBytesReturned
		'
		Me.txtBytesReturned.AcceptsReturn = True
		Me.txtBytesReturned.AutoSize = False
		Me.txtBytesReturned.BackColor = System.Drawing.Color.White
		Me.txtBytesReturned.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBytesReturned.Enabled = False
		Me.txtBytesReturned.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBytesReturned.ForeColor = System.Drawing.Color.Black
		Me.txtBytesReturned.Location = New System.Drawing.Point(112, 96)
		Me.txtBytesReturned.MaxLength = 0
		Me.txtBytesReturned.Name = "txtBytesReturned"
		Me.txtBytesReturned.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBytesReturned.Size = New System.Drawing.Size(47, 19)
		Me.txtBytesReturned.TabIndex = 3
		Me.txtBytesReturned.Text = ""
		Me.txtBytesReturned.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cmdClearScreen
		'
		Me.cmdClearScreen.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClearScreen.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClearScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClearScreen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClearScreen.Location = New System.Drawing.Point(488, 56)
		Me.cmdClearScreen.Name = "cmdClearScreen"
		Me.cmdClearScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClearScreen.Size = New System.Drawing.Size(73, 25)
		Me.cmdClearScreen.TabIndex = 2
		Me.cmdClearScreen.Text = "Clear Screen"
		'
		'lblInterval
		'
		Me.lblInterval.BackColor = System.Drawing.SystemColors.Control
		Me.lblInterval.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInterval.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInterval.Location = New System.Drawing.Point(216, 64)
		Me.lblInterval.Name = "lblInterval"
		Me.lblInterval.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInterval.Size = New System.Drawing.Size(81, 27)
		Me.lblInterval.TabIndex = 15
		Me.lblInterval.Text = "Number of Bytes to read at a time:"
		'
		'lblOffset
		'
		Me.lblOffset.BackColor = System.Drawing.SystemColors.Control
		Me.lblOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOffset.Location = New System.Drawing.Point(8, 64)
		Me.lblOffset.Name = "lblOffset"
		Me.lblOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOffset.Size = New System.Drawing.Size(33, 11)
		Me.lblOffset.TabIndex = 11
		Me.lblOffset.Text = "Offset:"
		'
		'lblSize
		'
		Me.lblSize.BackColor = System.Drawing.SystemColors.Control
		Me.lblSize.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSize.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSize.Location = New System.Drawing.Point(112, 64)
		Me.lblSize.Name = "lblSize"
		Me.lblSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSize.Size = New System.Drawing.Size(25, 11)
		Me.lblSize.TabIndex = 10
		Me.lblSize.Text = "Size:"
		'
		'lblNumOfByteReturned
		'
		Me.lblNumOfByteReturned.BackColor = System.Drawing.SystemColors.Control
		Me.lblNumOfByteReturned.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNumOfByteReturned.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNumOfByteReturned.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNumOfByteReturned.Location = New System.Drawing.Point(24, 96)
		Me.lblNumOfByteReturned.Name = "lblNumOfByteReturned"
		Me.lblNumOfByteReturned.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNumOfByteReturned.Size = New System.Drawing.Size(81, 13)
		Me.lblNumOfByteReturned.TabIndex = 9
		Me.lblNumOfByteReturned.Text = "Bytes Returned:"
		Me.lblNumOfByteReturned.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmErsPanic
		'
		Me.frmErsPanic.BackColor = System.Drawing.SystemColors.Control
		Me.frmErsPanic.Controls.Add(Me.cmdErsPanicAP)
		Me.frmErsPanic.Controls.Add(Me.cmdErsPanicBP)
		Me.frmErsPanic.Controls.Add(Me.cmdErsPanic)
		Me.frmErsPanic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmErsPanic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmErsPanic.Location = New System.Drawing.Point(584, 8)
		Me.frmErsPanic.Name = "frmErsPanic"
		Me.frmErsPanic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmErsPanic.Size = New System.Drawing.Size(97, 120)
		Me.frmErsPanic.TabIndex = 64
		Me.frmErsPanic.TabStop = False
		Me.frmErsPanic.Text = "ERS_PANIC"
		'
		'cmdErsPanicAP
		'
		Me.cmdErsPanicAP.BackColor = System.Drawing.SystemColors.Control
		Me.cmdErsPanicAP.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdErsPanicAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdErsPanicAP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdErsPanicAP.Location = New System.Drawing.Point(8, 79)
		Me.cmdErsPanicAP.Name = "cmdErsPanicAP"
		Me.cmdErsPanicAP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdErsPanicAP.Size = New System.Drawing.Size(81, 33)
		Me.cmdErsPanicAP.TabIndex = 15
		Me.cmdErsPanicAP.Text = "ERASE AP PANIC"
		'
		'cmdErsPanicBP
		'
		Me.cmdErsPanicBP.BackColor = System.Drawing.SystemColors.Control
		Me.cmdErsPanicBP.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdErsPanicBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdErsPanicBP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdErsPanicBP.Location = New System.Drawing.Point(8, 52)
		Me.cmdErsPanicBP.Name = "cmdErsPanicBP"
		Me.cmdErsPanicBP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdErsPanicBP.Size = New System.Drawing.Size(81, 28)
		Me.cmdErsPanicBP.TabIndex = 14
		Me.cmdErsPanicBP.Text = "ERASE BP PANIC"
		'
		'cmdErsPanic
		'
		Me.cmdErsPanic.BackColor = System.Drawing.SystemColors.Control
		Me.cmdErsPanic.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdErsPanic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdErsPanic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdErsPanic.Location = New System.Drawing.Point(8, 16)
		Me.cmdErsPanic.Name = "cmdErsPanic"
		Me.cmdErsPanic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdErsPanic.Size = New System.Drawing.Size(81, 25)
		Me.cmdErsPanic.TabIndex = 13
		Me.cmdErsPanic.Text = "ERASE PANIC"
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.ButtonGET_PANIC_DESCRIPTORS)
		Me.TabPage2.Controls.Add(Me.ButtonGET_PANIC_STATUS)
		Me.TabPage2.Controls.Add(Me.RichTextBox3GSMPanic)
		Me.TabPage2.Controls.Add(Me.Button3GSMSavetoFile)
		Me.TabPage2.Controls.Add(Me.Button3GSMGetAllPanic)
		Me.TabPage2.Controls.Add(Me.Button3GSMClearScreen)
		Me.TabPage2.Controls.Add(Me.GroupBoxGetPanicData)
		Me.TabPage2.Controls.Add(Me.GroupBoxErasePanic)
		Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabPage2.Location = New System.Drawing.Point(4, 24)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(688, 362)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "3GSM"
		'
		'ButtonGET_PANIC_DESCRIPTORS
		'
		Me.ButtonGET_PANIC_DESCRIPTORS.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonGET_PANIC_DESCRIPTORS.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonGET_PANIC_DESCRIPTORS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonGET_PANIC_DESCRIPTORS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonGET_PANIC_DESCRIPTORS.Location = New System.Drawing.Point(288, 16)
		Me.ButtonGET_PANIC_DESCRIPTORS.Name = "ButtonGET_PANIC_DESCRIPTORS"
		Me.ButtonGET_PANIC_DESCRIPTORS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonGET_PANIC_DESCRIPTORS.Size = New System.Drawing.Size(152, 25)
		Me.ButtonGET_PANIC_DESCRIPTORS.TabIndex = 76
		Me.ButtonGET_PANIC_DESCRIPTORS.Text = "GET_PANIC_DESCRIPTORS"
		'
		'ButtonGET_PANIC_STATUS
		'
		Me.ButtonGET_PANIC_STATUS.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonGET_PANIC_STATUS.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonGET_PANIC_STATUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonGET_PANIC_STATUS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonGET_PANIC_STATUS.Location = New System.Drawing.Point(144, 16)
		Me.ButtonGET_PANIC_STATUS.Name = "ButtonGET_PANIC_STATUS"
		Me.ButtonGET_PANIC_STATUS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonGET_PANIC_STATUS.Size = New System.Drawing.Size(120, 25)
		Me.ButtonGET_PANIC_STATUS.TabIndex = 75
		Me.ButtonGET_PANIC_STATUS.Text = "GET_PANIC_STATUS"
		'
		'RichTextBox3GSMPanic
		'
		Me.RichTextBox3GSMPanic.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RichTextBox3GSMPanic.Location = New System.Drawing.Point(160, 120)
		Me.RichTextBox3GSMPanic.Name = "RichTextBox3GSMPanic"
		Me.RichTextBox3GSMPanic.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
		Me.RichTextBox3GSMPanic.Size = New System.Drawing.Size(520, 232)
		Me.RichTextBox3GSMPanic.TabIndex = 73
		Me.RichTextBox3GSMPanic.Text = ""
		'
		'Button3GSMSavetoFile
		'
		Me.Button3GSMSavetoFile.BackColor = System.Drawing.SystemColors.Control
		Me.Button3GSMSavetoFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button3GSMSavetoFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3GSMSavetoFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button3GSMSavetoFile.Location = New System.Drawing.Point(416, 56)
		Me.Button3GSMSavetoFile.Name = "Button3GSMSavetoFile"
		Me.Button3GSMSavetoFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button3GSMSavetoFile.Size = New System.Drawing.Size(73, 25)
		Me.Button3GSMSavetoFile.TabIndex = 72
		Me.Button3GSMSavetoFile.Text = "Save to File"
		'
		'Button3GSMGetAllPanic
		'
		Me.Button3GSMGetAllPanic.BackColor = System.Drawing.SystemColors.Control
		Me.Button3GSMGetAllPanic.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button3GSMGetAllPanic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3GSMGetAllPanic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button3GSMGetAllPanic.Location = New System.Drawing.Point(176, 80)
		Me.Button3GSMGetAllPanic.Name = "Button3GSMGetAllPanic"
		Me.Button3GSMGetAllPanic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button3GSMGetAllPanic.Size = New System.Drawing.Size(96, 25)
		Me.Button3GSMGetAllPanic.TabIndex = 69
		Me.Button3GSMGetAllPanic.Text = "GET_ALL_PANIC"
		'
		'Button3GSMClearScreen
		'
		Me.Button3GSMClearScreen.BackColor = System.Drawing.SystemColors.Control
		Me.Button3GSMClearScreen.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button3GSMClearScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3GSMClearScreen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button3GSMClearScreen.Location = New System.Drawing.Point(416, 88)
		Me.Button3GSMClearScreen.Name = "Button3GSMClearScreen"
		Me.Button3GSMClearScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button3GSMClearScreen.Size = New System.Drawing.Size(73, 25)
		Me.Button3GSMClearScreen.TabIndex = 68
		Me.Button3GSMClearScreen.Text = "Clear Screen"
		'
		'GroupBoxGetPanicData
		'
		Me.GroupBoxGetPanicData.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxGetPanicData.Controls.Add(Me.LabelGetPanicDataResult)
		Me.GroupBoxGetPanicData.Controls.Add(Me.TextBoxGetPanicDataResult)
		Me.GroupBoxGetPanicData.Controls.Add(Me.LabelGetPanicDataSize)
		Me.GroupBoxGetPanicData.Controls.Add(Me.TextBoxGetPanicDataSize)
		Me.GroupBoxGetPanicData.Controls.Add(Me.LabelGetPanicDataOffset)
		Me.GroupBoxGetPanicData.Controls.Add(Me.TextBoxGetPanicDataOffset)
		Me.GroupBoxGetPanicData.Controls.Add(Me.LabelGetPanicDataPanicID)
		Me.GroupBoxGetPanicData.Controls.Add(Me.TextBoxGetPanicDataPanicID)
		Me.GroupBoxGetPanicData.Controls.Add(Me.LabelGetPanicDataPanicType)
		Me.GroupBoxGetPanicData.Controls.Add(Me.TextBoxGetPanicDataPanicType)
		Me.GroupBoxGetPanicData.Controls.Add(Me.ButtonGetPanicData)
		Me.GroupBoxGetPanicData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxGetPanicData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxGetPanicData.Location = New System.Drawing.Point(8, 72)
		Me.GroupBoxGetPanicData.Name = "GroupBoxGetPanicData"
		Me.GroupBoxGetPanicData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxGetPanicData.Size = New System.Drawing.Size(148, 179)
		Me.GroupBoxGetPanicData.TabIndex = 67
		Me.GroupBoxGetPanicData.TabStop = False
		Me.GroupBoxGetPanicData.Text = "Get Panic Data"
		'
		'LabelGetPanicDataResult
		'
		Me.LabelGetPanicDataResult.Location = New System.Drawing.Point(16, 152)
		Me.LabelGetPanicDataResult.Name = "LabelGetPanicDataResult"
		Me.LabelGetPanicDataResult.Size = New System.Drawing.Size(56, 16)
		Me.LabelGetPanicDataResult.TabIndex = 23
		Me.LabelGetPanicDataResult.Text = "Result"
		Me.LabelGetPanicDataResult.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBoxGetPanicDataResult
		'
		Me.TextBoxGetPanicDataResult.Location = New System.Drawing.Point(80, 152)
		Me.TextBoxGetPanicDataResult.Name = "TextBoxGetPanicDataResult"
		Me.TextBoxGetPanicDataResult.Size = New System.Drawing.Size(56, 18)
		Me.TextBoxGetPanicDataResult.TabIndex = 22
		Me.TextBoxGetPanicDataResult.Text = ""
		'
		'LabelGetPanicDataSize
		'
		Me.LabelGetPanicDataSize.Location = New System.Drawing.Point(16, 120)
		Me.LabelGetPanicDataSize.Name = "LabelGetPanicDataSize"
		Me.LabelGetPanicDataSize.Size = New System.Drawing.Size(56, 16)
		Me.LabelGetPanicDataSize.TabIndex = 21
		Me.LabelGetPanicDataSize.Text = "Size"
		Me.LabelGetPanicDataSize.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBoxGetPanicDataSize
		'
		Me.TextBoxGetPanicDataSize.Location = New System.Drawing.Point(80, 120)
		Me.TextBoxGetPanicDataSize.Name = "TextBoxGetPanicDataSize"
		Me.TextBoxGetPanicDataSize.Size = New System.Drawing.Size(56, 18)
		Me.TextBoxGetPanicDataSize.TabIndex = 20
		Me.TextBoxGetPanicDataSize.Text = ""
		'
		'LabelGetPanicDataOffset
		'
		Me.LabelGetPanicDataOffset.Location = New System.Drawing.Point(16, 96)
		Me.LabelGetPanicDataOffset.Name = "LabelGetPanicDataOffset"
		Me.LabelGetPanicDataOffset.Size = New System.Drawing.Size(56, 16)
		Me.LabelGetPanicDataOffset.TabIndex = 19
		Me.LabelGetPanicDataOffset.Text = "Offset"
		Me.LabelGetPanicDataOffset.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBoxGetPanicDataOffset
		'
		Me.TextBoxGetPanicDataOffset.Location = New System.Drawing.Point(80, 96)
		Me.TextBoxGetPanicDataOffset.Name = "TextBoxGetPanicDataOffset"
		Me.TextBoxGetPanicDataOffset.Size = New System.Drawing.Size(56, 18)
		Me.TextBoxGetPanicDataOffset.TabIndex = 18
		Me.TextBoxGetPanicDataOffset.Text = ""
		'
		'LabelGetPanicDataPanicID
		'
		Me.LabelGetPanicDataPanicID.Location = New System.Drawing.Point(16, 72)
		Me.LabelGetPanicDataPanicID.Name = "LabelGetPanicDataPanicID"
		Me.LabelGetPanicDataPanicID.Size = New System.Drawing.Size(56, 16)
		Me.LabelGetPanicDataPanicID.TabIndex = 17
		Me.LabelGetPanicDataPanicID.Text = "Panic ID"
		Me.LabelGetPanicDataPanicID.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBoxGetPanicDataPanicID
		'
		Me.TextBoxGetPanicDataPanicID.Location = New System.Drawing.Point(80, 72)
		Me.TextBoxGetPanicDataPanicID.Name = "TextBoxGetPanicDataPanicID"
		Me.TextBoxGetPanicDataPanicID.Size = New System.Drawing.Size(56, 18)
		Me.TextBoxGetPanicDataPanicID.TabIndex = 16
		Me.TextBoxGetPanicDataPanicID.Text = ""
		'
		'LabelGetPanicDataPanicType
		'
		Me.LabelGetPanicDataPanicType.Location = New System.Drawing.Point(16, 48)
		Me.LabelGetPanicDataPanicType.Name = "LabelGetPanicDataPanicType"
		Me.LabelGetPanicDataPanicType.Size = New System.Drawing.Size(56, 16)
		Me.LabelGetPanicDataPanicType.TabIndex = 15
		Me.LabelGetPanicDataPanicType.Text = "Panic Type"
		Me.LabelGetPanicDataPanicType.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBoxGetPanicDataPanicType
		'
		Me.TextBoxGetPanicDataPanicType.Location = New System.Drawing.Point(80, 48)
		Me.TextBoxGetPanicDataPanicType.Name = "TextBoxGetPanicDataPanicType"
		Me.TextBoxGetPanicDataPanicType.Size = New System.Drawing.Size(56, 18)
		Me.TextBoxGetPanicDataPanicType.TabIndex = 14
		Me.TextBoxGetPanicDataPanicType.Text = ""
		'
		'ButtonGetPanicData
		'
		Me.ButtonGetPanicData.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonGetPanicData.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonGetPanicData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonGetPanicData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonGetPanicData.Location = New System.Drawing.Point(8, 16)
		Me.ButtonGetPanicData.Name = "ButtonGetPanicData"
		Me.ButtonGetPanicData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonGetPanicData.Size = New System.Drawing.Size(40, 24)
		Me.ButtonGetPanicData.TabIndex = 13
		Me.ButtonGetPanicData.Text = "Get"
		'
		'GroupBoxErasePanic
		'
		Me.GroupBoxErasePanic.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxErasePanic.Controls.Add(Me.ButtonEraseAllPanic)
		Me.GroupBoxErasePanic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxErasePanic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxErasePanic.Location = New System.Drawing.Point(8, 8)
		Me.GroupBoxErasePanic.Name = "GroupBoxErasePanic"
		Me.GroupBoxErasePanic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxErasePanic.Size = New System.Drawing.Size(97, 56)
		Me.GroupBoxErasePanic.TabIndex = 65
		Me.GroupBoxErasePanic.TabStop = False
		Me.GroupBoxErasePanic.Text = "Erase Panic"
		'
		'ButtonEraseAllPanic
		'
		Me.ButtonEraseAllPanic.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonEraseAllPanic.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonEraseAllPanic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonEraseAllPanic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonEraseAllPanic.Location = New System.Drawing.Point(8, 16)
		Me.ButtonEraseAllPanic.Name = "ButtonEraseAllPanic"
		Me.ButtonEraseAllPanic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonEraseAllPanic.Size = New System.Drawing.Size(81, 32)
		Me.ButtonEraseAllPanic.TabIndex = 13
		Me.ButtonEraseAllPanic.Text = "Erase ALL Panic"
		'
		'FormMain
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(704, 473)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.txtStatus)
		Me.Controls.Add(Me.lblRadioConnection)
		Me.Controls.Add(Me.PictureBoxRadioConnection)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Menu = Me.MainMenu1
		Me.Name = "FormMain"
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Panic Reader Parser"
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.frmGetPanic.ResumeLayout(False)
		Me.grpProcessorChoice.ResumeLayout(False)
		Me.grpMaxSize.ResumeLayout(False)
		Me.frmErsPanic.ResumeLayout(False)
		Me.TabPage2.ResumeLayout(False)
		Me.GroupBoxGetPanicData.ResumeLayout(False)
		Me.GroupBoxErasePanic.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Friend WithEvents lblRadioConnection As System.Windows.Forms.Label
	Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents MenuSettings As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuGNPOUSB As System.Windows.Forms.MenuItem
	Friend WithEvents MenuPSTUSB As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuGNPOBLAN As System.Windows.Forms.MenuItem
	Friend WithEvents MenuPSTBLAN As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuCmdFormatP2K As System.Windows.Forms.MenuItem
	Friend WithEvents MenuCmdFormatP2K05 As System.Windows.Forms.MenuItem
	Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
	Friend WithEvents MenuMLinkBLAN As System.Windows.Forms.MenuItem
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents frmErsPanic As System.Windows.Forms.GroupBox
	Public WithEvents cmdErsPanicAP As System.Windows.Forms.Button
	Public WithEvents cmdErsPanicBP As System.Windows.Forms.Button
	Public WithEvents cmdErsPanic As System.Windows.Forms.Button
	Public WithEvents frmGetPanic As System.Windows.Forms.GroupBox
	Public WithEvents optPanicDataBlockedRaw As System.Windows.Forms.RadioButton
	Friend WithEvents grpProcessorChoice As System.Windows.Forms.GroupBox
	Public WithEvents chkDontUse As System.Windows.Forms.RadioButton
	Public WithEvents chkAP As System.Windows.Forms.RadioButton
	Public WithEvents chkBP As System.Windows.Forms.RadioButton
	Friend WithEvents grpMaxSize As System.Windows.Forms.GroupBox
	Public WithEvents chk42TFormat As System.Windows.Forms.RadioButton
	Public WithEvents chk65kFormat As System.Windows.Forms.RadioButton
	Friend WithEvents txtScreen As System.Windows.Forms.RichTextBox
	Public WithEvents CmdPanicSaveToFile As System.Windows.Forms.Button
	Public WithEvents TxtInterval As System.Windows.Forms.TextBox
	Public WithEvents optPanicDataRaw As System.Windows.Forms.RadioButton
	Public WithEvents optPanicDataParsed As System.Windows.Forms.RadioButton
	Public WithEvents txtOffset As System.Windows.Forms.TextBox
	Public WithEvents txtSize As System.Windows.Forms.TextBox
	Public WithEvents cmdGetPanic As System.Windows.Forms.Button
	Public WithEvents txtBytesReturned As System.Windows.Forms.TextBox
	Public WithEvents cmdClearScreen As System.Windows.Forms.Button
	Public WithEvents lblInterval As System.Windows.Forms.Label
	Public WithEvents lblOffset As System.Windows.Forms.Label
	Public WithEvents lblSize As System.Windows.Forms.Label
	Public WithEvents lblNumOfByteReturned As System.Windows.Forms.Label
	Public WithEvents GroupBoxErasePanic As System.Windows.Forms.GroupBox
	Public WithEvents ButtonEraseAllPanic As System.Windows.Forms.Button
	Public WithEvents GroupBoxGetPanicData As System.Windows.Forms.GroupBox
	Friend WithEvents TextBoxGetPanicDataPanicType As System.Windows.Forms.TextBox
	Public WithEvents ButtonGetPanicData As System.Windows.Forms.Button
	Friend WithEvents LabelGetPanicDataPanicType As System.Windows.Forms.Label
	Friend WithEvents LabelGetPanicDataPanicID As System.Windows.Forms.Label
	Friend WithEvents TextBoxGetPanicDataPanicID As System.Windows.Forms.TextBox
	Friend WithEvents LabelGetPanicDataOffset As System.Windows.Forms.Label
	Friend WithEvents TextBoxGetPanicDataOffset As System.Windows.Forms.TextBox
	Friend WithEvents LabelGetPanicDataSize As System.Windows.Forms.Label
	Friend WithEvents TextBoxGetPanicDataSize As System.Windows.Forms.TextBox
	Friend WithEvents LabelGetPanicDataResult As System.Windows.Forms.Label
	Friend WithEvents TextBoxGetPanicDataResult As System.Windows.Forms.TextBox
	Friend WithEvents RichTextBox3GSMPanic As System.Windows.Forms.RichTextBox
	Public WithEvents Button3GSMClearScreen As System.Windows.Forms.Button
	Public WithEvents Button3GSMSavetoFile As System.Windows.Forms.Button
	Public WithEvents Button3GSMGetAllPanic As System.Windows.Forms.Button
	Public WithEvents ButtonGET_PANIC_STATUS As System.Windows.Forms.Button
	Public WithEvents ButtonGET_PANIC_DESCRIPTORS As System.Windows.Forms.Button
End Class
