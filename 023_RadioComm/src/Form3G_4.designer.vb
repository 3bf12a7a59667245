Option Strict Off
Option Explicit On
Partial Friend Class Form3G_4
	Inherits System.Windows.Forms.Form
	Friend WithEvents TextBoxTST_DISPShiftPeriod As System.Windows.Forms.TextBox
	Friend WithEvents LabelTST_DISPShiftPeriod As System.Windows.Forms.Label
	Friend WithEvents ComboBoxTST_DISPShift As System.Windows.Forms.ComboBox
    Public WithEvents ButtonTST_DISPShift As System.Windows.Forms.Button
	Friend WithEvents TextBoxTST_DISPShiftNumPixels As System.Windows.Forms.TextBox
	Friend WithEvents LabelTST_DISPShiftNumPixels As System.Windows.Forms.Label
	Public WithEvents frmPKI_DATA_PROVISION As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxPKI_DATA_PROVISIONPKIDataType As System.Windows.Forms.ComboBox
	Public WithEvents cmdInternalTestMode As System.Windows.Forms.Button
	Public WithEvents cmdVerifyKeyPairsNormal As System.Windows.Forms.Button
	Public WithEvents cmdVerifyKeyPairsInternal As System.Windows.Forms.Button
	Public WithEvents txtPKIResponse As System.Windows.Forms.TextBox
	Friend WithEvents GroupBoxDisplayPattern As System.Windows.Forms.GroupBox
	Friend WithEvents TextBoxDisplayPatternData As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayPatternData As System.Windows.Forms.Label
    Public WithEvents ButtonDisplayPattern As System.Windows.Forms.Button
	Friend WithEvents GroupBoxDisplayImage As System.Windows.Forms.GroupBox
	Friend WithEvents TextBoxDisplayImageFilename As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayImageFileName As System.Windows.Forms.Label
    Public WithEvents ButtonDisplayImage As System.Windows.Forms.Button
	Friend WithEvents GroupBoxDisplayColor As System.Windows.Forms.GroupBox
	Friend WithEvents TextBoxDisplayColorULCX As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorULCX As System.Windows.Forms.Label
    Public WithEvents ButtonDisplayColor As System.Windows.Forms.Button
	Friend WithEvents TextBoxDisplayColorULCY As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorULCY As System.Windows.Forms.Label
	Friend WithEvents TextBoxDisplayColorColor As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorColor As System.Windows.Forms.Label
	Friend WithEvents TextBoxDisplayColorLRCY As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorLRCY As System.Windows.Forms.Label
	Friend WithEvents TextBoxDisplayColorLRCX As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorLRCX As System.Windows.Forms.Label
    Public WithEvents ButtonDeleteInternal As System.Windows.Forms.Button
    Public WithEvents ButtonPKIContenImport As System.Windows.Forms.Button
	Public WithEvents lblPKIResponse As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdRestart = New System.Windows.Forms.Button
        Me.frmMisc = New System.Windows.Forms.GroupBox
        Me.txtAudPath = New System.Windows.Forms.TextBox
        Me.cmdSetAudPath = New System.Windows.Forms.Button
        Me.comboAudPathInput = New System.Windows.Forms.ComboBox
        Me.comboAudPathOutput = New System.Windows.Forms.ComboBox
        Me.lblAudPathInput = New System.Windows.Forms.Label
        Me.lblAudPathOutput = New System.Windows.Forms.Label
        Me.frmAudPath = New System.Windows.Forms.GroupBox
        Me.cmdNoiseSupOff = New System.Windows.Forms.Button
        Me.cmdEchoCancelOff = New System.Windows.Forms.Button
        Me.cmdVibOff = New System.Windows.Forms.Button
        Me.cmdVibOn = New System.Windows.Forms.Button
        Me.cmdEchoCancelOn = New System.Windows.Forms.Button
        Me.cmdNoiseSupOn = New System.Windows.Forms.Button
        Me.frmAudCtrl = New System.Windows.Forms.GroupBox
        Me.cmdDisableTone = New System.Windows.Forms.Button
        Me.cmdEnableTone = New System.Windows.Forms.Button
        Me.txtTone = New System.Windows.Forms.TextBox
        Me.lblTone = New System.Windows.Forms.Label
        Me.frmAudTnLst = New System.Windows.Forms.GroupBox
        Me.cmdGetAudLvl = New System.Windows.Forms.Button
        Me.cmdSetAudLvl = New System.Windows.Forms.Button
        Me.frmAudLvl = New System.Windows.Forms.GroupBox
        Me.cmdAudLpbkVocoderDisable = New System.Windows.Forms.Button
        Me.cmdAudLpbkPCAPDisable = New System.Windows.Forms.Button
        Me.cmdAudLpbkCodecDisable = New System.Windows.Forms.Button
        Me.cmdAudLpbkCodec = New System.Windows.Forms.Button
        Me.cmdAudLpbkPCAP = New System.Windows.Forms.Button
        Me.cmdAudLpbkVocoder = New System.Windows.Forms.Button
        Me.ComboVocoder = New System.Windows.Forms.ComboBox
        Me.frmAudLpbk = New System.Windows.Forms.GroupBox
        Me.cmdIRDADisable = New System.Windows.Forms.Button
        Me.txtIRDA = New System.Windows.Forms.TextBox
        Me.cmdIRDAEnable = New System.Windows.Forms.Button
        Me.frmIRDA = New System.Windows.Forms.GroupBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdStopGeneratingTone = New System.Windows.Forms.Button
        Me.opt1Freq = New System.Windows.Forms.RadioButton
        Me.opt2Freqs = New System.Windows.Forms.RadioButton
        Me.opt3Freqs = New System.Windows.Forms.RadioButton
        Me.txtFirstFreq = New System.Windows.Forms.TextBox
        Me.txtFirstLevel = New System.Windows.Forms.TextBox
        Me.txtSecondFreq = New System.Windows.Forms.TextBox
        Me.txtSecondLevel = New System.Windows.Forms.TextBox
        Me.txtThirdFreq = New System.Windows.Forms.TextBox
        Me.txtThirdLevel = New System.Windows.Forms.TextBox
        Me.cmdGenerateTone = New System.Windows.Forms.Button
        Me.lblAUDTNGEN = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.lblFrequency1 = New System.Windows.Forms.Label
        Me.lblFrequency2 = New System.Windows.Forms.Label
        Me.lblFrequency3 = New System.Windows.Forms.Label
        Me.lblLevel1 = New System.Windows.Forms.Label
        Me.lblLevel2 = New System.Windows.Forms.Label
        Me.lblLevel3 = New System.Windows.Forms.Label
        Me.frmAUDTNGEN = New System.Windows.Forms.GroupBox
        Me.chkGreenLed = New System.Windows.Forms.CheckBox
        Me.chkRedLed = New System.Windows.Forms.CheckBox
        Me.chkCLIDisplay = New System.Windows.Forms.CheckBox
        Me.chkMainDisplay = New System.Windows.Forms.CheckBox
        Me.chkKeypad = New System.Windows.Forms.CheckBox
        Me.frmLeds = New System.Windows.Forms.GroupBox
        Me.txtLongStatBin7 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin6 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin5 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin4 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin3 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin2 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin1 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin0 = New System.Windows.Forms.TextBox
        Me.txtLongStatHex0 = New System.Windows.Forms.TextBox
        Me.txtLongStatData = New System.Windows.Forms.TextBox
        Me.cmdLongStat = New System.Windows.Forms.Button
        Me.cmdClearLongStat = New System.Windows.Forms.Button
        Me.ComboLongStat = New System.Windows.Forms.ComboBox
        Me.lblLongStatusMode = New System.Windows.Forms.Label
        Me.lblLongStatusByte7 = New System.Windows.Forms.Label
        Me.lblLongStatusByte0 = New System.Windows.Forms.Label
        Me.lblLongStatusByte1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblLongStatData = New System.Windows.Forms.Label
        Me.lblSABit = New System.Windows.Forms.Label
        Me.lblTraffChanBit = New System.Windows.Forms.Label
        Me.lblInitComplete = New System.Windows.Forms.Label
        Me.lblFrequencyHopping = New System.Windows.Forms.Label
        Me.lblChannel = New System.Windows.Forms.Label
        Me.lblSDBit = New System.Windows.Forms.Label
        Me.lblBCBit = New System.Windows.Forms.Label
        Me.lblIdleMode = New System.Windows.Forms.Label
        Me.lblScanMode = New System.Windows.Forms.Label
        Me.lblCampStatus = New System.Windows.Forms.Label
        Me.lblIR3 = New System.Windows.Forms.Label
        Me.lblIR2 = New System.Windows.Forms.Label
        Me.lblIR1 = New System.Windows.Forms.Label
        Me.lblIR0 = New System.Windows.Forms.Label
        Me.lblTestMode = New System.Windows.Forms.Label
        Me.lblCallStatus = New System.Windows.Forms.Label
        Me.lblBT0 = New System.Windows.Forms.Label
        Me.lblHeadset = New System.Windows.Forms.Label
        Me.lblTBFStatus = New System.Windows.Forms.Label
        Me.frmLongStat = New System.Windows.Forms.GroupBox
        Me.txtGetVersion = New System.Windows.Forms.TextBox
        Me.cmdGetVersion = New System.Windows.Forms.Button
        Me.ComboGetVersion = New System.Windows.Forms.ComboBox
        Me.frmVersion = New System.Windows.Forms.GroupBox
        Me.cmdSetTstDispExternal = New System.Windows.Forms.Button
        Me.cmdSetTstDispCLI = New System.Windows.Forms.Button
        Me.cmdSetTstDispMain = New System.Windows.Forms.Button
        Me.cmdTST_DISPFLOnFull = New System.Windows.Forms.Button
        Me.cmdTST_DISPFLOff = New System.Windows.Forms.Button
        Me.cmdTST_DISPEnable = New System.Windows.Forms.Button
        Me.cmdTST_DISPDisable = New System.Windows.Forms.Button
        Me.cmdGetDisplayConfig = New System.Windows.Forms.Button
        Me.txtGetDisplayConfig = New System.Windows.Forms.TextBox
        Me.ComboTstDisp = New System.Windows.Forms.ComboBox
        Me.cmdTstDispPreset = New System.Windows.Forms.Button
        Me.frmTstDispPixels = New System.Windows.Forms.GroupBox
        Me.frmTstDisp = New System.Windows.Forms.GroupBox
        Me.cmdBPControlsPCAPOff = New System.Windows.Forms.Button
        Me.cmdBPControlsPCAPOn = New System.Windows.Forms.Button
        Me.cmdBPControlsAudioOff = New System.Windows.Forms.Button
        Me.cmdBPControlsAudioOn = New System.Windows.Forms.Button
        Me.chkRightChanMute = New System.Windows.Forms.CheckBox
        Me.chkLeftChanMute = New System.Windows.Forms.CheckBox
        Me.chkTxMute = New System.Windows.Forms.CheckBox
        Me.chkRxMute = New System.Windows.Forms.CheckBox
        Me.chkCameraFlash = New System.Windows.Forms.CheckBox
        Me.chkVideoLED = New System.Windows.Forms.CheckBox
        Me.TextBoxTST_DISPShiftPeriod = New System.Windows.Forms.TextBox
        Me.LabelTST_DISPShiftPeriod = New System.Windows.Forms.Label
        Me.ComboBoxTST_DISPShift = New System.Windows.Forms.ComboBox
        Me.ButtonTST_DISPShift = New System.Windows.Forms.Button
        Me.TextBoxTST_DISPShiftNumPixels = New System.Windows.Forms.TextBox
        Me.LabelTST_DISPShiftNumPixels = New System.Windows.Forms.Label
        Me.frmPKI_DATA_PROVISION = New System.Windows.Forms.GroupBox
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType = New System.Windows.Forms.ComboBox
        Me.cmdInternalTestMode = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsNormal = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsInternal = New System.Windows.Forms.Button
        Me.txtPKIResponse = New System.Windows.Forms.TextBox
        Me.GroupBoxDisplayPattern = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayPatternData = New System.Windows.Forms.TextBox
        Me.LabelDisplayPatternData = New System.Windows.Forms.Label
        Me.ButtonDisplayPattern = New System.Windows.Forms.Button
        Me.GroupBoxDisplayImage = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayImageFilename = New System.Windows.Forms.TextBox
        Me.LabelDisplayImageFileName = New System.Windows.Forms.Label
        Me.ButtonDisplayImage = New System.Windows.Forms.Button
        Me.GroupBoxDisplayColor = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayColorULCX = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorULCX = New System.Windows.Forms.Label
        Me.ButtonDisplayColor = New System.Windows.Forms.Button
        Me.TextBoxDisplayColorULCY = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorULCY = New System.Windows.Forms.Label
        Me.TextBoxDisplayColorColor = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorColor = New System.Windows.Forms.Label
        Me.TextBoxDisplayColorLRCY = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorLRCY = New System.Windows.Forms.Label
        Me.TextBoxDisplayColorLRCX = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorLRCX = New System.Windows.Forms.Label
        Me.ButtonDeleteInternal = New System.Windows.Forms.Button
        Me.ButtonPKIContenImport = New System.Windows.Forms.Button
        Me.lblPKIResponse = New System.Windows.Forms.Label
        Me.cmdAlertDisable = New System.Windows.Forms.Button
        Me.cmdAlertEnable = New System.Windows.Forms.Button
        Me.cmdPWROFF = New System.Windows.Forms.Button
        Me.cmdPing = New System.Windows.Forms.Button
        Me.cmdAutoCycleEnable = New System.Windows.Forms.Button
        Me.UpDownAudLvl = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxShiftPattern = New System.Windows.Forms.GroupBox
        Me.SuspendLayout()
        'cmdRestart
        Me.cmdRestart.Location = New System.Drawing.Point(6, 16)
        Me.cmdRestart.Name = "cmdRestart"
        Me.cmdRestart.Size = New System.Drawing.Size(100, 23)
        Me.cmdRestart.Text = "RESTART"
        'frmMisc
        Me.frmMisc.Location = New System.Drawing.Point(4, 4)
        Me.frmMisc.Name = "frmMisc"
        Me.frmMisc.Size = New System.Drawing.Size(300, 74)
        Me.frmMisc.Text = "Misc"
        'txtAudPath
        Me.txtAudPath.Location = New System.Drawing.Point(6, 16)
        Me.txtAudPath.Name = "txtAudPath"
        Me.txtAudPath.Size = New System.Drawing.Size(100, 20)
        Me.txtAudPath.Text = "0000"
        'cmdSetAudPath
        Me.cmdSetAudPath.Location = New System.Drawing.Point(112, 16)
        Me.cmdSetAudPath.Name = "cmdSetAudPath"
        Me.cmdSetAudPath.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetAudPath.Text = "Set"
        'comboAudPathInput
        Me.comboAudPathInput.Location = New System.Drawing.Point(6, 43)
        Me.comboAudPathInput.Name = "comboAudPathInput"
        Me.comboAudPathInput.Size = New System.Drawing.Size(120, 21)
        Me.comboAudPathInput.Items.AddRange(New Object() {"99 -  (Manual Entry)", "00 - As Is (Prev Set Path)", "01 - Mute Input Path", "02 - Internal Mic", "03 - External Audio (CE Bus)", "04 - Boom Mic", "07 - BT TS 1", "08 - BT TS 2", "09 - BT TS 3", "14 - Stereo both"})
        'comboAudPathOutput
        Me.comboAudPathOutput.Location = New System.Drawing.Point(132, 43)
        Me.comboAudPathOutput.Name = "comboAudPathOutput"
        Me.comboAudPathOutput.Size = New System.Drawing.Size(120, 21)
        Me.comboAudPathOutput.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - As Is (Prev Set Path)", "01 - Mute Output Path", "02 - Internal Speaker", "03 - Alert", "04 - External Audio (CE Bus)", "05 - SpeakerPhone", "06 - Boom Speaker", "11 - BT TS 1", "12 - BT TS 2", "13 - BT TS 3"})
        'lblAudPathInput
        Me.lblAudPathInput.Location = New System.Drawing.Point(6, 68)
        Me.lblAudPathInput.Name = "lblAudPathInput"
        Me.lblAudPathInput.Size = New System.Drawing.Size(110, 16)
        Me.lblAudPathInput.Text = "Input:"
        'lblAudPathOutput
        Me.lblAudPathOutput.Location = New System.Drawing.Point(122, 68)
        Me.lblAudPathOutput.Name = "lblAudPathOutput"
        Me.lblAudPathOutput.Size = New System.Drawing.Size(110, 16)
        Me.lblAudPathOutput.Text = "Output:"
        'frmAudPath
        Me.frmAudPath.Location = New System.Drawing.Point(4, 82)
        Me.frmAudPath.Name = "frmAudPath"
        Me.frmAudPath.Size = New System.Drawing.Size(300, 134)
        Me.frmAudPath.Text = "AUD_PATH"
        'cmdNoiseSupOff
        Me.cmdNoiseSupOff.Location = New System.Drawing.Point(6, 16)
        Me.cmdNoiseSupOff.Name = "cmdNoiseSupOff"
        Me.cmdNoiseSupOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdNoiseSupOff.Text = "Noise Supp. OFF"
        'cmdEchoCancelOff
        Me.cmdEchoCancelOff.Location = New System.Drawing.Point(112, 16)
        Me.cmdEchoCancelOff.Name = "cmdEchoCancelOff"
        Me.cmdEchoCancelOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdEchoCancelOff.Text = "Echo Cncl. OFF"
        'cmdVibOff
        Me.cmdVibOff.Location = New System.Drawing.Point(6, 43)
        Me.cmdVibOff.Name = "cmdVibOff"
        Me.cmdVibOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdVibOff.Text = "Vibrator OFF"
        'cmdVibOn
        Me.cmdVibOn.Location = New System.Drawing.Point(112, 43)
        Me.cmdVibOn.Name = "cmdVibOn"
        Me.cmdVibOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdVibOn.Text = "Vibrator ON"
        'cmdEchoCancelOn
        Me.cmdEchoCancelOn.Location = New System.Drawing.Point(6, 70)
        Me.cmdEchoCancelOn.Name = "cmdEchoCancelOn"
        Me.cmdEchoCancelOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdEchoCancelOn.Text = "Echo Cncl. ON "
        'cmdNoiseSupOn
        Me.cmdNoiseSupOn.Location = New System.Drawing.Point(112, 70)
        Me.cmdNoiseSupOn.Name = "cmdNoiseSupOn"
        Me.cmdNoiseSupOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdNoiseSupOn.Text = "Noise Supp. ON"
        'frmAudCtrl
        Me.frmAudCtrl.Location = New System.Drawing.Point(4, 220)
        Me.frmAudCtrl.Name = "frmAudCtrl"
        Me.frmAudCtrl.Size = New System.Drawing.Size(300, 155)
        Me.frmAudCtrl.Text = "AUD_CTRL"
        'cmdDisableTone
        Me.cmdDisableTone.Location = New System.Drawing.Point(6, 16)
        Me.cmdDisableTone.Name = "cmdDisableTone"
        Me.cmdDisableTone.Size = New System.Drawing.Size(100, 23)
        Me.cmdDisableTone.Text = "Disable"
        'cmdEnableTone
        Me.cmdEnableTone.Location = New System.Drawing.Point(112, 16)
        Me.cmdEnableTone.Name = "cmdEnableTone"
        Me.cmdEnableTone.Size = New System.Drawing.Size(100, 23)
        Me.cmdEnableTone.Text = "Enable"
        'txtTone
        Me.txtTone.Location = New System.Drawing.Point(6, 43)
        Me.txtTone.Name = "txtTone"
        Me.txtTone.Size = New System.Drawing.Size(100, 20)
        Me.txtTone.Text = "0000"
        'lblTone
        Me.lblTone.Location = New System.Drawing.Point(112, 43)
        Me.lblTone.Name = "lblTone"
        Me.lblTone.Size = New System.Drawing.Size(110, 16)
        Me.lblTone.Text = "Tone:"
        'frmAudTnLst
        Me.frmAudTnLst.Location = New System.Drawing.Point(4, 379)
        Me.frmAudTnLst.Name = "frmAudTnLst"
        Me.frmAudTnLst.Size = New System.Drawing.Size(300, 71)
        Me.frmAudTnLst.Text = "AUD_TN_LIST"
        'cmdGetAudLvl
        Me.cmdGetAudLvl.Location = New System.Drawing.Point(6, 16)
        Me.cmdGetAudLvl.Name = "cmdGetAudLvl"
        Me.cmdGetAudLvl.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetAudLvl.Text = "Get"
        'cmdSetAudLvl
        Me.cmdSetAudLvl.Location = New System.Drawing.Point(112, 16)
        Me.cmdSetAudLvl.Name = "cmdSetAudLvl"
        Me.cmdSetAudLvl.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetAudLvl.Text = "Set"
        'frmAudLvl
        Me.frmAudLvl.Location = New System.Drawing.Point(4, 454)
        Me.frmAudLvl.Name = "frmAudLvl"
        Me.frmAudLvl.Size = New System.Drawing.Size(300, 47)
        Me.frmAudLvl.Text = "AUD_LVL"
        'cmdAudLpbkVocoderDisable
        Me.cmdAudLpbkVocoderDisable.Location = New System.Drawing.Point(6, 16)
        Me.cmdAudLpbkVocoderDisable.Name = "cmdAudLpbkVocoderDisable"
        Me.cmdAudLpbkVocoderDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudLpbkVocoderDisable.Text = "Disable"
        'cmdAudLpbkPCAPDisable
        Me.cmdAudLpbkPCAPDisable.Location = New System.Drawing.Point(112, 16)
        Me.cmdAudLpbkPCAPDisable.Name = "cmdAudLpbkPCAPDisable"
        Me.cmdAudLpbkPCAPDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudLpbkPCAPDisable.Text = "Disable"
        'cmdAudLpbkCodecDisable
        Me.cmdAudLpbkCodecDisable.Location = New System.Drawing.Point(6, 43)
        Me.cmdAudLpbkCodecDisable.Name = "cmdAudLpbkCodecDisable"
        Me.cmdAudLpbkCodecDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudLpbkCodecDisable.Text = "Disable"
        'cmdAudLpbkCodec
        Me.cmdAudLpbkCodec.Location = New System.Drawing.Point(112, 43)
        Me.cmdAudLpbkCodec.Name = "cmdAudLpbkCodec"
        Me.cmdAudLpbkCodec.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudLpbkCodec.Text = "Codec"
        'cmdAudLpbkPCAP
        Me.cmdAudLpbkPCAP.Location = New System.Drawing.Point(6, 70)
        Me.cmdAudLpbkPCAP.Name = "cmdAudLpbkPCAP"
        Me.cmdAudLpbkPCAP.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudLpbkPCAP.Text = "PCAP"
        'cmdAudLpbkVocoder
        Me.cmdAudLpbkVocoder.Location = New System.Drawing.Point(112, 70)
        Me.cmdAudLpbkVocoder.Name = "cmdAudLpbkVocoder"
        Me.cmdAudLpbkVocoder.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudLpbkVocoder.Text = "Vocoder"
        'ComboVocoder
        Me.ComboVocoder.Location = New System.Drawing.Point(6, 97)
        Me.ComboVocoder.Name = "ComboVocoder"
        Me.ComboVocoder.Size = New System.Drawing.Size(120, 21)
        Me.ComboVocoder.Items.AddRange(New Object() {"00 - AMR  4.75", "01 - AMR   5.15", "02 - AMR   5.90", "03 - AMR   6.70", "04 - AMR   7.40", "05 - AMR   7.95", "06 - AMR 10.20", "07 - AMR 12.20", "08 - Full Rate", "16 - Enhanced Full Rate", "32 - Half Rate"})
        'frmAudLpbk
        Me.frmAudLpbk.Location = New System.Drawing.Point(310, 4)
        Me.frmAudLpbk.Name = "frmAudLpbk"
        Me.frmAudLpbk.Size = New System.Drawing.Size(300, 126)
        Me.frmAudLpbk.Text = "AUD_LPB"
        'cmdIRDADisable
        Me.cmdIRDADisable.Location = New System.Drawing.Point(6, 16)
        Me.cmdIRDADisable.Name = "cmdIRDADisable"
        Me.cmdIRDADisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdIRDADisable.Text = "Disable"
        'txtIRDA
        Me.txtIRDA.Location = New System.Drawing.Point(112, 16)
        Me.txtIRDA.Name = "txtIRDA"
        Me.txtIRDA.Size = New System.Drawing.Size(100, 20)
        'cmdIRDAEnable
        Me.cmdIRDAEnable.Location = New System.Drawing.Point(6, 43)
        Me.cmdIRDAEnable.Name = "cmdIRDAEnable"
        Me.cmdIRDAEnable.Size = New System.Drawing.Size(100, 23)
        Me.cmdIRDAEnable.Text = "Enable"
        'frmIRDA
        Me.frmIRDA.Location = New System.Drawing.Point(310, 134)
        Me.frmIRDA.Name = "frmIRDA"
        Me.frmIRDA.Size = New System.Drawing.Size(300, 74)
        Me.frmIRDA.Text = "IRDA"
        'cmdClear
        Me.cmdClear.Location = New System.Drawing.Point(6, 16)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(100, 23)
        Me.cmdClear.Text = "Clear"
        'cmdStopGeneratingTone
        Me.cmdStopGeneratingTone.Location = New System.Drawing.Point(112, 16)
        Me.cmdStopGeneratingTone.Name = "cmdStopGeneratingTone"
        Me.cmdStopGeneratingTone.Size = New System.Drawing.Size(100, 23)
        Me.cmdStopGeneratingTone.Text = "Stop Tones"
        'opt1Freq
        Me.opt1Freq.Location = New System.Drawing.Point(6, 43)
        Me.opt1Freq.Name = "opt1Freq"
        Me.opt1Freq.Size = New System.Drawing.Size(130, 17)
        Me.opt1Freq.Checked = True
        Me.opt1Freq.Text = "1 Freq."
        'opt2Freqs
        Me.opt2Freqs.Location = New System.Drawing.Point(142, 43)
        Me.opt2Freqs.Name = "opt2Freqs"
        Me.opt2Freqs.Size = New System.Drawing.Size(130, 17)
        Me.opt2Freqs.Text = "2 Freqs."
        'opt3Freqs
        Me.opt3Freqs.Location = New System.Drawing.Point(6, 64)
        Me.opt3Freqs.Name = "opt3Freqs"
        Me.opt3Freqs.Size = New System.Drawing.Size(130, 17)
        Me.opt3Freqs.Text = "3 Freqs."
        'txtFirstFreq
        Me.txtFirstFreq.Location = New System.Drawing.Point(142, 64)
        Me.txtFirstFreq.Name = "txtFirstFreq"
        Me.txtFirstFreq.Size = New System.Drawing.Size(100, 20)
        'txtFirstLevel
        Me.txtFirstLevel.Location = New System.Drawing.Point(6, 88)
        Me.txtFirstLevel.Name = "txtFirstLevel"
        Me.txtFirstLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstLevel.Text = "7FFF"
        'txtSecondFreq
        Me.txtSecondFreq.Location = New System.Drawing.Point(112, 88)
        Me.txtSecondFreq.Name = "txtSecondFreq"
        Me.txtSecondFreq.Size = New System.Drawing.Size(100, 20)
        'txtSecondLevel
        Me.txtSecondLevel.Location = New System.Drawing.Point(6, 112)
        Me.txtSecondLevel.Name = "txtSecondLevel"
        Me.txtSecondLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtSecondLevel.Text = "7FFF"
        'txtThirdFreq
        Me.txtThirdFreq.Location = New System.Drawing.Point(112, 112)
        Me.txtThirdFreq.Name = "txtThirdFreq"
        Me.txtThirdFreq.Size = New System.Drawing.Size(100, 20)
        'txtThirdLevel
        Me.txtThirdLevel.Location = New System.Drawing.Point(6, 136)
        Me.txtThirdLevel.Name = "txtThirdLevel"
        Me.txtThirdLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtThirdLevel.Text = "7FFF"
        'cmdGenerateTone
        Me.cmdGenerateTone.Location = New System.Drawing.Point(112, 136)
        Me.cmdGenerateTone.Name = "cmdGenerateTone"
        Me.cmdGenerateTone.Size = New System.Drawing.Size(100, 23)
        Me.cmdGenerateTone.Text = "Start Tones"
        'lblAUDTNGEN
        Me.lblAUDTNGEN.Location = New System.Drawing.Point(6, 163)
        Me.lblAUDTNGEN.Name = "lblAUDTNGEN"
        Me.lblAUDTNGEN.Size = New System.Drawing.Size(110, 16)
        Me.lblAUDTNGEN.Text = "Number of Frequencies to be Generated"
        'Line2
        Me.Line2.Location = New System.Drawing.Point(122, 163)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(110, 16)
        Me.Line2.Text = "2"
        'Line3
        Me.Line3.Location = New System.Drawing.Point(6, 183)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(110, 16)
        Me.Line3.Text = "3"
        'lblFrequency1
        Me.lblFrequency1.Location = New System.Drawing.Point(122, 183)
        Me.lblFrequency1.Name = "lblFrequency1"
        Me.lblFrequency1.Size = New System.Drawing.Size(110, 16)
        Me.lblFrequency1.Text = "Freq. 1 (Hz)"
        'lblFrequency2
        Me.lblFrequency2.Location = New System.Drawing.Point(6, 203)
        Me.lblFrequency2.Name = "lblFrequency2"
        Me.lblFrequency2.Size = New System.Drawing.Size(110, 16)
        Me.lblFrequency2.Text = "Freq. 2 (Hz)"
        'lblFrequency3
        Me.lblFrequency3.Location = New System.Drawing.Point(122, 203)
        Me.lblFrequency3.Name = "lblFrequency3"
        Me.lblFrequency3.Size = New System.Drawing.Size(110, 16)
        Me.lblFrequency3.Text = "Freq. 3 (Hz)"
        'lblLevel1
        Me.lblLevel1.Location = New System.Drawing.Point(6, 223)
        Me.lblLevel1.Name = "lblLevel1"
        Me.lblLevel1.Size = New System.Drawing.Size(110, 16)
        Me.lblLevel1.Text = "Level 1"
        'lblLevel2
        Me.lblLevel2.Location = New System.Drawing.Point(122, 223)
        Me.lblLevel2.Name = "lblLevel2"
        Me.lblLevel2.Size = New System.Drawing.Size(110, 16)
        Me.lblLevel2.Text = "Level 2"
        'lblLevel3
        Me.lblLevel3.Location = New System.Drawing.Point(6, 243)
        Me.lblLevel3.Name = "lblLevel3"
        Me.lblLevel3.Size = New System.Drawing.Size(110, 16)
        Me.lblLevel3.Text = "Level 3"
        'frmAUDTNGEN
        Me.frmAUDTNGEN.Location = New System.Drawing.Point(310, 212)
        Me.frmAUDTNGEN.Name = "frmAUDTNGEN"
        Me.frmAUDTNGEN.Size = New System.Drawing.Size(300, 267)
        Me.frmAUDTNGEN.Text = "AUD_TN_GEN"
        'chkGreenLed
        Me.chkGreenLed.Location = New System.Drawing.Point(6, 16)
        Me.chkGreenLed.Name = "chkGreenLed"
        Me.chkGreenLed.Size = New System.Drawing.Size(130, 17)
        Me.chkGreenLed.Text = "Green LED"
        'chkRedLed
        Me.chkRedLed.Location = New System.Drawing.Point(142, 16)
        Me.chkRedLed.Name = "chkRedLed"
        Me.chkRedLed.Size = New System.Drawing.Size(130, 17)
        Me.chkRedLed.Text = "Red LED"
        'chkCLIDisplay
        Me.chkCLIDisplay.Location = New System.Drawing.Point(6, 37)
        Me.chkCLIDisplay.Name = "chkCLIDisplay"
        Me.chkCLIDisplay.Size = New System.Drawing.Size(130, 17)
        Me.chkCLIDisplay.Text = "CLI Display"
        'chkMainDisplay
        Me.chkMainDisplay.Location = New System.Drawing.Point(142, 37)
        Me.chkMainDisplay.Name = "chkMainDisplay"
        Me.chkMainDisplay.Size = New System.Drawing.Size(130, 17)
        Me.chkMainDisplay.Text = "Main Display"
        'chkKeypad
        Me.chkKeypad.Location = New System.Drawing.Point(6, 58)
        Me.chkKeypad.Name = "chkKeypad"
        Me.chkKeypad.Size = New System.Drawing.Size(130, 17)
        Me.chkKeypad.Text = "Keypad"
        'frmLeds
        Me.frmLeds.Location = New System.Drawing.Point(616, 4)
        Me.frmLeds.Name = "frmLeds"
        Me.frmLeds.Size = New System.Drawing.Size(300, 104)
        Me.frmLeds.Text = "LEDS"
        'txtLongStatBin7
        Me.txtLongStatBin7.Location = New System.Drawing.Point(6, 16)
        Me.txtLongStatBin7.Name = "txtLongStatBin7"
        Me.txtLongStatBin7.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin6
        Me.txtLongStatBin6.Location = New System.Drawing.Point(112, 16)
        Me.txtLongStatBin6.Name = "txtLongStatBin6"
        Me.txtLongStatBin6.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin5
        Me.txtLongStatBin5.Location = New System.Drawing.Point(6, 40)
        Me.txtLongStatBin5.Name = "txtLongStatBin5"
        Me.txtLongStatBin5.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin4
        Me.txtLongStatBin4.Location = New System.Drawing.Point(112, 40)
        Me.txtLongStatBin4.Name = "txtLongStatBin4"
        Me.txtLongStatBin4.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin3
        Me.txtLongStatBin3.Location = New System.Drawing.Point(6, 64)
        Me.txtLongStatBin3.Name = "txtLongStatBin3"
        Me.txtLongStatBin3.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin2
        Me.txtLongStatBin2.Location = New System.Drawing.Point(112, 64)
        Me.txtLongStatBin2.Name = "txtLongStatBin2"
        Me.txtLongStatBin2.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin1
        Me.txtLongStatBin1.Location = New System.Drawing.Point(6, 88)
        Me.txtLongStatBin1.Name = "txtLongStatBin1"
        Me.txtLongStatBin1.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin0
        Me.txtLongStatBin0.Location = New System.Drawing.Point(112, 88)
        Me.txtLongStatBin0.Name = "txtLongStatBin0"
        Me.txtLongStatBin0.Size = New System.Drawing.Size(100, 20)
        'txtLongStatHex0
        Me.txtLongStatHex0.Location = New System.Drawing.Point(6, 112)
        Me.txtLongStatHex0.Name = "txtLongStatHex0"
        Me.txtLongStatHex0.Size = New System.Drawing.Size(100, 20)
        'txtLongStatData
        Me.txtLongStatData.Location = New System.Drawing.Point(112, 112)
        Me.txtLongStatData.Name = "txtLongStatData"
        Me.txtLongStatData.Size = New System.Drawing.Size(100, 20)
        'cmdLongStat
        Me.cmdLongStat.Location = New System.Drawing.Point(6, 136)
        Me.cmdLongStat.Name = "cmdLongStat"
        Me.cmdLongStat.Size = New System.Drawing.Size(100, 23)
        Me.cmdLongStat.Text = "Execute"
        'cmdClearLongStat
        Me.cmdClearLongStat.Location = New System.Drawing.Point(112, 136)
        Me.cmdClearLongStat.Name = "cmdClearLongStat"
        Me.cmdClearLongStat.Size = New System.Drawing.Size(100, 23)
        Me.cmdClearLongStat.Text = "Clear"
        'ComboLongStat
        Me.ComboLongStat.Location = New System.Drawing.Point(6, 163)
        Me.ComboLongStat.Name = "ComboLongStat"
        Me.ComboLongStat.Size = New System.Drawing.Size(120, 21)
        Me.ComboLongStat.Items.AddRange(New Object() {"(Manual Entry)", "00 - Table Status", "01 - Channel Status", "02 - Long Status", "03 - Packet Data Status"})
        'lblLongStatusMode
        Me.lblLongStatusMode.Location = New System.Drawing.Point(132, 163)
        Me.lblLongStatusMode.Name = "lblLongStatusMode"
        Me.lblLongStatusMode.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusMode.Text = " Signalling Mode:"
        'lblLongStatusByte7
        Me.lblLongStatusByte7.Location = New System.Drawing.Point(6, 188)
        Me.lblLongStatusByte7.Name = "lblLongStatusByte7"
        Me.lblLongStatusByte7.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusByte7.Text = "Byte 7:"
        'lblLongStatusByte0
        Me.lblLongStatusByte0.Location = New System.Drawing.Point(122, 188)
        Me.lblLongStatusByte0.Name = "lblLongStatusByte0"
        Me.lblLongStatusByte0.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusByte0.Text = "Byte 0:"
        'lblLongStatusByte1
        Me.lblLongStatusByte1.Location = New System.Drawing.Point(6, 208)
        Me.lblLongStatusByte1.Name = "lblLongStatusByte1"
        Me.lblLongStatusByte1.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusByte1.Text = "Byte 1:"
        'Label1
        Me.Label1.Location = New System.Drawing.Point(1234, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.Text = "File Path (ASCII):"
        'Label2
        Me.Label2.Location = New System.Drawing.Point(1350, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 16)
        Me.Label2.Text = "# 20mS Segments:"
        'Label3
        Me.Label3.Location = New System.Drawing.Point(1234, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.Text = "3"
        'Label4
        Me.Label4.Location = New System.Drawing.Point(1350, 201)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 16)
        Me.Label4.Text = "Input:"
        'Label5
        Me.Label5.Location = New System.Drawing.Point(1234, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.Text = "Power Level:"
        'lblLongStatData
        Me.lblLongStatData.Location = New System.Drawing.Point(122, 208)
        Me.lblLongStatData.Name = "lblLongStatData"
        Me.lblLongStatData.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatData.Text = "LONG_STAT Data:"
        'lblSABit
        Me.lblSABit.Location = New System.Drawing.Point(6, 228)
        Me.lblSABit.Name = "lblSABit"
        Me.lblSABit.Size = New System.Drawing.Size(110, 16)
        Me.lblSABit.Text = "SA Bit:"
        'lblTraffChanBit
        Me.lblTraffChanBit.Location = New System.Drawing.Point(122, 228)
        Me.lblTraffChanBit.Name = "lblTraffChanBit"
        Me.lblTraffChanBit.Size = New System.Drawing.Size(110, 16)
        Me.lblTraffChanBit.Text = "Traffic Channel Bit:"
        'lblInitComplete
        Me.lblInitComplete.Location = New System.Drawing.Point(6, 248)
        Me.lblInitComplete.Name = "lblInitComplete"
        Me.lblInitComplete.Size = New System.Drawing.Size(110, 16)
        Me.lblInitComplete.Text = "Init Complete:"
        'lblFrequencyHopping
        Me.lblFrequencyHopping.Location = New System.Drawing.Point(122, 248)
        Me.lblFrequencyHopping.Name = "lblFrequencyHopping"
        Me.lblFrequencyHopping.Size = New System.Drawing.Size(110, 16)
        Me.lblFrequencyHopping.Text = "Frequency Hopping:"
        'lblChannel
        Me.lblChannel.Location = New System.Drawing.Point(1350, 221)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(110, 16)
        Me.lblChannel.Text = "Channel:"
        'lblSDBit
        Me.lblSDBit.Location = New System.Drawing.Point(6, 268)
        Me.lblSDBit.Name = "lblSDBit"
        Me.lblSDBit.Size = New System.Drawing.Size(110, 16)
        Me.lblSDBit.Text = "SD Bit:"
        'lblBCBit
        Me.lblBCBit.Location = New System.Drawing.Point(122, 268)
        Me.lblBCBit.Name = "lblBCBit"
        Me.lblBCBit.Size = New System.Drawing.Size(110, 16)
        Me.lblBCBit.Text = "BC Bit:"
        'lblIdleMode
        Me.lblIdleMode.Location = New System.Drawing.Point(6, 288)
        Me.lblIdleMode.Name = "lblIdleMode"
        Me.lblIdleMode.Size = New System.Drawing.Size(110, 16)
        Me.lblIdleMode.Text = "MS in Idle Mode:"
        'lblScanMode
        Me.lblScanMode.Location = New System.Drawing.Point(122, 288)
        Me.lblScanMode.Name = "lblScanMode"
        Me.lblScanMode.Size = New System.Drawing.Size(110, 16)
        Me.lblScanMode.Text = "MS in Scan Mode:"
        'lblCampStatus
        Me.lblCampStatus.Location = New System.Drawing.Point(6, 308)
        Me.lblCampStatus.Name = "lblCampStatus"
        Me.lblCampStatus.Size = New System.Drawing.Size(110, 16)
        Me.lblCampStatus.Text = "Camp Status:"
        'lblIR3
        Me.lblIR3.Location = New System.Drawing.Point(122, 308)
        Me.lblIR3.Name = "lblIR3"
        Me.lblIR3.Size = New System.Drawing.Size(110, 16)
        Me.lblIR3.Text = "IR3:"
        'lblIR2
        Me.lblIR2.Location = New System.Drawing.Point(6, 328)
        Me.lblIR2.Name = "lblIR2"
        Me.lblIR2.Size = New System.Drawing.Size(110, 16)
        Me.lblIR2.Text = "IR2:"
        'lblIR1
        Me.lblIR1.Location = New System.Drawing.Point(122, 328)
        Me.lblIR1.Name = "lblIR1"
        Me.lblIR1.Size = New System.Drawing.Size(110, 16)
        Me.lblIR1.Text = "IR1:"
        'lblIR0
        Me.lblIR0.Location = New System.Drawing.Point(6, 348)
        Me.lblIR0.Name = "lblIR0"
        Me.lblIR0.Size = New System.Drawing.Size(110, 16)
        Me.lblIR0.Text = "IRO:"
        'lblTestMode
        Me.lblTestMode.Location = New System.Drawing.Point(122, 348)
        Me.lblTestMode.Name = "lblTestMode"
        Me.lblTestMode.Size = New System.Drawing.Size(110, 16)
        Me.lblTestMode.Text = "Test Mode:"
        'lblCallStatus
        Me.lblCallStatus.Location = New System.Drawing.Point(6, 368)
        Me.lblCallStatus.Name = "lblCallStatus"
        Me.lblCallStatus.Size = New System.Drawing.Size(110, 16)
        Me.lblCallStatus.Text = "Call Status:"
        'lblBT0
        Me.lblBT0.Location = New System.Drawing.Point(122, 368)
        Me.lblBT0.Name = "lblBT0"
        Me.lblBT0.Size = New System.Drawing.Size(110, 16)
        Me.lblBT0.Text = "BT0"
        'lblHeadset
        Me.lblHeadset.Location = New System.Drawing.Point(6, 388)
        Me.lblHeadset.Name = "lblHeadset"
        Me.lblHeadset.Size = New System.Drawing.Size(110, 16)
        Me.lblHeadset.Text = "Headset:"
        'lblTBFStatus
        Me.lblTBFStatus.Location = New System.Drawing.Point(122, 388)
        Me.lblTBFStatus.Name = "lblTBFStatus"
        Me.lblTBFStatus.Size = New System.Drawing.Size(110, 16)
        Me.lblTBFStatus.Text = "TBF Status:"
        'frmLongStat
        Me.frmLongStat.Location = New System.Drawing.Point(616, 112)
        Me.frmLongStat.Name = "frmLongStat"
        Me.frmLongStat.Size = New System.Drawing.Size(300, 412)
        Me.frmLongStat.Text = "LONG_STATUS"
        'txtGetVersion
        Me.txtGetVersion.Location = New System.Drawing.Point(6, 16)
        Me.txtGetVersion.Name = "txtGetVersion"
        Me.txtGetVersion.Size = New System.Drawing.Size(100, 20)
        'cmdGetVersion
        Me.cmdGetVersion.Location = New System.Drawing.Point(112, 16)
        Me.cmdGetVersion.Name = "cmdGetVersion"
        Me.cmdGetVersion.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetVersion.Text = "Get"
        'ComboGetVersion
        Me.ComboGetVersion.Location = New System.Drawing.Point(6, 43)
        Me.ComboGetVersion.Name = "ComboGetVersion"
        Me.ComboGetVersion.Size = New System.Drawing.Size(120, 21)
        Me.ComboGetVersion.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0001 - Platform", "0002 - DSP", "0003 - Hardware", "0004 - Language Pack ID", "FFFF - Release Label", "1001 - GPS Chipset", "0006 - DRM Label", "2000 - AP Platform", "0007 - Preloaded Content", "0008 - AP Language Pack", "0009 - AP Setup", "110C - VST Language String", "110F - RF Chipset Version", "1200 - Bootloader", "110D - SPL/Stack Information"})
        'frmVersion
        Me.frmVersion.Location = New System.Drawing.Point(922, 4)
        Me.frmVersion.Name = "frmVersion"
        Me.frmVersion.Size = New System.Drawing.Size(300, 72)
        Me.frmVersion.Text = "VERSION"
        'cmdSetTstDispExternal
        Me.cmdSetTstDispExternal.Location = New System.Drawing.Point(6, 16)
        Me.cmdSetTstDispExternal.Name = "cmdSetTstDispExternal"
        Me.cmdSetTstDispExternal.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTstDispExternal.Text = "External"
        'cmdSetTstDispCLI
        Me.cmdSetTstDispCLI.Location = New System.Drawing.Point(112, 16)
        Me.cmdSetTstDispCLI.Name = "cmdSetTstDispCLI"
        Me.cmdSetTstDispCLI.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTstDispCLI.Text = "CLI"
        'cmdSetTstDispMain
        Me.cmdSetTstDispMain.Location = New System.Drawing.Point(6, 43)
        Me.cmdSetTstDispMain.Name = "cmdSetTstDispMain"
        Me.cmdSetTstDispMain.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTstDispMain.Text = "Main"
        'cmdTST_DISPFLOnFull
        Me.cmdTST_DISPFLOnFull.Location = New System.Drawing.Point(1234, 241)
        Me.cmdTST_DISPFLOnFull.Name = "cmdTST_DISPFLOnFull"
        Me.cmdTST_DISPFLOnFull.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPFLOnFull.Text = "FL On-Full"
        'cmdTST_DISPFLOff
        Me.cmdTST_DISPFLOff.Location = New System.Drawing.Point(1340, 241)
        Me.cmdTST_DISPFLOff.Name = "cmdTST_DISPFLOff"
        Me.cmdTST_DISPFLOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPFLOff.Text = "FL Off"
        'cmdTST_DISPEnable
        Me.cmdTST_DISPEnable.Location = New System.Drawing.Point(1234, 268)
        Me.cmdTST_DISPEnable.Name = "cmdTST_DISPEnable"
        Me.cmdTST_DISPEnable.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPEnable.Text = "Enable"
        'cmdTST_DISPDisable
        Me.cmdTST_DISPDisable.Location = New System.Drawing.Point(1340, 268)
        Me.cmdTST_DISPDisable.Name = "cmdTST_DISPDisable"
        Me.cmdTST_DISPDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPDisable.Text = "Disable"
        'cmdGetDisplayConfig
        Me.cmdGetDisplayConfig.Location = New System.Drawing.Point(112, 43)
        Me.cmdGetDisplayConfig.Name = "cmdGetDisplayConfig"
        Me.cmdGetDisplayConfig.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetDisplayConfig.Text = "Get Display Config"
        'txtGetDisplayConfig
        Me.txtGetDisplayConfig.Location = New System.Drawing.Point(6, 70)
        Me.txtGetDisplayConfig.Name = "txtGetDisplayConfig"
        Me.txtGetDisplayConfig.Size = New System.Drawing.Size(100, 20)
        'ComboTstDisp
        Me.ComboTstDisp.Location = New System.Drawing.Point(6, 16)
        Me.ComboTstDisp.Name = "ComboTstDisp"
        Me.ComboTstDisp.Size = New System.Drawing.Size(120, 21)
        Me.ComboTstDisp.Items.AddRange(New Object() {"00 - All pixels Off", "01 - All pixels On", "02 - Checkerboard A", "03 - Checkerboard B", "04 - Border On", "05 - Grayscale Strips", "06 - Hor. Zebra", "07 - Vert. Zebra", "08 - Color Strips", "09 - All White display", "0A - All Black display", "0B - All Red display", "0C - All Blue display", "0D - All Green display", "0E - Blocks", "0F - 6 Color Vertical Strips", "-----P2K05 Options Below-----", "00 - All Pixels On", "01 - All Pixels Off", "02 - Color Pallete", "03 - Hoirzontal Lines", "04 - Vertical Lines"})
        'cmdTstDispPreset
        Me.cmdTstDispPreset.Location = New System.Drawing.Point(132, 16)
        Me.cmdTstDispPreset.Name = "cmdTstDispPreset"
        Me.cmdTstDispPreset.Size = New System.Drawing.Size(100, 23)
        Me.cmdTstDispPreset.Text = "Set"
        'frmTstDispPixels
        Me.frmTstDispPixels.Location = New System.Drawing.Point(6, 94)
        Me.frmTstDispPixels.Name = "frmTstDispPixels"
        Me.frmTstDispPixels.Size = New System.Drawing.Size(300, 47)
        Me.frmTstDispPixels.Text = "Pre Defined"
        'frmTstDisp
        Me.frmTstDisp.Location = New System.Drawing.Point(922, 80)
        Me.frmTstDisp.Name = "frmTstDisp"
        Me.frmTstDisp.Size = New System.Drawing.Size(300, 252)
        Me.frmTstDisp.Text = "TST_DISP"
        'cmdBPControlsPCAPOff
        Me.cmdBPControlsPCAPOff.Location = New System.Drawing.Point(6, 97)
        Me.cmdBPControlsPCAPOff.Name = "cmdBPControlsPCAPOff"
        Me.cmdBPControlsPCAPOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdBPControlsPCAPOff.Text = "BP ctrl PCAP Off"
        'cmdBPControlsPCAPOn
        Me.cmdBPControlsPCAPOn.Location = New System.Drawing.Point(112, 97)
        Me.cmdBPControlsPCAPOn.Name = "cmdBPControlsPCAPOn"
        Me.cmdBPControlsPCAPOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdBPControlsPCAPOn.Text = "BP ctrl PCAP On"
        'cmdBPControlsAudioOff
        Me.cmdBPControlsAudioOff.Location = New System.Drawing.Point(6, 124)
        Me.cmdBPControlsAudioOff.Name = "cmdBPControlsAudioOff"
        Me.cmdBPControlsAudioOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdBPControlsAudioOff.Text = "BP ctrl Audio Off"
        'cmdBPControlsAudioOn
        Me.cmdBPControlsAudioOn.Location = New System.Drawing.Point(112, 124)
        Me.cmdBPControlsAudioOn.Name = "cmdBPControlsAudioOn"
        Me.cmdBPControlsAudioOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdBPControlsAudioOn.Text = "BP ctrl Audio On"
        'chkRightChanMute
        Me.chkRightChanMute.Location = New System.Drawing.Point(6, 88)
        Me.chkRightChanMute.Name = "chkRightChanMute"
        Me.chkRightChanMute.Size = New System.Drawing.Size(130, 17)
        Me.chkRightChanMute.Text = "R. Chan MUTE"
        'chkLeftChanMute
        Me.chkLeftChanMute.Location = New System.Drawing.Point(142, 88)
        Me.chkLeftChanMute.Name = "chkLeftChanMute"
        Me.chkLeftChanMute.Size = New System.Drawing.Size(130, 17)
        Me.chkLeftChanMute.Text = "L. Chan MUTE"
        'chkTxMute
        Me.chkTxMute.Location = New System.Drawing.Point(6, 109)
        Me.chkTxMute.Name = "chkTxMute"
        Me.chkTxMute.Size = New System.Drawing.Size(130, 17)
        Me.chkTxMute.Text = "TX MUTE"
        'chkRxMute
        Me.chkRxMute.Location = New System.Drawing.Point(142, 109)
        Me.chkRxMute.Name = "chkRxMute"
        Me.chkRxMute.Size = New System.Drawing.Size(130, 17)
        Me.chkRxMute.Text = "RX MUTE"
        'chkCameraFlash
        Me.chkCameraFlash.Location = New System.Drawing.Point(142, 58)
        Me.chkCameraFlash.Name = "chkCameraFlash"
        Me.chkCameraFlash.Size = New System.Drawing.Size(130, 17)
        Me.chkCameraFlash.Text = "Camera Flash"
        'chkVideoLED
        Me.chkVideoLED.Location = New System.Drawing.Point(6, 79)
        Me.chkVideoLED.Name = "chkVideoLED"
        Me.chkVideoLED.Size = New System.Drawing.Size(130, 17)
        Me.chkVideoLED.Text = "Video LED"
        'TextBoxTST_DISPShiftPeriod
        Me.TextBoxTST_DISPShiftPeriod.Location = New System.Drawing.Point(1234, 295)
        Me.TextBoxTST_DISPShiftPeriod.Name = "TextBoxTST_DISPShiftPeriod"
        Me.TextBoxTST_DISPShiftPeriod.Size = New System.Drawing.Size(100, 20)
        'LabelTST_DISPShiftPeriod
        Me.LabelTST_DISPShiftPeriod.Location = New System.Drawing.Point(1340, 295)
        Me.LabelTST_DISPShiftPeriod.Name = "LabelTST_DISPShiftPeriod"
        Me.LabelTST_DISPShiftPeriod.Size = New System.Drawing.Size(110, 16)
        Me.LabelTST_DISPShiftPeriod.Text = "Period:"
        'ComboBoxTST_DISPShift
        Me.ComboBoxTST_DISPShift.Location = New System.Drawing.Point(1234, 319)
        Me.ComboBoxTST_DISPShift.Name = "ComboBoxTST_DISPShift"
        Me.ComboBoxTST_DISPShift.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxTST_DISPShift.Items.AddRange(New Object() {"04 - Shift Left", "05 - Shift Right", "06 - Shift Up", "07 - Shift Down", "08 - Stop Shift"})
        'ButtonTST_DISPShift
        Me.ButtonTST_DISPShift.Location = New System.Drawing.Point(1360, 319)
        Me.ButtonTST_DISPShift.Name = "ButtonTST_DISPShift"
        Me.ButtonTST_DISPShift.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_DISPShift.Text = "Set"
        'TextBoxTST_DISPShiftNumPixels
        Me.TextBoxTST_DISPShiftNumPixels.Location = New System.Drawing.Point(1234, 346)
        Me.TextBoxTST_DISPShiftNumPixels.Name = "TextBoxTST_DISPShiftNumPixels"
        Me.TextBoxTST_DISPShiftNumPixels.Size = New System.Drawing.Size(100, 20)
        'LabelTST_DISPShiftNumPixels
        Me.LabelTST_DISPShiftNumPixels.Location = New System.Drawing.Point(1340, 346)
        Me.LabelTST_DISPShiftNumPixels.Name = "LabelTST_DISPShiftNumPixels"
        Me.LabelTST_DISPShiftNumPixels.Size = New System.Drawing.Size(110, 16)
        Me.LabelTST_DISPShiftNumPixels.Text = "# Pixels:"
        'frmPKI_DATA_PROVISION
        Me.frmPKI_DATA_PROVISION.Location = New System.Drawing.Point(922, 336)
        Me.frmPKI_DATA_PROVISION.Name = "frmPKI_DATA_PROVISION"
        Me.frmPKI_DATA_PROVISION.Size = New System.Drawing.Size(300, 98)
        Me.frmPKI_DATA_PROVISION.Text = "PKI_DATA_PROVISION"
        'ComboBoxPKI_DATA_PROVISIONPKIDataType
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Name = "ComboBoxPKI_DATA_PROVISIONPKIDataType"
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Items.AddRange(New Object() {"0004 = Production iTunes", "0005 = Test iTunes", "0008 = Production CMLA-issued OMAv2", "0009 = Test CMLA-issued OMAv2", "0014 = Janus", "002A = France TCOM OMA", "002B = France TCOM OMA Test", "FFFF = Manual Entry"})
        'cmdInternalTestMode
        Me.cmdInternalTestMode.Location = New System.Drawing.Point(132, 16)
        Me.cmdInternalTestMode.Name = "cmdInternalTestMode"
        Me.cmdInternalTestMode.Size = New System.Drawing.Size(100, 23)
        Me.cmdInternalTestMode.Text = "Program - Internal"
        'cmdVerifyKeyPairsNormal
        Me.cmdVerifyKeyPairsNormal.Location = New System.Drawing.Point(6, 43)
        Me.cmdVerifyKeyPairsNormal.Name = "cmdVerifyKeyPairsNormal"
        Me.cmdVerifyKeyPairsNormal.Size = New System.Drawing.Size(100, 23)
        Me.cmdVerifyKeyPairsNormal.Text = "Verify - Normal"
        'cmdVerifyKeyPairsInternal
        Me.cmdVerifyKeyPairsInternal.Location = New System.Drawing.Point(112, 43)
        Me.cmdVerifyKeyPairsInternal.Name = "cmdVerifyKeyPairsInternal"
        Me.cmdVerifyKeyPairsInternal.Size = New System.Drawing.Size(100, 23)
        Me.cmdVerifyKeyPairsInternal.Text = "Verify - Internal"
        'txtPKIResponse
        Me.txtPKIResponse.Location = New System.Drawing.Point(6, 70)
        Me.txtPKIResponse.Name = "txtPKIResponse"
        Me.txtPKIResponse.Size = New System.Drawing.Size(100, 20)
        'GroupBoxDisplayPattern
        Me.GroupBoxDisplayPattern.Location = New System.Drawing.Point(922, 438)
        Me.GroupBoxDisplayPattern.Name = "GroupBoxDisplayPattern"
        Me.GroupBoxDisplayPattern.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxDisplayPattern.Text = "Display Pattern"
        'TextBoxDisplayPatternData
        Me.TextBoxDisplayPatternData.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxDisplayPatternData.Name = "TextBoxDisplayPatternData"
        Me.TextBoxDisplayPatternData.Size = New System.Drawing.Size(100, 20)
        'LabelDisplayPatternData
        Me.LabelDisplayPatternData.Location = New System.Drawing.Point(112, 16)
        Me.LabelDisplayPatternData.Name = "LabelDisplayPatternData"
        Me.LabelDisplayPatternData.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayPatternData.Text = "Data:"
        'ButtonDisplayPattern
        Me.ButtonDisplayPattern.Location = New System.Drawing.Point(6, 40)
        Me.ButtonDisplayPattern.Name = "ButtonDisplayPattern"
        Me.ButtonDisplayPattern.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDisplayPattern.Text = "Execute"
        'GroupBoxDisplayImage
        Me.GroupBoxDisplayImage.Location = New System.Drawing.Point(6, 145)
        Me.GroupBoxDisplayImage.Name = "GroupBoxDisplayImage"
        Me.GroupBoxDisplayImage.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxDisplayImage.Text = "Display Image"
        'TextBoxDisplayImageFilename
        Me.TextBoxDisplayImageFilename.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxDisplayImageFilename.Name = "TextBoxDisplayImageFilename"
        Me.TextBoxDisplayImageFilename.Size = New System.Drawing.Size(100, 20)
        'LabelDisplayImageFileName
        Me.LabelDisplayImageFileName.Location = New System.Drawing.Point(112, 16)
        Me.LabelDisplayImageFileName.Name = "LabelDisplayImageFileName"
        Me.LabelDisplayImageFileName.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayImageFileName.Text = "Filename: (ASCII)"
        'ButtonDisplayImage
        Me.ButtonDisplayImage.Location = New System.Drawing.Point(6, 40)
        Me.ButtonDisplayImage.Name = "ButtonDisplayImage"
        Me.ButtonDisplayImage.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDisplayImage.Text = "Execute"
        'GroupBoxDisplayColor
        Me.GroupBoxDisplayColor.Location = New System.Drawing.Point(1228, 4)
        Me.GroupBoxDisplayColor.Name = "GroupBoxDisplayColor"
        Me.GroupBoxDisplayColor.Size = New System.Drawing.Size(300, 163)
        Me.GroupBoxDisplayColor.Text = "Display Color"
        'TextBoxDisplayColorULCX
        Me.TextBoxDisplayColorULCX.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxDisplayColorULCX.Name = "TextBoxDisplayColorULCX"
        Me.TextBoxDisplayColorULCX.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorULCX.Text = "1"
        'LabelDisplayColorULCX
        Me.LabelDisplayColorULCX.Location = New System.Drawing.Point(112, 16)
        Me.LabelDisplayColorULCX.Name = "LabelDisplayColorULCX"
        Me.LabelDisplayColorULCX.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorULCX.Text = "ULC X"
        'ButtonDisplayColor
        Me.ButtonDisplayColor.Location = New System.Drawing.Point(6, 40)
        Me.ButtonDisplayColor.Name = "ButtonDisplayColor"
        Me.ButtonDisplayColor.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDisplayColor.Text = "Execute"
        'TextBoxDisplayColorULCY
        Me.TextBoxDisplayColorULCY.Location = New System.Drawing.Point(112, 40)
        Me.TextBoxDisplayColorULCY.Name = "TextBoxDisplayColorULCY"
        Me.TextBoxDisplayColorULCY.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorULCY.Text = "1"
        'LabelDisplayColorULCY
        Me.LabelDisplayColorULCY.Location = New System.Drawing.Point(6, 67)
        Me.LabelDisplayColorULCY.Name = "LabelDisplayColorULCY"
        Me.LabelDisplayColorULCY.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorULCY.Text = "ULC Y"
        'TextBoxDisplayColorColor
        Me.TextBoxDisplayColorColor.Location = New System.Drawing.Point(122, 67)
        Me.TextBoxDisplayColorColor.Name = "TextBoxDisplayColorColor"
        Me.TextBoxDisplayColorColor.Size = New System.Drawing.Size(100, 20)
        'LabelDisplayColorColor
        Me.LabelDisplayColorColor.Location = New System.Drawing.Point(6, 91)
        Me.LabelDisplayColorColor.Name = "LabelDisplayColorColor"
        Me.LabelDisplayColorColor.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorColor.Text = "Color (Hex)"
        'TextBoxDisplayColorLRCY
        Me.TextBoxDisplayColorLRCY.Location = New System.Drawing.Point(122, 91)
        Me.TextBoxDisplayColorLRCY.Name = "TextBoxDisplayColorLRCY"
        Me.TextBoxDisplayColorLRCY.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorLRCY.Text = "220"
        'LabelDisplayColorLRCY
        Me.LabelDisplayColorLRCY.Location = New System.Drawing.Point(6, 115)
        Me.LabelDisplayColorLRCY.Name = "LabelDisplayColorLRCY"
        Me.LabelDisplayColorLRCY.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorLRCY.Text = "LRC Y"
        'TextBoxDisplayColorLRCX
        Me.TextBoxDisplayColorLRCX.Location = New System.Drawing.Point(122, 115)
        Me.TextBoxDisplayColorLRCX.Name = "TextBoxDisplayColorLRCX"
        Me.TextBoxDisplayColorLRCX.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorLRCX.Text = "176"
        'LabelDisplayColorLRCX
        Me.LabelDisplayColorLRCX.Location = New System.Drawing.Point(6, 139)
        Me.LabelDisplayColorLRCX.Name = "LabelDisplayColorLRCX"
        Me.LabelDisplayColorLRCX.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorLRCX.Text = "LRC X"
        'ButtonDeleteInternal
        Me.ButtonDeleteInternal.Location = New System.Drawing.Point(1234, 370)
        Me.ButtonDeleteInternal.Name = "ButtonDeleteInternal"
        Me.ButtonDeleteInternal.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDeleteInternal.Text = "Delete Internal"
        'ButtonPKIContenImport
        Me.ButtonPKIContenImport.Location = New System.Drawing.Point(1340, 370)
        Me.ButtonPKIContenImport.Name = "ButtonPKIContenImport"
        Me.ButtonPKIContenImport.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPKIContenImport.Text = "PKI Conten Import"
        'lblPKIResponse
        Me.lblPKIResponse.Location = New System.Drawing.Point(112, 70)
        Me.lblPKIResponse.Name = "lblPKIResponse"
        Me.lblPKIResponse.Size = New System.Drawing.Size(110, 16)
        Me.lblPKIResponse.Text = "Response:"
        'cmdAlertDisable
        Me.cmdAlertDisable.Location = New System.Drawing.Point(1234, 397)
        Me.cmdAlertDisable.Name = "cmdAlertDisable"
        Me.cmdAlertDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAlertDisable.Text = "Disable"
        'cmdAlertEnable
        Me.cmdAlertEnable.Location = New System.Drawing.Point(1340, 397)
        Me.cmdAlertEnable.Name = "cmdAlertEnable"
        Me.cmdAlertEnable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAlertEnable.Text = "Enable"
        'cmdPWROFF
        Me.cmdPWROFF.Location = New System.Drawing.Point(112, 16)
        Me.cmdPWROFF.Name = "cmdPWROFF"
        Me.cmdPWROFF.Size = New System.Drawing.Size(100, 23)
        Me.cmdPWROFF.Text = "PWR_OFF"
        'cmdPing
        Me.cmdPing.Location = New System.Drawing.Point(1234, 424)
        Me.cmdPing.Name = "cmdPing"
        Me.cmdPing.Size = New System.Drawing.Size(100, 23)
        Me.cmdPing.Text = "Ping"
        'cmdAutoCycleEnable
        Me.cmdAutoCycleEnable.Location = New System.Drawing.Point(6, 43)
        Me.cmdAutoCycleEnable.Name = "cmdAutoCycleEnable"
        Me.cmdAutoCycleEnable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAutoCycleEnable.Text = "Auto Cycle"
        'UpDownAudLvl
        Me.UpDownAudLvl.Location = New System.Drawing.Point(218, 16)
        Me.UpDownAudLvl.Name = "UpDownAudLvl"
        Me.UpDownAudLvl.Size = New System.Drawing.Size(60, 20)
        Me.UpDownAudLvl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.UpDownAudLvl.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'GroupBoxShiftPattern
        Me.GroupBoxShiftPattern.Location = New System.Drawing.Point(6, 220)
        Me.GroupBoxShiftPattern.Name = "GroupBoxShiftPattern"
        Me.GroupBoxShiftPattern.Size = New System.Drawing.Size(300, 24)
        Me.GroupBoxShiftPattern.Text = "Shift Pattern"
        Me.frmMisc.Controls.Add(Me.cmdRestart)
        Me.frmAudPath.Controls.Add(Me.txtAudPath)
        Me.frmAudPath.Controls.Add(Me.cmdSetAudPath)
        Me.frmAudPath.Controls.Add(Me.comboAudPathInput)
        Me.frmAudPath.Controls.Add(Me.comboAudPathOutput)
        Me.frmAudPath.Controls.Add(Me.lblAudPathInput)
        Me.frmAudPath.Controls.Add(Me.lblAudPathOutput)
        Me.frmAudCtrl.Controls.Add(Me.cmdNoiseSupOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdEchoCancelOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdEchoCancelOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdNoiseSupOn)
        Me.frmAudTnLst.Controls.Add(Me.cmdDisableTone)
        Me.frmAudTnLst.Controls.Add(Me.cmdEnableTone)
        Me.frmAudTnLst.Controls.Add(Me.txtTone)
        Me.frmAudTnLst.Controls.Add(Me.lblTone)
        Me.frmAudLvl.Controls.Add(Me.cmdGetAudLvl)
        Me.frmAudLvl.Controls.Add(Me.cmdSetAudLvl)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkVocoderDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkPCAPDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkCodecDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkCodec)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkPCAP)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkVocoder)
        Me.frmAudLpbk.Controls.Add(Me.ComboVocoder)
        Me.frmIRDA.Controls.Add(Me.cmdIRDADisable)
        Me.frmIRDA.Controls.Add(Me.txtIRDA)
        Me.frmIRDA.Controls.Add(Me.cmdIRDAEnable)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdClear)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdStopGeneratingTone)
        Me.frmAUDTNGEN.Controls.Add(Me.opt1Freq)
        Me.frmAUDTNGEN.Controls.Add(Me.opt2Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.opt3Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdGenerateTone)
        Me.frmAUDTNGEN.Controls.Add(Me.lblAUDTNGEN)
        Me.frmAUDTNGEN.Controls.Add(Me.Line2)
        Me.frmAUDTNGEN.Controls.Add(Me.Line3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency1)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel1)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel3)
        Me.frmLeds.Controls.Add(Me.chkGreenLed)
        Me.frmLeds.Controls.Add(Me.chkRedLed)
        Me.frmLeds.Controls.Add(Me.chkCLIDisplay)
        Me.frmLeds.Controls.Add(Me.chkMainDisplay)
        Me.frmLeds.Controls.Add(Me.chkKeypad)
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
        Me.frmLongStat.Controls.Add(Me.ComboLongStat)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusMode)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte7)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte0)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte1)
        Me.frmLongStat.Controls.Add(Me.lblLongStatData)
        Me.frmLongStat.Controls.Add(Me.lblSABit)
        Me.frmLongStat.Controls.Add(Me.lblTraffChanBit)
        Me.frmLongStat.Controls.Add(Me.lblInitComplete)
        Me.frmLongStat.Controls.Add(Me.lblFrequencyHopping)
        Me.frmLongStat.Controls.Add(Me.lblSDBit)
        Me.frmLongStat.Controls.Add(Me.lblBCBit)
        Me.frmLongStat.Controls.Add(Me.lblIdleMode)
        Me.frmLongStat.Controls.Add(Me.lblScanMode)
        Me.frmLongStat.Controls.Add(Me.lblCampStatus)
        Me.frmLongStat.Controls.Add(Me.lblIR3)
        Me.frmLongStat.Controls.Add(Me.lblIR2)
        Me.frmLongStat.Controls.Add(Me.lblIR1)
        Me.frmLongStat.Controls.Add(Me.lblIR0)
        Me.frmLongStat.Controls.Add(Me.lblTestMode)
        Me.frmLongStat.Controls.Add(Me.lblCallStatus)
        Me.frmLongStat.Controls.Add(Me.lblBT0)
        Me.frmLongStat.Controls.Add(Me.lblHeadset)
        Me.frmLongStat.Controls.Add(Me.lblTBFStatus)
        Me.frmVersion.Controls.Add(Me.txtGetVersion)
        Me.frmVersion.Controls.Add(Me.cmdGetVersion)
        Me.frmVersion.Controls.Add(Me.ComboGetVersion)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispExternal)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispCLI)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispMain)
        Me.frmTstDisp.Controls.Add(Me.cmdGetDisplayConfig)
        Me.frmTstDisp.Controls.Add(Me.txtGetDisplayConfig)
        Me.frmTstDispPixels.Controls.Add(Me.ComboTstDisp)
        Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispPreset)
        Me.frmTstDisp.Controls.Add(Me.frmTstDispPixels)
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsPCAPOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsPCAPOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsAudioOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsAudioOn)
        Me.frmAudPath.Controls.Add(Me.chkRightChanMute)
        Me.frmAudPath.Controls.Add(Me.chkLeftChanMute)
        Me.frmAudPath.Controls.Add(Me.chkTxMute)
        Me.frmAudPath.Controls.Add(Me.chkRxMute)
        Me.frmLeds.Controls.Add(Me.chkCameraFlash)
        Me.frmLeds.Controls.Add(Me.chkVideoLED)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.ComboBoxPKI_DATA_PROVISIONPKIDataType)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdInternalTestMode)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdVerifyKeyPairsNormal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdVerifyKeyPairsInternal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.txtPKIResponse)
        Me.GroupBoxDisplayPattern.Controls.Add(Me.TextBoxDisplayPatternData)
        Me.GroupBoxDisplayPattern.Controls.Add(Me.LabelDisplayPatternData)
        Me.GroupBoxDisplayPattern.Controls.Add(Me.ButtonDisplayPattern)
        Me.frmTstDisp.Controls.Add(Me.GroupBoxDisplayImage)
        Me.GroupBoxDisplayImage.Controls.Add(Me.TextBoxDisplayImageFilename)
        Me.GroupBoxDisplayImage.Controls.Add(Me.LabelDisplayImageFileName)
        Me.GroupBoxDisplayImage.Controls.Add(Me.ButtonDisplayImage)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorULCX)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorULCX)
        Me.GroupBoxDisplayColor.Controls.Add(Me.ButtonDisplayColor)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorULCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorULCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorColor)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorColor)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorLRCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorLRCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorLRCX)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorLRCX)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.lblPKIResponse)
        Me.frmMisc.Controls.Add(Me.cmdPWROFF)
        Me.frmMisc.Controls.Add(Me.cmdAutoCycleEnable)
        Me.frmAudLvl.Controls.Add(Me.UpDownAudLvl)
        Me.frmTstDisp.Controls.Add(Me.GroupBoxShiftPattern)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmMisc)
        Me.Controls.Add(Me.frmAudPath)
        Me.Controls.Add(Me.frmAudCtrl)
        Me.Controls.Add(Me.frmAudTnLst)
        Me.Controls.Add(Me.frmAudLvl)
        Me.Controls.Add(Me.frmAudLpbk)
        Me.Controls.Add(Me.frmIRDA)
        Me.Controls.Add(Me.frmAUDTNGEN)
        Me.Controls.Add(Me.frmLeds)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblChannel)
        Me.Controls.Add(Me.frmLongStat)
        Me.Controls.Add(Me.frmVersion)
        Me.Controls.Add(Me.cmdTST_DISPFLOnFull)
        Me.Controls.Add(Me.cmdTST_DISPFLOff)
        Me.Controls.Add(Me.cmdTST_DISPEnable)
        Me.Controls.Add(Me.cmdTST_DISPDisable)
        Me.Controls.Add(Me.frmTstDisp)
        Me.Controls.Add(Me.TextBoxTST_DISPShiftPeriod)
        Me.Controls.Add(Me.LabelTST_DISPShiftPeriod)
        Me.Controls.Add(Me.ComboBoxTST_DISPShift)
        Me.Controls.Add(Me.ButtonTST_DISPShift)
        Me.Controls.Add(Me.TextBoxTST_DISPShiftNumPixels)
        Me.Controls.Add(Me.LabelTST_DISPShiftNumPixels)
        Me.Controls.Add(Me.frmPKI_DATA_PROVISION)
        Me.Controls.Add(Me.GroupBoxDisplayPattern)
        Me.Controls.Add(Me.GroupBoxDisplayColor)
        Me.Controls.Add(Me.ButtonDeleteInternal)
        Me.Controls.Add(Me.ButtonPKIContenImport)
        Me.Controls.Add(Me.cmdAlertDisable)
        Me.Controls.Add(Me.cmdAlertEnable)
        Me.Controls.Add(Me.cmdPing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3G_4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub
End Class
