Imports VB = Microsoft.VisualBasic
Imports System.Threading
Imports System.IO
Imports System.IO.Ports
Partial Friend Class FormCDMA1X_P2K2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.frmI2C = New System.Windows.Forms.GroupBox
		Me.optRead = New System.Windows.Forms.RadioButton
		Me.optWrite = New System.Windows.Forms.RadioButton
		Me.txtSlaveAddress = New System.Windows.Forms.TextBox
		Me.txtRegister = New System.Windows.Forms.TextBox
		Me.txtOptions = New System.Windows.Forms.TextBox
		Me.cmdI2C = New System.Windows.Forms.Button
		Me.txtI2CData = New System.Windows.Forms.TextBox
		Me.txtLength = New System.Windows.Forms.TextBox
		Me.lblSlaveAddress = New System.Windows.Forms.Label
		Me.lblRegister = New System.Windows.Forms.Label
		Me.lblOptions = New System.Windows.Forms.Label
		Me.lblI2CData = New System.Windows.Forms.Label
		Me.lblLength = New System.Windows.Forms.Label
		Me.frmAutoCycle = New System.Windows.Forms.GroupBox
		Me.cmdAutocyclewAWS = New System.Windows.Forms.Button
		Me.txtAWSPwr = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.txtAWSChannel = New System.Windows.Forms.TextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.txtDCSPwr = New System.Windows.Forms.TextBox
		Me.txtGSMPwr = New System.Windows.Forms.TextBox
		Me.txtDCSChannel = New System.Windows.Forms.TextBox
		Me.txtGSMChannel = New System.Windows.Forms.TextBox
		Me.lblDCSPwr = New System.Windows.Forms.Label
		Me.lblGSMPwr = New System.Windows.Forms.Label
		Me.cmdAutocycle = New System.Windows.Forms.Button
		Me.lblDCSChannel = New System.Windows.Forms.Label
		Me.lblGSMChannel = New System.Windows.Forms.Label
		Me.txtRingerGain = New System.Windows.Forms.TextBox
		Me.txtAudioGain = New System.Windows.Forms.TextBox
		Me.txtPCSPWR = New System.Windows.Forms.TextBox
		Me.txtCDMAPWR = New System.Windows.Forms.TextBox
		Me.txtAMPSPWR = New System.Windows.Forms.TextBox
		Me.txtPCSChannel = New System.Windows.Forms.TextBox
		Me.txtCDMAChannel = New System.Windows.Forms.TextBox
		Me.txtAMPSChannel = New System.Windows.Forms.TextBox
		Me.lblRingerGain = New System.Windows.Forms.Label
		Me.lblAudioGain = New System.Windows.Forms.Label
		Me.lblPCSPWR = New System.Windows.Forms.Label
		Me.lblCDMAPWR = New System.Windows.Forms.Label
		Me.lblAMPSPwr = New System.Windows.Forms.Label
		Me.lblPCSChannel = New System.Windows.Forms.Label
		Me.lblCDMAChannel = New System.Windows.Forms.Label
		Me.lblAMPSChannel = New System.Windows.Forms.Label
		Me.frmTstCamera = New System.Windows.Forms.GroupBox
		Me.comboCameraOptions = New System.Windows.Forms.ComboBox
		Me.txtCamera = New System.Windows.Forms.TextBox
		Me.cmdTstCamera = New System.Windows.Forms.Button
		Me.txtData = New System.Windows.Forms.TextBox
		Me.lblCamera = New System.Windows.Forms.Label
		Me.lblData = New System.Windows.Forms.Label
		Me.frmTST_MMC = New System.Windows.Forms.GroupBox
		Me.txtTST_MMCData = New System.Windows.Forms.TextBox
		Me.cmdTST_MMC = New System.Windows.Forms.Button
		Me.ComboTST_MMC = New System.Windows.Forms.ComboBox
		Me.lblTST_MMCData = New System.Windows.Forms.Label
		Me.frmBT = New System.Windows.Forms.GroupBox
		Me.txtBTPollData = New System.Windows.Forms.TextBox
		Me.lblBTPollData = New System.Windows.Forms.Label
		Me.chkBlueTooth = New System.Windows.Forms.CheckBox
		Me.cmdBTExecute = New System.Windows.Forms.Button
		Me.txtBTDataFromRadio = New System.Windows.Forms.TextBox
		Me.txtBTDataToRadio = New System.Windows.Forms.TextBox
		Me.ComboBTTCIParm = New System.Windows.Forms.ComboBox
		Me.lblBTDataToRadio = New System.Windows.Forms.Label
		Me.lblBTParam = New System.Windows.Forms.Label
		Me.lblBTDataFromRadio = New System.Windows.Forms.Label
		Me.frmLongStat = New System.Windows.Forms.GroupBox
		Me.cmdClearLongStat = New System.Windows.Forms.Button
		Me.cmdLongStat = New System.Windows.Forms.Button
		Me.txtLongStatData = New System.Windows.Forms.TextBox
		Me.txtLongStatHex0 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin0 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin1 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin2 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin3 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin4 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin5 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin6 = New System.Windows.Forms.TextBox
		Me.txtLongStatBin7 = New System.Windows.Forms.TextBox
		Me.lblLongStatCarrier = New System.Windows.Forms.Label
		Me.lblLongStatHeadset = New System.Windows.Forms.Label
		Me.lblLongStatMode = New System.Windows.Forms.Label
		Me.lblLongStatChan = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblLongStatusByte1 = New System.Windows.Forms.Label
		Me.lblLongStatusByte0 = New System.Windows.Forms.Label
		Me.lblLongStatusByte7 = New System.Windows.Forms.Label
		Me.lblLongStatusMode = New System.Windows.Forms.Label
		Me.frmSBSDY_LCK = New System.Windows.Forms.GroupBox
		Me.txtSBSDYStatus = New System.Windows.Forms.TextBox
		Me.cmdSBSDY_LCK = New System.Windows.Forms.Button
		Me.ComboSBSDY_LCK = New System.Windows.Forms.ComboBox
		Me.txtSBSDYData = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.lblSBSDY_LCK = New System.Windows.Forms.Label
		Me.frmWR_PBK = New System.Windows.Forms.GroupBox
		Me.ButtonImportandProgNextestFile = New System.Windows.Forms.Button
		Me.txtWR_PBKName = New System.Windows.Forms.TextBox
		Me.ComboWR_PBK = New System.Windows.Forms.ComboBox
		Me.cmdWR_PBK = New System.Windows.Forms.Button
		Me.txtWR_PBKLocation = New System.Windows.Forms.TextBox
		Me.txtWR_PBKNumber = New System.Windows.Forms.TextBox
		Me.lblWR_PBKName = New System.Windows.Forms.Label
		Me.lblWR_PBKLocation = New System.Windows.Forms.Label
		Me.lblWR_PBKType = New System.Windows.Forms.Label
		Me.lblWR_PBKNumber = New System.Windows.Forms.Label
		Me.frmFactoryByte = New System.Windows.Forms.GroupBox
		Me.cmdFactoryByteSetOut = New System.Windows.Forms.Button
		Me.cmdFactoryByteSetIn = New System.Windows.Forms.Button
		Me.cmdFactoryByteGet = New System.Windows.Forms.Button
		Me.frmFSAC = New System.Windows.Forms.GroupBox
		Me.CheckBoxFSACUNICODE = New System.Windows.Forms.CheckBox
		Me.ComboFSAC = New System.Windows.Forms.ComboBox
		Me.cmdFSACExecute = New System.Windows.Forms.Button
		Me.txtFSACOut = New System.Windows.Forms.TextBox
		Me.txtFSACIn = New System.Windows.Forms.TextBox
		Me.lblFSACIn = New System.Windows.Forms.Label
		Me.lblFSACOut = New System.Windows.Forms.Label
		Me.frmFlexSwitch = New System.Windows.Forms.GroupBox
		Me.cmdFlexSwitchFactory = New System.Windows.Forms.Button
		Me.cmdFlexSwitchCustomer = New System.Windows.Forms.Button
		Me.cmdFlexSwitchGet = New System.Windows.Forms.Button
		Me.lblFlexSwitch = New System.Windows.Forms.Label
		Me.frmSmartcard = New System.Windows.Forms.GroupBox
		Me.txtSmartID = New System.Windows.Forms.TextBox
		Me.txtSmartFile = New System.Windows.Forms.TextBox
		Me.txtSmartRecNum = New System.Windows.Forms.TextBox
		Me.txtSmartLength = New System.Windows.Forms.TextBox
		Me.txtSmartData = New System.Windows.Forms.TextBox
		Me.cmdSmartExecute = New System.Windows.Forms.Button
		Me.txtSmartRecOffset = New System.Windows.Forms.TextBox
		Me.optSmartRead = New System.Windows.Forms.RadioButton
		Me.optSmartWrite = New System.Windows.Forms.RadioButton
		Me.lblSmartID = New System.Windows.Forms.Label
		Me.lblSmartFile = New System.Windows.Forms.Label
		Me.lblSmartRecordNumber = New System.Windows.Forms.Label
		Me.lblSmartLength = New System.Windows.Forms.Label
		Me.lblSmartcardData = New System.Windows.Forms.Label
		Me.lblSmartRecordOffset = New System.Windows.Forms.Label
		Me.frmHOB = New System.Windows.Forms.GroupBox
		Me.ButtonRetrieveHOBList = New System.Windows.Forms.Button
		Me.txtVerifyHOBRestore = New System.Windows.Forms.TextBox
		Me.cmdVerifyHOBRestore = New System.Windows.Forms.Button
		Me.txtHOBState = New System.Windows.Forms.TextBox
		Me.txtValidateBarker = New System.Windows.Forms.TextBox
		Me.txtSaveHOBToRFResults = New System.Windows.Forms.TextBox
		Me.txtSaveRFToHOBResults = New System.Windows.Forms.TextBox
		Me.cmdHOBState = New System.Windows.Forms.Button
		Me.cmdValidateBarker = New System.Windows.Forms.Button
		Me.cmdRestoreRFFromHOB = New System.Windows.Forms.Button
		Me.cmdSaveRFToHOB = New System.Windows.Forms.Button
		Me.frmPrefMode = New System.Windows.Forms.GroupBox
		Me.cmdPrefModeGLOBAL = New System.Windows.Forms.Button
		Me.cmdPrefModeGSM = New System.Windows.Forms.Button
		Me.cmdPrefModeCDMA = New System.Windows.Forms.Button
		Me.cmdPrefModeGet = New System.Windows.Forms.Button
		Me.frmTracActive = New System.Windows.Forms.GroupBox
		Me.cmdTracActiveOfftoOn = New System.Windows.Forms.Button
		Me.cmdTracActiveSTtoOn = New System.Windows.Forms.Button
		Me.cmdTracActiveOfftoST = New System.Windows.Forms.Button
		Me.frmTracEncKey = New System.Windows.Forms.GroupBox
		Me.txtTracEncKey = New System.Windows.Forms.TextBox
		Me.cmdTracEncKeySet = New System.Windows.Forms.Button
		Me.cmdTracEncKeyGet = New System.Windows.Forms.Button
		Me.frmTRACRPC = New System.Windows.Forms.GroupBox
		Me.cmdTracRPCProduction = New System.Windows.Forms.Button
		Me.cmdTracRPCTesting = New System.Windows.Forms.Button
		Me.GroupBoxHSUSB = New System.Windows.Forms.GroupBox
		Me.ButtonHSUSB = New System.Windows.Forms.Button
		Me.frmINVM = New System.Windows.Forms.GroupBox
		Me.cmdINVMReset = New System.Windows.Forms.Button
		Me.cmdINVMClear = New System.Windows.Forms.Button
		Me.frmI2C.SuspendLayout()
		Me.frmAutoCycle.SuspendLayout()
		Me.frmTstCamera.SuspendLayout()
		Me.frmTST_MMC.SuspendLayout()
		Me.frmBT.SuspendLayout()
		Me.frmLongStat.SuspendLayout()
		Me.frmSBSDY_LCK.SuspendLayout()
		Me.frmWR_PBK.SuspendLayout()
		Me.frmFactoryByte.SuspendLayout()
		Me.frmFSAC.SuspendLayout()
		Me.frmFlexSwitch.SuspendLayout()
		Me.frmSmartcard.SuspendLayout()
		Me.frmHOB.SuspendLayout()
		Me.frmPrefMode.SuspendLayout()
		Me.frmTracActive.SuspendLayout()
		Me.frmTracEncKey.SuspendLayout()
		Me.frmTRACRPC.SuspendLayout()
		Me.GroupBoxHSUSB.SuspendLayout()
		Me.frmINVM.SuspendLayout()
		Me.SuspendLayout()
		'
		'frmI2C
		'
		Me.frmI2C.BackColor = System.Drawing.SystemColors.Control
		Me.frmI2C.Controls.Add(Me.optRead)
		Me.frmI2C.Controls.Add(Me.optWrite)
		Me.frmI2C.Controls.Add(Me.txtSlaveAddress)
		Me.frmI2C.Controls.Add(Me.txtRegister)
		Me.frmI2C.Controls.Add(Me.txtOptions)
		Me.frmI2C.Controls.Add(Me.cmdI2C)
		Me.frmI2C.Controls.Add(Me.txtI2CData)
		Me.frmI2C.Controls.Add(Me.txtLength)
		Me.frmI2C.Controls.Add(Me.lblSlaveAddress)
		Me.frmI2C.Controls.Add(Me.lblRegister)
		Me.frmI2C.Controls.Add(Me.lblOptions)
		Me.frmI2C.Controls.Add(Me.lblI2CData)
		Me.frmI2C.Controls.Add(Me.lblLength)
		Me.frmI2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmI2C.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmI2C.Location = New System.Drawing.Point(456, 137)
		Me.frmI2C.Name = "frmI2C"
		Me.frmI2C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmI2C.Size = New System.Drawing.Size(250, 104)
		Me.frmI2C.TabIndex = 104
		Me.frmI2C.TabStop = False
		Me.frmI2C.Text = "I2C"
		'
		'optRead
		'
		Me.optRead.BackColor = System.Drawing.SystemColors.Control
		Me.optRead.Checked = True
		Me.optRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.optRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRead.Location = New System.Drawing.Point(8, 16)
		Me.optRead.Name = "optRead"
		Me.optRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRead.Size = New System.Drawing.Size(49, 17)
		Me.optRead.TabIndex = 112
		Me.optRead.TabStop = True
		Me.optRead.Text = "Read"
		Me.optRead.UseVisualStyleBackColor = False
		'
		'optWrite
		'
		Me.optWrite.BackColor = System.Drawing.SystemColors.Control
		Me.optWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWrite.Location = New System.Drawing.Point(8, 32)
		Me.optWrite.Name = "optWrite"
		Me.optWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWrite.Size = New System.Drawing.Size(49, 17)
		Me.optWrite.TabIndex = 111
		Me.optWrite.TabStop = True
		Me.optWrite.Text = "Write"
		Me.optWrite.UseVisualStyleBackColor = False
		'
		'txtSlaveAddress
		'
		Me.txtSlaveAddress.AcceptsReturn = True
		Me.txtSlaveAddress.BackColor = System.Drawing.SystemColors.Window
		Me.txtSlaveAddress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSlaveAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSlaveAddress.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSlaveAddress.Location = New System.Drawing.Point(64, 48)
		Me.txtSlaveAddress.MaxLength = 2
		Me.txtSlaveAddress.Name = "txtSlaveAddress"
		Me.txtSlaveAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSlaveAddress.Size = New System.Drawing.Size(33, 20)
		Me.txtSlaveAddress.TabIndex = 110
		Me.txtSlaveAddress.Text = "00"
		Me.txtSlaveAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRegister
		'
		Me.txtRegister.AcceptsReturn = True
		Me.txtRegister.BackColor = System.Drawing.SystemColors.Window
		Me.txtRegister.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRegister.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRegister.Location = New System.Drawing.Point(112, 48)
		Me.txtRegister.MaxLength = 2
		Me.txtRegister.Name = "txtRegister"
		Me.txtRegister.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRegister.Size = New System.Drawing.Size(33, 20)
		Me.txtRegister.TabIndex = 109
		Me.txtRegister.Text = "00"
		Me.txtRegister.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtOptions
		'
		Me.txtOptions.AcceptsReturn = True
		Me.txtOptions.BackColor = System.Drawing.SystemColors.Window
		Me.txtOptions.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOptions.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOptions.Location = New System.Drawing.Point(160, 48)
		Me.txtOptions.MaxLength = 4
		Me.txtOptions.Name = "txtOptions"
		Me.txtOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOptions.Size = New System.Drawing.Size(33, 20)
		Me.txtOptions.TabIndex = 108
		Me.txtOptions.Text = "0000"
		Me.txtOptions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdI2C
		'
		Me.cmdI2C.BackColor = System.Drawing.SystemColors.Control
		Me.cmdI2C.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdI2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdI2C.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdI2C.Location = New System.Drawing.Point(8, 56)
		Me.cmdI2C.Name = "cmdI2C"
		Me.cmdI2C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdI2C.Size = New System.Drawing.Size(57, 19)
		Me.cmdI2C.TabIndex = 107
		Me.cmdI2C.Text = "Execute"
		Me.cmdI2C.UseVisualStyleBackColor = False
		'
		'txtI2CData
		'
		Me.txtI2CData.AcceptsReturn = True
		Me.txtI2CData.BackColor = System.Drawing.SystemColors.Window
		Me.txtI2CData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtI2CData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtI2CData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtI2CData.Location = New System.Drawing.Point(64, 80)
		Me.txtI2CData.MaxLength = 0
		Me.txtI2CData.Name = "txtI2CData"
		Me.txtI2CData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtI2CData.Size = New System.Drawing.Size(177, 20)
		Me.txtI2CData.TabIndex = 106
		'
		'txtLength
		'
		Me.txtLength.AcceptsReturn = True
		Me.txtLength.BackColor = System.Drawing.SystemColors.Window
		Me.txtLength.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLength.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLength.Location = New System.Drawing.Point(208, 48)
		Me.txtLength.MaxLength = 4
		Me.txtLength.Name = "txtLength"
		Me.txtLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLength.Size = New System.Drawing.Size(33, 20)
		Me.txtLength.TabIndex = 105
		Me.txtLength.Text = "0000"
		Me.txtLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblSlaveAddress
		'
		Me.lblSlaveAddress.BackColor = System.Drawing.SystemColors.Control
		Me.lblSlaveAddress.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSlaveAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSlaveAddress.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSlaveAddress.Location = New System.Drawing.Point(64, 8)
		Me.lblSlaveAddress.Name = "lblSlaveAddress"
		Me.lblSlaveAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSlaveAddress.Size = New System.Drawing.Size(49, 41)
		Me.lblSlaveAddress.TabIndex = 117
		Me.lblSlaveAddress.Text = "Slave Address (Hex)"
		'
		'lblRegister
		'
		Me.lblRegister.BackColor = System.Drawing.SystemColors.Control
		Me.lblRegister.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRegister.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRegister.Location = New System.Drawing.Point(112, 16)
		Me.lblRegister.Name = "lblRegister"
		Me.lblRegister.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRegister.Size = New System.Drawing.Size(49, 33)
		Me.lblRegister.TabIndex = 116
		Me.lblRegister.Text = "Register (Hex)"
		'
		'lblOptions
		'
		Me.lblOptions.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptions.Location = New System.Drawing.Point(160, 16)
		Me.lblOptions.Name = "lblOptions"
		Me.lblOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptions.Size = New System.Drawing.Size(49, 33)
		Me.lblOptions.TabIndex = 115
		Me.lblOptions.Text = "Options (Hex)"
		'
		'lblI2CData
		'
		Me.lblI2CData.BackColor = System.Drawing.SystemColors.Control
		Me.lblI2CData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblI2CData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblI2CData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblI2CData.Location = New System.Drawing.Point(16, 80)
		Me.lblI2CData.Name = "lblI2CData"
		Me.lblI2CData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblI2CData.Size = New System.Drawing.Size(41, 17)
		Me.lblI2CData.TabIndex = 114
		Me.lblI2CData.Text = "Data:"
		Me.lblI2CData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLength
		'
		Me.lblLength.BackColor = System.Drawing.SystemColors.Control
		Me.lblLength.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLength.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLength.Location = New System.Drawing.Point(208, 16)
		Me.lblLength.Name = "lblLength"
		Me.lblLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLength.Size = New System.Drawing.Size(40, 33)
		Me.lblLength.TabIndex = 113
		Me.lblLength.Text = "Length (Hex)"
		'
		'frmAutoCycle
		'
		Me.frmAutoCycle.BackColor = System.Drawing.SystemColors.Control
		Me.frmAutoCycle.Controls.Add(Me.cmdAutocyclewAWS)
		Me.frmAutoCycle.Controls.Add(Me.txtAWSPwr)
		Me.frmAutoCycle.Controls.Add(Me.Label8)
		Me.frmAutoCycle.Controls.Add(Me.txtAWSChannel)
		Me.frmAutoCycle.Controls.Add(Me.Label7)
		Me.frmAutoCycle.Controls.Add(Me.txtDCSPwr)
		Me.frmAutoCycle.Controls.Add(Me.txtGSMPwr)
		Me.frmAutoCycle.Controls.Add(Me.txtDCSChannel)
		Me.frmAutoCycle.Controls.Add(Me.txtGSMChannel)
		Me.frmAutoCycle.Controls.Add(Me.lblDCSPwr)
		Me.frmAutoCycle.Controls.Add(Me.lblGSMPwr)
		Me.frmAutoCycle.Controls.Add(Me.cmdAutocycle)
		Me.frmAutoCycle.Controls.Add(Me.lblDCSChannel)
		Me.frmAutoCycle.Controls.Add(Me.lblGSMChannel)
		Me.frmAutoCycle.Controls.Add(Me.txtRingerGain)
		Me.frmAutoCycle.Controls.Add(Me.txtAudioGain)
		Me.frmAutoCycle.Controls.Add(Me.txtPCSPWR)
		Me.frmAutoCycle.Controls.Add(Me.txtCDMAPWR)
		Me.frmAutoCycle.Controls.Add(Me.txtAMPSPWR)
		Me.frmAutoCycle.Controls.Add(Me.txtPCSChannel)
		Me.frmAutoCycle.Controls.Add(Me.txtCDMAChannel)
		Me.frmAutoCycle.Controls.Add(Me.txtAMPSChannel)
		Me.frmAutoCycle.Controls.Add(Me.lblRingerGain)
		Me.frmAutoCycle.Controls.Add(Me.lblAudioGain)
		Me.frmAutoCycle.Controls.Add(Me.lblPCSPWR)
		Me.frmAutoCycle.Controls.Add(Me.lblCDMAPWR)
		Me.frmAutoCycle.Controls.Add(Me.lblAMPSPwr)
		Me.frmAutoCycle.Controls.Add(Me.lblPCSChannel)
		Me.frmAutoCycle.Controls.Add(Me.lblCDMAChannel)
		Me.frmAutoCycle.Controls.Add(Me.lblAMPSChannel)
		Me.frmAutoCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmAutoCycle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmAutoCycle.Location = New System.Drawing.Point(296, 0)
		Me.frmAutoCycle.Name = "frmAutoCycle"
		Me.frmAutoCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmAutoCycle.Size = New System.Drawing.Size(426, 136)
		Me.frmAutoCycle.TabIndex = 85
		Me.frmAutoCycle.TabStop = False
		Me.frmAutoCycle.Text = "AUTOCYCLE"
		'
		'cmdAutocyclewAWS
		'
		Me.cmdAutocyclewAWS.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAutocyclewAWS.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAutocyclewAWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAutocyclewAWS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAutocyclewAWS.Location = New System.Drawing.Point(352, 66)
		Me.cmdAutocyclewAWS.Name = "cmdAutocyclewAWS"
		Me.cmdAutocyclewAWS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAutocyclewAWS.Size = New System.Drawing.Size(58, 37)
		Me.cmdAutocyclewAWS.TabIndex = 115
		Me.cmdAutocyclewAWS.Text = "Execute w/AWS"
		Me.cmdAutocyclewAWS.UseVisualStyleBackColor = False
		'
		'txtAWSPwr
		'
		Me.txtAWSPwr.AcceptsReturn = True
		Me.txtAWSPwr.BackColor = System.Drawing.SystemColors.Window
		Me.txtAWSPwr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAWSPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAWSPwr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAWSPwr.Location = New System.Drawing.Point(11, 111)
		Me.txtAWSPwr.MaxLength = 0
		Me.txtAWSPwr.Name = "txtAWSPwr"
		Me.txtAWSPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAWSPwr.Size = New System.Drawing.Size(41, 20)
		Me.txtAWSPwr.TabIndex = 113
		Me.txtAWSPwr.Text = "2"
		Me.txtAWSPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(11, 79)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(39, 33)
		Me.Label8.TabIndex = 114
		Me.Label8.Text = "AWS PWR"
		'
		'txtAWSChannel
		'
		Me.txtAWSChannel.AcceptsReturn = True
		Me.txtAWSChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtAWSChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAWSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAWSChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAWSChannel.Location = New System.Drawing.Point(289, 48)
		Me.txtAWSChannel.MaxLength = 0
		Me.txtAWSChannel.Name = "txtAWSChannel"
		Me.txtAWSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAWSChannel.Size = New System.Drawing.Size(41, 20)
		Me.txtAWSChannel.TabIndex = 111
		Me.txtAWSChannel.Text = "422"
		Me.txtAWSChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(289, 16)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(49, 33)
		Me.Label7.TabIndex = 112
		Me.Label7.Text = "AWS Channel"
		'
		'txtDCSPwr
		'
		Me.txtDCSPwr.AcceptsReturn = True
		Me.txtDCSPwr.BackColor = System.Drawing.SystemColors.Window
		Me.txtDCSPwr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDCSPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDCSPwr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDCSPwr.Location = New System.Drawing.Point(152, 112)
		Me.txtDCSPwr.MaxLength = 0
		Me.txtDCSPwr.Name = "txtDCSPwr"
		Me.txtDCSPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDCSPwr.Size = New System.Drawing.Size(41, 20)
		Me.txtDCSPwr.TabIndex = 109
		Me.txtDCSPwr.Text = "2"
		Me.txtDCSPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtGSMPwr
		'
		Me.txtGSMPwr.AcceptsReturn = True
		Me.txtGSMPwr.BackColor = System.Drawing.SystemColors.Window
		Me.txtGSMPwr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGSMPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGSMPwr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGSMPwr.Location = New System.Drawing.Point(108, 112)
		Me.txtGSMPwr.MaxLength = 0
		Me.txtGSMPwr.Name = "txtGSMPwr"
		Me.txtGSMPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGSMPwr.Size = New System.Drawing.Size(41, 20)
		Me.txtGSMPwr.TabIndex = 107
		Me.txtGSMPwr.Text = "2"
		Me.txtGSMPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtDCSChannel
		'
		Me.txtDCSChannel.AcceptsReturn = True
		Me.txtDCSChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtDCSChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDCSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDCSChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDCSChannel.Location = New System.Drawing.Point(196, 111)
		Me.txtDCSChannel.MaxLength = 0
		Me.txtDCSChannel.Name = "txtDCSChannel"
		Me.txtDCSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDCSChannel.Size = New System.Drawing.Size(41, 20)
		Me.txtDCSChannel.TabIndex = 105
		Me.txtDCSChannel.Text = "663"
		Me.txtDCSChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtGSMChannel
		'
		Me.txtGSMChannel.AcceptsReturn = True
		Me.txtGSMChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtGSMChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGSMChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGSMChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGSMChannel.Location = New System.Drawing.Point(62, 112)
		Me.txtGSMChannel.MaxLength = 0
		Me.txtGSMChannel.Name = "txtGSMChannel"
		Me.txtGSMChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGSMChannel.Size = New System.Drawing.Size(41, 20)
		Me.txtGSMChannel.TabIndex = 103
		Me.txtGSMChannel.Text = "49"
		Me.txtGSMChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblDCSPwr
		'
		Me.lblDCSPwr.BackColor = System.Drawing.SystemColors.Control
		Me.lblDCSPwr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDCSPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDCSPwr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDCSPwr.Location = New System.Drawing.Point(152, 80)
		Me.lblDCSPwr.Name = "lblDCSPwr"
		Me.lblDCSPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDCSPwr.Size = New System.Drawing.Size(38, 33)
		Me.lblDCSPwr.TabIndex = 110
		Me.lblDCSPwr.Text = "DCS PWR"
		'
		'lblGSMPwr
		'
		Me.lblGSMPwr.BackColor = System.Drawing.SystemColors.Control
		Me.lblGSMPwr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGSMPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGSMPwr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGSMPwr.Location = New System.Drawing.Point(108, 80)
		Me.lblGSMPwr.Name = "lblGSMPwr"
		Me.lblGSMPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGSMPwr.Size = New System.Drawing.Size(39, 33)
		Me.lblGSMPwr.TabIndex = 108
		Me.lblGSMPwr.Text = "GSM PWR"
		'
		'cmdAutocycle
		'
		Me.cmdAutocycle.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAutocycle.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAutocycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAutocycle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAutocycle.Location = New System.Drawing.Point(351, 30)
		Me.cmdAutocycle.Name = "cmdAutocycle"
		Me.cmdAutocycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAutocycle.Size = New System.Drawing.Size(59, 19)
		Me.cmdAutocycle.TabIndex = 102
		Me.cmdAutocycle.Text = "Execute"
		Me.cmdAutocycle.UseVisualStyleBackColor = False
		'
		'lblDCSChannel
		'
		Me.lblDCSChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblDCSChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDCSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDCSChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDCSChannel.Location = New System.Drawing.Point(196, 79)
		Me.lblDCSChannel.Name = "lblDCSChannel"
		Me.lblDCSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDCSChannel.Size = New System.Drawing.Size(49, 33)
		Me.lblDCSChannel.TabIndex = 106
		Me.lblDCSChannel.Text = "DCS Channel"
		'
		'lblGSMChannel
		'
		Me.lblGSMChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblGSMChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGSMChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGSMChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGSMChannel.Location = New System.Drawing.Point(62, 80)
		Me.lblGSMChannel.Name = "lblGSMChannel"
		Me.lblGSMChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGSMChannel.Size = New System.Drawing.Size(49, 33)
		Me.lblGSMChannel.TabIndex = 104
		Me.lblGSMChannel.Text = "GSM Channel"
		'
		'txtRingerGain
		'
		Me.txtRingerGain.AcceptsReturn = True
		Me.txtRingerGain.BackColor = System.Drawing.SystemColors.Window
		Me.txtRingerGain.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRingerGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRingerGain.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRingerGain.Location = New System.Drawing.Point(303, 112)
		Me.txtRingerGain.MaxLength = 0
		Me.txtRingerGain.Name = "txtRingerGain"
		Me.txtRingerGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRingerGain.Size = New System.Drawing.Size(41, 20)
		Me.txtRingerGain.TabIndex = 100
		Me.txtRingerGain.Text = "3"
		Me.txtRingerGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtAudioGain
		'
		Me.txtAudioGain.AcceptsReturn = True
		Me.txtAudioGain.BackColor = System.Drawing.SystemColors.Window
		Me.txtAudioGain.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAudioGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAudioGain.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAudioGain.Location = New System.Drawing.Point(255, 112)
		Me.txtAudioGain.MaxLength = 0
		Me.txtAudioGain.Name = "txtAudioGain"
		Me.txtAudioGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAudioGain.Size = New System.Drawing.Size(41, 20)
		Me.txtAudioGain.TabIndex = 98
		Me.txtAudioGain.Text = "3"
		Me.txtAudioGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPCSPWR
		'
		Me.txtPCSPWR.AcceptsReturn = True
		Me.txtPCSPWR.BackColor = System.Drawing.SystemColors.Window
		Me.txtPCSPWR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPCSPWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPCSPWR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPCSPWR.Location = New System.Drawing.Point(141, 48)
		Me.txtPCSPWR.MaxLength = 0
		Me.txtPCSPWR.Name = "txtPCSPWR"
		Me.txtPCSPWR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPCSPWR.Size = New System.Drawing.Size(41, 20)
		Me.txtPCSPWR.TabIndex = 96
		Me.txtPCSPWR.Text = "2"
		Me.txtPCSPWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtCDMAPWR
		'
		Me.txtCDMAPWR.AcceptsReturn = True
		Me.txtCDMAPWR.BackColor = System.Drawing.SystemColors.Window
		Me.txtCDMAPWR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCDMAPWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCDMAPWR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCDMAPWR.Location = New System.Drawing.Point(230, 48)
		Me.txtCDMAPWR.MaxLength = 0
		Me.txtCDMAPWR.Name = "txtCDMAPWR"
		Me.txtCDMAPWR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCDMAPWR.Size = New System.Drawing.Size(41, 20)
		Me.txtCDMAPWR.TabIndex = 94
		Me.txtCDMAPWR.Text = "2"
		Me.txtCDMAPWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtAMPSPWR
		'
		Me.txtAMPSPWR.AcceptsReturn = True
		Me.txtAMPSPWR.BackColor = System.Drawing.SystemColors.Window
		Me.txtAMPSPWR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAMPSPWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAMPSPWR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAMPSPWR.Location = New System.Drawing.Point(52, 48)
		Me.txtAMPSPWR.MaxLength = 0
		Me.txtAMPSPWR.Name = "txtAMPSPWR"
		Me.txtAMPSPWR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAMPSPWR.Size = New System.Drawing.Size(41, 20)
		Me.txtAMPSPWR.TabIndex = 92
		Me.txtAMPSPWR.Text = "2"
		Me.txtAMPSPWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPCSChannel
		'
		Me.txtPCSChannel.AcceptsReturn = True
		Me.txtPCSChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtPCSChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPCSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPCSChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPCSChannel.Location = New System.Drawing.Point(96, 48)
		Me.txtPCSChannel.MaxLength = 0
		Me.txtPCSChannel.Name = "txtPCSChannel"
		Me.txtPCSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPCSChannel.Size = New System.Drawing.Size(41, 20)
		Me.txtPCSChannel.TabIndex = 90
		Me.txtPCSChannel.Text = "563"
		Me.txtPCSChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtCDMAChannel
		'
		Me.txtCDMAChannel.AcceptsReturn = True
		Me.txtCDMAChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtCDMAChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCDMAChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCDMAChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCDMAChannel.Location = New System.Drawing.Point(184, 48)
		Me.txtCDMAChannel.MaxLength = 0
		Me.txtCDMAChannel.Name = "txtCDMAChannel"
		Me.txtCDMAChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCDMAChannel.Size = New System.Drawing.Size(41, 20)
		Me.txtCDMAChannel.TabIndex = 88
		Me.txtCDMAChannel.Text = "306"
		Me.txtCDMAChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtAMPSChannel
		'
		Me.txtAMPSChannel.AcceptsReturn = True
		Me.txtAMPSChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtAMPSChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAMPSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAMPSChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAMPSChannel.Location = New System.Drawing.Point(8, 48)
		Me.txtAMPSChannel.MaxLength = 0
		Me.txtAMPSChannel.Name = "txtAMPSChannel"
		Me.txtAMPSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAMPSChannel.Size = New System.Drawing.Size(41, 20)
		Me.txtAMPSChannel.TabIndex = 86
		Me.txtAMPSChannel.Text = "306"
		Me.txtAMPSChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblRingerGain
		'
		Me.lblRingerGain.BackColor = System.Drawing.SystemColors.Control
		Me.lblRingerGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRingerGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRingerGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRingerGain.Location = New System.Drawing.Point(303, 80)
		Me.lblRingerGain.Name = "lblRingerGain"
		Me.lblRingerGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRingerGain.Size = New System.Drawing.Size(44, 33)
		Me.lblRingerGain.TabIndex = 101
		Me.lblRingerGain.Text = "Ringer Gain"
		'
		'lblAudioGain
		'
		Me.lblAudioGain.BackColor = System.Drawing.SystemColors.Control
		Me.lblAudioGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAudioGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAudioGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAudioGain.Location = New System.Drawing.Point(255, 80)
		Me.lblAudioGain.Name = "lblAudioGain"
		Me.lblAudioGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAudioGain.Size = New System.Drawing.Size(49, 33)
		Me.lblAudioGain.TabIndex = 99
		Me.lblAudioGain.Text = "Audio Gain"
		'
		'lblPCSPWR
		'
		Me.lblPCSPWR.BackColor = System.Drawing.SystemColors.Control
		Me.lblPCSPWR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPCSPWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPCSPWR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPCSPWR.Location = New System.Drawing.Point(141, 16)
		Me.lblPCSPWR.Name = "lblPCSPWR"
		Me.lblPCSPWR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPCSPWR.Size = New System.Drawing.Size(37, 33)
		Me.lblPCSPWR.TabIndex = 97
		Me.lblPCSPWR.Text = "PCS PWR"
		'
		'lblCDMAPWR
		'
		Me.lblCDMAPWR.BackColor = System.Drawing.SystemColors.Control
		Me.lblCDMAPWR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCDMAPWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCDMAPWR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCDMAPWR.Location = New System.Drawing.Point(230, 16)
		Me.lblCDMAPWR.Name = "lblCDMAPWR"
		Me.lblCDMAPWR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCDMAPWR.Size = New System.Drawing.Size(49, 33)
		Me.lblCDMAPWR.TabIndex = 95
		Me.lblCDMAPWR.Text = "CDMA PWR"
		'
		'lblAMPSPwr
		'
		Me.lblAMPSPwr.BackColor = System.Drawing.SystemColors.Control
		Me.lblAMPSPwr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAMPSPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAMPSPwr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAMPSPwr.Location = New System.Drawing.Point(52, 16)
		Me.lblAMPSPwr.Name = "lblAMPSPwr"
		Me.lblAMPSPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAMPSPwr.Size = New System.Drawing.Size(38, 33)
		Me.lblAMPSPwr.TabIndex = 93
		Me.lblAMPSPwr.Text = "AMPS PWR"
		'
		'lblPCSChannel
		'
		Me.lblPCSChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblPCSChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPCSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPCSChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPCSChannel.Location = New System.Drawing.Point(96, 16)
		Me.lblPCSChannel.Name = "lblPCSChannel"
		Me.lblPCSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPCSChannel.Size = New System.Drawing.Size(49, 33)
		Me.lblPCSChannel.TabIndex = 91
		Me.lblPCSChannel.Text = "PCS Channel"
		'
		'lblCDMAChannel
		'
		Me.lblCDMAChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblCDMAChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCDMAChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCDMAChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCDMAChannel.Location = New System.Drawing.Point(184, 16)
		Me.lblCDMAChannel.Name = "lblCDMAChannel"
		Me.lblCDMAChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCDMAChannel.Size = New System.Drawing.Size(49, 33)
		Me.lblCDMAChannel.TabIndex = 89
		Me.lblCDMAChannel.Text = "CDMA Channel"
		'
		'lblAMPSChannel
		'
		Me.lblAMPSChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblAMPSChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAMPSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAMPSChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAMPSChannel.Location = New System.Drawing.Point(8, 16)
		Me.lblAMPSChannel.Name = "lblAMPSChannel"
		Me.lblAMPSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAMPSChannel.Size = New System.Drawing.Size(49, 33)
		Me.lblAMPSChannel.TabIndex = 87
		Me.lblAMPSChannel.Text = "AMPS Channel"
		'
		'frmTstCamera
		'
		Me.frmTstCamera.BackColor = System.Drawing.SystemColors.Control
		Me.frmTstCamera.Controls.Add(Me.comboCameraOptions)
		Me.frmTstCamera.Controls.Add(Me.txtCamera)
		Me.frmTstCamera.Controls.Add(Me.cmdTstCamera)
		Me.frmTstCamera.Controls.Add(Me.txtData)
		Me.frmTstCamera.Controls.Add(Me.lblCamera)
		Me.frmTstCamera.Controls.Add(Me.lblData)
		Me.frmTstCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTstCamera.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTstCamera.Location = New System.Drawing.Point(707, 225)
		Me.frmTstCamera.Name = "frmTstCamera"
		Me.frmTstCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTstCamera.Size = New System.Drawing.Size(205, 103)
		Me.frmTstCamera.TabIndex = 79
		Me.frmTstCamera.TabStop = False
		Me.frmTstCamera.Text = "TST_CAMERA"
		'
		'comboCameraOptions
		'
		Me.comboCameraOptions.BackColor = System.Drawing.SystemColors.Window
		Me.comboCameraOptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboCameraOptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboCameraOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboCameraOptions.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboCameraOptions.Items.AddRange(New Object() {"Start VGA Viewfinder", "Start QVGA Viewfinder", "Start QQVGA Viewfinder", "Start 4VGA Viewfinder", "Start SXGA Viewfinder", "Start SQCIF Viewfinder", "Start UXGA Viewfinder", "Start 2048x1536 Viewfinder", "Stop Viewfinder", "Capture / Store JPEG", "Capture / Store Raw", "Capture / Store RAM", "User Defined", "Data Line Integrity", "Disable Auto Focus", "Enable Auto Focus", "Set Auto Focus Lens Position", "Get quality of focus", "Get position of focus", "View still image", "Ambient Lighting Sunny", "Ambient Lighting Cloudy", "Ambient Lighting Indoor Home", "Ambient Lighting Indoor Office", "Ambient Lighting Automatic", "Ambient Lighting Default", "Set Exposure -2", "Set Exposure -1", "Set Exposure 0", "Set Exposure +1", "Set Exposure +2", "Start Enhanced Viewfinder Min Res", "Start Enhanced Viewfinder Max Res", "Start Enhanced Viewfinder User Res", "Stop Enhanced Viewfinder"})
		Me.comboCameraOptions.Location = New System.Drawing.Point(8, 16)
		Me.comboCameraOptions.Name = "comboCameraOptions"
		Me.comboCameraOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboCameraOptions.Size = New System.Drawing.Size(194, 21)
		Me.comboCameraOptions.TabIndex = 103
		'
		'txtCamera
		'
		Me.txtCamera.AcceptsReturn = True
		Me.txtCamera.BackColor = System.Drawing.SystemColors.Window
		Me.txtCamera.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCamera.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCamera.Location = New System.Drawing.Point(64, 80)
		Me.txtCamera.MaxLength = 0
		Me.txtCamera.Name = "txtCamera"
		Me.txtCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCamera.Size = New System.Drawing.Size(73, 20)
		Me.txtCamera.TabIndex = 82
		'
		'cmdTstCamera
		'
		Me.cmdTstCamera.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTstCamera.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTstCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTstCamera.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTstCamera.Location = New System.Drawing.Point(144, 80)
		Me.cmdTstCamera.Name = "cmdTstCamera"
		Me.cmdTstCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTstCamera.Size = New System.Drawing.Size(32, 19)
		Me.cmdTstCamera.TabIndex = 81
		Me.cmdTstCamera.Text = "Set"
		Me.cmdTstCamera.UseVisualStyleBackColor = False
		'
		'txtData
		'
		Me.txtData.AcceptsReturn = True
		Me.txtData.BackColor = System.Drawing.SystemColors.Window
		Me.txtData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtData.Enabled = False
		Me.txtData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtData.Location = New System.Drawing.Point(8, 56)
		Me.txtData.MaxLength = 0
		Me.txtData.Name = "txtData"
		Me.txtData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtData.Size = New System.Drawing.Size(191, 20)
		Me.txtData.TabIndex = 80
		'
		'lblCamera
		'
		Me.lblCamera.BackColor = System.Drawing.SystemColors.Control
		Me.lblCamera.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCamera.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCamera.Location = New System.Drawing.Point(8, 80)
		Me.lblCamera.Name = "lblCamera"
		Me.lblCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCamera.Size = New System.Drawing.Size(57, 17)
		Me.lblCamera.TabIndex = 84
		Me.lblCamera.Text = "Response:"
		'
		'lblData
		'
		Me.lblData.BackColor = System.Drawing.SystemColors.Control
		Me.lblData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblData.Enabled = False
		Me.lblData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblData.Location = New System.Drawing.Point(8, 40)
		Me.lblData.Name = "lblData"
		Me.lblData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblData.Size = New System.Drawing.Size(152, 17)
		Me.lblData.TabIndex = 83
		Me.lblData.Text = "Supporting Data (Hex):"
		'
		'frmTST_MMC
		'
		Me.frmTST_MMC.BackColor = System.Drawing.SystemColors.Control
		Me.frmTST_MMC.Controls.Add(Me.txtTST_MMCData)
		Me.frmTST_MMC.Controls.Add(Me.cmdTST_MMC)
		Me.frmTST_MMC.Controls.Add(Me.ComboTST_MMC)
		Me.frmTST_MMC.Controls.Add(Me.lblTST_MMCData)
		Me.frmTST_MMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTST_MMC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTST_MMC.Location = New System.Drawing.Point(296, 137)
		Me.frmTST_MMC.Name = "frmTST_MMC"
		Me.frmTST_MMC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTST_MMC.Size = New System.Drawing.Size(161, 104)
		Me.frmTST_MMC.TabIndex = 74
		Me.frmTST_MMC.TabStop = False
		Me.frmTST_MMC.Text = "TST_MMC"
		'
		'txtTST_MMCData
		'
		Me.txtTST_MMCData.AcceptsReturn = True
		Me.txtTST_MMCData.BackColor = System.Drawing.SystemColors.Window
		Me.txtTST_MMCData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTST_MMCData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTST_MMCData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTST_MMCData.Location = New System.Drawing.Point(8, 64)
		Me.txtTST_MMCData.MaxLength = 0
		Me.txtTST_MMCData.Multiline = True
		Me.txtTST_MMCData.Name = "txtTST_MMCData"
		Me.txtTST_MMCData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTST_MMCData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtTST_MMCData.Size = New System.Drawing.Size(145, 37)
		Me.txtTST_MMCData.TabIndex = 77
		Me.txtTST_MMCData.WordWrap = False
		'
		'cmdTST_MMC
		'
		Me.cmdTST_MMC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTST_MMC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTST_MMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTST_MMC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTST_MMC.Location = New System.Drawing.Point(72, 40)
		Me.cmdTST_MMC.Name = "cmdTST_MMC"
		Me.cmdTST_MMC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTST_MMC.Size = New System.Drawing.Size(49, 21)
		Me.cmdTST_MMC.TabIndex = 76
		Me.cmdTST_MMC.Text = "Execute"
		Me.cmdTST_MMC.UseVisualStyleBackColor = False
		'
		'ComboTST_MMC
		'
		Me.ComboTST_MMC.BackColor = System.Drawing.SystemColors.Window
		Me.ComboTST_MMC.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboTST_MMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboTST_MMC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboTST_MMC.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - Read MMC Addr", "0001 - Read MMC Reg", "0002 - Read MMC Data", "0003 - Detect MMC/SD", "0004 - Read MMC/SD", "0005 - MMC/SD Clock Off", "0006 - MMC/SD Clock On", "0007 - MMC/SD Continuous Read On", "0008 - MMC/SD Continuous Read Off", "0100 - Write MMC/SD"})
		Me.ComboTST_MMC.Location = New System.Drawing.Point(3, 16)
		Me.ComboTST_MMC.Name = "ComboTST_MMC"
		Me.ComboTST_MMC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboTST_MMC.Size = New System.Drawing.Size(153, 21)
		Me.ComboTST_MMC.TabIndex = 75
		Me.ComboTST_MMC.Text = "TST_MMC Parameter"
		'
		'lblTST_MMCData
		'
		Me.lblTST_MMCData.BackColor = System.Drawing.SystemColors.Control
		Me.lblTST_MMCData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTST_MMCData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTST_MMCData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTST_MMCData.Location = New System.Drawing.Point(8, 40)
		Me.lblTST_MMCData.Name = "lblTST_MMCData"
		Me.lblTST_MMCData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTST_MMCData.Size = New System.Drawing.Size(25, 15)
		Me.lblTST_MMCData.TabIndex = 78
		Me.lblTST_MMCData.Text = "Data:"
		Me.lblTST_MMCData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmBT
		'
		Me.frmBT.BackColor = System.Drawing.SystemColors.Control
		Me.frmBT.Controls.Add(Me.txtBTPollData)
		Me.frmBT.Controls.Add(Me.lblBTPollData)
		Me.frmBT.Controls.Add(Me.chkBlueTooth)
		Me.frmBT.Controls.Add(Me.cmdBTExecute)
		Me.frmBT.Controls.Add(Me.txtBTDataFromRadio)
		Me.frmBT.Controls.Add(Me.txtBTDataToRadio)
		Me.frmBT.Controls.Add(Me.ComboBTTCIParm)
		Me.frmBT.Controls.Add(Me.lblBTDataToRadio)
		Me.frmBT.Controls.Add(Me.lblBTParam)
		Me.frmBT.Controls.Add(Me.lblBTDataFromRadio)
		Me.frmBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmBT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmBT.Location = New System.Drawing.Point(648, 325)
		Me.frmBT.Name = "frmBT"
		Me.frmBT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmBT.Size = New System.Drawing.Size(264, 175)
		Me.frmBT.TabIndex = 65
		Me.frmBT.TabStop = False
		Me.frmBT.Text = "Blue Tooth"
		'
		'txtBTPollData
		'
		Me.txtBTPollData.AcceptsReturn = True
		Me.txtBTPollData.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTPollData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTPollData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTPollData.Location = New System.Drawing.Point(80, 136)
		Me.txtBTPollData.MaxLength = 0
		Me.txtBTPollData.Multiline = True
		Me.txtBTPollData.Name = "txtBTPollData"
		Me.txtBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtBTPollData.Size = New System.Drawing.Size(161, 37)
		Me.txtBTPollData.TabIndex = 104
		Me.txtBTPollData.WordWrap = False
		'
		'lblBTPollData
		'
		Me.lblBTPollData.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTPollData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTPollData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTPollData.Location = New System.Drawing.Point(8, 136)
		Me.lblBTPollData.Name = "lblBTPollData"
		Me.lblBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTPollData.Size = New System.Drawing.Size(70, 17)
		Me.lblBTPollData.TabIndex = 105
		Me.lblBTPollData.Text = "Poll Data:"
		Me.lblBTPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'chkBlueTooth
		'
		Me.chkBlueTooth.BackColor = System.Drawing.SystemColors.Control
		Me.chkBlueTooth.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBlueTooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBlueTooth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBlueTooth.Location = New System.Drawing.Point(80, 120)
		Me.chkBlueTooth.Name = "chkBlueTooth"
		Me.chkBlueTooth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBlueTooth.Size = New System.Drawing.Size(169, 17)
		Me.chkBlueTooth.TabIndex = 70
		Me.chkBlueTooth.Text = "Poll Port After Command"
		Me.chkBlueTooth.UseVisualStyleBackColor = False
		'
		'cmdBTExecute
		'
		Me.cmdBTExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBTExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBTExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBTExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBTExecute.Location = New System.Drawing.Point(204, 14)
		Me.cmdBTExecute.Name = "cmdBTExecute"
		Me.cmdBTExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBTExecute.Size = New System.Drawing.Size(57, 21)
		Me.cmdBTExecute.TabIndex = 69
		Me.cmdBTExecute.Text = "Execute"
		Me.cmdBTExecute.UseVisualStyleBackColor = False
		'
		'txtBTDataFromRadio
		'
		Me.txtBTDataFromRadio.AcceptsReturn = True
		Me.txtBTDataFromRadio.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTDataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTDataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTDataFromRadio.Location = New System.Drawing.Point(88, 80)
		Me.txtBTDataFromRadio.MaxLength = 0
		Me.txtBTDataFromRadio.Multiline = True
		Me.txtBTDataFromRadio.Name = "txtBTDataFromRadio"
		Me.txtBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTDataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtBTDataFromRadio.Size = New System.Drawing.Size(161, 37)
		Me.txtBTDataFromRadio.TabIndex = 68
		Me.txtBTDataFromRadio.WordWrap = False
		'
		'txtBTDataToRadio
		'
		Me.txtBTDataToRadio.AcceptsReturn = True
		Me.txtBTDataToRadio.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTDataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTDataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTDataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTDataToRadio.Location = New System.Drawing.Point(88, 39)
		Me.txtBTDataToRadio.MaxLength = 0
		Me.txtBTDataToRadio.Multiline = True
		Me.txtBTDataToRadio.Name = "txtBTDataToRadio"
		Me.txtBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTDataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtBTDataToRadio.Size = New System.Drawing.Size(161, 37)
		Me.txtBTDataToRadio.TabIndex = 67
		Me.txtBTDataToRadio.WordWrap = False
		'
		'ComboBTTCIParm
		'
		Me.ComboBTTCIParm.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBTTCIParm.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBTTCIParm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBTTCIParm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBTTCIParm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBTTCIParm.Items.AddRange(New Object() {"99 - (Manual Entry)", "01 - HCI Command", "02 - HCI ACL Data", "03 - HCI SCO Data", "04 - HCI Event", "80 - No test mode", "81 - HCI test mode", "82 - L2CAP test mode", "83 - BT trans test mode", "84 - Start BT, Test Firmware", "85 - Start BT, Normal Firmware", "86 - Terminate BT", "87 - Set BT_WAKE pin Assert", "88 - Set BT_WAKE pin Disassert", "89 - Read BT_HT_WAKE pin", "FF - Hopped Tx Mode"})
		Me.ComboBTTCIParm.Location = New System.Drawing.Point(56, 14)
		Me.ComboBTTCIParm.Name = "ComboBTTCIParm"
		Me.ComboBTTCIParm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBTTCIParm.Size = New System.Drawing.Size(145, 21)
		Me.ComboBTTCIParm.TabIndex = 66
		'
		'lblBTDataToRadio
		'
		Me.lblBTDataToRadio.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTDataToRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTDataToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTDataToRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTDataToRadio.Location = New System.Drawing.Point(16, 42)
		Me.lblBTDataToRadio.Name = "lblBTDataToRadio"
		Me.lblBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTDataToRadio.Size = New System.Drawing.Size(55, 17)
		Me.lblBTDataToRadio.TabIndex = 73
		Me.lblBTDataToRadio.Text = "TO Radio: "
		Me.lblBTDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBTParam
		'
		Me.lblBTParam.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTParam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTParam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTParam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTParam.Location = New System.Drawing.Point(8, 16)
		Me.lblBTParam.Name = "lblBTParam"
		Me.lblBTParam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTParam.Size = New System.Drawing.Size(37, 13)
		Me.lblBTParam.TabIndex = 72
		Me.lblBTParam.Text = "Param:  "
		Me.lblBTParam.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBTDataFromRadio
		'
		Me.lblBTDataFromRadio.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTDataFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTDataFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTDataFromRadio.Location = New System.Drawing.Point(2, 84)
		Me.lblBTDataFromRadio.Name = "lblBTDataFromRadio"
		Me.lblBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTDataFromRadio.Size = New System.Drawing.Size(75, 17)
		Me.lblBTDataFromRadio.TabIndex = 71
		Me.lblBTDataFromRadio.Text = " FROM Radio:  "
		Me.lblBTDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmLongStat
		'
		Me.frmLongStat.BackColor = System.Drawing.SystemColors.Control
		Me.frmLongStat.Controls.Add(Me.cmdClearLongStat)
		Me.frmLongStat.Controls.Add(Me.cmdLongStat)
		Me.frmLongStat.Controls.Add(Me.txtLongStatData)
		Me.frmLongStat.Controls.Add(Me.txtLongStatHex0)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin0)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin1)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin2)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin3)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin4)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin5)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin6)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin7)
		Me.frmLongStat.Controls.Add(Me.lblLongStatCarrier)
		Me.frmLongStat.Controls.Add(Me.lblLongStatHeadset)
		Me.frmLongStat.Controls.Add(Me.lblLongStatMode)
		Me.frmLongStat.Controls.Add(Me.lblLongStatChan)
		Me.frmLongStat.Controls.Add(Me.Label5)
		Me.frmLongStat.Controls.Add(Me.Label4)
		Me.frmLongStat.Controls.Add(Me.Label3)
		Me.frmLongStat.Controls.Add(Me.Label2)
		Me.frmLongStat.Controls.Add(Me.Label1)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusByte1)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusByte0)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusByte7)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusMode)
		Me.frmLongStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmLongStat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmLongStat.Location = New System.Drawing.Point(0, 0)
		Me.frmLongStat.Name = "frmLongStat"
		Me.frmLongStat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmLongStat.Size = New System.Drawing.Size(297, 184)
		Me.frmLongStat.TabIndex = 39
		Me.frmLongStat.TabStop = False
		Me.frmLongStat.Text = "LONG_STATUS"
		'
		'cmdClearLongStat
		'
		Me.cmdClearLongStat.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClearLongStat.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClearLongStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClearLongStat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClearLongStat.Location = New System.Drawing.Point(216, 24)
		Me.cmdClearLongStat.Name = "cmdClearLongStat"
		Me.cmdClearLongStat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClearLongStat.Size = New System.Drawing.Size(57, 19)
		Me.cmdClearLongStat.TabIndex = 40
		Me.cmdClearLongStat.Text = "Clear"
		Me.cmdClearLongStat.UseVisualStyleBackColor = False
		'
		'cmdLongStat
		'
		Me.cmdLongStat.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLongStat.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLongStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLongStat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLongStat.Location = New System.Drawing.Point(160, 24)
		Me.cmdLongStat.Name = "cmdLongStat"
		Me.cmdLongStat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLongStat.Size = New System.Drawing.Size(57, 19)
		Me.cmdLongStat.TabIndex = 51
		Me.cmdLongStat.Text = "Execute"
		Me.cmdLongStat.UseVisualStyleBackColor = False
		'
		'txtLongStatData
		'
		Me.txtLongStatData.AcceptsReturn = True
		Me.txtLongStatData.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatData.Location = New System.Drawing.Point(8, 24)
		Me.txtLongStatData.MaxLength = 0
		Me.txtLongStatData.Name = "txtLongStatData"
		Me.txtLongStatData.ReadOnly = True
		Me.txtLongStatData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatData.Size = New System.Drawing.Size(145, 20)
		Me.txtLongStatData.TabIndex = 50
		'
		'txtLongStatHex0
		'
		Me.txtLongStatHex0.AcceptsReturn = True
		Me.txtLongStatHex0.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatHex0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatHex0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatHex0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatHex0.Location = New System.Drawing.Point(108, 46)
		Me.txtLongStatHex0.MaxLength = 0
		Me.txtLongStatHex0.Name = "txtLongStatHex0"
		Me.txtLongStatHex0.ReadOnly = True
		Me.txtLongStatHex0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatHex0.Size = New System.Drawing.Size(33, 20)
		Me.txtLongStatHex0.TabIndex = 49
		'
		'txtLongStatBin0
		'
		Me.txtLongStatBin0.AcceptsReturn = True
		Me.txtLongStatBin0.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin0.Location = New System.Drawing.Point(54, 66)
		Me.txtLongStatBin0.MaxLength = 0
		Me.txtLongStatBin0.Name = "txtLongStatBin0"
		Me.txtLongStatBin0.ReadOnly = True
		Me.txtLongStatBin0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin0.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin0.TabIndex = 48
		'
		'txtLongStatBin1
		'
		Me.txtLongStatBin1.AcceptsReturn = True
		Me.txtLongStatBin1.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin1.Location = New System.Drawing.Point(54, 87)
		Me.txtLongStatBin1.MaxLength = 0
		Me.txtLongStatBin1.Name = "txtLongStatBin1"
		Me.txtLongStatBin1.ReadOnly = True
		Me.txtLongStatBin1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin1.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin1.TabIndex = 47
		'
		'txtLongStatBin2
		'
		Me.txtLongStatBin2.AcceptsReturn = True
		Me.txtLongStatBin2.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin2.Location = New System.Drawing.Point(54, 108)
		Me.txtLongStatBin2.MaxLength = 0
		Me.txtLongStatBin2.Name = "txtLongStatBin2"
		Me.txtLongStatBin2.ReadOnly = True
		Me.txtLongStatBin2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin2.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin2.TabIndex = 46
		'
		'txtLongStatBin3
		'
		Me.txtLongStatBin3.AcceptsReturn = True
		Me.txtLongStatBin3.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin3.Location = New System.Drawing.Point(54, 130)
		Me.txtLongStatBin3.MaxLength = 0
		Me.txtLongStatBin3.Name = "txtLongStatBin3"
		Me.txtLongStatBin3.ReadOnly = True
		Me.txtLongStatBin3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin3.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin3.TabIndex = 45
		'
		'txtLongStatBin4
		'
		Me.txtLongStatBin4.AcceptsReturn = True
		Me.txtLongStatBin4.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin4.Location = New System.Drawing.Point(197, 66)
		Me.txtLongStatBin4.MaxLength = 0
		Me.txtLongStatBin4.Name = "txtLongStatBin4"
		Me.txtLongStatBin4.ReadOnly = True
		Me.txtLongStatBin4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin4.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin4.TabIndex = 44
		'
		'txtLongStatBin5
		'
		Me.txtLongStatBin5.AcceptsReturn = True
		Me.txtLongStatBin5.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin5.Location = New System.Drawing.Point(197, 87)
		Me.txtLongStatBin5.MaxLength = 0
		Me.txtLongStatBin5.Name = "txtLongStatBin5"
		Me.txtLongStatBin5.ReadOnly = True
		Me.txtLongStatBin5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin5.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin5.TabIndex = 43
		'
		'txtLongStatBin6
		'
		Me.txtLongStatBin6.AcceptsReturn = True
		Me.txtLongStatBin6.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin6.Location = New System.Drawing.Point(197, 108)
		Me.txtLongStatBin6.MaxLength = 0
		Me.txtLongStatBin6.Name = "txtLongStatBin6"
		Me.txtLongStatBin6.ReadOnly = True
		Me.txtLongStatBin6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin6.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin6.TabIndex = 42
		'
		'txtLongStatBin7
		'
		Me.txtLongStatBin7.AcceptsReturn = True
		Me.txtLongStatBin7.BackColor = System.Drawing.SystemColors.Window
		Me.txtLongStatBin7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLongStatBin7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLongStatBin7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLongStatBin7.Location = New System.Drawing.Point(197, 130)
		Me.txtLongStatBin7.MaxLength = 0
		Me.txtLongStatBin7.Name = "txtLongStatBin7"
		Me.txtLongStatBin7.ReadOnly = True
		Me.txtLongStatBin7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLongStatBin7.Size = New System.Drawing.Size(89, 20)
		Me.txtLongStatBin7.TabIndex = 41
		'
		'lblLongStatCarrier
		'
		Me.lblLongStatCarrier.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatCarrier.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatCarrier.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatCarrier.Location = New System.Drawing.Point(155, 165)
		Me.lblLongStatCarrier.Name = "lblLongStatCarrier"
		Me.lblLongStatCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatCarrier.Size = New System.Drawing.Size(129, 17)
		Me.lblLongStatCarrier.TabIndex = 64
		Me.lblLongStatCarrier.Text = "Carrier:"
		'
		'lblLongStatHeadset
		'
		Me.lblLongStatHeadset.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatHeadset.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatHeadset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatHeadset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatHeadset.Location = New System.Drawing.Point(155, 150)
		Me.lblLongStatHeadset.Name = "lblLongStatHeadset"
		Me.lblLongStatHeadset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatHeadset.Size = New System.Drawing.Size(129, 17)
		Me.lblLongStatHeadset.TabIndex = 63
		Me.lblLongStatHeadset.Text = "Headset:"
		'
		'lblLongStatMode
		'
		Me.lblLongStatMode.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatMode.Location = New System.Drawing.Point(11, 165)
		Me.lblLongStatMode.Name = "lblLongStatMode"
		Me.lblLongStatMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatMode.Size = New System.Drawing.Size(129, 17)
		Me.lblLongStatMode.TabIndex = 62
		Me.lblLongStatMode.Text = "Radio Mode:"
		'
		'lblLongStatChan
		'
		Me.lblLongStatChan.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatChan.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatChan.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatChan.Location = New System.Drawing.Point(11, 150)
		Me.lblLongStatChan.Name = "lblLongStatChan"
		Me.lblLongStatChan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatChan.Size = New System.Drawing.Size(129, 17)
		Me.lblLongStatChan.TabIndex = 61
		Me.lblLongStatChan.Text = "Channel:"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(149, 111)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(40, 13)
		Me.Label5.TabIndex = 60
		Me.Label5.Text = "Byte 6:"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(149, 90)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(40, 13)
		Me.Label4.TabIndex = 59
		Me.Label4.Text = "Byte 5:"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(149, 69)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(40, 13)
		Me.Label3.TabIndex = 58
		Me.Label3.Text = "Byte 4:"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(5, 132)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(40, 13)
		Me.Label2.TabIndex = 57
		Me.Label2.Text = "Byte 3:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(5, 111)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(40, 13)
		Me.Label1.TabIndex = 56
		Me.Label1.Text = "Byte 2:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLongStatusByte1
		'
		Me.lblLongStatusByte1.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatusByte1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatusByte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatusByte1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatusByte1.Location = New System.Drawing.Point(5, 90)
		Me.lblLongStatusByte1.Name = "lblLongStatusByte1"
		Me.lblLongStatusByte1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatusByte1.Size = New System.Drawing.Size(40, 13)
		Me.lblLongStatusByte1.TabIndex = 55
		Me.lblLongStatusByte1.Text = "Byte 1:"
		Me.lblLongStatusByte1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLongStatusByte0
		'
		Me.lblLongStatusByte0.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatusByte0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatusByte0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatusByte0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatusByte0.Location = New System.Drawing.Point(5, 69)
		Me.lblLongStatusByte0.Name = "lblLongStatusByte0"
		Me.lblLongStatusByte0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatusByte0.Size = New System.Drawing.Size(40, 13)
		Me.lblLongStatusByte0.TabIndex = 54
		Me.lblLongStatusByte0.Text = "Byte 0:"
		Me.lblLongStatusByte0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLongStatusByte7
		'
		Me.lblLongStatusByte7.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatusByte7.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatusByte7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatusByte7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatusByte7.Location = New System.Drawing.Point(149, 132)
		Me.lblLongStatusByte7.Name = "lblLongStatusByte7"
		Me.lblLongStatusByte7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatusByte7.Size = New System.Drawing.Size(40, 13)
		Me.lblLongStatusByte7.TabIndex = 53
		Me.lblLongStatusByte7.Text = "Byte 7:"
		Me.lblLongStatusByte7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLongStatusMode
		'
		Me.lblLongStatusMode.BackColor = System.Drawing.SystemColors.Control
		Me.lblLongStatusMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLongStatusMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLongStatusMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLongStatusMode.Location = New System.Drawing.Point(16, 48)
		Me.lblLongStatusMode.Name = "lblLongStatusMode"
		Me.lblLongStatusMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLongStatusMode.Size = New System.Drawing.Size(83, 13)
		Me.lblLongStatusMode.TabIndex = 52
		Me.lblLongStatusMode.Text = " Signalling Mode:"
		Me.lblLongStatusMode.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmSBSDY_LCK
		'
		Me.frmSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
		Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYStatus)
		Me.frmSBSDY_LCK.Controls.Add(Me.cmdSBSDY_LCK)
		Me.frmSBSDY_LCK.Controls.Add(Me.ComboSBSDY_LCK)
		Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYData)
		Me.frmSBSDY_LCK.Controls.Add(Me.Label6)
		Me.frmSBSDY_LCK.Controls.Add(Me.lblSBSDY_LCK)
		Me.frmSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSBSDY_LCK.Location = New System.Drawing.Point(728, 0)
		Me.frmSBSDY_LCK.Name = "frmSBSDY_LCK"
		Me.frmSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSBSDY_LCK.Size = New System.Drawing.Size(185, 96)
		Me.frmSBSDY_LCK.TabIndex = 32
		Me.frmSBSDY_LCK.TabStop = False
		Me.frmSBSDY_LCK.Text = "SBSDY_LCK"
		'
		'txtSBSDYStatus
		'
		Me.txtSBSDYStatus.AcceptsReturn = True
		Me.txtSBSDYStatus.BackColor = System.Drawing.SystemColors.Window
		Me.txtSBSDYStatus.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSBSDYStatus.Enabled = False
		Me.txtSBSDYStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSBSDYStatus.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSBSDYStatus.Location = New System.Drawing.Point(72, 37)
		Me.txtSBSDYStatus.MaxLength = 0
		Me.txtSBSDYStatus.Name = "txtSBSDYStatus"
		Me.txtSBSDYStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSBSDYStatus.Size = New System.Drawing.Size(41, 20)
		Me.txtSBSDYStatus.TabIndex = 36
		'
		'cmdSBSDY_LCK
		'
		Me.cmdSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSBSDY_LCK.Location = New System.Drawing.Point(120, 15)
		Me.cmdSBSDY_LCK.Name = "cmdSBSDY_LCK"
		Me.cmdSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSBSDY_LCK.Size = New System.Drawing.Size(57, 21)
		Me.cmdSBSDY_LCK.TabIndex = 35
		Me.cmdSBSDY_LCK.Text = "Execute"
		Me.cmdSBSDY_LCK.UseVisualStyleBackColor = False
		'
		'ComboSBSDY_LCK
		'
		Me.ComboSBSDY_LCK.BackColor = System.Drawing.SystemColors.Window
		Me.ComboSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboSBSDY_LCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboSBSDY_LCK.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboSBSDY_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Check if Valid", "02 - Change Subsidiy Lock", "04 - Service Password"})
		Me.ComboSBSDY_LCK.Location = New System.Drawing.Point(8, 15)
		Me.ComboSBSDY_LCK.Name = "ComboSBSDY_LCK"
		Me.ComboSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboSBSDY_LCK.Size = New System.Drawing.Size(105, 21)
		Me.ComboSBSDY_LCK.TabIndex = 34
		'
		'txtSBSDYData
		'
		Me.txtSBSDYData.AcceptsReturn = True
		Me.txtSBSDYData.BackColor = System.Drawing.SystemColors.Window
		Me.txtSBSDYData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSBSDYData.Enabled = False
		Me.txtSBSDYData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSBSDYData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSBSDYData.Location = New System.Drawing.Point(112, 72)
		Me.txtSBSDYData.MaxLength = 8
		Me.txtSBSDYData.Multiline = True
		Me.txtSBSDYData.Name = "txtSBSDYData"
		Me.txtSBSDYData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSBSDYData.Size = New System.Drawing.Size(65, 19)
		Me.txtSBSDYData.TabIndex = 33
		Me.txtSBSDYData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(8, 40)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(57, 17)
		Me.Label6.TabIndex = 38
		Me.Label6.Text = "Status:"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblSBSDY_LCK
		'
		Me.lblSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
		Me.lblSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSBSDY_LCK.Enabled = False
		Me.lblSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSBSDY_LCK.Location = New System.Drawing.Point(16, 72)
		Me.lblSBSDY_LCK.Name = "lblSBSDY_LCK"
		Me.lblSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSBSDY_LCK.Size = New System.Drawing.Size(89, 17)
		Me.lblSBSDY_LCK.TabIndex = 37
		Me.lblSBSDY_LCK.Text = "Code (Dec)"
		Me.lblSBSDY_LCK.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmWR_PBK
		'
		Me.frmWR_PBK.BackColor = System.Drawing.SystemColors.Control
		Me.frmWR_PBK.Controls.Add(Me.ButtonImportandProgNextestFile)
		Me.frmWR_PBK.Controls.Add(Me.txtWR_PBKName)
		Me.frmWR_PBK.Controls.Add(Me.ComboWR_PBK)
		Me.frmWR_PBK.Controls.Add(Me.cmdWR_PBK)
		Me.frmWR_PBK.Controls.Add(Me.txtWR_PBKLocation)
		Me.frmWR_PBK.Controls.Add(Me.txtWR_PBKNumber)
		Me.frmWR_PBK.Controls.Add(Me.lblWR_PBKName)
		Me.frmWR_PBK.Controls.Add(Me.lblWR_PBKLocation)
		Me.frmWR_PBK.Controls.Add(Me.lblWR_PBKType)
		Me.frmWR_PBK.Controls.Add(Me.lblWR_PBKNumber)
		Me.frmWR_PBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmWR_PBK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmWR_PBK.Location = New System.Drawing.Point(728, 95)
		Me.frmWR_PBK.Name = "frmWR_PBK"
		Me.frmWR_PBK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmWR_PBK.Size = New System.Drawing.Size(177, 129)
		Me.frmWR_PBK.TabIndex = 16
		Me.frmWR_PBK.TabStop = False
		Me.frmWR_PBK.Text = "WR_PBK"
		'
		'ButtonImportandProgNextestFile
		'
		Me.ButtonImportandProgNextestFile.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonImportandProgNextestFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonImportandProgNextestFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonImportandProgNextestFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonImportandProgNextestFile.Location = New System.Drawing.Point(80, 90)
		Me.ButtonImportandProgNextestFile.Name = "ButtonImportandProgNextestFile"
		Me.ButtonImportandProgNextestFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonImportandProgNextestFile.Size = New System.Drawing.Size(88, 38)
		Me.ButtonImportandProgNextestFile.TabIndex = 26
		Me.ButtonImportandProgNextestFile.Text = "Import and Prog Nextest file"
		Me.ButtonImportandProgNextestFile.UseVisualStyleBackColor = False
		'
		'txtWR_PBKName
		'
		Me.txtWR_PBKName.AcceptsReturn = True
		Me.txtWR_PBKName.BackColor = System.Drawing.SystemColors.Window
		Me.txtWR_PBKName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWR_PBKName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWR_PBKName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWR_PBKName.Location = New System.Drawing.Point(80, 68)
		Me.txtWR_PBKName.MaxLength = 0
		Me.txtWR_PBKName.Multiline = True
		Me.txtWR_PBKName.Name = "txtWR_PBKName"
		Me.txtWR_PBKName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWR_PBKName.Size = New System.Drawing.Size(89, 19)
		Me.txtWR_PBKName.TabIndex = 21
		Me.txtWR_PBKName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ComboWR_PBK
		'
		Me.ComboWR_PBK.BackColor = System.Drawing.SystemColors.Window
		Me.ComboWR_PBK.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboWR_PBK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboWR_PBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboWR_PBK.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboWR_PBK.Items.AddRange(New Object() {"Work", "Home", "Main", "Mobile", "Fax", "Pager", "Email", "Unknown"})
		Me.ComboWR_PBK.Location = New System.Drawing.Point(8, 68)
		Me.ComboWR_PBK.Name = "ComboWR_PBK"
		Me.ComboWR_PBK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboWR_PBK.Size = New System.Drawing.Size(65, 21)
		Me.ComboWR_PBK.TabIndex = 20
		'
		'cmdWR_PBK
		'
		Me.cmdWR_PBK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdWR_PBK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWR_PBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWR_PBK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWR_PBK.Location = New System.Drawing.Point(16, 96)
		Me.cmdWR_PBK.Name = "cmdWR_PBK"
		Me.cmdWR_PBK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWR_PBK.Size = New System.Drawing.Size(57, 21)
		Me.cmdWR_PBK.TabIndex = 19
		Me.cmdWR_PBK.Text = "Execute"
		Me.cmdWR_PBK.UseVisualStyleBackColor = False
		'
		'txtWR_PBKLocation
		'
		Me.txtWR_PBKLocation.AcceptsReturn = True
		Me.txtWR_PBKLocation.BackColor = System.Drawing.SystemColors.Window
		Me.txtWR_PBKLocation.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWR_PBKLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWR_PBKLocation.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWR_PBKLocation.Location = New System.Drawing.Point(16, 32)
		Me.txtWR_PBKLocation.MaxLength = 0
		Me.txtWR_PBKLocation.Name = "txtWR_PBKLocation"
		Me.txtWR_PBKLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWR_PBKLocation.Size = New System.Drawing.Size(33, 20)
		Me.txtWR_PBKLocation.TabIndex = 18
		Me.txtWR_PBKLocation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtWR_PBKNumber
		'
		Me.txtWR_PBKNumber.AcceptsReturn = True
		Me.txtWR_PBKNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtWR_PBKNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWR_PBKNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWR_PBKNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWR_PBKNumber.Location = New System.Drawing.Point(64, 32)
		Me.txtWR_PBKNumber.MaxLength = 0
		Me.txtWR_PBKNumber.Name = "txtWR_PBKNumber"
		Me.txtWR_PBKNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWR_PBKNumber.Size = New System.Drawing.Size(105, 20)
		Me.txtWR_PBKNumber.TabIndex = 17
		Me.txtWR_PBKNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblWR_PBKName
		'
		Me.lblWR_PBKName.BackColor = System.Drawing.SystemColors.Control
		Me.lblWR_PBKName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWR_PBKName.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWR_PBKName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR_PBKName.Location = New System.Drawing.Point(109, 52)
		Me.lblWR_PBKName.Name = "lblWR_PBKName"
		Me.lblWR_PBKName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWR_PBKName.Size = New System.Drawing.Size(51, 17)
		Me.lblWR_PBKName.TabIndex = 25
		Me.lblWR_PBKName.Text = "Name:"
		Me.lblWR_PBKName.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblWR_PBKLocation
		'
		Me.lblWR_PBKLocation.BackColor = System.Drawing.SystemColors.Control
		Me.lblWR_PBKLocation.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWR_PBKLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWR_PBKLocation.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR_PBKLocation.Location = New System.Drawing.Point(8, 16)
		Me.lblWR_PBKLocation.Name = "lblWR_PBKLocation"
		Me.lblWR_PBKLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWR_PBKLocation.Size = New System.Drawing.Size(49, 17)
		Me.lblWR_PBKLocation.TabIndex = 24
		Me.lblWR_PBKLocation.Text = "Location:"
		Me.lblWR_PBKLocation.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblWR_PBKType
		'
		Me.lblWR_PBKType.BackColor = System.Drawing.SystemColors.Control
		Me.lblWR_PBKType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWR_PBKType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWR_PBKType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR_PBKType.Location = New System.Drawing.Point(24, 52)
		Me.lblWR_PBKType.Name = "lblWR_PBKType"
		Me.lblWR_PBKType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWR_PBKType.Size = New System.Drawing.Size(33, 17)
		Me.lblWR_PBKType.TabIndex = 23
		Me.lblWR_PBKType.Text = "Type:"
		Me.lblWR_PBKType.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblWR_PBKNumber
		'
		Me.lblWR_PBKNumber.BackColor = System.Drawing.SystemColors.Control
		Me.lblWR_PBKNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWR_PBKNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWR_PBKNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR_PBKNumber.Location = New System.Drawing.Point(96, 16)
		Me.lblWR_PBKNumber.Name = "lblWR_PBKNumber"
		Me.lblWR_PBKNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWR_PBKNumber.Size = New System.Drawing.Size(41, 17)
		Me.lblWR_PBKNumber.TabIndex = 22
		Me.lblWR_PBKNumber.Text = "Number:"
		Me.lblWR_PBKNumber.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frmFactoryByte
		'
		Me.frmFactoryByte.BackColor = System.Drawing.SystemColors.Control
		Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetOut)
		Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetIn)
		Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteGet)
		Me.frmFactoryByte.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFactoryByte.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFactoryByte.Location = New System.Drawing.Point(619, 248)
		Me.frmFactoryByte.Name = "frmFactoryByte"
		Me.frmFactoryByte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFactoryByte.Size = New System.Drawing.Size(84, 72)
		Me.frmFactoryByte.TabIndex = 12
		Me.frmFactoryByte.TabStop = False
		Me.frmFactoryByte.Text = "Factory Byte"
		'
		'cmdFactoryByteSetOut
		'
		Me.cmdFactoryByteSetOut.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFactoryByteSetOut.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFactoryByteSetOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFactoryByteSetOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFactoryByteSetOut.Location = New System.Drawing.Point(8, 50)
		Me.cmdFactoryByteSetOut.Name = "cmdFactoryByteSetOut"
		Me.cmdFactoryByteSetOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFactoryByteSetOut.Size = New System.Drawing.Size(65, 19)
		Me.cmdFactoryByteSetOut.TabIndex = 13
		Me.cmdFactoryByteSetOut.Text = "Out"
		Me.cmdFactoryByteSetOut.UseVisualStyleBackColor = False
		'
		'cmdFactoryByteSetIn
		'
		Me.cmdFactoryByteSetIn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFactoryByteSetIn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFactoryByteSetIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFactoryByteSetIn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFactoryByteSetIn.Location = New System.Drawing.Point(8, 32)
		Me.cmdFactoryByteSetIn.Name = "cmdFactoryByteSetIn"
		Me.cmdFactoryByteSetIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFactoryByteSetIn.Size = New System.Drawing.Size(65, 19)
		Me.cmdFactoryByteSetIn.TabIndex = 14
		Me.cmdFactoryByteSetIn.Text = "In"
		Me.cmdFactoryByteSetIn.UseVisualStyleBackColor = False
		'
		'cmdFactoryByteGet
		'
		Me.cmdFactoryByteGet.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFactoryByteGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFactoryByteGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFactoryByteGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFactoryByteGet.Location = New System.Drawing.Point(8, 14)
		Me.cmdFactoryByteGet.Name = "cmdFactoryByteGet"
		Me.cmdFactoryByteGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFactoryByteGet.Size = New System.Drawing.Size(65, 19)
		Me.cmdFactoryByteGet.TabIndex = 15
		Me.cmdFactoryByteGet.Text = "Get"
		Me.cmdFactoryByteGet.UseVisualStyleBackColor = False
		'
		'frmFSAC
		'
		Me.frmFSAC.BackColor = System.Drawing.SystemColors.Control
		Me.frmFSAC.Controls.Add(Me.CheckBoxFSACUNICODE)
		Me.frmFSAC.Controls.Add(Me.ComboFSAC)
		Me.frmFSAC.Controls.Add(Me.cmdFSACExecute)
		Me.frmFSAC.Controls.Add(Me.txtFSACOut)
		Me.frmFSAC.Controls.Add(Me.txtFSACIn)
		Me.frmFSAC.Controls.Add(Me.lblFSACIn)
		Me.frmFSAC.Controls.Add(Me.lblFSACOut)
		Me.frmFSAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFSAC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFSAC.Location = New System.Drawing.Point(360, 328)
		Me.frmFSAC.Name = "frmFSAC"
		Me.frmFSAC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFSAC.Size = New System.Drawing.Size(281, 172)
		Me.frmFSAC.TabIndex = 5
		Me.frmFSAC.TabStop = False
		Me.frmFSAC.Text = "FSAC"
		'
		'CheckBoxFSACUNICODE
		'
		Me.CheckBoxFSACUNICODE.Location = New System.Drawing.Point(168, 16)
		Me.CheckBoxFSACUNICODE.Name = "CheckBoxFSACUNICODE"
		Me.CheckBoxFSACUNICODE.Size = New System.Drawing.Size(104, 16)
		Me.CheckBoxFSACUNICODE.TabIndex = 92
		Me.CheckBoxFSACUNICODE.Text = "Use UNICODE"
		'
		'ComboFSAC
		'
		Me.ComboFSAC.BackColor = System.Drawing.SystemColors.Window
		Me.ComboFSAC.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboFSAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboFSAC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboFSAC.Items.AddRange(New Object() {"Open File - Default", "Open File - Read Only", "Open File - Hidden", "Open File - Preload/System", "Open File - Volume", "Open File - Directory", "Open File - Archive", "Open File - NDIS (No Distribute)", "Read File", "Write File", "Seek File", "Close File", "Delete File", "Clear File - All Files - 00", "Clear File - Read Only Files - 01", "Clear File - Hidden Files - 02", "Clear File - Preload/System Files - 04", "Search File Request", "Search File Response", "File System AUF Version Support", "Get File Volumes", "Get Empty Volume Space"})
		Me.ComboFSAC.Location = New System.Drawing.Point(80, 40)
		Me.ComboFSAC.Name = "ComboFSAC"
		Me.ComboFSAC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboFSAC.Size = New System.Drawing.Size(193, 21)
		Me.ComboFSAC.TabIndex = 9
		Me.ComboFSAC.Text = "Select a Parameter"
		'
		'cmdFSACExecute
		'
		Me.cmdFSACExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFSACExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFSACExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFSACExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFSACExecute.Location = New System.Drawing.Point(24, 144)
		Me.cmdFSACExecute.Name = "cmdFSACExecute"
		Me.cmdFSACExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFSACExecute.Size = New System.Drawing.Size(57, 21)
		Me.cmdFSACExecute.TabIndex = 8
		Me.cmdFSACExecute.Text = "Execute"
		Me.cmdFSACExecute.UseVisualStyleBackColor = False
		'
		'txtFSACOut
		'
		Me.txtFSACOut.AcceptsReturn = True
		Me.txtFSACOut.BackColor = System.Drawing.SystemColors.Window
		Me.txtFSACOut.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFSACOut.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFSACOut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFSACOut.Location = New System.Drawing.Point(96, 104)
		Me.txtFSACOut.MaxLength = 0
		Me.txtFSACOut.Multiline = True
		Me.txtFSACOut.Name = "txtFSACOut"
		Me.txtFSACOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFSACOut.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtFSACOut.Size = New System.Drawing.Size(161, 37)
		Me.txtFSACOut.TabIndex = 7
		Me.txtFSACOut.WordWrap = False
		'
		'txtFSACIn
		'
		Me.txtFSACIn.AcceptsReturn = True
		Me.txtFSACIn.BackColor = System.Drawing.SystemColors.Window
		Me.txtFSACIn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFSACIn.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFSACIn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFSACIn.Location = New System.Drawing.Point(96, 64)
		Me.txtFSACIn.MaxLength = 0
		Me.txtFSACIn.Multiline = True
		Me.txtFSACIn.Name = "txtFSACIn"
		Me.txtFSACIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFSACIn.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtFSACIn.Size = New System.Drawing.Size(161, 37)
		Me.txtFSACIn.TabIndex = 6
		Me.txtFSACIn.WordWrap = False
		'
		'lblFSACIn
		'
		Me.lblFSACIn.BackColor = System.Drawing.SystemColors.Control
		Me.lblFSACIn.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFSACIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFSACIn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFSACIn.Location = New System.Drawing.Point(8, 72)
		Me.lblFSACIn.Name = "lblFSACIn"
		Me.lblFSACIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFSACIn.Size = New System.Drawing.Size(75, 12)
		Me.lblFSACIn.TabIndex = 11
		Me.lblFSACIn.Text = "Data TO Radio: "
		Me.lblFSACIn.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblFSACOut
		'
		Me.lblFSACOut.BackColor = System.Drawing.SystemColors.Control
		Me.lblFSACOut.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFSACOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFSACOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFSACOut.Location = New System.Drawing.Point(5, 112)
		Me.lblFSACOut.Name = "lblFSACOut"
		Me.lblFSACOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFSACOut.Size = New System.Drawing.Size(88, 12)
		Me.lblFSACOut.TabIndex = 10
		Me.lblFSACOut.Text = "Data FROM Radio:  "
		Me.lblFSACOut.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmFlexSwitch
		'
		Me.frmFlexSwitch.BackColor = System.Drawing.SystemColors.Control
		Me.frmFlexSwitch.Controls.Add(Me.cmdFlexSwitchFactory)
		Me.frmFlexSwitch.Controls.Add(Me.cmdFlexSwitchCustomer)
		Me.frmFlexSwitch.Controls.Add(Me.cmdFlexSwitchGet)
		Me.frmFlexSwitch.Controls.Add(Me.lblFlexSwitch)
		Me.frmFlexSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFlexSwitch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFlexSwitch.Location = New System.Drawing.Point(264, 352)
		Me.frmFlexSwitch.Name = "frmFlexSwitch"
		Me.frmFlexSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFlexSwitch.Size = New System.Drawing.Size(96, 148)
		Me.frmFlexSwitch.TabIndex = 0
		Me.frmFlexSwitch.TabStop = False
		Me.frmFlexSwitch.Text = "Flex Switch"
		'
		'cmdFlexSwitchFactory
		'
		Me.cmdFlexSwitchFactory.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFlexSwitchFactory.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFlexSwitchFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFlexSwitchFactory.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFlexSwitchFactory.Location = New System.Drawing.Point(8, 121)
		Me.cmdFlexSwitchFactory.Name = "cmdFlexSwitchFactory"
		Me.cmdFlexSwitchFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFlexSwitchFactory.Size = New System.Drawing.Size(73, 19)
		Me.cmdFlexSwitchFactory.TabIndex = 3
		Me.cmdFlexSwitchFactory.Text = "Factory"
		Me.cmdFlexSwitchFactory.UseVisualStyleBackColor = False
		'
		'cmdFlexSwitchCustomer
		'
		Me.cmdFlexSwitchCustomer.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFlexSwitchCustomer.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFlexSwitchCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFlexSwitchCustomer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFlexSwitchCustomer.Location = New System.Drawing.Point(8, 103)
		Me.cmdFlexSwitchCustomer.Name = "cmdFlexSwitchCustomer"
		Me.cmdFlexSwitchCustomer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFlexSwitchCustomer.Size = New System.Drawing.Size(73, 19)
		Me.cmdFlexSwitchCustomer.TabIndex = 2
		Me.cmdFlexSwitchCustomer.Text = "Customer"
		Me.cmdFlexSwitchCustomer.UseVisualStyleBackColor = False
		'
		'cmdFlexSwitchGet
		'
		Me.cmdFlexSwitchGet.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFlexSwitchGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFlexSwitchGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFlexSwitchGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFlexSwitchGet.Location = New System.Drawing.Point(8, 85)
		Me.cmdFlexSwitchGet.Name = "cmdFlexSwitchGet"
		Me.cmdFlexSwitchGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFlexSwitchGet.Size = New System.Drawing.Size(73, 19)
		Me.cmdFlexSwitchGet.TabIndex = 1
		Me.cmdFlexSwitchGet.Text = "Get Status"
		Me.cmdFlexSwitchGet.UseVisualStyleBackColor = False
		'
		'lblFlexSwitch
		'
		Me.lblFlexSwitch.BackColor = System.Drawing.SystemColors.Control
		Me.lblFlexSwitch.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFlexSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFlexSwitch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFlexSwitch.Location = New System.Drawing.Point(8, 16)
		Me.lblFlexSwitch.Name = "lblFlexSwitch"
		Me.lblFlexSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFlexSwitch.Size = New System.Drawing.Size(72, 72)
		Me.lblFlexSwitch.TabIndex = 4
		Me.lblFlexSwitch.Text = "A power cycle may be required after this command to activate new flex chosen."
		'
		'frmSmartcard
		'
		Me.frmSmartcard.BackColor = System.Drawing.SystemColors.Control
		Me.frmSmartcard.Controls.Add(Me.txtSmartID)
		Me.frmSmartcard.Controls.Add(Me.txtSmartFile)
		Me.frmSmartcard.Controls.Add(Me.txtSmartRecNum)
		Me.frmSmartcard.Controls.Add(Me.txtSmartLength)
		Me.frmSmartcard.Controls.Add(Me.txtSmartData)
		Me.frmSmartcard.Controls.Add(Me.cmdSmartExecute)
		Me.frmSmartcard.Controls.Add(Me.txtSmartRecOffset)
		Me.frmSmartcard.Controls.Add(Me.optSmartRead)
		Me.frmSmartcard.Controls.Add(Me.optSmartWrite)
		Me.frmSmartcard.Controls.Add(Me.lblSmartID)
		Me.frmSmartcard.Controls.Add(Me.lblSmartFile)
		Me.frmSmartcard.Controls.Add(Me.lblSmartRecordNumber)
		Me.frmSmartcard.Controls.Add(Me.lblSmartLength)
		Me.frmSmartcard.Controls.Add(Me.lblSmartcardData)
		Me.frmSmartcard.Controls.Add(Me.lblSmartRecordOffset)
		Me.frmSmartcard.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSmartcard.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSmartcard.Location = New System.Drawing.Point(0, 360)
		Me.frmSmartcard.Name = "frmSmartcard"
		Me.frmSmartcard.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSmartcard.Size = New System.Drawing.Size(264, 140)
		Me.frmSmartcard.TabIndex = 105
		Me.frmSmartcard.TabStop = False
		Me.frmSmartcard.Text = "SMARTCARD"
		'
		'txtSmartID
		'
		Me.txtSmartID.AcceptsReturn = True
		Me.txtSmartID.BackColor = System.Drawing.SystemColors.Window
		Me.txtSmartID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSmartID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSmartID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSmartID.Location = New System.Drawing.Point(16, 44)
		Me.txtSmartID.MaxLength = 2
		Me.txtSmartID.Name = "txtSmartID"
		Me.txtSmartID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSmartID.Size = New System.Drawing.Size(33, 20)
		Me.txtSmartID.TabIndex = 50
		Me.txtSmartID.Text = "00"
		Me.txtSmartID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSmartFile
		'
		Me.txtSmartFile.AcceptsReturn = True
		Me.txtSmartFile.BackColor = System.Drawing.SystemColors.Window
		Me.txtSmartFile.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSmartFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSmartFile.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSmartFile.Location = New System.Drawing.Point(64, 44)
		Me.txtSmartFile.MaxLength = 2
		Me.txtSmartFile.Name = "txtSmartFile"
		Me.txtSmartFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSmartFile.Size = New System.Drawing.Size(33, 20)
		Me.txtSmartFile.TabIndex = 49
		Me.txtSmartFile.Text = "00"
		Me.txtSmartFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSmartRecNum
		'
		Me.txtSmartRecNum.AcceptsReturn = True
		Me.txtSmartRecNum.BackColor = System.Drawing.SystemColors.Window
		Me.txtSmartRecNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSmartRecNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSmartRecNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSmartRecNum.Location = New System.Drawing.Point(112, 44)
		Me.txtSmartRecNum.MaxLength = 2
		Me.txtSmartRecNum.Name = "txtSmartRecNum"
		Me.txtSmartRecNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSmartRecNum.Size = New System.Drawing.Size(33, 20)
		Me.txtSmartRecNum.TabIndex = 48
		Me.txtSmartRecNum.Text = "00"
		Me.txtSmartRecNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSmartLength
		'
		Me.txtSmartLength.AcceptsReturn = True
		Me.txtSmartLength.BackColor = System.Drawing.SystemColors.Window
		Me.txtSmartLength.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSmartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSmartLength.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSmartLength.Location = New System.Drawing.Point(200, 44)
		Me.txtSmartLength.MaxLength = 4
		Me.txtSmartLength.Name = "txtSmartLength"
		Me.txtSmartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSmartLength.Size = New System.Drawing.Size(33, 20)
		Me.txtSmartLength.TabIndex = 47
		Me.txtSmartLength.Text = "0000"
		Me.txtSmartLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSmartData
		'
		Me.txtSmartData.AcceptsReturn = True
		Me.txtSmartData.BackColor = System.Drawing.SystemColors.Window
		Me.txtSmartData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSmartData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSmartData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSmartData.Location = New System.Drawing.Point(24, 96)
		Me.txtSmartData.MaxLength = 0
		Me.txtSmartData.Multiline = True
		Me.txtSmartData.Name = "txtSmartData"
		Me.txtSmartData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSmartData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtSmartData.Size = New System.Drawing.Size(233, 37)
		Me.txtSmartData.TabIndex = 46
		Me.txtSmartData.WordWrap = False
		'
		'cmdSmartExecute
		'
		Me.cmdSmartExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSmartExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSmartExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSmartExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSmartExecute.Location = New System.Drawing.Point(200, 72)
		Me.cmdSmartExecute.Name = "cmdSmartExecute"
		Me.cmdSmartExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSmartExecute.Size = New System.Drawing.Size(57, 20)
		Me.cmdSmartExecute.TabIndex = 45
		Me.cmdSmartExecute.Text = "Execute"
		Me.cmdSmartExecute.UseVisualStyleBackColor = False
		'
		'txtSmartRecOffset
		'
		Me.txtSmartRecOffset.AcceptsReturn = True
		Me.txtSmartRecOffset.BackColor = System.Drawing.SystemColors.Window
		Me.txtSmartRecOffset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSmartRecOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSmartRecOffset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSmartRecOffset.Location = New System.Drawing.Point(156, 43)
		Me.txtSmartRecOffset.MaxLength = 4
		Me.txtSmartRecOffset.Name = "txtSmartRecOffset"
		Me.txtSmartRecOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSmartRecOffset.Size = New System.Drawing.Size(33, 20)
		Me.txtSmartRecOffset.TabIndex = 44
		Me.txtSmartRecOffset.Text = "0000"
		Me.txtSmartRecOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'optSmartRead
		'
		Me.optSmartRead.BackColor = System.Drawing.SystemColors.Control
		Me.optSmartRead.Checked = True
		Me.optSmartRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSmartRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optSmartRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSmartRead.Location = New System.Drawing.Point(64, 72)
		Me.optSmartRead.Name = "optSmartRead"
		Me.optSmartRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSmartRead.Size = New System.Drawing.Size(56, 17)
		Me.optSmartRead.TabIndex = 43
		Me.optSmartRead.TabStop = True
		Me.optSmartRead.Text = "Read"
		Me.optSmartRead.UseVisualStyleBackColor = False
		'
		'optSmartWrite
		'
		Me.optSmartWrite.BackColor = System.Drawing.SystemColors.Control
		Me.optSmartWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSmartWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optSmartWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSmartWrite.Location = New System.Drawing.Point(136, 72)
		Me.optSmartWrite.Name = "optSmartWrite"
		Me.optSmartWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSmartWrite.Size = New System.Drawing.Size(56, 17)
		Me.optSmartWrite.TabIndex = 42
		Me.optSmartWrite.TabStop = True
		Me.optSmartWrite.Text = "Write"
		Me.optSmartWrite.UseVisualStyleBackColor = False
		'
		'lblSmartID
		'
		Me.lblSmartID.BackColor = System.Drawing.SystemColors.Control
		Me.lblSmartID.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSmartID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSmartID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSmartID.Location = New System.Drawing.Point(7, 16)
		Me.lblSmartID.Name = "lblSmartID"
		Me.lblSmartID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSmartID.Size = New System.Drawing.Size(57, 27)
		Me.lblSmartID.TabIndex = 56
		Me.lblSmartID.Text = "Card Reader ID"
		Me.lblSmartID.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblSmartFile
		'
		Me.lblSmartFile.BackColor = System.Drawing.SystemColors.Control
		Me.lblSmartFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSmartFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSmartFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSmartFile.Location = New System.Drawing.Point(60, 16)
		Me.lblSmartFile.Name = "lblSmartFile"
		Me.lblSmartFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSmartFile.Size = New System.Drawing.Size(43, 27)
		Me.lblSmartFile.TabIndex = 55
		Me.lblSmartFile.Text = "File"
		Me.lblSmartFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblSmartRecordNumber
		'
		Me.lblSmartRecordNumber.BackColor = System.Drawing.SystemColors.Control
		Me.lblSmartRecordNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSmartRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSmartRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSmartRecordNumber.Location = New System.Drawing.Point(108, 16)
		Me.lblSmartRecordNumber.Name = "lblSmartRecordNumber"
		Me.lblSmartRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSmartRecordNumber.Size = New System.Drawing.Size(43, 27)
		Me.lblSmartRecordNumber.TabIndex = 54
		Me.lblSmartRecordNumber.Text = "Record Number"
		Me.lblSmartRecordNumber.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblSmartLength
		'
		Me.lblSmartLength.BackColor = System.Drawing.SystemColors.Control
		Me.lblSmartLength.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSmartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSmartLength.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSmartLength.Location = New System.Drawing.Point(195, 16)
		Me.lblSmartLength.Name = "lblSmartLength"
		Me.lblSmartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSmartLength.Size = New System.Drawing.Size(43, 27)
		Me.lblSmartLength.TabIndex = 53
		Me.lblSmartLength.Text = "Length"
		Me.lblSmartLength.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblSmartcardData
		'
		Me.lblSmartcardData.BackColor = System.Drawing.SystemColors.Control
		Me.lblSmartcardData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSmartcardData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSmartcardData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSmartcardData.Location = New System.Drawing.Point(8, 80)
		Me.lblSmartcardData.Name = "lblSmartcardData"
		Me.lblSmartcardData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSmartcardData.Size = New System.Drawing.Size(37, 19)
		Me.lblSmartcardData.TabIndex = 52
		Me.lblSmartcardData.Text = "Data:"
		Me.lblSmartcardData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblSmartRecordOffset
		'
		Me.lblSmartRecordOffset.BackColor = System.Drawing.SystemColors.Control
		Me.lblSmartRecordOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSmartRecordOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSmartRecordOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSmartRecordOffset.Location = New System.Drawing.Point(152, 16)
		Me.lblSmartRecordOffset.Name = "lblSmartRecordOffset"
		Me.lblSmartRecordOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSmartRecordOffset.Size = New System.Drawing.Size(43, 27)
		Me.lblSmartRecordOffset.TabIndex = 51
		Me.lblSmartRecordOffset.Text = "Record Offset"
		Me.lblSmartRecordOffset.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frmHOB
		'
		Me.frmHOB.Controls.Add(Me.ButtonRetrieveHOBList)
		Me.frmHOB.Controls.Add(Me.txtVerifyHOBRestore)
		Me.frmHOB.Controls.Add(Me.cmdVerifyHOBRestore)
		Me.frmHOB.Controls.Add(Me.txtHOBState)
		Me.frmHOB.Controls.Add(Me.txtValidateBarker)
		Me.frmHOB.Controls.Add(Me.txtSaveHOBToRFResults)
		Me.frmHOB.Controls.Add(Me.txtSaveRFToHOBResults)
		Me.frmHOB.Controls.Add(Me.cmdHOBState)
		Me.frmHOB.Controls.Add(Me.cmdValidateBarker)
		Me.frmHOB.Controls.Add(Me.cmdRestoreRFFromHOB)
		Me.frmHOB.Controls.Add(Me.cmdSaveRFToHOB)
		Me.frmHOB.Location = New System.Drawing.Point(0, 186)
		Me.frmHOB.Name = "frmHOB"
		Me.frmHOB.Size = New System.Drawing.Size(204, 136)
		Me.frmHOB.TabIndex = 106
		Me.frmHOB.TabStop = False
		Me.frmHOB.Text = "HOB"
		'
		'ButtonRetrieveHOBList
		'
		Me.ButtonRetrieveHOBList.Location = New System.Drawing.Point(8, 111)
		Me.ButtonRetrieveHOBList.Name = "ButtonRetrieveHOBList"
		Me.ButtonRetrieveHOBList.Size = New System.Drawing.Size(120, 20)
		Me.ButtonRetrieveHOBList.TabIndex = 10
		Me.ButtonRetrieveHOBList.Text = "Retrieve HOB List"
		'
		'txtVerifyHOBRestore
		'
		Me.txtVerifyHOBRestore.Enabled = False
		Me.txtVerifyHOBRestore.Location = New System.Drawing.Point(135, 92)
		Me.txtVerifyHOBRestore.Name = "txtVerifyHOBRestore"
		Me.txtVerifyHOBRestore.Size = New System.Drawing.Size(56, 20)
		Me.txtVerifyHOBRestore.TabIndex = 9
		Me.txtVerifyHOBRestore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdVerifyHOBRestore
		'
		Me.cmdVerifyHOBRestore.Location = New System.Drawing.Point(8, 92)
		Me.cmdVerifyHOBRestore.Name = "cmdVerifyHOBRestore"
		Me.cmdVerifyHOBRestore.Size = New System.Drawing.Size(120, 20)
		Me.cmdVerifyHOBRestore.TabIndex = 8
		Me.cmdVerifyHOBRestore.Text = "Verify HOB Restore"
		'
		'txtHOBState
		'
		Me.txtHOBState.Enabled = False
		Me.txtHOBState.Location = New System.Drawing.Point(135, 73)
		Me.txtHOBState.Name = "txtHOBState"
		Me.txtHOBState.Size = New System.Drawing.Size(56, 20)
		Me.txtHOBState.TabIndex = 6
		Me.txtHOBState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtValidateBarker
		'
		Me.txtValidateBarker.Enabled = False
		Me.txtValidateBarker.Location = New System.Drawing.Point(135, 55)
		Me.txtValidateBarker.Name = "txtValidateBarker"
		Me.txtValidateBarker.Size = New System.Drawing.Size(56, 20)
		Me.txtValidateBarker.TabIndex = 4
		Me.txtValidateBarker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSaveHOBToRFResults
		'
		Me.txtSaveHOBToRFResults.Enabled = False
		Me.txtSaveHOBToRFResults.Location = New System.Drawing.Point(135, 35)
		Me.txtSaveHOBToRFResults.Name = "txtSaveHOBToRFResults"
		Me.txtSaveHOBToRFResults.Size = New System.Drawing.Size(56, 20)
		Me.txtSaveHOBToRFResults.TabIndex = 7
		Me.txtSaveHOBToRFResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSaveRFToHOBResults
		'
		Me.txtSaveRFToHOBResults.Enabled = False
		Me.txtSaveRFToHOBResults.Location = New System.Drawing.Point(135, 16)
		Me.txtSaveRFToHOBResults.Name = "txtSaveRFToHOBResults"
		Me.txtSaveRFToHOBResults.Size = New System.Drawing.Size(56, 20)
		Me.txtSaveRFToHOBResults.TabIndex = 1
		Me.txtSaveRFToHOBResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdHOBState
		'
		Me.cmdHOBState.Location = New System.Drawing.Point(8, 73)
		Me.cmdHOBState.Name = "cmdHOBState"
		Me.cmdHOBState.Size = New System.Drawing.Size(120, 20)
		Me.cmdHOBState.TabIndex = 5
		Me.cmdHOBState.Text = "HOB State"
		'
		'cmdValidateBarker
		'
		Me.cmdValidateBarker.Location = New System.Drawing.Point(8, 54)
		Me.cmdValidateBarker.Name = "cmdValidateBarker"
		Me.cmdValidateBarker.Size = New System.Drawing.Size(120, 20)
		Me.cmdValidateBarker.TabIndex = 3
		Me.cmdValidateBarker.Text = "Validate Barker"
		'
		'cmdRestoreRFFromHOB
		'
		Me.cmdRestoreRFFromHOB.Location = New System.Drawing.Point(8, 35)
		Me.cmdRestoreRFFromHOB.Name = "cmdRestoreRFFromHOB"
		Me.cmdRestoreRFFromHOB.Size = New System.Drawing.Size(120, 20)
		Me.cmdRestoreRFFromHOB.TabIndex = 2
		Me.cmdRestoreRFFromHOB.Text = "Restore RF from HOB"
		'
		'cmdSaveRFToHOB
		'
		Me.cmdSaveRFToHOB.Location = New System.Drawing.Point(8, 16)
		Me.cmdSaveRFToHOB.Name = "cmdSaveRFToHOB"
		Me.cmdSaveRFToHOB.Size = New System.Drawing.Size(120, 20)
		Me.cmdSaveRFToHOB.TabIndex = 0
		Me.cmdSaveRFToHOB.Text = "Save RF to HOB"
		'
		'frmPrefMode
		'
		Me.frmPrefMode.BackColor = System.Drawing.SystemColors.Control
		Me.frmPrefMode.Controls.Add(Me.cmdPrefModeGLOBAL)
		Me.frmPrefMode.Controls.Add(Me.cmdPrefModeGSM)
		Me.frmPrefMode.Controls.Add(Me.cmdPrefModeCDMA)
		Me.frmPrefMode.Controls.Add(Me.cmdPrefModeGet)
		Me.frmPrefMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmPrefMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPrefMode.Location = New System.Drawing.Point(533, 240)
		Me.frmPrefMode.Name = "frmPrefMode"
		Me.frmPrefMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPrefMode.Size = New System.Drawing.Size(84, 90)
		Me.frmPrefMode.TabIndex = 107
		Me.frmPrefMode.TabStop = False
		Me.frmPrefMode.Text = "MASWITCH"
		'
		'cmdPrefModeGLOBAL
		'
		Me.cmdPrefModeGLOBAL.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrefModeGLOBAL.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrefModeGLOBAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrefModeGLOBAL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrefModeGLOBAL.Location = New System.Drawing.Point(16, 68)
		Me.cmdPrefModeGLOBAL.Name = "cmdPrefModeGLOBAL"
		Me.cmdPrefModeGLOBAL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrefModeGLOBAL.Size = New System.Drawing.Size(58, 19)
		Me.cmdPrefModeGLOBAL.TabIndex = 51
		Me.cmdPrefModeGLOBAL.Text = "GLOBAL"
		Me.cmdPrefModeGLOBAL.UseVisualStyleBackColor = False
		'
		'cmdPrefModeGSM
		'
		Me.cmdPrefModeGSM.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrefModeGSM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrefModeGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrefModeGSM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrefModeGSM.Location = New System.Drawing.Point(16, 50)
		Me.cmdPrefModeGSM.Name = "cmdPrefModeGSM"
		Me.cmdPrefModeGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrefModeGSM.Size = New System.Drawing.Size(58, 19)
		Me.cmdPrefModeGSM.TabIndex = 50
		Me.cmdPrefModeGSM.Text = "GSM"
		Me.cmdPrefModeGSM.UseVisualStyleBackColor = False
		'
		'cmdPrefModeCDMA
		'
		Me.cmdPrefModeCDMA.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrefModeCDMA.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrefModeCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrefModeCDMA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrefModeCDMA.Location = New System.Drawing.Point(16, 32)
		Me.cmdPrefModeCDMA.Name = "cmdPrefModeCDMA"
		Me.cmdPrefModeCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrefModeCDMA.Size = New System.Drawing.Size(58, 19)
		Me.cmdPrefModeCDMA.TabIndex = 49
		Me.cmdPrefModeCDMA.Text = "CDMA"
		Me.cmdPrefModeCDMA.UseVisualStyleBackColor = False
		'
		'cmdPrefModeGet
		'
		Me.cmdPrefModeGet.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrefModeGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrefModeGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrefModeGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrefModeGet.Location = New System.Drawing.Point(16, 14)
		Me.cmdPrefModeGet.Name = "cmdPrefModeGet"
		Me.cmdPrefModeGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrefModeGet.Size = New System.Drawing.Size(58, 19)
		Me.cmdPrefModeGet.TabIndex = 48
		Me.cmdPrefModeGet.Text = "Get"
		Me.cmdPrefModeGet.UseVisualStyleBackColor = False
		'
		'frmTracActive
		'
		Me.frmTracActive.BackColor = System.Drawing.SystemColors.Control
		Me.frmTracActive.Controls.Add(Me.cmdTracActiveOfftoOn)
		Me.frmTracActive.Controls.Add(Me.cmdTracActiveSTtoOn)
		Me.frmTracActive.Controls.Add(Me.cmdTracActiveOfftoST)
		Me.frmTracActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTracActive.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTracActive.Location = New System.Drawing.Point(210, 227)
		Me.frmTracActive.Name = "frmTracActive"
		Me.frmTracActive.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTracActive.Size = New System.Drawing.Size(80, 72)
		Me.frmTracActive.TabIndex = 108
		Me.frmTracActive.TabStop = False
		Me.frmTracActive.Text = "TRAC_ACTIVE"
		'
		'cmdTracActiveOfftoOn
		'
		Me.cmdTracActiveOfftoOn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTracActiveOfftoOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTracActiveOfftoOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTracActiveOfftoOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTracActiveOfftoOn.Location = New System.Drawing.Point(8, 50)
		Me.cmdTracActiveOfftoOn.Name = "cmdTracActiveOfftoOn"
		Me.cmdTracActiveOfftoOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTracActiveOfftoOn.Size = New System.Drawing.Size(65, 19)
		Me.cmdTracActiveOfftoOn.TabIndex = 13
		Me.cmdTracActiveOfftoOn.Text = "Off to On"
		Me.cmdTracActiveOfftoOn.UseVisualStyleBackColor = False
		'
		'cmdTracActiveSTtoOn
		'
		Me.cmdTracActiveSTtoOn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTracActiveSTtoOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTracActiveSTtoOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTracActiveSTtoOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTracActiveSTtoOn.Location = New System.Drawing.Point(8, 32)
		Me.cmdTracActiveSTtoOn.Name = "cmdTracActiveSTtoOn"
		Me.cmdTracActiveSTtoOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTracActiveSTtoOn.Size = New System.Drawing.Size(65, 19)
		Me.cmdTracActiveSTtoOn.TabIndex = 14
		Me.cmdTracActiveSTtoOn.Text = "ST to On"
		Me.cmdTracActiveSTtoOn.UseVisualStyleBackColor = False
		'
		'cmdTracActiveOfftoST
		'
		Me.cmdTracActiveOfftoST.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTracActiveOfftoST.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTracActiveOfftoST.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTracActiveOfftoST.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTracActiveOfftoST.Location = New System.Drawing.Point(8, 14)
		Me.cmdTracActiveOfftoST.Name = "cmdTracActiveOfftoST"
		Me.cmdTracActiveOfftoST.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTracActiveOfftoST.Size = New System.Drawing.Size(65, 19)
		Me.cmdTracActiveOfftoST.TabIndex = 15
		Me.cmdTracActiveOfftoST.Text = "Off to ST"
		Me.cmdTracActiveOfftoST.UseVisualStyleBackColor = False
		'
		'frmTracEncKey
		'
		Me.frmTracEncKey.BackColor = System.Drawing.SystemColors.Control
		Me.frmTracEncKey.Controls.Add(Me.txtTracEncKey)
		Me.frmTracEncKey.Controls.Add(Me.cmdTracEncKeySet)
		Me.frmTracEncKey.Controls.Add(Me.cmdTracEncKeyGet)
		Me.frmTracEncKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTracEncKey.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTracEncKey.Location = New System.Drawing.Point(323, 248)
		Me.frmTracEncKey.Name = "frmTracEncKey"
		Me.frmTracEncKey.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTracEncKey.Size = New System.Drawing.Size(128, 72)
		Me.frmTracEncKey.TabIndex = 109
		Me.frmTracEncKey.TabStop = False
		Me.frmTracEncKey.Text = "TRAC_ENC_KEY"
		'
		'txtTracEncKey
		'
		Me.txtTracEncKey.Location = New System.Drawing.Point(8, 40)
		Me.txtTracEncKey.MaxLength = 64
		Me.txtTracEncKey.Name = "txtTracEncKey"
		Me.txtTracEncKey.Size = New System.Drawing.Size(112, 18)
		Me.txtTracEncKey.TabIndex = 16
		Me.txtTracEncKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdTracEncKeySet
		'
		Me.cmdTracEncKeySet.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTracEncKeySet.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTracEncKeySet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTracEncKeySet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTracEncKeySet.Location = New System.Drawing.Point(80, 16)
		Me.cmdTracEncKeySet.Name = "cmdTracEncKeySet"
		Me.cmdTracEncKeySet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTracEncKeySet.Size = New System.Drawing.Size(40, 19)
		Me.cmdTracEncKeySet.TabIndex = 14
		Me.cmdTracEncKeySet.Text = "Set"
		Me.cmdTracEncKeySet.UseVisualStyleBackColor = False
		'
		'cmdTracEncKeyGet
		'
		Me.cmdTracEncKeyGet.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTracEncKeyGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTracEncKeyGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTracEncKeyGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTracEncKeyGet.Location = New System.Drawing.Point(8, 16)
		Me.cmdTracEncKeyGet.Name = "cmdTracEncKeyGet"
		Me.cmdTracEncKeyGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTracEncKeyGet.Size = New System.Drawing.Size(40, 19)
		Me.cmdTracEncKeyGet.TabIndex = 15
		Me.cmdTracEncKeyGet.Text = "Get"
		Me.cmdTracEncKeyGet.UseVisualStyleBackColor = False
		'
		'frmTRACRPC
		'
		Me.frmTRACRPC.BackColor = System.Drawing.SystemColors.Control
		Me.frmTRACRPC.Controls.Add(Me.cmdTracRPCProduction)
		Me.frmTRACRPC.Controls.Add(Me.cmdTracRPCTesting)
		Me.frmTRACRPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTRACRPC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTRACRPC.Location = New System.Drawing.Point(452, 248)
		Me.frmTRACRPC.Name = "frmTRACRPC"
		Me.frmTRACRPC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTRACRPC.Size = New System.Drawing.Size(80, 72)
		Me.frmTRACRPC.TabIndex = 110
		Me.frmTRACRPC.TabStop = False
		Me.frmTRACRPC.Text = "TRAC_RPC"
		'
		'cmdTracRPCProduction
		'
		Me.cmdTracRPCProduction.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTracRPCProduction.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTracRPCProduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTracRPCProduction.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTracRPCProduction.Location = New System.Drawing.Point(16, 34)
		Me.cmdTracRPCProduction.Name = "cmdTracRPCProduction"
		Me.cmdTracRPCProduction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTracRPCProduction.Size = New System.Drawing.Size(40, 19)
		Me.cmdTracRPCProduction.TabIndex = 14
		Me.cmdTracRPCProduction.Text = "Prod"
		Me.cmdTracRPCProduction.UseVisualStyleBackColor = False
		'
		'cmdTracRPCTesting
		'
		Me.cmdTracRPCTesting.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTracRPCTesting.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTracRPCTesting.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTracRPCTesting.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTracRPCTesting.Location = New System.Drawing.Point(16, 16)
		Me.cmdTracRPCTesting.Name = "cmdTracRPCTesting"
		Me.cmdTracRPCTesting.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTracRPCTesting.Size = New System.Drawing.Size(40, 19)
		Me.cmdTracRPCTesting.TabIndex = 15
		Me.cmdTracRPCTesting.Text = "Test"
		Me.cmdTracRPCTesting.UseVisualStyleBackColor = False
		'
		'GroupBoxHSUSB
		'
		Me.GroupBoxHSUSB.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxHSUSB.Controls.Add(Me.ButtonHSUSB)
		Me.GroupBoxHSUSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxHSUSB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxHSUSB.Location = New System.Drawing.Point(210, 184)
		Me.GroupBoxHSUSB.Name = "GroupBoxHSUSB"
		Me.GroupBoxHSUSB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxHSUSB.Size = New System.Drawing.Size(80, 43)
		Me.GroupBoxHSUSB.TabIndex = 111
		Me.GroupBoxHSUSB.TabStop = False
		Me.GroupBoxHSUSB.Text = "HS_USB"
		'
		'ButtonHSUSB
		'
		Me.ButtonHSUSB.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonHSUSB.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonHSUSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonHSUSB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonHSUSB.Location = New System.Drawing.Point(9, 16)
		Me.ButtonHSUSB.Name = "ButtonHSUSB"
		Me.ButtonHSUSB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonHSUSB.Size = New System.Drawing.Size(58, 19)
		Me.ButtonHSUSB.TabIndex = 15
		Me.ButtonHSUSB.Text = "Execute"
		Me.ButtonHSUSB.UseVisualStyleBackColor = False
		'
		'frmINVM
		'
		Me.frmINVM.BackColor = System.Drawing.SystemColors.Control
		Me.frmINVM.Controls.Add(Me.cmdINVMReset)
		Me.frmINVM.Controls.Add(Me.cmdINVMClear)
		Me.frmINVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmINVM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmINVM.Location = New System.Drawing.Point(210, 298)
		Me.frmINVM.Name = "frmINVM"
		Me.frmINVM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmINVM.Size = New System.Drawing.Size(104, 56)
		Me.frmINVM.TabIndex = 112
		Me.frmINVM.TabStop = False
		Me.frmINVM.Text = "INVM"
		'
		'cmdINVMReset
		'
		Me.cmdINVMReset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINVMReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINVMReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINVMReset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINVMReset.Location = New System.Drawing.Point(8, 34)
		Me.cmdINVMReset.Name = "cmdINVMReset"
		Me.cmdINVMReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINVMReset.Size = New System.Drawing.Size(87, 19)
		Me.cmdINVMReset.TabIndex = 74
		Me.cmdINVMReset.Text = "Master RESET"
		Me.cmdINVMReset.UseVisualStyleBackColor = False
		'
		'cmdINVMClear
		'
		Me.cmdINVMClear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINVMClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINVMClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINVMClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINVMClear.Location = New System.Drawing.Point(8, 15)
		Me.cmdINVMClear.Name = "cmdINVMClear"
		Me.cmdINVMClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINVMClear.Size = New System.Drawing.Size(87, 19)
		Me.cmdINVMClear.TabIndex = 75
		Me.cmdINVMClear.Text = "Master CLEAR"
		Me.cmdINVMClear.UseVisualStyleBackColor = False
		'
		'FormCDMA1X_P2K2
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 503)
		Me.Controls.Add(Me.frmINVM)
		Me.Controls.Add(Me.GroupBoxHSUSB)
		Me.Controls.Add(Me.frmTRACRPC)
		Me.Controls.Add(Me.frmTracEncKey)
		Me.Controls.Add(Me.frmTracActive)
		Me.Controls.Add(Me.frmPrefMode)
		Me.Controls.Add(Me.frmHOB)
		Me.Controls.Add(Me.frmFlexSwitch)
		Me.Controls.Add(Me.frmFactoryByte)
		Me.Controls.Add(Me.frmSmartcard)
		Me.Controls.Add(Me.frmI2C)
		Me.Controls.Add(Me.frmAutoCycle)
		Me.Controls.Add(Me.frmTstCamera)
		Me.Controls.Add(Me.frmTST_MMC)
		Me.Controls.Add(Me.frmBT)
		Me.Controls.Add(Me.frmLongStat)
		Me.Controls.Add(Me.frmSBSDY_LCK)
		Me.Controls.Add(Me.frmWR_PBK)
		Me.Controls.Add(Me.frmFSAC)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "FormCDMA1X_P2K2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form1"
		Me.frmI2C.ResumeLayout(False)
		Me.frmI2C.PerformLayout()
		Me.frmAutoCycle.ResumeLayout(False)
		Me.frmAutoCycle.PerformLayout()
		Me.frmTstCamera.ResumeLayout(False)
		Me.frmTstCamera.PerformLayout()
		Me.frmTST_MMC.ResumeLayout(False)
		Me.frmTST_MMC.PerformLayout()
		Me.frmBT.ResumeLayout(False)
		Me.frmBT.PerformLayout()
		Me.frmLongStat.ResumeLayout(False)
		Me.frmLongStat.PerformLayout()
		Me.frmSBSDY_LCK.ResumeLayout(False)
		Me.frmSBSDY_LCK.PerformLayout()
		Me.frmWR_PBK.ResumeLayout(False)
		Me.frmWR_PBK.PerformLayout()
		Me.frmFactoryByte.ResumeLayout(False)
		Me.frmFSAC.ResumeLayout(False)
		Me.frmFSAC.PerformLayout()
		Me.frmFlexSwitch.ResumeLayout(False)
		Me.frmSmartcard.ResumeLayout(False)
		Me.frmSmartcard.PerformLayout()
		Me.frmHOB.ResumeLayout(False)
		Me.frmHOB.PerformLayout()
		Me.frmPrefMode.ResumeLayout(False)
		Me.frmTracActive.ResumeLayout(False)
		Me.frmTracEncKey.ResumeLayout(False)
		Me.frmTracEncKey.PerformLayout()
		Me.frmTRACRPC.ResumeLayout(False)
		Me.GroupBoxHSUSB.ResumeLayout(False)
		Me.frmINVM.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
