Partial Class FormCDMA_CIT
	Inherits System.Windows.Forms.Form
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
	
	Public WithEvents cmdFactoryByteSetOut As System.Windows.Forms.Button
	Public WithEvents cmdFactoryByteSetIn As System.Windows.Forms.Button
	Public WithEvents cmdFactoryByteGet As System.Windows.Forms.Button
	Public WithEvents frmFactoryByte As System.Windows.Forms.GroupBox
	Public WithEvents txtSBSDYData As System.Windows.Forms.TextBox
	Public WithEvents txtSBSDYStatus As System.Windows.Forms.TextBox
	Public WithEvents cmdSBSDY_LCK As System.Windows.Forms.Button
	Public WithEvents ComboSBSDY_LCK As System.Windows.Forms.ComboBox
	Public WithEvents lblSBSDY_LCK As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents frmSBSDY_LCK As System.Windows.Forms.GroupBox
	Public WithEvents opt1Freq As System.Windows.Forms.RadioButton
	Public WithEvents opt2Freqs As System.Windows.Forms.RadioButton
	Public WithEvents opt3Freqs As System.Windows.Forms.RadioButton
	Public WithEvents txtFirstFreq As System.Windows.Forms.TextBox
	Public WithEvents txtFirstLevel As System.Windows.Forms.TextBox
	Public WithEvents txtSecondFreq As System.Windows.Forms.TextBox
	Public WithEvents txtSecondLevel As System.Windows.Forms.TextBox
	Public WithEvents txtThirdFreq As System.Windows.Forms.TextBox
	Public WithEvents txtThirdLevel As System.Windows.Forms.TextBox
	Public WithEvents cmdGenerateTone As System.Windows.Forms.Button
	Public WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdFactoryByteSetOut = New System.Windows.Forms.Button()
		Me.cmdFactoryByteSetIn = New System.Windows.Forms.Button()
		Me.cmdFactoryByteGet = New System.Windows.Forms.Button()
		Me.frmFactoryByte = New System.Windows.Forms.GroupBox()
		Me.txtSBSDYData = New System.Windows.Forms.TextBox()
		Me.txtSBSDYStatus = New System.Windows.Forms.TextBox()
		Me.cmdSBSDY_LCK = New System.Windows.Forms.Button()
		Me.ComboSBSDY_LCK = New System.Windows.Forms.ComboBox()
		Me.lblSBSDY_LCK = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.frmSBSDY_LCK = New System.Windows.Forms.GroupBox()
		Me.opt1Freq = New System.Windows.Forms.RadioButton()
		Me.opt2Freqs = New System.Windows.Forms.RadioButton()
		Me.opt3Freqs = New System.Windows.Forms.RadioButton()
		Me.txtFirstFreq = New System.Windows.Forms.TextBox()
		Me.txtFirstLevel = New System.Windows.Forms.TextBox()
		Me.txtSecondFreq = New System.Windows.Forms.TextBox()
		Me.txtSecondLevel = New System.Windows.Forms.TextBox()
		Me.txtThirdFreq = New System.Windows.Forms.TextBox()
		Me.txtThirdLevel = New System.Windows.Forms.TextBox()
		Me.cmdGenerateTone = New System.Windows.Forms.Button()
		Me.cmdStopGeneratingTone = New System.Windows.Forms.Button()
		Me.cmdClear = New System.Windows.Forms.Button()
		Me.lblFrequency3 = New System.Windows.Forms.Label()
		Me.lblFrequency2 = New System.Windows.Forms.Label()
		Me.lblFrequency1 = New System.Windows.Forms.Label()
		Me.lblAUDTNGEN = New System.Windows.Forms.Label()
		Me.Line2 = New System.Windows.Forms.Label()
		Me.Line3 = New System.Windows.Forms.Label()
		Me.lblLevel1 = New System.Windows.Forms.Label()
		Me.lblLevel2 = New System.Windows.Forms.Label()
		Me.lblLevel3 = New System.Windows.Forms.Label()
		Me.frmAUDTNGEN = New System.Windows.Forms.GroupBox()
		Me.txtGetVersion = New System.Windows.Forms.TextBox()
		Me.cmdGetVersion = New System.Windows.Forms.Button()
		Me.ComboGetVersion = New System.Windows.Forms.ComboBox()
		Me.frmVersion = New System.Windows.Forms.GroupBox()
		Me.txtLongStatBin7 = New System.Windows.Forms.TextBox()
		Me.txtLongStatBin6 = New System.Windows.Forms.TextBox()
		Me.txtLongStatBin5 = New System.Windows.Forms.TextBox()
		Me.txtLongStatBin4 = New System.Windows.Forms.TextBox()
		Me.txtLongStatBin3 = New System.Windows.Forms.TextBox()
		Me.txtLongStatBin2 = New System.Windows.Forms.TextBox()
		Me.txtLongStatBin1 = New System.Windows.Forms.TextBox()
		Me.txtLongStatBin0 = New System.Windows.Forms.TextBox()
		Me.txtLongStatHex0 = New System.Windows.Forms.TextBox()
		Me.txtLongStatData = New System.Windows.Forms.TextBox()
		Me.cmdLongStat = New System.Windows.Forms.Button()
		Me.cmdClearLongStat = New System.Windows.Forms.Button()
		Me.lblLongStatusMode = New System.Windows.Forms.Label()
		Me.lblLongStatusByte7 = New System.Windows.Forms.Label()
		Me.lblLongStatusByte0 = New System.Windows.Forms.Label()
		Me.lblLongStatusByte1 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.lblLongStatChan = New System.Windows.Forms.Label()
		Me.lblLongStatMode = New System.Windows.Forms.Label()
		Me.lblLongStatHeadset = New System.Windows.Forms.Label()
		Me.lblLongStatCarrier = New System.Windows.Forms.Label()
		Me.frmLongStat = New System.Windows.Forms.GroupBox()
		Me.optAlertBeep = New System.Windows.Forms.RadioButton()
		Me.optAlertDingDong = New System.Windows.Forms.RadioButton()
		Me.optAlertAttention = New System.Windows.Forms.RadioButton()
		Me.optAlertContinental = New System.Windows.Forms.RadioButton()
		Me.optAlertClassic = New System.Windows.Forms.RadioButton()
		Me.cmdAlertDisable = New System.Windows.Forms.Button()
		Me.cmdAlertEnable = New System.Windows.Forms.Button()
		Me.frmAlert = New System.Windows.Forms.GroupBox()
		Me.cmdTstDispCheckerboardB = New System.Windows.Forms.Button()
		Me.cmdTstDispCheckerboardA = New System.Windows.Forms.Button()
		Me.cmdTstDispAllPixelsOff = New System.Windows.Forms.Button()
		Me.cmdTstDispAllPixelsOn = New System.Windows.Forms.Button()
		Me.frmTstDispPixels = New System.Windows.Forms.GroupBox()
		Me.cmdSetTstDispExternal = New System.Windows.Forms.Button()
		Me.cmdSetTstDispCLI = New System.Windows.Forms.Button()
		Me.cmdSetTstDispMain = New System.Windows.Forms.Button()
		Me.txtGetDisplayConfig = New System.Windows.Forms.TextBox()
		Me.cmdGetDisplayConfig = New System.Windows.Forms.Button()
		Me.lblTstDispChooseDisp = New System.Windows.Forms.Label()
		Me.frmTstDisp = New System.Windows.Forms.GroupBox()
		Me.cmdVibOff = New System.Windows.Forms.Button()
		Me.cmdVibOn = New System.Windows.Forms.Button()
		Me.frmAudCtrl = New System.Windows.Forms.GroupBox()
		Me.cmdPWROFF = New System.Windows.Forms.Button()
		Me.cmdAutoCycleEnable = New System.Windows.Forms.Button()
		Me.frmMisc = New System.Windows.Forms.GroupBox()
		Me.cmdDisableTone = New System.Windows.Forms.Button()
		Me.cmdEnableTone = New System.Windows.Forms.Button()
		Me.txtTone = New System.Windows.Forms.TextBox()
		Me.lblTone = New System.Windows.Forms.Label()
		Me.frmAudTnLst = New System.Windows.Forms.GroupBox()
		Me.cmdSetFlipClosed = New System.Windows.Forms.Button()
		Me.cmdSetFlipOpen = New System.Windows.Forms.Button()
		Me.cmdGetFlipState = New System.Windows.Forms.Button()
		Me.Line1 = New System.Windows.Forms.Label()
		Me.lblFlipState = New System.Windows.Forms.Label()
		Me.frmFlip = New System.Windows.Forms.GroupBox()
		Me.chkRedGreenAlt = New System.Windows.Forms.CheckBox()
		Me.chkGreenLed = New System.Windows.Forms.CheckBox()
		Me.chkRedLed = New System.Windows.Forms.CheckBox()
		Me.chkCLIDisplay = New System.Windows.Forms.CheckBox()
		Me.chkMainDisplay = New System.Windows.Forms.CheckBox()
		Me.chkKeypad = New System.Windows.Forms.CheckBox()
		Me.frmLeds = New System.Windows.Forms.GroupBox()
		Me.frmFactoryByte.SuspendLayout()
		Me.frmSBSDY_LCK.SuspendLayout()
		Me.frmAUDTNGEN.SuspendLayout()
		Me.frmVersion.SuspendLayout()
		Me.frmLongStat.SuspendLayout()
		Me.frmAlert.SuspendLayout()
		Me.frmTstDispPixels.SuspendLayout()
		Me.frmTstDisp.SuspendLayout()
		Me.frmAudCtrl.SuspendLayout()
		Me.frmMisc.SuspendLayout()
		Me.frmAudTnLst.SuspendLayout()
		Me.frmFlip.SuspendLayout()
		Me.frmLeds.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdFactoryByteSetOut.Text = "Out"
		Me.cmdFactoryByteSetOut.Location = New System.Drawing.Point(6, 16)
		Me.cmdFactoryByteSetOut.Name = "cmdFactoryByteSetOut"
		Me.cmdFactoryByteSetOut.Size = New System.Drawing.Size(100, 23)
		Me.cmdFactoryByteSetOut.TabIndex = 0
		Me.cmdFactoryByteSetIn.Text = "In"
		Me.cmdFactoryByteSetIn.Location = New System.Drawing.Point(112, 16)
		Me.cmdFactoryByteSetIn.Name = "cmdFactoryByteSetIn"
		Me.cmdFactoryByteSetIn.Size = New System.Drawing.Size(100, 23)
		Me.cmdFactoryByteSetIn.TabIndex = 1
		Me.cmdFactoryByteGet.Text = "Get"
		Me.cmdFactoryByteGet.Location = New System.Drawing.Point(6, 43)
		Me.cmdFactoryByteGet.Name = "cmdFactoryByteGet"
		Me.cmdFactoryByteGet.Size = New System.Drawing.Size(100, 23)
		Me.cmdFactoryByteGet.TabIndex = 2
		Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetOut)
		Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetIn)
		Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteGet)
		Me.frmFactoryByte.Text = "Factory Byte"
		Me.frmFactoryByte.Location = New System.Drawing.Point(4, 4)
		Me.frmFactoryByte.Name = "frmFactoryByte"
		Me.frmFactoryByte.Size = New System.Drawing.Size(300, 74)
		Me.frmFactoryByte.TabIndex = 3
		Me.txtSBSDYData.AcceptsReturn = True
		Me.txtSBSDYData.BackColor = System.Drawing.SystemColors.Window
		Me.txtSBSDYData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSBSDYData.Enabled = False
		Me.txtSBSDYData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSBSDYData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSBSDYData.MaxLength = 8
		Me.txtSBSDYData.Multiline = True
		Me.txtSBSDYData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSBSDYData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.txtSBSDYData.Location = New System.Drawing.Point(112, 72)
		Me.txtSBSDYData.Name = "txtSBSDYData"
		Me.txtSBSDYData.Size = New System.Drawing.Size(65, 19)
		Me.txtSBSDYData.TabIndex = 4
		Me.txtSBSDYStatus.AcceptsReturn = True
		Me.txtSBSDYStatus.BackColor = System.Drawing.SystemColors.Window
		Me.txtSBSDYStatus.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSBSDYStatus.Enabled = False
		Me.txtSBSDYStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSBSDYStatus.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSBSDYStatus.MaxLength = 0
		Me.txtSBSDYStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSBSDYStatus.Location = New System.Drawing.Point(72, 37)
		Me.txtSBSDYStatus.Name = "txtSBSDYStatus"
		Me.txtSBSDYStatus.Size = New System.Drawing.Size(41, 20)
		Me.txtSBSDYStatus.TabIndex = 5
		Me.cmdSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSBSDY_LCK.Text = "Execute"
		Me.cmdSBSDY_LCK.UseVisualStyleBackColor = False
		Me.cmdSBSDY_LCK.Location = New System.Drawing.Point(120, 15)
		Me.cmdSBSDY_LCK.Name = "cmdSBSDY_LCK"
		Me.cmdSBSDY_LCK.Size = New System.Drawing.Size(57, 21)
		Me.cmdSBSDY_LCK.TabIndex = 6
		Me.ComboSBSDY_LCK.BackColor = System.Drawing.SystemColors.Window
		Me.ComboSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboSBSDY_LCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboSBSDY_LCK.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboSBSDY_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Check if Valid", "02 - Change Subsidiy Lock", "04 - Service Password"})
		Me.ComboSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboSBSDY_LCK.Location = New System.Drawing.Point(8, 15)
		Me.ComboSBSDY_LCK.Name = "ComboSBSDY_LCK"
		Me.ComboSBSDY_LCK.Size = New System.Drawing.Size(105, 21)
		Me.ComboSBSDY_LCK.TabIndex = 7
		Me.lblSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
		Me.lblSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSBSDY_LCK.Enabled = False
		Me.lblSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSBSDY_LCK.Text = "Code (Dec)"
		Me.lblSBSDY_LCK.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblSBSDY_LCK.Location = New System.Drawing.Point(16, 72)
		Me.lblSBSDY_LCK.Name = "lblSBSDY_LCK"
		Me.lblSBSDY_LCK.Size = New System.Drawing.Size(89, 17)
		Me.lblSBSDY_LCK.TabIndex = 8
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Text = "Status:"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label6.Location = New System.Drawing.Point(8, 40)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(57, 17)
		Me.Label6.TabIndex = 9
		Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYData)
		Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYStatus)
		Me.frmSBSDY_LCK.Controls.Add(Me.cmdSBSDY_LCK)
		Me.frmSBSDY_LCK.Controls.Add(Me.ComboSBSDY_LCK)
		Me.frmSBSDY_LCK.Controls.Add(Me.lblSBSDY_LCK)
		Me.frmSBSDY_LCK.Controls.Add(Me.Label6)
		Me.frmSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
		Me.frmSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSBSDY_LCK.TabStop = False
		Me.frmSBSDY_LCK.Text = "SBSDY_LCK"
		Me.frmSBSDY_LCK.Location = New System.Drawing.Point(4, 82)
		Me.frmSBSDY_LCK.Name = "frmSBSDY_LCK"
		Me.frmSBSDY_LCK.Size = New System.Drawing.Size(185, 96)
		Me.frmSBSDY_LCK.TabIndex = 10
		Me.opt1Freq.Checked = True
		Me.opt1Freq.Text = "1 Freq."
		Me.opt1Freq.Location = New System.Drawing.Point(4, 182)
		Me.opt1Freq.Name = "opt1Freq"
		Me.opt1Freq.Size = New System.Drawing.Size(130, 17)
		Me.opt1Freq.TabIndex = 11
		Me.opt2Freqs.Text = "2 Freqs."
		Me.opt2Freqs.Location = New System.Drawing.Point(4, 203)
		Me.opt2Freqs.Name = "opt2Freqs"
		Me.opt2Freqs.Size = New System.Drawing.Size(130, 17)
		Me.opt2Freqs.TabIndex = 12
		Me.opt3Freqs.Text = "3 Freqs."
		Me.opt3Freqs.Location = New System.Drawing.Point(4, 224)
		Me.opt3Freqs.Name = "opt3Freqs"
		Me.opt3Freqs.Size = New System.Drawing.Size(130, 17)
		Me.opt3Freqs.TabIndex = 13
		Me.txtFirstFreq.Location = New System.Drawing.Point(6, 91)
		Me.txtFirstFreq.Name = "txtFirstFreq"
		Me.txtFirstFreq.Size = New System.Drawing.Size(100, 20)
		Me.txtFirstFreq.TabIndex = 14
		Me.txtFirstLevel.Text = "7FFF"
		Me.txtFirstLevel.Location = New System.Drawing.Point(112, 67)
		Me.txtFirstLevel.Name = "txtFirstLevel"
		Me.txtFirstLevel.Size = New System.Drawing.Size(100, 20)
		Me.txtFirstLevel.TabIndex = 15
		Me.txtSecondFreq.Location = New System.Drawing.Point(6, 67)
		Me.txtSecondFreq.Name = "txtSecondFreq"
		Me.txtSecondFreq.Size = New System.Drawing.Size(100, 20)
		Me.txtSecondFreq.TabIndex = 16
		Me.txtSecondLevel.Text = "7FFF"
		Me.txtSecondLevel.Location = New System.Drawing.Point(112, 43)
		Me.txtSecondLevel.Name = "txtSecondLevel"
		Me.txtSecondLevel.Size = New System.Drawing.Size(100, 20)
		Me.txtSecondLevel.TabIndex = 17
		Me.txtThirdFreq.Location = New System.Drawing.Point(6, 43)
		Me.txtThirdFreq.Name = "txtThirdFreq"
		Me.txtThirdFreq.Size = New System.Drawing.Size(100, 20)
		Me.txtThirdFreq.TabIndex = 18
		Me.txtThirdLevel.Text = "7FFF"
		Me.txtThirdLevel.Location = New System.Drawing.Point(112, 16)
		Me.txtThirdLevel.Name = "txtThirdLevel"
		Me.txtThirdLevel.Size = New System.Drawing.Size(100, 20)
		Me.txtThirdLevel.TabIndex = 19
		Me.cmdGenerateTone.Text = "Start Tones"
		Me.cmdGenerateTone.Location = New System.Drawing.Point(6, 118)
		Me.cmdGenerateTone.Name = "cmdGenerateTone"
		Me.cmdGenerateTone.Size = New System.Drawing.Size(100, 23)
		Me.cmdGenerateTone.TabIndex = 20
		Me.cmdStopGeneratingTone.Text = "Stop Tones"
		Me.cmdStopGeneratingTone.Location = New System.Drawing.Point(112, 91)
		Me.cmdStopGeneratingTone.Name = "cmdStopGeneratingTone"
		Me.cmdStopGeneratingTone.Size = New System.Drawing.Size(100, 23)
		Me.cmdStopGeneratingTone.TabIndex = 21
		Me.cmdClear.Text = "Clear"
		Me.cmdClear.Location = New System.Drawing.Point(6, 16)
		Me.cmdClear.Name = "cmdClear"
		Me.cmdClear.Size = New System.Drawing.Size(100, 23)
		Me.cmdClear.TabIndex = 22
		Me.lblFrequency3.Text = "Freq. 3 (Hz)"
		Me.lblFrequency3.Location = New System.Drawing.Point(112, 118)
		Me.lblFrequency3.Name = "lblFrequency3"
		Me.lblFrequency3.Size = New System.Drawing.Size(110, 16)
		Me.lblFrequency3.TabIndex = 23
		Me.lblFrequency2.Text = "Freq. 2 (Hz)"
		Me.lblFrequency2.Location = New System.Drawing.Point(6, 145)
		Me.lblFrequency2.Name = "lblFrequency2"
		Me.lblFrequency2.Size = New System.Drawing.Size(110, 16)
		Me.lblFrequency2.TabIndex = 24
		Me.lblFrequency1.Text = "Freq. 1 (Hz)"
		Me.lblFrequency1.Location = New System.Drawing.Point(122, 145)
		Me.lblFrequency1.Name = "lblFrequency1"
		Me.lblFrequency1.Size = New System.Drawing.Size(110, 16)
		Me.lblFrequency1.TabIndex = 25
		Me.lblAUDTNGEN.Text = "Number of Frequencies to be Generated"
		Me.lblAUDTNGEN.Location = New System.Drawing.Point(122, 205)
		Me.lblAUDTNGEN.Name = "lblAUDTNGEN"
		Me.lblAUDTNGEN.Size = New System.Drawing.Size(110, 16)
		Me.lblAUDTNGEN.TabIndex = 26
		Me.Line2.Text = "2"
		Me.Line2.Location = New System.Drawing.Point(6, 205)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(110, 16)
		Me.Line2.TabIndex = 27
		Me.Line3.Text = "3"
		Me.Line3.Location = New System.Drawing.Point(122, 185)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(110, 16)
		Me.Line3.TabIndex = 28
		Me.lblLevel1.Text = "Level 1"
		Me.lblLevel1.Location = New System.Drawing.Point(6, 185)
		Me.lblLevel1.Name = "lblLevel1"
		Me.lblLevel1.Size = New System.Drawing.Size(110, 16)
		Me.lblLevel1.TabIndex = 29
		Me.lblLevel2.Text = "Level 2"
		Me.lblLevel2.Location = New System.Drawing.Point(122, 165)
		Me.lblLevel2.Name = "lblLevel2"
		Me.lblLevel2.Size = New System.Drawing.Size(110, 16)
		Me.lblLevel2.TabIndex = 30
		Me.lblLevel3.Text = "Level 3"
		Me.lblLevel3.Location = New System.Drawing.Point(6, 165)
		Me.lblLevel3.Name = "lblLevel3"
		Me.lblLevel3.Size = New System.Drawing.Size(110, 16)
		Me.lblLevel3.TabIndex = 31
		Me.frmAUDTNGEN.Controls.Add(Me.txtFirstFreq)
		Me.frmAUDTNGEN.Controls.Add(Me.txtFirstLevel)
		Me.frmAUDTNGEN.Controls.Add(Me.txtSecondFreq)
		Me.frmAUDTNGEN.Controls.Add(Me.txtSecondLevel)
		Me.frmAUDTNGEN.Controls.Add(Me.txtThirdFreq)
		Me.frmAUDTNGEN.Controls.Add(Me.txtThirdLevel)
		Me.frmAUDTNGEN.Controls.Add(Me.cmdGenerateTone)
		Me.frmAUDTNGEN.Controls.Add(Me.cmdStopGeneratingTone)
		Me.frmAUDTNGEN.Controls.Add(Me.cmdClear)
		Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency3)
		Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency2)
		Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency1)
		Me.frmAUDTNGEN.Controls.Add(Me.lblAUDTNGEN)
		Me.frmAUDTNGEN.Controls.Add(Me.Line2)
		Me.frmAUDTNGEN.Controls.Add(Me.Line3)
		Me.frmAUDTNGEN.Controls.Add(Me.lblLevel1)
		Me.frmAUDTNGEN.Controls.Add(Me.lblLevel2)
		Me.frmAUDTNGEN.Controls.Add(Me.lblLevel3)
		Me.frmAUDTNGEN.Text = "AUD_TN_GEN"
		Me.frmAUDTNGEN.Location = New System.Drawing.Point(308, 4)
		Me.frmAUDTNGEN.Name = "frmAUDTNGEN"
		Me.frmAUDTNGEN.Size = New System.Drawing.Size(300, 279)
		Me.frmAUDTNGEN.TabIndex = 32
		Me.txtGetVersion.Location = New System.Drawing.Point(6, 16)
		Me.txtGetVersion.Name = "txtGetVersion"
		Me.txtGetVersion.Size = New System.Drawing.Size(100, 20)
		Me.txtGetVersion.TabIndex = 33
		Me.cmdGetVersion.Text = "Get"
		Me.cmdGetVersion.Location = New System.Drawing.Point(112, 16)
		Me.cmdGetVersion.Name = "cmdGetVersion"
		Me.cmdGetVersion.Size = New System.Drawing.Size(100, 23)
		Me.cmdGetVersion.TabIndex = 34
		Me.ComboGetVersion.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0001 - Platform", "0002 - DSP", "0003 - Hardware", "0004 - Language Pack ID", "FFFF - Release Label", "1001 - GPS Chipset", "0006 - DRM Label", "2000 - AP Platform", "0007 - Preloaded Content", "0008 - AP Language Pack", "0009 - AP Setup", "110C - VST Language String", "110F - RF Chipset Version", "1200 - Bootloader", "110D - SPL/Stack Information"})
		Me.ComboGetVersion.Location = New System.Drawing.Point(6, 43)
		Me.ComboGetVersion.Name = "ComboGetVersion"
		Me.ComboGetVersion.Size = New System.Drawing.Size(120, 21)
		Me.ComboGetVersion.TabIndex = 35
		Me.frmVersion.Controls.Add(Me.txtGetVersion)
		Me.frmVersion.Controls.Add(Me.cmdGetVersion)
		Me.frmVersion.Controls.Add(Me.ComboGetVersion)
		Me.frmVersion.Text = "VERSION"
		Me.frmVersion.Location = New System.Drawing.Point(308, 287)
		Me.frmVersion.Name = "frmVersion"
		Me.frmVersion.Size = New System.Drawing.Size(300, 72)
		Me.frmVersion.TabIndex = 36
		Me.txtLongStatBin7.Location = New System.Drawing.Point(112, 179)
		Me.txtLongStatBin7.Name = "txtLongStatBin7"
		Me.txtLongStatBin7.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin7.TabIndex = 37
		Me.txtLongStatBin6.Location = New System.Drawing.Point(6, 179)
		Me.txtLongStatBin6.Name = "txtLongStatBin6"
		Me.txtLongStatBin6.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin6.TabIndex = 38
		Me.txtLongStatBin5.Location = New System.Drawing.Point(112, 155)
		Me.txtLongStatBin5.Name = "txtLongStatBin5"
		Me.txtLongStatBin5.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin5.TabIndex = 39
		Me.txtLongStatBin4.Location = New System.Drawing.Point(6, 155)
		Me.txtLongStatBin4.Name = "txtLongStatBin4"
		Me.txtLongStatBin4.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin4.TabIndex = 40
		Me.txtLongStatBin3.Location = New System.Drawing.Point(112, 131)
		Me.txtLongStatBin3.Name = "txtLongStatBin3"
		Me.txtLongStatBin3.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin3.TabIndex = 41
		Me.txtLongStatBin2.Location = New System.Drawing.Point(6, 131)
		Me.txtLongStatBin2.Name = "txtLongStatBin2"
		Me.txtLongStatBin2.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin2.TabIndex = 42
		Me.txtLongStatBin1.Location = New System.Drawing.Point(112, 107)
		Me.txtLongStatBin1.Name = "txtLongStatBin1"
		Me.txtLongStatBin1.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin1.TabIndex = 43
		Me.txtLongStatBin0.Location = New System.Drawing.Point(6, 107)
		Me.txtLongStatBin0.Name = "txtLongStatBin0"
		Me.txtLongStatBin0.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatBin0.TabIndex = 44
		Me.txtLongStatHex0.Location = New System.Drawing.Point(112, 83)
		Me.txtLongStatHex0.Name = "txtLongStatHex0"
		Me.txtLongStatHex0.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatHex0.TabIndex = 45
		Me.txtLongStatData.Location = New System.Drawing.Point(6, 83)
		Me.txtLongStatData.Name = "txtLongStatData"
		Me.txtLongStatData.Size = New System.Drawing.Size(100, 20)
		Me.txtLongStatData.TabIndex = 46
		Me.cmdLongStat.Text = "Execute"
		Me.cmdLongStat.Location = New System.Drawing.Point(112, 56)
		Me.cmdLongStat.Name = "cmdLongStat"
		Me.cmdLongStat.Size = New System.Drawing.Size(100, 23)
		Me.cmdLongStat.TabIndex = 47
		Me.cmdClearLongStat.Text = "Clear"
		Me.cmdClearLongStat.Location = New System.Drawing.Point(6, 56)
		Me.cmdClearLongStat.Name = "cmdClearLongStat"
		Me.cmdClearLongStat.Size = New System.Drawing.Size(100, 23)
		Me.cmdClearLongStat.TabIndex = 48
		Me.lblLongStatusMode.Text = " Signalling Mode:"
		Me.lblLongStatusMode.Location = New System.Drawing.Point(6, 16)
		Me.lblLongStatusMode.Name = "lblLongStatusMode"
		Me.lblLongStatusMode.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatusMode.TabIndex = 49
		Me.lblLongStatusByte7.Text = "Byte 7:"
		Me.lblLongStatusByte7.Location = New System.Drawing.Point(122, 16)
		Me.lblLongStatusByte7.Name = "lblLongStatusByte7"
		Me.lblLongStatusByte7.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatusByte7.TabIndex = 50
		Me.lblLongStatusByte0.Text = "Byte 0:"
		Me.lblLongStatusByte0.Location = New System.Drawing.Point(6, 36)
		Me.lblLongStatusByte0.Name = "lblLongStatusByte0"
		Me.lblLongStatusByte0.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatusByte0.TabIndex = 51
		Me.lblLongStatusByte1.Text = "Byte 1:"
		Me.lblLongStatusByte1.Location = New System.Drawing.Point(122, 36)
		Me.lblLongStatusByte1.Name = "lblLongStatusByte1"
		Me.lblLongStatusByte1.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatusByte1.TabIndex = 52
		Me.Label1.Text = "1"
		Me.Label1.Location = New System.Drawing.Point(8, 243)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(110, 16)
		Me.Label1.TabIndex = 53
		Me.Label2.Text = "# 20mS Segments:"
		Me.Label2.Location = New System.Drawing.Point(308, 363)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(110, 16)
		Me.Label2.TabIndex = 54
		Me.Label3.Text = "3"
		Me.Label3.Location = New System.Drawing.Point(8, 263)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(110, 16)
		Me.Label3.TabIndex = 55
		Me.Label4.Text = "Input:"
		Me.Label4.Location = New System.Drawing.Point(308, 383)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(110, 16)
		Me.Label4.TabIndex = 56
		Me.Label5.Text = "Power Level:"
		Me.Label5.Location = New System.Drawing.Point(308, 403)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(110, 16)
		Me.Label5.TabIndex = 57
		Me.lblLongStatChan.Text = "Channel:"
		Me.lblLongStatChan.Location = New System.Drawing.Point(122, 223)
		Me.lblLongStatChan.Name = "lblLongStatChan"
		Me.lblLongStatChan.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatChan.TabIndex = 58
		Me.lblLongStatMode.Text = "Radio Mode:"
		Me.lblLongStatMode.Location = New System.Drawing.Point(6, 223)
		Me.lblLongStatMode.Name = "lblLongStatMode"
		Me.lblLongStatMode.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatMode.TabIndex = 59
		Me.lblLongStatHeadset.Text = "Headset:"
		Me.lblLongStatHeadset.Location = New System.Drawing.Point(122, 203)
		Me.lblLongStatHeadset.Name = "lblLongStatHeadset"
		Me.lblLongStatHeadset.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatHeadset.TabIndex = 60
		Me.lblLongStatCarrier.Text = "Carrier:"
		Me.lblLongStatCarrier.Location = New System.Drawing.Point(6, 203)
		Me.lblLongStatCarrier.Name = "lblLongStatCarrier"
		Me.lblLongStatCarrier.Size = New System.Drawing.Size(110, 16)
		Me.lblLongStatCarrier.TabIndex = 61
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin7)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin6)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin5)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin4)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin3)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin2)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin1)
		Me.frmLongStat.Controls.Add(Me.txtLongStatBin0)
		Me.frmLongStat.Controls.Add(Me.txtLongStatHex0)
		Me.frmLongStat.Controls.Add(Me.txtLongStatData)
		Me.frmLongStat.Controls.Add(Me.cmdLongStat)
		Me.frmLongStat.Controls.Add(Me.cmdClearLongStat)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusMode)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusByte7)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusByte0)
		Me.frmLongStat.Controls.Add(Me.lblLongStatusByte1)
		Me.frmLongStat.Controls.Add(Me.Label1)
		Me.frmLongStat.Controls.Add(Me.Label3)
		Me.frmLongStat.Controls.Add(Me.lblLongStatChan)
		Me.frmLongStat.Controls.Add(Me.lblLongStatMode)
		Me.frmLongStat.Controls.Add(Me.lblLongStatHeadset)
		Me.frmLongStat.Controls.Add(Me.lblLongStatCarrier)
		Me.frmLongStat.Text = "LONG_STATUS"
		Me.frmLongStat.Location = New System.Drawing.Point(612, 4)
		Me.frmLongStat.Name = "frmLongStat"
		Me.frmLongStat.Size = New System.Drawing.Size(300, 287)
		Me.frmLongStat.TabIndex = 62
		Me.optAlertBeep.Text = "Beep"
		Me.optAlertBeep.Location = New System.Drawing.Point(612, 295)
		Me.optAlertBeep.Name = "optAlertBeep"
		Me.optAlertBeep.Size = New System.Drawing.Size(130, 17)
		Me.optAlertBeep.TabIndex = 63
		Me.optAlertDingDong.Text = "Ding Dong"
		Me.optAlertDingDong.Location = New System.Drawing.Point(612, 316)
		Me.optAlertDingDong.Name = "optAlertDingDong"
		Me.optAlertDingDong.Size = New System.Drawing.Size(130, 17)
		Me.optAlertDingDong.TabIndex = 64
		Me.optAlertAttention.Text = "Attention"
		Me.optAlertAttention.Location = New System.Drawing.Point(612, 337)
		Me.optAlertAttention.Name = "optAlertAttention"
		Me.optAlertAttention.Size = New System.Drawing.Size(130, 17)
		Me.optAlertAttention.TabIndex = 65
		Me.optAlertContinental.Text = "Continental"
		Me.optAlertContinental.Location = New System.Drawing.Point(612, 358)
		Me.optAlertContinental.Name = "optAlertContinental"
		Me.optAlertContinental.Size = New System.Drawing.Size(130, 17)
		Me.optAlertContinental.TabIndex = 66
		Me.optAlertClassic.Checked = True
		Me.optAlertClassic.Text = "Classic"
		Me.optAlertClassic.Location = New System.Drawing.Point(612, 379)
		Me.optAlertClassic.Name = "optAlertClassic"
		Me.optAlertClassic.Size = New System.Drawing.Size(130, 17)
		Me.optAlertClassic.TabIndex = 67
		Me.cmdAlertDisable.Text = "Disable"
		Me.cmdAlertDisable.Location = New System.Drawing.Point(6, 16)
		Me.cmdAlertDisable.Name = "cmdAlertDisable"
		Me.cmdAlertDisable.Size = New System.Drawing.Size(100, 23)
		Me.cmdAlertDisable.TabIndex = 68
		Me.cmdAlertEnable.Text = "Enable"
		Me.cmdAlertEnable.Location = New System.Drawing.Point(112, 16)
		Me.cmdAlertEnable.Name = "cmdAlertEnable"
		Me.cmdAlertEnable.Size = New System.Drawing.Size(100, 23)
		Me.cmdAlertEnable.TabIndex = 69
		Me.frmAlert.Controls.Add(Me.cmdAlertDisable)
		Me.frmAlert.Controls.Add(Me.cmdAlertEnable)
		Me.frmAlert.Text = "Alert"
		Me.frmAlert.Location = New System.Drawing.Point(612, 400)
		Me.frmAlert.Name = "frmAlert"
		Me.frmAlert.Size = New System.Drawing.Size(300, 97)
		Me.frmAlert.TabIndex = 70
		Me.cmdTstDispCheckerboardB.Text = "Checkerboard B"
		Me.cmdTstDispCheckerboardB.Location = New System.Drawing.Point(6, 172)
		Me.cmdTstDispCheckerboardB.Name = "cmdTstDispCheckerboardB"
		Me.cmdTstDispCheckerboardB.Size = New System.Drawing.Size(100, 23)
		Me.cmdTstDispCheckerboardB.TabIndex = 71
		Me.cmdTstDispCheckerboardA.Text = "Checkerboard A"
		Me.cmdTstDispCheckerboardA.Location = New System.Drawing.Point(112, 145)
		Me.cmdTstDispCheckerboardA.Name = "cmdTstDispCheckerboardA"
		Me.cmdTstDispCheckerboardA.Size = New System.Drawing.Size(100, 23)
		Me.cmdTstDispCheckerboardA.TabIndex = 72
		Me.cmdTstDispAllPixelsOff.Text = "All Pixels Off"
		Me.cmdTstDispAllPixelsOff.Location = New System.Drawing.Point(6, 145)
		Me.cmdTstDispAllPixelsOff.Name = "cmdTstDispAllPixelsOff"
		Me.cmdTstDispAllPixelsOff.Size = New System.Drawing.Size(100, 23)
		Me.cmdTstDispAllPixelsOff.TabIndex = 73
		Me.cmdTstDispAllPixelsOn.Text = "All Pixels On"
		Me.cmdTstDispAllPixelsOn.Location = New System.Drawing.Point(112, 118)
		Me.cmdTstDispAllPixelsOn.Name = "cmdTstDispAllPixelsOn"
		Me.cmdTstDispAllPixelsOn.Size = New System.Drawing.Size(100, 23)
		Me.cmdTstDispAllPixelsOn.TabIndex = 74
		Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispCheckerboardB)
		Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispCheckerboardA)
		Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispAllPixelsOff)
		Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispAllPixelsOn)
		Me.frmTstDispPixels.Text = "Pre Defined"
		Me.frmTstDispPixels.Location = New System.Drawing.Point(6, 36)
		Me.frmTstDispPixels.Name = "frmTstDispPixels"
		Me.frmTstDispPixels.Size = New System.Drawing.Size(300, 203)
		Me.frmTstDispPixels.TabIndex = 75
		Me.cmdSetTstDispExternal.Text = "External"
		Me.cmdSetTstDispExternal.Location = New System.Drawing.Point(6, 118)
		Me.cmdSetTstDispExternal.Name = "cmdSetTstDispExternal"
		Me.cmdSetTstDispExternal.Size = New System.Drawing.Size(100, 23)
		Me.cmdSetTstDispExternal.TabIndex = 76
		Me.cmdSetTstDispCLI.Text = "CLI"
		Me.cmdSetTstDispCLI.Location = New System.Drawing.Point(112, 91)
		Me.cmdSetTstDispCLI.Name = "cmdSetTstDispCLI"
		Me.cmdSetTstDispCLI.Size = New System.Drawing.Size(100, 23)
		Me.cmdSetTstDispCLI.TabIndex = 77
		Me.cmdSetTstDispMain.Text = "Main"
		Me.cmdSetTstDispMain.Location = New System.Drawing.Point(6, 91)
		Me.cmdSetTstDispMain.Name = "cmdSetTstDispMain"
		Me.cmdSetTstDispMain.Size = New System.Drawing.Size(100, 23)
		Me.cmdSetTstDispMain.TabIndex = 78
		Me.txtGetDisplayConfig.Location = New System.Drawing.Point(6, 64)
		Me.txtGetDisplayConfig.Name = "txtGetDisplayConfig"
		Me.txtGetDisplayConfig.Size = New System.Drawing.Size(100, 20)
		Me.txtGetDisplayConfig.TabIndex = 79
		Me.cmdGetDisplayConfig.Text = "Get Display Config"
		Me.cmdGetDisplayConfig.Location = New System.Drawing.Point(112, 64)
		Me.cmdGetDisplayConfig.Name = "cmdGetDisplayConfig"
		Me.cmdGetDisplayConfig.Size = New System.Drawing.Size(100, 23)
		Me.cmdGetDisplayConfig.TabIndex = 80
		Me.lblTstDispChooseDisp.Text = "Choose Display:"
		Me.lblTstDispChooseDisp.Location = New System.Drawing.Point(6, 16)
		Me.lblTstDispChooseDisp.Name = "lblTstDispChooseDisp"
		Me.lblTstDispChooseDisp.Size = New System.Drawing.Size(110, 16)
		Me.lblTstDispChooseDisp.TabIndex = 81
		Me.frmTstDisp.Controls.Add(Me.frmTstDispPixels)
		Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispExternal)
		Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispCLI)
		Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispMain)
		Me.frmTstDisp.Controls.Add(Me.txtGetDisplayConfig)
		Me.frmTstDisp.Controls.Add(Me.cmdGetDisplayConfig)
		Me.frmTstDisp.Controls.Add(Me.lblTstDispChooseDisp)
		Me.frmTstDisp.Text = "TST_DISP"
		Me.frmTstDisp.Location = New System.Drawing.Point(916, 4)
		Me.frmTstDisp.Name = "frmTstDisp"
		Me.frmTstDisp.Size = New System.Drawing.Size(300, 203)
		Me.frmTstDisp.TabIndex = 82
		Me.cmdVibOff.Text = "Vibrator OFF"
		Me.cmdVibOff.Location = New System.Drawing.Point(6, 16)
		Me.cmdVibOff.Name = "cmdVibOff"
		Me.cmdVibOff.Size = New System.Drawing.Size(100, 23)
		Me.cmdVibOff.TabIndex = 83
		Me.cmdVibOn.Text = "Vibrator ON"
		Me.cmdVibOn.Location = New System.Drawing.Point(112, 16)
		Me.cmdVibOn.Name = "cmdVibOn"
		Me.cmdVibOn.Size = New System.Drawing.Size(100, 23)
		Me.cmdVibOn.TabIndex = 84
		Me.frmAudCtrl.Controls.Add(Me.cmdVibOff)
		Me.frmAudCtrl.Controls.Add(Me.cmdVibOn)
		Me.frmAudCtrl.Text = "AUD_CTRL"
		Me.frmAudCtrl.Location = New System.Drawing.Point(916, 211)
		Me.frmAudCtrl.Name = "frmAudCtrl"
		Me.frmAudCtrl.Size = New System.Drawing.Size(300, 47)
		Me.frmAudCtrl.TabIndex = 85
		Me.cmdPWROFF.Text = "PWR_OFF"
		Me.cmdPWROFF.Location = New System.Drawing.Point(112, 16)
		Me.cmdPWROFF.Name = "cmdPWROFF"
		Me.cmdPWROFF.Size = New System.Drawing.Size(100, 23)
		Me.cmdPWROFF.TabIndex = 86
		Me.cmdAutoCycleEnable.Text = "Auto Cycle"
		Me.cmdAutoCycleEnable.Location = New System.Drawing.Point(6, 43)
		Me.cmdAutoCycleEnable.Name = "cmdAutoCycleEnable"
		Me.cmdAutoCycleEnable.Size = New System.Drawing.Size(100, 23)
		Me.cmdAutoCycleEnable.TabIndex = 87
		Me.frmMisc.Controls.Add(Me.cmdPWROFF)
		Me.frmMisc.Controls.Add(Me.cmdAutoCycleEnable)
		Me.frmMisc.Text = "Misc"
		Me.frmMisc.Location = New System.Drawing.Point(916, 262)
		Me.frmMisc.Name = "frmMisc"
		Me.frmMisc.Size = New System.Drawing.Size(300, 74)
		Me.frmMisc.TabIndex = 88
		Me.cmdDisableTone.Text = "Disable"
		Me.cmdDisableTone.Location = New System.Drawing.Point(6, 16)
		Me.cmdDisableTone.Name = "cmdDisableTone"
		Me.cmdDisableTone.Size = New System.Drawing.Size(100, 23)
		Me.cmdDisableTone.TabIndex = 89
		Me.cmdEnableTone.Text = "Enable"
		Me.cmdEnableTone.Location = New System.Drawing.Point(112, 16)
		Me.cmdEnableTone.Name = "cmdEnableTone"
		Me.cmdEnableTone.Size = New System.Drawing.Size(100, 23)
		Me.cmdEnableTone.TabIndex = 90
		Me.txtTone.Text = "0000"
		Me.txtTone.Location = New System.Drawing.Point(6, 43)
		Me.txtTone.Name = "txtTone"
		Me.txtTone.Size = New System.Drawing.Size(100, 20)
		Me.txtTone.TabIndex = 91
		Me.lblTone.Text = "Tone:"
		Me.lblTone.Location = New System.Drawing.Point(112, 43)
		Me.lblTone.Name = "lblTone"
		Me.lblTone.Size = New System.Drawing.Size(110, 16)
		Me.lblTone.TabIndex = 92
		Me.frmAudTnLst.Controls.Add(Me.cmdDisableTone)
		Me.frmAudTnLst.Controls.Add(Me.cmdEnableTone)
		Me.frmAudTnLst.Controls.Add(Me.txtTone)
		Me.frmAudTnLst.Controls.Add(Me.lblTone)
		Me.frmAudTnLst.Text = "AUD_TN_LIST"
		Me.frmAudTnLst.Location = New System.Drawing.Point(916, 340)
		Me.frmAudTnLst.Name = "frmAudTnLst"
		Me.frmAudTnLst.Size = New System.Drawing.Size(300, 71)
		Me.frmAudTnLst.TabIndex = 93
		Me.cmdSetFlipClosed.Text = "Set CLOSED"
		Me.cmdSetFlipClosed.Location = New System.Drawing.Point(6, 16)
		Me.cmdSetFlipClosed.Name = "cmdSetFlipClosed"
		Me.cmdSetFlipClosed.Size = New System.Drawing.Size(100, 23)
		Me.cmdSetFlipClosed.TabIndex = 94
		Me.cmdSetFlipOpen.Text = "Set OPEN"
		Me.cmdSetFlipOpen.Location = New System.Drawing.Point(6, 43)
		Me.cmdSetFlipOpen.Name = "cmdSetFlipOpen"
		Me.cmdSetFlipOpen.Size = New System.Drawing.Size(100, 23)
		Me.cmdSetFlipOpen.TabIndex = 95
		Me.cmdGetFlipState.Text = "Get Flip State"
		Me.cmdGetFlipState.Location = New System.Drawing.Point(112, 16)
		Me.cmdGetFlipState.Name = "cmdGetFlipState"
		Me.cmdGetFlipState.Size = New System.Drawing.Size(100, 23)
		Me.cmdGetFlipState.TabIndex = 96
		Me.Line1.Text = "1"
		Me.Line1.Location = New System.Drawing.Point(6, 70)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(110, 16)
		Me.Line1.TabIndex = 97
		Me.lblFlipState.Text = "Flip State:"
		Me.lblFlipState.Location = New System.Drawing.Point(112, 43)
		Me.lblFlipState.Name = "lblFlipState"
		Me.lblFlipState.Size = New System.Drawing.Size(110, 16)
		Me.lblFlipState.TabIndex = 98
		Me.frmFlip.Controls.Add(Me.cmdSetFlipClosed)
		Me.frmFlip.Controls.Add(Me.cmdSetFlipOpen)
		Me.frmFlip.Controls.Add(Me.cmdGetFlipState)
		Me.frmFlip.Controls.Add(Me.Line1)
		Me.frmFlip.Controls.Add(Me.lblFlipState)
		Me.frmFlip.Text = "FLIP"
		Me.frmFlip.Location = New System.Drawing.Point(1220, 4)
		Me.frmFlip.Name = "frmFlip"
		Me.frmFlip.Size = New System.Drawing.Size(300, 94)
		Me.frmFlip.TabIndex = 99
		Me.chkRedGreenAlt.Text = "Red/Green Alt"
		Me.chkRedGreenAlt.Location = New System.Drawing.Point(8, 79)
		Me.chkRedGreenAlt.Name = "chkRedGreenAlt"
		Me.chkRedGreenAlt.Size = New System.Drawing.Size(100, 17)
		Me.chkRedGreenAlt.TabIndex = 100
		Me.chkGreenLed.Text = "Green LED"
		Me.chkGreenLed.Location = New System.Drawing.Point(6, 58)
		Me.chkGreenLed.Name = "chkGreenLed"
		Me.chkGreenLed.Size = New System.Drawing.Size(130, 17)
		Me.chkGreenLed.TabIndex = 101
		Me.chkRedLed.Text = "Red LED"
		Me.chkRedLed.Location = New System.Drawing.Point(142, 37)
		Me.chkRedLed.Name = "chkRedLed"
		Me.chkRedLed.Size = New System.Drawing.Size(130, 17)
		Me.chkRedLed.TabIndex = 102
		Me.chkCLIDisplay.Text = "CLI Display"
		Me.chkCLIDisplay.Location = New System.Drawing.Point(6, 37)
		Me.chkCLIDisplay.Name = "chkCLIDisplay"
		Me.chkCLIDisplay.Size = New System.Drawing.Size(130, 17)
		Me.chkCLIDisplay.TabIndex = 103
		Me.chkMainDisplay.Text = "Main Display"
		Me.chkMainDisplay.Location = New System.Drawing.Point(142, 16)
		Me.chkMainDisplay.Name = "chkMainDisplay"
		Me.chkMainDisplay.Size = New System.Drawing.Size(130, 17)
		Me.chkMainDisplay.TabIndex = 104
		Me.chkKeypad.Text = "Keypad"
		Me.chkKeypad.Location = New System.Drawing.Point(6, 16)
		Me.chkKeypad.Name = "chkKeypad"
		Me.chkKeypad.Size = New System.Drawing.Size(130, 17)
		Me.chkKeypad.TabIndex = 105
		Me.frmLeds.Controls.Add(Me.chkRedGreenAlt)
		Me.frmLeds.Controls.Add(Me.chkGreenLed)
		Me.frmLeds.Controls.Add(Me.chkRedLed)
		Me.frmLeds.Controls.Add(Me.chkCLIDisplay)
		Me.frmLeds.Controls.Add(Me.chkMainDisplay)
		Me.frmLeds.Controls.Add(Me.chkKeypad)
		Me.frmLeds.Text = "LEDS"
		Me.frmLeds.Location = New System.Drawing.Point(1220, 102)
		Me.frmLeds.Name = "frmLeds"
		Me.frmLeds.Size = New System.Drawing.Size(300, 104)
		Me.frmLeds.TabIndex = 106
		Me.AutoScroll = True
		Me.ClientSize = New System.Drawing.Size(1524, 503)
		Me.Controls.Add(Me.frmFactoryByte)
		Me.Controls.Add(Me.frmSBSDY_LCK)
		Me.Controls.Add(Me.opt1Freq)
		Me.Controls.Add(Me.opt2Freqs)
		Me.Controls.Add(Me.opt3Freqs)
		Me.Controls.Add(Me.frmAUDTNGEN)
		Me.Controls.Add(Me.frmVersion)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.frmLongStat)
		Me.Controls.Add(Me.optAlertBeep)
		Me.Controls.Add(Me.optAlertDingDong)
		Me.Controls.Add(Me.optAlertAttention)
		Me.Controls.Add(Me.optAlertContinental)
		Me.Controls.Add(Me.optAlertClassic)
		Me.Controls.Add(Me.frmAlert)
		Me.Controls.Add(Me.frmTstDisp)
		Me.Controls.Add(Me.frmAudCtrl)
		Me.Controls.Add(Me.frmMisc)
		Me.Controls.Add(Me.frmAudTnLst)
		Me.Controls.Add(Me.frmFlip)
		Me.Controls.Add(Me.frmLeds)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "FormCDMA_CIT"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "FormCDMA_CIT"
		Me.frmFactoryByte.ResumeLayout(False)
		Me.frmSBSDY_LCK.ResumeLayout(False)
		Me.frmAUDTNGEN.ResumeLayout(False)
		Me.frmVersion.ResumeLayout(False)
		Me.frmLongStat.ResumeLayout(False)
		Me.frmAlert.ResumeLayout(False)
		Me.frmTstDispPixels.ResumeLayout(False)
		Me.frmTstDisp.ResumeLayout(False)
		Me.frmAudCtrl.ResumeLayout(False)
		Me.frmMisc.ResumeLayout(False)
		Me.frmAudTnLst.ResumeLayout(False)
		Me.frmFlip.ResumeLayout(False)
		Me.frmLeds.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
