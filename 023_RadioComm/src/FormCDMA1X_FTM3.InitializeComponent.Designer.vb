Partial Class FormCDMA1X_FTM3
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmCAGCRX = New System.Windows.Forms.GroupBox
        Me.txtCAGCRX = New System.Windows.Forms.TextBox
        Me.cmdGetCAGCRX = New System.Windows.Forms.Button
        Me.frmPDM = New System.Windows.Forms.GroupBox
        Me.frmTRKLo = New System.Windows.Forms.GroupBox
        Me.lblTRKLoMax = New System.Windows.Forms.Label
        Me.lblTRKLoMin = New System.Windows.Forms.Label
        Me.TrackBarTRKLo = New System.Windows.Forms.TrackBar
        Me.UpDownSetTRKLo = New System.Windows.Forms.NumericUpDown
        Me.cmdSetTRKLo = New System.Windows.Forms.Button
        Me.frmLNARange = New System.Windows.Forms.GroupBox
        Me.comboLNARange = New System.Windows.Forms.ComboBox
        Me.cmdSetLNARange = New System.Windows.Forms.Button
        Me.frmTxOnOff = New System.Windows.Forms.GroupBox
        Me.cmdTXOff = New System.Windows.Forms.Button
        Me.cmdTXOn = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdSetTxCont = New System.Windows.Forms.Button
        Me.comboSetTxCont = New System.Windows.Forms.ComboBox
        Me.lblTxDataSourceCont = New System.Windows.Forms.Label
        Me.frmSetTxCont = New System.Windows.Forms.GroupBox
        Me.txtFile = New System.Windows.Forms.TextBox
        Me.cmdBrowseFile = New System.Windows.Forms.Button
        Me.cmdSetPAProfile = New System.Windows.Forms.Button
        Me.lblPAprofile = New System.Windows.Forms.Label
        Me.frmSetPAProfile = New System.Windows.Forms.GroupBox
        Me.txtBurstLength = New System.Windows.Forms.TextBox
        Me.txtGBBitTrail = New System.Windows.Forms.TextBox
        Me.txtGBBitLead = New System.Windows.Forms.TextBox
        Me.txtOSRate = New System.Windows.Forms.TextBox
        Me.chkGBBitPol = New System.Windows.Forms.CheckBox
        Me.chkSpectralInversion = New System.Windows.Forms.CheckBox
        Me.chkIQSel = New System.Windows.Forms.CheckBox
        Me.chkUseRotator = New System.Windows.Forms.CheckBox
        Me.chkContModulatorEnable = New System.Windows.Forms.CheckBox
        Me.cmdConfigMod = New System.Windows.Forms.Button
        Me.txtGDBitBursts = New System.Windows.Forms.TextBox
        Me.lblBurstLength = New System.Windows.Forms.Label
        Me.lblGBBitTrail = New System.Windows.Forms.Label
        Me.lblGBBitLead = New System.Windows.Forms.Label
        Me.lblOSRate = New System.Windows.Forms.Label
        Me.lblGDBitBursts = New System.Windows.Forms.Label
        Me.frmConfigModulator = New System.Windows.Forms.GroupBox
        Me.txtPADacInput = New System.Windows.Forms.TextBox
        Me.cmdSetPADacInput = New System.Windows.Forms.Button
        Me.lblDacInput = New System.Windows.Forms.Label
        Me.frmSetPADacInput = New System.Windows.Forms.GroupBox
        Me.cmdSetPAStopLevel = New System.Windows.Forms.Button
        Me.txtStopPADelta = New System.Windows.Forms.TextBox
        Me.lblStopPADelta = New System.Windows.Forms.Label
        Me.frmSetPAStopDelta = New System.Windows.Forms.GroupBox
        Me.txtStartPADelta = New System.Windows.Forms.TextBox
        Me.cmdSetPAStartLevel = New System.Windows.Forms.Button
        Me.lblStartPADelta = New System.Windows.Forms.Label
        Me.frmSetPAStartDelta = New System.Windows.Forms.GroupBox
        Me.cmdSetTxLevel = New System.Windows.Forms.Button
        Me.comboSetTxLevel = New System.Windows.Forms.ComboBox
        Me.frmSetTxLevel = New System.Windows.Forms.GroupBox
        Me.txtRxSlot = New System.Windows.Forms.TextBox
        Me.cmdSetRxBurst = New System.Windows.Forms.Button
        Me.comboSetRxBurst = New System.Windows.Forms.ComboBox
        Me.lblRxFunction = New System.Windows.Forms.Label
        Me.lblRxSlot = New System.Windows.Forms.Label
        Me.frmSetRxBurst = New System.Windows.Forms.GroupBox
        Me.txtTxTSCIndex = New System.Windows.Forms.TextBox
        Me.comboSetTxBurst = New System.Windows.Forms.ComboBox
        Me.cmdSetTxBurst = New System.Windows.Forms.Button
        Me.lblTxTSCIndex = New System.Windows.Forms.Label
        Me.lblTxDataSource = New System.Windows.Forms.Label
        Me.frmSetTxBurst = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxGetIM2GM = New System.Windows.Forms.TextBox
        Me.TextBoxGetIM2Q = New System.Windows.Forms.TextBox
        Me.ButtonGetIM2 = New System.Windows.Forms.Button
        Me.TextBoxGetIM2I = New System.Windows.Forms.TextBox
        Me.txtTxDuration = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ButtonSetRxCont = New System.Windows.Forms.Button
        Me.ComboBoxSetRxCont = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxTxSweepCalDacStart = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxTxSweepCalDacStep = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxTxSweepCalDacStop = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBoxSetTxFrameMatrixMCS = New System.Windows.Forms.ComboBox
        Me.ComboBoxSetTxFrameMatrixActiveSlot = New System.Windows.Forms.ComboBox
        Me.TextBoxSetTxFrameMatrixPowerLevel = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxSetTxFrameMatrixSlot = New System.Windows.Forms.TextBox
        Me.ButtonSetTxFrameMatrix = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBoxRXGainRangeCalNumBursttoAvg = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxRXGainRangeCalRangeBitmask = New System.Windows.Forms.TextBox
        Me.ButtonRXGainRangeCal = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.RichTextBoxRXGainRangeCal = New System.Windows.Forms.RichTextBox
        Me.RadioButtonRXGainRangeCalToggleRxOff = New System.Windows.Forms.RadioButton
        Me.RadioButtonRXGainRangeCalToggleRxOn = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.frmCAGCRX.SuspendLayout()
        Me.frmPDM.SuspendLayout()
        Me.frmTRKLo.SuspendLayout()
        Me.frmLNARange.SuspendLayout()
        Me.frmTxOnOff.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.frmSetTxCont.SuspendLayout()
        Me.frmSetPAProfile.SuspendLayout()
        Me.frmConfigModulator.SuspendLayout()
        Me.frmSetPADacInput.SuspendLayout()
        Me.frmSetPAStopDelta.SuspendLayout()
        Me.frmSetPAStartDelta.SuspendLayout()
        Me.frmSetTxLevel.SuspendLayout()
        Me.frmSetRxBurst.SuspendLayout()
        Me.frmSetTxBurst.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        Me.frmCAGCRX.Controls.Add(Me.txtCAGCRX)
        Me.frmCAGCRX.Controls.Add(Me.cmdGetCAGCRX)
        Me.frmCAGCRX.Location = New System.Drawing.Point(4, 4)
        Me.frmCAGCRX.Name = "frmCAGCRX"
        Me.frmCAGCRX.Size = New System.Drawing.Size(260, 80)
        Me.frmCAGCRX.TabIndex = 0
        Me.frmCAGCRX.Text = "GET_RX_AGC"
        Me.txtCAGCRX.Location = New System.Drawing.Point(64, 32)
        Me.txtCAGCRX.Name = "txtCAGCRX"
        Me.txtCAGCRX.Size = New System.Drawing.Size(51, 20)
        Me.txtCAGCRX.TabIndex = 1
        Me.txtCAGCRX.Text = ""
        Me.cmdGetCAGCRX.Location = New System.Drawing.Point(16, 24)
        Me.cmdGetCAGCRX.Name = "cmdGetCAGCRX"
        Me.cmdGetCAGCRX.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetCAGCRX.TabIndex = 2
        Me.cmdGetCAGCRX.Text = "Get"
        Me.frmPDM.Controls.Add(Me.frmTRKLo)
        Me.frmPDM.Location = New System.Drawing.Point(274, 4)
        Me.frmPDM.Name = "frmPDM"
        Me.frmPDM.Size = New System.Drawing.Size(260, 231)
        Me.frmPDM.TabIndex = 3
        Me.frmPDM.Text = "SET_PDM"
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMax)
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMin)
        Me.frmTRKLo.Controls.Add(Me.TrackBarTRKLo)
        Me.frmTRKLo.Controls.Add(Me.UpDownSetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.cmdSetTRKLo)
        Me.frmTRKLo.Location = New System.Drawing.Point(72, 16)
        Me.frmTRKLo.Name = "frmTRKLo"
        Me.frmTRKLo.Size = New System.Drawing.Size(65, 207)
        Me.frmTRKLo.TabIndex = 4
        Me.frmTRKLo.Text = "TRK_LO"
        Me.lblTRKLoMax.Location = New System.Drawing.Point(33, 16)
        Me.lblTRKLoMax.Name = "lblTRKLoMax"
        Me.lblTRKLoMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMax.TabIndex = 5
        Me.lblTRKLoMax.Text = "511"
        Me.lblTRKLoMin.Location = New System.Drawing.Point(33, 64)
        Me.lblTRKLoMin.Name = "lblTRKLoMin"
        Me.lblTRKLoMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMin.TabIndex = 6
        Me.lblTRKLoMin.Text = "0"
        Me.TrackBarTRKLo.Maximum = 511
        Me.TrackBarTRKLo.Value = 256
        Me.TrackBarTRKLo.TickFrequency = 15
        Me.TrackBarTRKLo.Location = New System.Drawing.Point(8, 15)
        Me.TrackBarTRKLo.Name = "TrackBarTRKLo"
        Me.TrackBarTRKLo.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTRKLo.TabIndex = 7
        Me.UpDownSetTRKLo.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTRKLo.Value = New Decimal(New Integer() {256, 0, 0, 0})
        Me.UpDownSetTRKLo.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTRKLo.Name = "UpDownSetTRKLo"
        Me.UpDownSetTRKLo.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTRKLo.TabIndex = 8
        Me.cmdSetTRKLo.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTRKLo.Name = "cmdSetTRKLo"
        Me.cmdSetTRKLo.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTRKLo.TabIndex = 9
        Me.cmdSetTRKLo.Text = "Set"
        Me.frmLNARange.Controls.Add(Me.comboLNARange)
        Me.frmLNARange.Controls.Add(Me.cmdSetLNARange)
        Me.frmLNARange.Location = New System.Drawing.Point(544, 4)
        Me.frmLNARange.Name = "frmLNARange"
        Me.frmLNARange.Size = New System.Drawing.Size(260, 67)
        Me.frmLNARange.TabIndex = 10
        Me.frmLNARange.Text = "SET_LNA_RANGE"
        Me.comboLNARange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLNARange.Items.AddRange(New Object() {"LNA_R0", "LNA_R1", "LNA_R2", "LNA_R3", "LNA_R4"})
        Me.comboLNARange.Location = New System.Drawing.Point(5, 16)
        Me.comboLNARange.Name = "comboLNARange"
        Me.comboLNARange.Size = New System.Drawing.Size(120, 21)
        Me.comboLNARange.TabIndex = 11
        Me.comboLNARange.Text = "LNA Range"
        Me.cmdSetLNARange.Location = New System.Drawing.Point(48, 40)
        Me.cmdSetLNARange.Name = "cmdSetLNARange"
        Me.cmdSetLNARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetLNARange.TabIndex = 12
        Me.cmdSetLNARange.Text = "Set"
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOff)
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOn)
        Me.frmTxOnOff.Location = New System.Drawing.Point(814, 4)
        Me.frmTxOnOff.Name = "frmTxOnOff"
        Me.frmTxOnOff.Size = New System.Drawing.Size(260, 64)
        Me.frmTxOnOff.TabIndex = 13
        Me.frmTxOnOff.Text = "SET_TX"
        Me.cmdTXOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdTXOff.Name = "cmdTXOff"
        Me.cmdTXOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOff.TabIndex = 14
        Me.cmdTXOff.Text = "OFF"
        Me.cmdTXOn.Location = New System.Drawing.Point(8, 16)
        Me.cmdTXOn.Name = "cmdTXOn"
        Me.cmdTXOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOn.TabIndex = 15
        Me.cmdTXOn.Text = "ON"
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "2:"
        Me.Label1.Location = New System.Drawing.Point(114, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "1:"
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxGetIM2GM)
        Me.GroupBox1.Controls.Add(Me.TextBoxGetIM2Q)
        Me.GroupBox1.Controls.Add(Me.ButtonGetIM2)
        Me.GroupBox1.Controls.Add(Me.TextBoxGetIM2I)
        Me.GroupBox1.Controls.Add(Me.txtTxDuration)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 241)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 147)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.Text = "1"
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 394)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 49)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.Text = "2"
        Me.GroupBox3.Controls.Add(Me.TextBoxTxSweepCalDacStart)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBoxTxSweepCalDacStep)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBoxTxSweepCalDacStop)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 449)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 124)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.Text = "3"
        Me.cmdSetTxCont.Location = New System.Drawing.Point(8, 18)
        Me.cmdSetTxCont.Name = "cmdSetTxCont"
        Me.cmdSetTxCont.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTxCont.TabIndex = 21
        Me.cmdSetTxCont.Text = "Set Tx Cont"
        Me.comboSetTxCont.Location = New System.Drawing.Point(114, 18)
        Me.comboSetTxCont.Name = "comboSetTxCont"
        Me.comboSetTxCont.Size = New System.Drawing.Size(120, 21)
        Me.comboSetTxCont.TabIndex = 22
        Me.lblTxDataSourceCont.Location = New System.Drawing.Point(4, 1138)
        Me.lblTxDataSourceCont.Name = "lblTxDataSourceCont"
        Me.lblTxDataSourceCont.Size = New System.Drawing.Size(100, 17)
        Me.lblTxDataSourceCont.TabIndex = 23
        Me.lblTxDataSourceCont.Text = "Tx Data Source Cont:"
        Me.frmSetTxCont.Controls.Add(Me.cmdSetTxCont)
        Me.frmSetTxCont.Controls.Add(Me.comboSetTxCont)
        Me.frmSetTxCont.Controls.Add(Me.txtFile)
        Me.frmSetTxCont.Controls.Add(Me.cmdBrowseFile)
        Me.frmSetTxCont.Controls.Add(Me.lblPAprofile)
        Me.frmSetTxCont.Controls.Add(Me.ComboBoxSetTxFrameMatrixMCS)
        Me.frmSetTxCont.Controls.Add(Me.ComboBoxSetTxFrameMatrixActiveSlot)
        Me.frmSetTxCont.Controls.Add(Me.TextBoxSetTxFrameMatrixPowerLevel)
        Me.frmSetTxCont.Controls.Add(Me.TextBoxSetTxFrameMatrixSlot)
        Me.frmSetTxCont.Controls.Add(Me.ButtonSetTxFrameMatrix)
        Me.frmSetTxCont.Location = New System.Drawing.Point(4, 579)
        Me.frmSetTxCont.Name = "frmSetTxCont"
        Me.frmSetTxCont.Size = New System.Drawing.Size(260, 161)
        Me.frmSetTxCont.TabIndex = 24
        Me.frmSetTxCont.Text = "Set Tx Cont"
        Me.txtFile.Location = New System.Drawing.Point(8, 47)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(100, 20)
        Me.txtFile.TabIndex = 25
        Me.cmdBrowseFile.Location = New System.Drawing.Point(114, 47)
        Me.cmdBrowseFile.Name = "cmdBrowseFile"
        Me.cmdBrowseFile.Size = New System.Drawing.Size(100, 23)
        Me.cmdBrowseFile.TabIndex = 26
        Me.cmdBrowseFile.Text = "Browse File"
        Me.cmdSetPAProfile.Location = New System.Drawing.Point(8, 18)
        Me.cmdSetPAProfile.Name = "cmdSetPAProfile"
        Me.cmdSetPAProfile.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetPAProfile.TabIndex = 27
        Me.cmdSetPAProfile.Text = "Set PAProfile"
        Me.lblPAprofile.Location = New System.Drawing.Point(8, 76)
        Me.lblPAprofile.Name = "lblPAprofile"
        Me.lblPAprofile.Size = New System.Drawing.Size(100, 17)
        Me.lblPAprofile.TabIndex = 28
        Me.lblPAprofile.Text = "PAprofile:"
        Me.frmSetPAProfile.Controls.Add(Me.cmdSetPAProfile)
        Me.frmSetPAProfile.Controls.Add(Me.txtBurstLength)
        Me.frmSetPAProfile.Controls.Add(Me.txtGBBitTrail)
        Me.frmSetPAProfile.Controls.Add(Me.txtGBBitLead)
        Me.frmSetPAProfile.Controls.Add(Me.txtOSRate)
        Me.frmSetPAProfile.Controls.Add(Me.chkGBBitPol)
        Me.frmSetPAProfile.Controls.Add(Me.chkSpectralInversion)
        Me.frmSetPAProfile.Controls.Add(Me.chkIQSel)
        Me.frmSetPAProfile.Controls.Add(Me.chkUseRotator)
        Me.frmSetPAProfile.Controls.Add(Me.chkContModulatorEnable)
        Me.frmSetPAProfile.Controls.Add(Me.txtGDBitBursts)
        Me.frmSetPAProfile.Controls.Add(Me.lblBurstLength)
        Me.frmSetPAProfile.Controls.Add(Me.lblGBBitTrail)
        Me.frmSetPAProfile.Controls.Add(Me.lblGBBitLead)
        Me.frmSetPAProfile.Controls.Add(Me.lblOSRate)
        Me.frmSetPAProfile.Controls.Add(Me.lblGDBitBursts)
        Me.frmSetPAProfile.Location = New System.Drawing.Point(274, 579)
        Me.frmSetPAProfile.Name = "frmSetPAProfile"
        Me.frmSetPAProfile.Size = New System.Drawing.Size(260, 274)
        Me.frmSetPAProfile.TabIndex = 29
        Me.frmSetPAProfile.Text = "Set PAProfile"
        Me.txtBurstLength.Location = New System.Drawing.Point(114, 18)
        Me.txtBurstLength.Name = "txtBurstLength"
        Me.txtBurstLength.Size = New System.Drawing.Size(100, 20)
        Me.txtBurstLength.TabIndex = 30
        Me.txtGBBitTrail.Location = New System.Drawing.Point(8, 47)
        Me.txtGBBitTrail.Name = "txtGBBitTrail"
        Me.txtGBBitTrail.Size = New System.Drawing.Size(100, 20)
        Me.txtGBBitTrail.TabIndex = 31
        Me.txtGBBitLead.Location = New System.Drawing.Point(114, 47)
        Me.txtGBBitLead.Name = "txtGBBitLead"
        Me.txtGBBitLead.Size = New System.Drawing.Size(100, 20)
        Me.txtGBBitLead.TabIndex = 32
        Me.txtOSRate.Location = New System.Drawing.Point(8, 73)
        Me.txtOSRate.Name = "txtOSRate"
        Me.txtOSRate.Size = New System.Drawing.Size(100, 20)
        Me.txtOSRate.TabIndex = 33
        Me.chkGBBitPol.Location = New System.Drawing.Point(114, 73)
        Me.chkGBBitPol.Name = "chkGBBitPol"
        Me.chkGBBitPol.Size = New System.Drawing.Size(120, 20)
        Me.chkGBBitPol.TabIndex = 34
        Me.chkGBBitPol.Text = "GBBit Pol"
        Me.chkSpectralInversion.Location = New System.Drawing.Point(8, 99)
        Me.chkSpectralInversion.Name = "chkSpectralInversion"
        Me.chkSpectralInversion.Size = New System.Drawing.Size(120, 20)
        Me.chkSpectralInversion.TabIndex = 35
        Me.chkSpectralInversion.Text = "Spectral Inversion"
        Me.chkIQSel.Location = New System.Drawing.Point(8, 125)
        Me.chkIQSel.Name = "chkIQSel"
        Me.chkIQSel.Size = New System.Drawing.Size(120, 20)
        Me.chkIQSel.TabIndex = 36
        Me.chkIQSel.Text = "IQSel"
        Me.chkUseRotator.Location = New System.Drawing.Point(8, 151)
        Me.chkUseRotator.Name = "chkUseRotator"
        Me.chkUseRotator.Size = New System.Drawing.Size(120, 20)
        Me.chkUseRotator.TabIndex = 37
        Me.chkUseRotator.Text = "Use Rotator"
        Me.chkContModulatorEnable.Location = New System.Drawing.Point(8, 177)
        Me.chkContModulatorEnable.Name = "chkContModulatorEnable"
        Me.chkContModulatorEnable.Size = New System.Drawing.Size(120, 20)
        Me.chkContModulatorEnable.TabIndex = 38
        Me.chkContModulatorEnable.Text = "Cont Modulator Enable"
        Me.cmdConfigMod.Location = New System.Drawing.Point(8, 18)
        Me.cmdConfigMod.Name = "cmdConfigMod"
        Me.cmdConfigMod.Size = New System.Drawing.Size(100, 23)
        Me.cmdConfigMod.TabIndex = 39
        Me.cmdConfigMod.Text = "Config Mod"
        Me.txtGDBitBursts.Location = New System.Drawing.Point(134, 177)
        Me.txtGDBitBursts.Name = "txtGDBitBursts"
        Me.txtGDBitBursts.Size = New System.Drawing.Size(100, 20)
        Me.txtGDBitBursts.TabIndex = 40
        Me.lblBurstLength.Location = New System.Drawing.Point(8, 203)
        Me.lblBurstLength.Name = "lblBurstLength"
        Me.lblBurstLength.Size = New System.Drawing.Size(100, 17)
        Me.lblBurstLength.TabIndex = 41
        Me.lblBurstLength.Text = "Burst Length:"
        Me.lblGBBitTrail.Location = New System.Drawing.Point(114, 203)
        Me.lblGBBitTrail.Name = "lblGBBitTrail"
        Me.lblGBBitTrail.Size = New System.Drawing.Size(100, 17)
        Me.lblGBBitTrail.TabIndex = 42
        Me.lblGBBitTrail.Text = "GBBit Trail:"
        Me.lblGBBitLead.Location = New System.Drawing.Point(8, 226)
        Me.lblGBBitLead.Name = "lblGBBitLead"
        Me.lblGBBitLead.Size = New System.Drawing.Size(100, 17)
        Me.lblGBBitLead.TabIndex = 43
        Me.lblGBBitLead.Text = "GBBit Lead:"
        Me.lblOSRate.Location = New System.Drawing.Point(114, 226)
        Me.lblOSRate.Name = "lblOSRate"
        Me.lblOSRate.Size = New System.Drawing.Size(100, 17)
        Me.lblOSRate.TabIndex = 44
        Me.lblOSRate.Text = "OSRate:"
        Me.lblGDBitBursts.Location = New System.Drawing.Point(8, 249)
        Me.lblGDBitBursts.Name = "lblGDBitBursts"
        Me.lblGDBitBursts.Size = New System.Drawing.Size(100, 17)
        Me.lblGDBitBursts.TabIndex = 45
        Me.lblGDBitBursts.Text = "GDBit Bursts:"
        Me.frmConfigModulator.Controls.Add(Me.cmdConfigMod)
        Me.frmConfigModulator.Controls.Add(Me.txtPADacInput)
        Me.frmConfigModulator.Controls.Add(Me.lblDacInput)
        Me.frmConfigModulator.Location = New System.Drawing.Point(544, 579)
        Me.frmConfigModulator.Name = "frmConfigModulator"
        Me.frmConfigModulator.Size = New System.Drawing.Size(260, 72)
        Me.frmConfigModulator.TabIndex = 46
        Me.frmConfigModulator.Text = "Config Modulator"
        Me.txtPADacInput.Location = New System.Drawing.Point(114, 18)
        Me.txtPADacInput.Name = "txtPADacInput"
        Me.txtPADacInput.Size = New System.Drawing.Size(100, 20)
        Me.txtPADacInput.TabIndex = 47
        Me.cmdSetPADacInput.Location = New System.Drawing.Point(8, 18)
        Me.cmdSetPADacInput.Name = "cmdSetPADacInput"
        Me.cmdSetPADacInput.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetPADacInput.TabIndex = 48
        Me.cmdSetPADacInput.Text = "Set PADac Input"
        Me.lblDacInput.Location = New System.Drawing.Point(8, 47)
        Me.lblDacInput.Name = "lblDacInput"
        Me.lblDacInput.Size = New System.Drawing.Size(100, 17)
        Me.lblDacInput.TabIndex = 49
        Me.lblDacInput.Text = "Dac Input:"
        Me.frmSetPADacInput.Controls.Add(Me.cmdSetPADacInput)
        Me.frmSetPADacInput.Controls.Add(Me.txtStopPADelta)
        Me.frmSetPADacInput.Controls.Add(Me.lblStopPADelta)
        Me.frmSetPADacInput.Location = New System.Drawing.Point(814, 579)
        Me.frmSetPADacInput.Name = "frmSetPADacInput"
        Me.frmSetPADacInput.Size = New System.Drawing.Size(260, 72)
        Me.frmSetPADacInput.TabIndex = 50
        Me.frmSetPADacInput.Text = "Set PADac Input"
        Me.cmdSetPAStopLevel.Location = New System.Drawing.Point(8, 18)
        Me.cmdSetPAStopLevel.Name = "cmdSetPAStopLevel"
        Me.cmdSetPAStopLevel.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetPAStopLevel.TabIndex = 51
        Me.cmdSetPAStopLevel.Text = "Set PAStop Level"
        Me.txtStopPADelta.Location = New System.Drawing.Point(114, 18)
        Me.txtStopPADelta.Name = "txtStopPADelta"
        Me.txtStopPADelta.Size = New System.Drawing.Size(100, 20)
        Me.txtStopPADelta.TabIndex = 52
        Me.lblStopPADelta.Location = New System.Drawing.Point(8, 47)
        Me.lblStopPADelta.Name = "lblStopPADelta"
        Me.lblStopPADelta.Size = New System.Drawing.Size(100, 17)
        Me.lblStopPADelta.TabIndex = 53
        Me.lblStopPADelta.Text = "Stop PADelta:"
        Me.frmSetPAStopDelta.Controls.Add(Me.cmdSetPAStopLevel)
        Me.frmSetPAStopDelta.Controls.Add(Me.txtStartPADelta)
        Me.frmSetPAStopDelta.Controls.Add(Me.lblStartPADelta)
        Me.frmSetPAStopDelta.Location = New System.Drawing.Point(544, 657)
        Me.frmSetPAStopDelta.Name = "frmSetPAStopDelta"
        Me.frmSetPAStopDelta.Size = New System.Drawing.Size(260, 72)
        Me.frmSetPAStopDelta.TabIndex = 54
        Me.frmSetPAStopDelta.Text = "Set PAStop Delta"
        Me.txtStartPADelta.Location = New System.Drawing.Point(114, 18)
        Me.txtStartPADelta.Name = "txtStartPADelta"
        Me.txtStartPADelta.Size = New System.Drawing.Size(100, 20)
        Me.txtStartPADelta.TabIndex = 55
        Me.cmdSetPAStartLevel.Location = New System.Drawing.Point(8, 18)
        Me.cmdSetPAStartLevel.Name = "cmdSetPAStartLevel"
        Me.cmdSetPAStartLevel.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetPAStartLevel.TabIndex = 56
        Me.cmdSetPAStartLevel.Text = "Set PAStart Level"
        Me.lblStartPADelta.Location = New System.Drawing.Point(8, 47)
        Me.lblStartPADelta.Name = "lblStartPADelta"
        Me.lblStartPADelta.Size = New System.Drawing.Size(100, 17)
        Me.lblStartPADelta.TabIndex = 57
        Me.lblStartPADelta.Text = "Start PADelta:"
        Me.frmSetPAStartDelta.Controls.Add(Me.cmdSetPAStartLevel)
        Me.frmSetPAStartDelta.Location = New System.Drawing.Point(814, 657)
        Me.frmSetPAStartDelta.Name = "frmSetPAStartDelta"
        Me.frmSetPAStartDelta.Size = New System.Drawing.Size(260, 49)
        Me.frmSetPAStartDelta.TabIndex = 58
        Me.frmSetPAStartDelta.Text = "Set PAStart Delta"
        Me.cmdSetTxLevel.Location = New System.Drawing.Point(8, 18)
        Me.cmdSetTxLevel.Name = "cmdSetTxLevel"
        Me.cmdSetTxLevel.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTxLevel.TabIndex = 59
        Me.cmdSetTxLevel.Text = "Set Tx Level"
        Me.comboSetTxLevel.Location = New System.Drawing.Point(114, 18)
        Me.comboSetTxLevel.Name = "comboSetTxLevel"
        Me.comboSetTxLevel.Size = New System.Drawing.Size(120, 21)
        Me.comboSetTxLevel.TabIndex = 60
        Me.frmSetTxLevel.Controls.Add(Me.cmdSetTxLevel)
        Me.frmSetTxLevel.Controls.Add(Me.comboSetTxLevel)
        Me.frmSetTxLevel.Controls.Add(Me.txtRxSlot)
        Me.frmSetTxLevel.Controls.Add(Me.lblRxFunction)
        Me.frmSetTxLevel.Controls.Add(Me.lblRxSlot)
        Me.frmSetTxLevel.Location = New System.Drawing.Point(814, 712)
        Me.frmSetTxLevel.Name = "frmSetTxLevel"
        Me.frmSetTxLevel.Size = New System.Drawing.Size(260, 98)
        Me.frmSetTxLevel.TabIndex = 61
        Me.frmSetTxLevel.Text = "Set Tx Level"
        Me.txtRxSlot.Location = New System.Drawing.Point(8, 47)
        Me.txtRxSlot.Name = "txtRxSlot"
        Me.txtRxSlot.Size = New System.Drawing.Size(100, 20)
        Me.txtRxSlot.TabIndex = 62
        Me.cmdSetRxBurst.Location = New System.Drawing.Point(8, 18)
        Me.cmdSetRxBurst.Name = "cmdSetRxBurst"
        Me.cmdSetRxBurst.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetRxBurst.TabIndex = 63
        Me.cmdSetRxBurst.Text = "Set Rx Burst"
        Me.comboSetRxBurst.Location = New System.Drawing.Point(114, 18)
        Me.comboSetRxBurst.Name = "comboSetRxBurst"
        Me.comboSetRxBurst.Size = New System.Drawing.Size(120, 21)
        Me.comboSetRxBurst.TabIndex = 64
        Me.lblRxFunction.Location = New System.Drawing.Point(114, 47)
        Me.lblRxFunction.Name = "lblRxFunction"
        Me.lblRxFunction.Size = New System.Drawing.Size(100, 17)
        Me.lblRxFunction.TabIndex = 65
        Me.lblRxFunction.Text = "Rx Function:"
        Me.lblRxSlot.Location = New System.Drawing.Point(8, 73)
        Me.lblRxSlot.Name = "lblRxSlot"
        Me.lblRxSlot.Size = New System.Drawing.Size(100, 17)
        Me.lblRxSlot.TabIndex = 66
        Me.lblRxSlot.Text = "Rx Slot:"
        Me.frmSetRxBurst.Controls.Add(Me.cmdSetRxBurst)
        Me.frmSetRxBurst.Controls.Add(Me.comboSetRxBurst)
        Me.frmSetRxBurst.Controls.Add(Me.txtTxTSCIndex)
        Me.frmSetRxBurst.Controls.Add(Me.lblTxTSCIndex)
        Me.frmSetRxBurst.Controls.Add(Me.lblTxDataSource)
        Me.frmSetRxBurst.Controls.Add(Me.ButtonSetRxCont)
        Me.frmSetRxBurst.Controls.Add(Me.ComboBoxSetRxCont)
        Me.frmSetRxBurst.Location = New System.Drawing.Point(544, 735)
        Me.frmSetRxBurst.Name = "frmSetRxBurst"
        Me.frmSetRxBurst.Size = New System.Drawing.Size(260, 131)
        Me.frmSetRxBurst.TabIndex = 67
        Me.frmSetRxBurst.Text = "Set Rx Burst"
        Me.txtTxTSCIndex.Location = New System.Drawing.Point(8, 47)
        Me.txtTxTSCIndex.Name = "txtTxTSCIndex"
        Me.txtTxTSCIndex.Size = New System.Drawing.Size(100, 20)
        Me.txtTxTSCIndex.TabIndex = 68
        Me.comboSetTxBurst.Location = New System.Drawing.Point(8, 18)
        Me.comboSetTxBurst.Name = "comboSetTxBurst"
        Me.comboSetTxBurst.Size = New System.Drawing.Size(120, 21)
        Me.comboSetTxBurst.TabIndex = 69
        Me.cmdSetTxBurst.Location = New System.Drawing.Point(134, 18)
        Me.cmdSetTxBurst.Name = "cmdSetTxBurst"
        Me.cmdSetTxBurst.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTxBurst.TabIndex = 70
        Me.cmdSetTxBurst.Text = "Set Tx Burst"
        Me.lblTxTSCIndex.Location = New System.Drawing.Point(114, 47)
        Me.lblTxTSCIndex.Name = "lblTxTSCIndex"
        Me.lblTxTSCIndex.Size = New System.Drawing.Size(100, 17)
        Me.lblTxTSCIndex.TabIndex = 71
        Me.lblTxTSCIndex.Text = "Tx TSCIndex:"
        Me.lblTxDataSource.Location = New System.Drawing.Point(8, 73)
        Me.lblTxDataSource.Name = "lblTxDataSource"
        Me.lblTxDataSource.Size = New System.Drawing.Size(100, 17)
        Me.lblTxDataSource.TabIndex = 72
        Me.lblTxDataSource.Text = "Tx Data Source:"
        Me.frmSetTxBurst.Controls.Add(Me.comboSetTxBurst)
        Me.frmSetTxBurst.Controls.Add(Me.cmdSetTxBurst)
        Me.frmSetTxBurst.Location = New System.Drawing.Point(4, 746)
        Me.frmSetTxBurst.Name = "frmSetTxBurst"
        Me.frmSetTxBurst.Size = New System.Drawing.Size(260, 49)
        Me.frmSetTxBurst.TabIndex = 73
        Me.frmSetTxBurst.Text = "Set Tx Burst"
        Me.Label3.Location = New System.Drawing.Point(8, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "3:"
        Me.TextBoxGetIM2GM.Location = New System.Drawing.Point(114, 41)
        Me.TextBoxGetIM2GM.Name = "TextBoxGetIM2GM"
        Me.TextBoxGetIM2GM.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGetIM2GM.TabIndex = 75
        Me.TextBoxGetIM2Q.Location = New System.Drawing.Point(8, 67)
        Me.TextBoxGetIM2Q.Name = "TextBoxGetIM2Q"
        Me.TextBoxGetIM2Q.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGetIM2Q.TabIndex = 76
        Me.ButtonGetIM2.Location = New System.Drawing.Point(114, 67)
        Me.ButtonGetIM2.Name = "ButtonGetIM2"
        Me.ButtonGetIM2.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGetIM2.TabIndex = 77
        Me.ButtonGetIM2.Text = "Get"
        Me.TextBoxGetIM2I.Location = New System.Drawing.Point(8, 96)
        Me.TextBoxGetIM2I.Name = "TextBoxGetIM2I"
        Me.TextBoxGetIM2I.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGetIM2I.TabIndex = 78
        Me.txtTxDuration.Location = New System.Drawing.Point(114, 96)
        Me.txtTxDuration.Name = "txtTxDuration"
        Me.txtTxDuration.Size = New System.Drawing.Size(100, 20)
        Me.txtTxDuration.TabIndex = 79
        Me.Label4.Location = New System.Drawing.Point(8, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 17)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "4:"
        Me.ButtonSetRxCont.Location = New System.Drawing.Point(114, 73)
        Me.ButtonSetRxCont.Name = "ButtonSetRxCont"
        Me.ButtonSetRxCont.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetRxCont.TabIndex = 81
        Me.ButtonSetRxCont.Text = "Set Rx Cont"
        Me.ComboBoxSetRxCont.Location = New System.Drawing.Point(8, 102)
        Me.ComboBoxSetRxCont.Name = "ComboBoxSetRxCont"
        Me.ComboBoxSetRxCont.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxSetRxCont.TabIndex = 82
        Me.Label5.Location = New System.Drawing.Point(8, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 17)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "5:"
        Me.TextBoxTxSweepCalDacStart.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxTxSweepCalDacStart.Name = "TextBoxTxSweepCalDacStart"
        Me.TextBoxTxSweepCalDacStart.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTxSweepCalDacStart.TabIndex = 84
        Me.Button1.Location = New System.Drawing.Point(114, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 85
        Me.Button1.Text = "1"
        Me.Label6.Location = New System.Drawing.Point(8, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 17)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "6:"
        Me.TextBoxTxSweepCalDacStep.Location = New System.Drawing.Point(114, 47)
        Me.TextBoxTxSweepCalDacStep.Name = "TextBoxTxSweepCalDacStep"
        Me.TextBoxTxSweepCalDacStep.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTxSweepCalDacStep.TabIndex = 87
        Me.Label8.Location = New System.Drawing.Point(8, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "8:"
        Me.TextBoxTxSweepCalDacStop.Location = New System.Drawing.Point(114, 73)
        Me.TextBoxTxSweepCalDacStop.Name = "TextBoxTxSweepCalDacStop"
        Me.TextBoxTxSweepCalDacStop.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTxSweepCalDacStop.TabIndex = 89
        Me.Label7.Location = New System.Drawing.Point(8, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 17)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "7:"
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 801)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 43)
        Me.GroupBox4.TabIndex = 91
        Me.GroupBox4.Text = "4"
        Me.ComboBoxSetTxFrameMatrixMCS.Location = New System.Drawing.Point(114, 76)
        Me.ComboBoxSetTxFrameMatrixMCS.Name = "ComboBoxSetTxFrameMatrixMCS"
        Me.ComboBoxSetTxFrameMatrixMCS.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxSetTxFrameMatrixMCS.TabIndex = 92
        Me.ComboBoxSetTxFrameMatrixActiveSlot.Location = New System.Drawing.Point(8, 103)
        Me.ComboBoxSetTxFrameMatrixActiveSlot.Name = "ComboBoxSetTxFrameMatrixActiveSlot"
        Me.ComboBoxSetTxFrameMatrixActiveSlot.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxSetTxFrameMatrixActiveSlot.TabIndex = 93
        Me.TextBoxSetTxFrameMatrixPowerLevel.Location = New System.Drawing.Point(134, 103)
        Me.TextBoxSetTxFrameMatrixPowerLevel.Name = "TextBoxSetTxFrameMatrixPowerLevel"
        Me.TextBoxSetTxFrameMatrixPowerLevel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSetTxFrameMatrixPowerLevel.TabIndex = 94
        Me.Label9.Location = New System.Drawing.Point(8, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 17)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "9:"
        Me.TextBoxSetTxFrameMatrixSlot.Location = New System.Drawing.Point(8, 130)
        Me.TextBoxSetTxFrameMatrixSlot.Name = "TextBoxSetTxFrameMatrixSlot"
        Me.TextBoxSetTxFrameMatrixSlot.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSetTxFrameMatrixSlot.TabIndex = 96
        Me.ButtonSetTxFrameMatrix.Location = New System.Drawing.Point(114, 130)
        Me.ButtonSetTxFrameMatrix.Name = "ButtonSetTxFrameMatrix"
        Me.ButtonSetTxFrameMatrix.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetTxFrameMatrix.TabIndex = 97
        Me.ButtonSetTxFrameMatrix.Text = "Set Tx Frame Matrix"
        Me.Label11.Location = New System.Drawing.Point(114, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = "11:"
        Me.GroupBox5.Controls.Add(Me.TextBoxRXGainRangeCalNumBursttoAvg)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.TextBoxRXGainRangeCalRangeBitmask)
        Me.GroupBox5.Controls.Add(Me.ButtonRXGainRangeCal)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.RichTextBoxRXGainRangeCal)
        Me.GroupBox5.Controls.Add(Me.RadioButtonRXGainRangeCalToggleRxOff)
        Me.GroupBox5.Controls.Add(Me.RadioButtonRXGainRangeCalToggleRxOn)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 872)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(272, 256)
        Me.GroupBox5.TabIndex = 99
        Me.GroupBox5.Text = "5"
        Me.TextBoxRXGainRangeCalNumBursttoAvg.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxRXGainRangeCalNumBursttoAvg.Name = "TextBoxRXGainRangeCalNumBursttoAvg"
        Me.TextBoxRXGainRangeCalNumBursttoAvg.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRXGainRangeCalNumBursttoAvg.TabIndex = 100
        Me.Label10.Location = New System.Drawing.Point(114, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 101
        Me.Label10.Text = "10:"
        Me.TextBoxRXGainRangeCalRangeBitmask.Location = New System.Drawing.Point(8, 44)
        Me.TextBoxRXGainRangeCalRangeBitmask.Name = "TextBoxRXGainRangeCalRangeBitmask"
        Me.TextBoxRXGainRangeCalRangeBitmask.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRXGainRangeCalRangeBitmask.TabIndex = 102
        Me.ButtonRXGainRangeCal.Location = New System.Drawing.Point(114, 44)
        Me.ButtonRXGainRangeCal.Name = "ButtonRXGainRangeCal"
        Me.ButtonRXGainRangeCal.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRXGainRangeCal.TabIndex = 103
        Me.ButtonRXGainRangeCal.Text = "RXGain Range Cal"
        Me.Label12.Location = New System.Drawing.Point(8, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 17)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "12:"
        Me.RichTextBoxRXGainRangeCal.Location = New System.Drawing.Point(8, 96)
        Me.RichTextBoxRXGainRangeCal.Name = "RichTextBoxRXGainRangeCal"
        Me.RichTextBoxRXGainRangeCal.Size = New System.Drawing.Size(250, 100)
        Me.RichTextBoxRXGainRangeCal.TabIndex = 105
        Me.RadioButtonRXGainRangeCalToggleRxOff.Location = New System.Drawing.Point(8, 202)
        Me.RadioButtonRXGainRangeCalToggleRxOff.Name = "RadioButtonRXGainRangeCalToggleRxOff"
        Me.RadioButtonRXGainRangeCalToggleRxOff.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonRXGainRangeCalToggleRxOff.TabIndex = 106
        Me.RadioButtonRXGainRangeCalToggleRxOff.Text = "RXGain Range Cal Toggle Rx Off"
        Me.RadioButtonRXGainRangeCalToggleRxOn.Location = New System.Drawing.Point(8, 228)
        Me.RadioButtonRXGainRangeCalToggleRxOn.Name = "RadioButtonRXGainRangeCalToggleRxOn"
        Me.RadioButtonRXGainRangeCalToggleRxOn.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonRXGainRangeCalToggleRxOn.TabIndex = 107
        Me.RadioButtonRXGainRangeCalToggleRxOn.Text = "RXGain Range Cal Toggle Rx On"
        Me.Label13.Location = New System.Drawing.Point(134, 228)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 17)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "13:"
        '
        'FormCDMA1X_FTM3
        '
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1088, 1163)
        Me.Controls.Add(Me.frmCAGCRX)
        Me.Controls.Add(Me.frmPDM)
        Me.Controls.Add(Me.frmLNARange)
        Me.Controls.Add(Me.frmTxOnOff)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblTxDataSourceCont)
        Me.Controls.Add(Me.frmSetTxCont)
        Me.Controls.Add(Me.frmSetPAProfile)
        Me.Controls.Add(Me.frmConfigModulator)
        Me.Controls.Add(Me.frmSetPADacInput)
        Me.Controls.Add(Me.frmSetPAStopDelta)
        Me.Controls.Add(Me.frmSetPAStartDelta)
        Me.Controls.Add(Me.frmSetTxLevel)
        Me.Controls.Add(Me.frmSetRxBurst)
        Me.Controls.Add(Me.frmSetTxBurst)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Name = "FormCDMA1X_FTM3"
        Me.Text = "FTM GSM"
        Me.frmCAGCRX.ResumeLayout(False)
        Me.frmPDM.ResumeLayout(False)
        Me.frmTRKLo.ResumeLayout(False)
        Me.frmLNARange.ResumeLayout(False)
        Me.frmTxOnOff.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.frmSetTxCont.ResumeLayout(False)
        Me.frmSetPAProfile.ResumeLayout(False)
        Me.frmConfigModulator.ResumeLayout(False)
        Me.frmSetPADacInput.ResumeLayout(False)
        Me.frmSetPAStopDelta.ResumeLayout(False)
        Me.frmSetPAStartDelta.ResumeLayout(False)
        Me.frmSetTxLevel.ResumeLayout(False)
        Me.frmSetRxBurst.ResumeLayout(False)
        Me.frmSetTxBurst.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
