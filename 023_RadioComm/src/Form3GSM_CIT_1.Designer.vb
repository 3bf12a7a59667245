Partial Class Form3GSM_CIT_1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ButtonAUD_CTRL As System.Windows.Forms.Button
    Friend WithEvents ComboBoxAUD_CTRL As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonAUD_CTRLDisable As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAUD_CTRLEnable As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonAUD_LPBK As System.Windows.Forms.Button
    Friend WithEvents ComboBoxAUD_LPBK As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonAUD_LPBKDisable As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAUD_LPBKEnable As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDownAUD_LVL As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelAUD_TN_GENSamplingFreq As System.Windows.Forms.Label
    Friend WithEvents TextBoxAUD_TN_GENSamplingFreq As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxTST_DISPShiftPattern As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxTST_DISPShiftPatternPeriod As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftPatternPeriod As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTST_DISPShiftPattern As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxTST_DISPShiftPatternNumPixels As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftPatternNumPixels As System.Windows.Forms.Label
    Friend WithEvents GroupBoxVibrator As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVibratorOff As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorFull As System.Windows.Forms.Button
    Friend WithEvents GroupBoxDisplayPattern As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayPatternData As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayPatternData As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDisplayColor As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayColorColor As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorColor As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorLRCY As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorLRCY As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorLRCX As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorLRCX As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorULCY As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorULCY As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorULCX As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorULCX As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDisplayImage As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayImageFilename As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayImageFileName As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadioButtonAUD_SAMPRate8 = New System.Windows.Forms.RadioButton
        Me.LabelAUD_SAMPData = New System.Windows.Forms.Label
        Me.LabelAUD_SAMPSamples = New System.Windows.Forms.Label
        Me.GroupBoxTST_DISP = New System.Windows.Forms.GroupBox
        Me.TextBoxTST_DISPGetDisplayConfig = New System.Windows.Forms.TextBox
        Me.ButtonTST_DISPGetDisplayConfig = New System.Windows.Forms.Button
        Me.ButtonTST_DISPShiftPattern = New System.Windows.Forms.Button
        Me.GroupBoxTST_DISPPreDefined = New System.Windows.Forms.GroupBox
        Me.ComboBoxTST_DISPPreDefined = New System.Windows.Forms.ComboBox
        Me.ButtonTST_DISPPreDefined = New System.Windows.Forms.Button
        Me.ButtonTST_DISPExternal = New System.Windows.Forms.Button
        Me.ButtonTST_DISPCLI = New System.Windows.Forms.Button
        Me.ButtonTST_DISPMain = New System.Windows.Forms.Button
        Me.GroupBoxAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.GroupBox
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable = New System.Windows.Forms.Button
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable = New System.Windows.Forms.Button
        Me.TextBoxAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.TextBox
        Me.LabelAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.Label
        Me.CheckBoxLEDSTorlalioLogo = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSBT = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSSOCBCI = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSRegion3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSRegion2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSRegion1 = New System.Windows.Forms.CheckBox
        Me.ButtonDisplayPattern = New System.Windows.Forms.Button
        Me.cmdTST_DISPFLOnFull = New System.Windows.Forms.Button
        Me.cmdTST_DISPFLOff = New System.Windows.Forms.Button
        Me.cmdTST_DISPEnable = New System.Windows.Forms.Button
        Me.cmdTST_DISPDisable = New System.Windows.Forms.Button
        Me.ButtonDisplayColor = New System.Windows.Forms.Button
        Me.frmPDSVersion = New System.Windows.Forms.GroupBox
        Me.ButtonINVM = New System.Windows.Forms.Button
        Me.ComboBoxINVM = New System.Windows.Forms.ComboBox
        Me.ButtonPWR_OFF = New System.Windows.Forms.Button
        Me.ButtonRESTART = New System.Windows.Forms.Button
        Me.ButtonPhoneStatus = New System.Windows.Forms.Button
        Me.GroupBoxFLIP = New System.Windows.Forms.GroupBox
        Me.ButtonFLIPGet = New System.Windows.Forms.Button
        Me.ButtonFLIPClosed = New System.Windows.Forms.Button
        Me.ButtonFLIPOpen = New System.Windows.Forms.Button
        Me.LineFLIP = New System.Windows.Forms.Label
        Me.LabelFLIPState = New System.Windows.Forms.Label
        Me.GroupBoxRTCC = New System.Windows.Forms.GroupBox
        Me.RadioButtonRTCCSet = New System.Windows.Forms.RadioButton
        Me.RadioButtonRTCCGet = New System.Windows.Forms.RadioButton
        Me.TextBoxRTCCDay = New System.Windows.Forms.TextBox
        Me.TextBoxRTCCTime = New System.Windows.Forms.TextBox
        Me.ButtonRTCC = New System.Windows.Forms.Button
        Me.LabelRTCCTime = New System.Windows.Forms.Label
        Me.LabelRTCCDay = New System.Windows.Forms.Label
        Me.GroupBoxVERSION = New System.Windows.Forms.GroupBox
        Me.ComboBoxVERSION = New System.Windows.Forms.ComboBox
        Me.ButtonVERSION = New System.Windows.Forms.Button
        Me.TextBoxVERSION = New System.Windows.Forms.TextBox
        Me.GroupBoxLEDS = New System.Windows.Forms.GroupBox
        Me.CheckBoxLEDSCameraFlash = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSExtKeypad = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsWhite = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsCyan = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsMagenta = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsBlue = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsYellow = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsGreen = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsRed = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSFunLightsBlack = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSCameraTorch = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSGreenLED = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSRedLED = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSCLIDisplay = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSMainDisplay = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSKeypad = New System.Windows.Forms.CheckBox
        Me.LabelLEDSFunlights = New System.Windows.Forms.Label
        Me.ButtonPing = New System.Windows.Forms.Button
        Me.ButtonAUD_SAMP = New System.Windows.Forms.Button
        Me.GroupBoxAUD_SAMP = New System.Windows.Forms.GroupBox
        Me.TextBoxAUD_SAMPData = New System.Windows.Forms.TextBox
        Me.GroupBoxAUD_SAMPTime = New System.Windows.Forms.GroupBox
        Me.RadioButtonAUD_SAMPTime100 = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_SAMPTime80 = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_SAMPTime60 = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_SAMPTime40 = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_SAMPTime20 = New System.Windows.Forms.RadioButton
        Me.TextBoxAUD_SAMPSamples = New System.Windows.Forms.TextBox
        Me.GroupBoxAUD_SAMPRate = New System.Windows.Forms.GroupBox
        Me.RadioButtonAUD_SAMPRate16 = New System.Windows.Forms.RadioButton
        Me.cmdPDSVersion = New System.Windows.Forms.Button
        Me.txtPDSVersion = New System.Windows.Forms.TextBox
        Me.CheckBoxLEDSPrivacyLED = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSSOL = New System.Windows.Forms.CheckBox
        Me.ButtonDisplayImage = New System.Windows.Forms.Button
        Me.ButtonAUD_CTRL = New System.Windows.Forms.Button
        Me.ComboBoxAUD_CTRL = New System.Windows.Forms.ComboBox
        Me.RadioButtonAUD_CTRLDisable = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_CTRLEnable = New System.Windows.Forms.RadioButton
        Me.ButtonAUD_LPBK = New System.Windows.Forms.Button
        Me.ComboBoxAUD_LPBK = New System.Windows.Forms.ComboBox
        Me.RadioButtonAUD_LPBKDisable = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_LPBKEnable = New System.Windows.Forms.RadioButton
        Me.NumericUpDownAUD_LVL = New System.Windows.Forms.NumericUpDown
        Me.LabelAUD_TN_GENSamplingFreq = New System.Windows.Forms.Label
        Me.TextBoxAUD_TN_GENSamplingFreq = New System.Windows.Forms.TextBox
        Me.GroupBoxTST_DISPShiftPattern = New System.Windows.Forms.GroupBox
        Me.TextBoxTST_DISPShiftPatternPeriod = New System.Windows.Forms.TextBox
        Me.LabelTST_DISPShiftPatternPeriod = New System.Windows.Forms.Label
        Me.ComboBoxTST_DISPShiftPattern = New System.Windows.Forms.ComboBox
        Me.TextBoxTST_DISPShiftPatternNumPixels = New System.Windows.Forms.TextBox
        Me.LabelTST_DISPShiftPatternNumPixels = New System.Windows.Forms.Label
        Me.GroupBoxVibrator = New System.Windows.Forms.GroupBox
        Me.ButtonVibratorOff = New System.Windows.Forms.Button
        Me.ButtonVibratorFull = New System.Windows.Forms.Button
        Me.GroupBoxDisplayPattern = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayPatternData = New System.Windows.Forms.TextBox
        Me.LabelDisplayPatternData = New System.Windows.Forms.Label
        Me.GroupBoxDisplayColor = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayColorColor = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorColor = New System.Windows.Forms.Label
        Me.TextBoxDisplayColorLRCY = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorLRCY = New System.Windows.Forms.Label
        Me.TextBoxDisplayColorLRCX = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorLRCX = New System.Windows.Forms.Label
        Me.TextBoxDisplayColorULCY = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorULCY = New System.Windows.Forms.Label
        Me.TextBoxDisplayColorULCX = New System.Windows.Forms.TextBox
        Me.LabelDisplayColorULCX = New System.Windows.Forms.Label
        Me.GroupBoxDisplayImage = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayImageFilename = New System.Windows.Forms.TextBox
        Me.LabelDisplayImageFileName = New System.Windows.Forms.Label
        Me.GroupBoxAUD_CTRL = New System.Windows.Forms.GroupBox
        Me.GroupBoxAUD_TN_LST = New System.Windows.Forms.GroupBox
        Me.GroupBoxAUD_LPBK = New System.Windows.Forms.GroupBox
        Me.ButtonAUD_TN_LSTEnable = New System.Windows.Forms.Button
        Me.ButtonAUD_TN_LSTDisable = New System.Windows.Forms.Button
        Me.GroupBoxAUD_LVL = New System.Windows.Forms.GroupBox
        Me.TextBoxAUD_TN_LSTTone = New System.Windows.Forms.TextBox
        Me.LabelAUD_TN_LSTTone = New System.Windows.Forms.Label
        Me.ButtonAUD_LVLGet = New System.Windows.Forms.Button
        Me.ButtonAUD_LVLSet = New System.Windows.Forms.Button
        Me.GroupBoxAUD_PATH = New System.Windows.Forms.GroupBox
        Me.ComboBoxAUD_PATHInput = New System.Windows.Forms.ComboBox
        Me.ComboBoxAUD_PATHOutput = New System.Windows.Forms.ComboBox
        Me.LabelAUD_PATHInput = New System.Windows.Forms.Label
        Me.LabelAUD_PATHOutput = New System.Windows.Forms.Label
        Me.CheckBoxAUD_PATHRightChanMute = New System.Windows.Forms.CheckBox
        Me.CheckBoxAUD_PATHLeftChanMute = New System.Windows.Forms.CheckBox
        Me.ButtonAUD_PATH = New System.Windows.Forms.Button
        Me.frmAUDTNGEN = New System.Windows.Forms.GroupBox
        Me.RadioButtonAUD_TN_GEN3Freqs = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_TN_GEN2Freqs = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_TN_GEN1Freq = New System.Windows.Forms.RadioButton
        Me.LabelAUD_TN_GENFrequency3 = New System.Windows.Forms.Label
        Me.LabelAUD_TN_GENFrequency2 = New System.Windows.Forms.Label
        Me.LabelAUD_TN_GENFrequency1 = New System.Windows.Forms.Label
        Me.LabelAUD_TN_GENLevel3 = New System.Windows.Forms.Label
        Me.LabelAUD_TN_GENLevel2 = New System.Windows.Forms.Label
        Me.LabelAUD_TN_GENLevel1 = New System.Windows.Forms.Label
        Me.LabelAUD_TN_GEN = New System.Windows.Forms.Label
        Me.RadioButtonAUD_TN_GEN4Freqs = New System.Windows.Forms.RadioButton
        Me.LabelAUD_TN_GENFrequency4 = New System.Windows.Forms.Label
        Me.LabelAUD_TN_GENLevel4 = New System.Windows.Forms.Label
        Me.TextBoxAUD_TN_GENFreq3 = New System.Windows.Forms.TextBox
        Me.TextBoxAUD_TN_GENFreq2 = New System.Windows.Forms.TextBox
        Me.TextBoxAUD_TN_GENFreq1 = New System.Windows.Forms.TextBox
        Me.TextBoxAUD_TN_GENFreq4 = New System.Windows.Forms.TextBox
        Me.ButtonAUD_TN_GENClear = New System.Windows.Forms.Button
        Me.ButtonAUD_TN_GENStop = New System.Windows.Forms.Button
        Me.ButtonAUD_TN_GENStart = New System.Windows.Forms.Button
        Me.TextBoxAUD_TN_GENLevel4 = New System.Windows.Forms.TextBox
        Me.TextBoxAUD_TN_GENLevel3 = New System.Windows.Forms.TextBox
        Me.TextBoxAUD_TN_GENLevel2 = New System.Windows.Forms.TextBox
        Me.TextBoxAUD_TN_GENLevel1 = New System.Windows.Forms.TextBox
        Me.LineAUD_TN_GEN3 = New System.Windows.Forms.Label
        Me.LineAUD_TN_GEN2 = New System.Windows.Forms.Label
        Me.LineAUD_TN_GEN1 = New System.Windows.Forms.Label
        Me.GroupBoxMisc = New System.Windows.Forms.GroupBox
        Me.ButtonAUTOCYCLE = New System.Windows.Forms.Button
        Me.ButtonFLASH = New System.Windows.Forms.Button
        Me.GroupBoxINVM = New System.Windows.Forms.GroupBox
        Me.SuspendLayout()
        'RadioButtonAUD_SAMPRate8
        Me.RadioButtonAUD_SAMPRate8.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonAUD_SAMPRate8.Name = "RadioButtonAUD_SAMPRate8"
        Me.RadioButtonAUD_SAMPRate8.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_SAMPRate8.Text = "AUD_SAMP Rate8"
        'LabelAUD_SAMPData
        Me.LabelAUD_SAMPData.Location = New System.Drawing.Point(6, 16)
        Me.LabelAUD_SAMPData.Name = "LabelAUD_SAMPData"
        Me.LabelAUD_SAMPData.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_SAMPData.Text = "Returned Data"
        'LabelAUD_SAMPSamples
        Me.LabelAUD_SAMPSamples.Location = New System.Drawing.Point(122, 16)
        Me.LabelAUD_SAMPSamples.Name = "LabelAUD_SAMPSamples"
        Me.LabelAUD_SAMPSamples.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_SAMPSamples.Text = "# Samples Returned:"
        'GroupBoxTST_DISP
        Me.GroupBoxTST_DISP.Location = New System.Drawing.Point(4, 4)
        Me.GroupBoxTST_DISP.Name = "GroupBoxTST_DISP"
        Me.GroupBoxTST_DISP.Size = New System.Drawing.Size(300, 206)
        Me.GroupBoxTST_DISP.Text = "TST_DISP"
        'TextBoxTST_DISPGetDisplayConfig
        Me.TextBoxTST_DISPGetDisplayConfig.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxTST_DISPGetDisplayConfig.Name = "TextBoxTST_DISPGetDisplayConfig"
        Me.TextBoxTST_DISPGetDisplayConfig.Size = New System.Drawing.Size(100, 20)
        'ButtonTST_DISPGetDisplayConfig
        Me.ButtonTST_DISPGetDisplayConfig.Location = New System.Drawing.Point(112, 16)
        Me.ButtonTST_DISPGetDisplayConfig.Name = "ButtonTST_DISPGetDisplayConfig"
        Me.ButtonTST_DISPGetDisplayConfig.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_DISPGetDisplayConfig.Text = "Get Display Config"
        'ButtonTST_DISPShiftPattern
        Me.ButtonTST_DISPShiftPattern.Location = New System.Drawing.Point(6, 16)
        Me.ButtonTST_DISPShiftPattern.Name = "ButtonTST_DISPShiftPattern"
        Me.ButtonTST_DISPShiftPattern.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_DISPShiftPattern.Text = "TST_DISP Shift Pattern"
        'GroupBoxTST_DISPPreDefined
        Me.GroupBoxTST_DISPPreDefined.Location = New System.Drawing.Point(6, 43)
        Me.GroupBoxTST_DISPPreDefined.Name = "GroupBoxTST_DISPPreDefined"
        Me.GroupBoxTST_DISPPreDefined.Size = New System.Drawing.Size(300, 47)
        Me.GroupBoxTST_DISPPreDefined.Text = "Pre Defined"
        'ComboBoxTST_DISPPreDefined
        Me.ComboBoxTST_DISPPreDefined.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxTST_DISPPreDefined.Name = "ComboBoxTST_DISPPreDefined"
        Me.ComboBoxTST_DISPPreDefined.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxTST_DISPPreDefined.Items.AddRange(New Object() {"00 - All pixels Off", "01 - All pixels On", "02 - Checkerboard A", "03 - Checkerboard B", "04 - Boarder On", "06 - Horizontal Zebra", "07 - Vertical Zebra", "08 - 16 Color Strip", "09 - All White", "0A - All Black", "0B - All Red", "0C - All Blue", "0D - All Green", "0E - 8 Color Box"})
        'ButtonTST_DISPPreDefined
        Me.ButtonTST_DISPPreDefined.Location = New System.Drawing.Point(132, 16)
        Me.ButtonTST_DISPPreDefined.Name = "ButtonTST_DISPPreDefined"
        Me.ButtonTST_DISPPreDefined.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_DISPPreDefined.Text = "Set"
        'ButtonTST_DISPExternal
        Me.ButtonTST_DISPExternal.Location = New System.Drawing.Point(6, 94)
        Me.ButtonTST_DISPExternal.Name = "ButtonTST_DISPExternal"
        Me.ButtonTST_DISPExternal.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_DISPExternal.Text = "TST_DISP External"
        'ButtonTST_DISPCLI
        Me.ButtonTST_DISPCLI.Location = New System.Drawing.Point(112, 94)
        Me.ButtonTST_DISPCLI.Name = "ButtonTST_DISPCLI"
        Me.ButtonTST_DISPCLI.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_DISPCLI.Text = "CLI"
        'ButtonTST_DISPMain
        Me.ButtonTST_DISPMain.Location = New System.Drawing.Point(6, 121)
        Me.ButtonTST_DISPMain.Name = "ButtonTST_DISPMain"
        Me.ButtonTST_DISPMain.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_DISPMain.Text = "Main"
        'GroupBoxAUD_PLAY_MEDIA_FILE
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(4, 214)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Name = "GroupBoxAUD_PLAY_MEDIA_FILE"
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Text = "AUD_PLAY_MEDIA_FILE"
        'ButtonAUD_PLAY_MEDIA_FILEDisable
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Location = New System.Drawing.Point(6, 16)
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Name = "ButtonAUD_PLAY_MEDIA_FILEDisable"
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Text = "Disable"
        'ButtonAUD_PLAY_MEDIA_FILEEnable
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Location = New System.Drawing.Point(112, 16)
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Name = "ButtonAUD_PLAY_MEDIA_FILEEnable"
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Text = "Enable"
        'TextBoxAUD_PLAY_MEDIA_FILE
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(6, 43)
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Name = "TextBoxAUD_PLAY_MEDIA_FILE"
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(100, 20)
        'LabelAUD_PLAY_MEDIA_FILE
        Me.LabelAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(112, 43)
        Me.LabelAUD_PLAY_MEDIA_FILE.Name = "LabelAUD_PLAY_MEDIA_FILE"
        Me.LabelAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_PLAY_MEDIA_FILE.Text = "File:"
        'CheckBoxLEDSTorlalioLogo
        Me.CheckBoxLEDSTorlalioLogo.Location = New System.Drawing.Point(6, 16)
        Me.CheckBoxLEDSTorlalioLogo.Name = "CheckBoxLEDSTorlalioLogo"
        Me.CheckBoxLEDSTorlalioLogo.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSTorlalioLogo.Text = "TorlalioLogo"
        'CheckBoxLEDSBT
        Me.CheckBoxLEDSBT.Location = New System.Drawing.Point(142, 16)
        Me.CheckBoxLEDSBT.Name = "CheckBoxLEDSBT"
        Me.CheckBoxLEDSBT.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSBT.Text = "BT"
        'CheckBoxLEDSSOCBCI
        Me.CheckBoxLEDSSOCBCI.Location = New System.Drawing.Point(6, 37)
        Me.CheckBoxLEDSSOCBCI.Name = "CheckBoxLEDSSOCBCI"
        Me.CheckBoxLEDSSOCBCI.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSSOCBCI.Text = "SOC/BCI"
        'CheckBoxLEDSRegion3
        Me.CheckBoxLEDSRegion3.Location = New System.Drawing.Point(142, 37)
        Me.CheckBoxLEDSRegion3.Name = "CheckBoxLEDSRegion3"
        Me.CheckBoxLEDSRegion3.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSRegion3.Text = "Region 3"
        'CheckBoxLEDSRegion2
        Me.CheckBoxLEDSRegion2.Location = New System.Drawing.Point(6, 58)
        Me.CheckBoxLEDSRegion2.Name = "CheckBoxLEDSRegion2"
        Me.CheckBoxLEDSRegion2.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSRegion2.Text = "Region 2"
        'CheckBoxLEDSRegion1
        Me.CheckBoxLEDSRegion1.Location = New System.Drawing.Point(142, 58)
        Me.CheckBoxLEDSRegion1.Name = "CheckBoxLEDSRegion1"
        Me.CheckBoxLEDSRegion1.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSRegion1.Text = "Region 1"
        'ButtonDisplayPattern
        Me.ButtonDisplayPattern.Location = New System.Drawing.Point(6, 16)
        Me.ButtonDisplayPattern.Name = "ButtonDisplayPattern"
        Me.ButtonDisplayPattern.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDisplayPattern.Text = "Execute"
        'cmdTST_DISPFLOnFull
        Me.cmdTST_DISPFLOnFull.Location = New System.Drawing.Point(112, 121)
        Me.cmdTST_DISPFLOnFull.Name = "cmdTST_DISPFLOnFull"
        Me.cmdTST_DISPFLOnFull.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPFLOnFull.Text = "FL On-Full"
        'cmdTST_DISPFLOff
        Me.cmdTST_DISPFLOff.Location = New System.Drawing.Point(6, 148)
        Me.cmdTST_DISPFLOff.Name = "cmdTST_DISPFLOff"
        Me.cmdTST_DISPFLOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPFLOff.Text = "FL Off"
        'cmdTST_DISPEnable
        Me.cmdTST_DISPEnable.Location = New System.Drawing.Point(112, 148)
        Me.cmdTST_DISPEnable.Name = "cmdTST_DISPEnable"
        Me.cmdTST_DISPEnable.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPEnable.Text = "Enable"
        'cmdTST_DISPDisable
        Me.cmdTST_DISPDisable.Location = New System.Drawing.Point(6, 175)
        Me.cmdTST_DISPDisable.Name = "cmdTST_DISPDisable"
        Me.cmdTST_DISPDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdTST_DISPDisable.Text = "Disable"
        'ButtonDisplayColor
        Me.ButtonDisplayColor.Location = New System.Drawing.Point(6, 16)
        Me.ButtonDisplayColor.Name = "ButtonDisplayColor"
        Me.ButtonDisplayColor.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDisplayColor.Text = "Execute"
        'frmPDSVersion
        Me.frmPDSVersion.Location = New System.Drawing.Point(4, 289)
        Me.frmPDSVersion.Name = "frmPDSVersion"
        Me.frmPDSVersion.Size = New System.Drawing.Size(300, 47)
        Me.frmPDSVersion.Text = "PDS VERSION"
        'ButtonINVM
        Me.ButtonINVM.Location = New System.Drawing.Point(6, 16)
        Me.ButtonINVM.Name = "ButtonINVM"
        Me.ButtonINVM.Size = New System.Drawing.Size(100, 23)
        Me.ButtonINVM.Text = "INVM"
        'ComboBoxINVM
        Me.ComboBoxINVM.Location = New System.Drawing.Point(112, 16)
        Me.ComboBoxINVM.Name = "ComboBoxINVM"
        Me.ComboBoxINVM.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxINVM.Items.AddRange(New Object() {"00 - Mstr Rst", "01 - Mstr Clr w/ LT (Old Mstr Clr)", "02 - Mstr Clr w/ LT & brew/kjava", "03 - Mstr Clr", "04 - Mstr Clr w/ brew/kjava", "05 - Mstr Clr w/ LT & brew/kjava & codes", "06 - Clr User Lock Code only", "07 - Clr Security Code only", "08 - Clr User Lock Code & Security Code"})
        'ButtonPWR_OFF
        Me.ButtonPWR_OFF.Location = New System.Drawing.Point(6, 16)
        Me.ButtonPWR_OFF.Name = "ButtonPWR_OFF"
        Me.ButtonPWR_OFF.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPWR_OFF.Text = "PWR_OFF"
        'ButtonRESTART
        Me.ButtonRESTART.Location = New System.Drawing.Point(112, 16)
        Me.ButtonRESTART.Name = "ButtonRESTART"
        Me.ButtonRESTART.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRESTART.Text = "RESTART"
        'ButtonPhoneStatus
        Me.ButtonPhoneStatus.Location = New System.Drawing.Point(1540, 14)
        Me.ButtonPhoneStatus.Name = "ButtonPhoneStatus"
        Me.ButtonPhoneStatus.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPhoneStatus.Text = "Phone Status"
        'GroupBoxFLIP
        Me.GroupBoxFLIP.Location = New System.Drawing.Point(4, 340)
        Me.GroupBoxFLIP.Name = "GroupBoxFLIP"
        Me.GroupBoxFLIP.Size = New System.Drawing.Size(300, 94)
        Me.GroupBoxFLIP.Text = "FLIP"
        'ButtonFLIPGet
        Me.ButtonFLIPGet.Location = New System.Drawing.Point(6, 16)
        Me.ButtonFLIPGet.Name = "ButtonFLIPGet"
        Me.ButtonFLIPGet.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFLIPGet.Text = "GET"
        'ButtonFLIPClosed
        Me.ButtonFLIPClosed.Location = New System.Drawing.Point(112, 16)
        Me.ButtonFLIPClosed.Name = "ButtonFLIPClosed"
        Me.ButtonFLIPClosed.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFLIPClosed.Text = "FLIP Closed"
        'ButtonFLIPOpen
        Me.ButtonFLIPOpen.Location = New System.Drawing.Point(6, 43)
        Me.ButtonFLIPOpen.Name = "ButtonFLIPOpen"
        Me.ButtonFLIPOpen.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFLIPOpen.Text = "FLIP Open"
        'LineFLIP
        Me.LineFLIP.Location = New System.Drawing.Point(112, 43)
        Me.LineFLIP.Name = "LineFLIP"
        Me.LineFLIP.Size = New System.Drawing.Size(110, 16)
        Me.LineFLIP.Text = "FLIP"
        'LabelFLIPState
        Me.LabelFLIPState.Location = New System.Drawing.Point(6, 70)
        Me.LabelFLIPState.Name = "LabelFLIPState"
        Me.LabelFLIPState.Size = New System.Drawing.Size(110, 16)
        Me.LabelFLIPState.Text = "FLIP State"
        'GroupBoxRTCC
        Me.GroupBoxRTCC.Location = New System.Drawing.Point(310, 4)
        Me.GroupBoxRTCC.Name = "GroupBoxRTCC"
        Me.GroupBoxRTCC.Size = New System.Drawing.Size(300, 112)
        Me.GroupBoxRTCC.Text = "RTCC"
        'RadioButtonRTCCSet
        Me.RadioButtonRTCCSet.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonRTCCSet.Name = "RadioButtonRTCCSet"
        Me.RadioButtonRTCCSet.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRTCCSet.Text = "RTCC Set"
        'RadioButtonRTCCGet
        Me.RadioButtonRTCCGet.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonRTCCGet.Name = "RadioButtonRTCCGet"
        Me.RadioButtonRTCCGet.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRTCCGet.Text = "RTCC Get"
        'TextBoxRTCCDay
        Me.TextBoxRTCCDay.Location = New System.Drawing.Point(6, 37)
        Me.TextBoxRTCCDay.Name = "TextBoxRTCCDay"
        Me.TextBoxRTCCDay.Size = New System.Drawing.Size(100, 20)
        'TextBoxRTCCTime
        Me.TextBoxRTCCTime.Location = New System.Drawing.Point(112, 37)
        Me.TextBoxRTCCTime.Name = "TextBoxRTCCTime"
        Me.TextBoxRTCCTime.Size = New System.Drawing.Size(100, 20)
        'ButtonRTCC
        Me.ButtonRTCC.Location = New System.Drawing.Point(6, 61)
        Me.ButtonRTCC.Name = "ButtonRTCC"
        Me.ButtonRTCC.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRTCC.Text = "RTCC"
        'LabelRTCCTime
        Me.LabelRTCCTime.Location = New System.Drawing.Point(112, 61)
        Me.LabelRTCCTime.Name = "LabelRTCCTime"
        Me.LabelRTCCTime.Size = New System.Drawing.Size(110, 16)
        Me.LabelRTCCTime.Text = "RTCC Time"
        'LabelRTCCDay
        Me.LabelRTCCDay.Location = New System.Drawing.Point(6, 88)
        Me.LabelRTCCDay.Name = "LabelRTCCDay"
        Me.LabelRTCCDay.Size = New System.Drawing.Size(110, 16)
        Me.LabelRTCCDay.Text = "RTCC Day"
        'GroupBoxVERSION
        Me.GroupBoxVERSION.Location = New System.Drawing.Point(310, 120)
        Me.GroupBoxVERSION.Name = "GroupBoxVERSION"
        Me.GroupBoxVERSION.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxVERSION.Text = "VERSION"
        'ComboBoxVERSION
        Me.ComboBoxVERSION.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxVERSION.Name = "ComboBoxVERSION"
        Me.ComboBoxVERSION.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxVERSION.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0001 - Platform", "0002 - DSP", "0003 - Hardware", "0004 - Language Pack ID", "FFFF - Release Label", "1001 - GPS Chipset", "0006 - DRM Label", "2000 - AP Platform", "0007 - Preloaded Content", "0008 - AP Language Pack", "0009 - AP Setup", "110C - VST Language String", "110F - RF Chipset Version", "1200 - Bootloader", "110D - SPL/Stack Information"})
        'ButtonVERSION
        Me.ButtonVERSION.Location = New System.Drawing.Point(132, 16)
        Me.ButtonVERSION.Name = "ButtonVERSION"
        Me.ButtonVERSION.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVERSION.Text = "VERSION"
        'TextBoxVERSION
        Me.TextBoxVERSION.Location = New System.Drawing.Point(6, 43)
        Me.TextBoxVERSION.Name = "TextBoxVERSION"
        Me.TextBoxVERSION.Size = New System.Drawing.Size(100, 20)
        'GroupBoxLEDS
        Me.GroupBoxLEDS.Location = New System.Drawing.Point(310, 195)
        Me.GroupBoxLEDS.Name = "GroupBoxLEDS"
        Me.GroupBoxLEDS.Size = New System.Drawing.Size(300, 293)
        Me.GroupBoxLEDS.Text = "LEDS"
        'CheckBoxLEDSCameraFlash
        Me.CheckBoxLEDSCameraFlash.Location = New System.Drawing.Point(6, 79)
        Me.CheckBoxLEDSCameraFlash.Name = "CheckBoxLEDSCameraFlash"
        Me.CheckBoxLEDSCameraFlash.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSCameraFlash.Text = "LEDS Camera Flash"
        'CheckBoxLEDSExtKeypad
        Me.CheckBoxLEDSExtKeypad.Location = New System.Drawing.Point(142, 79)
        Me.CheckBoxLEDSExtKeypad.Name = "CheckBoxLEDSExtKeypad"
        Me.CheckBoxLEDSExtKeypad.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSExtKeypad.Text = "LEDS Ext Keypad"
        'CheckBoxLEDSFunLightsWhite
        Me.CheckBoxLEDSFunLightsWhite.Location = New System.Drawing.Point(6, 100)
        Me.CheckBoxLEDSFunLightsWhite.Name = "CheckBoxLEDSFunLightsWhite"
        Me.CheckBoxLEDSFunLightsWhite.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsWhite.Text = "LEDS Fun Lights White"
        'CheckBoxLEDSFunLightsCyan
        Me.CheckBoxLEDSFunLightsCyan.Location = New System.Drawing.Point(142, 100)
        Me.CheckBoxLEDSFunLightsCyan.Name = "CheckBoxLEDSFunLightsCyan"
        Me.CheckBoxLEDSFunLightsCyan.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsCyan.Text = "LEDS Fun Lights Cyan"
        'CheckBoxLEDSFunLightsMagenta
        Me.CheckBoxLEDSFunLightsMagenta.Location = New System.Drawing.Point(6, 121)
        Me.CheckBoxLEDSFunLightsMagenta.Name = "CheckBoxLEDSFunLightsMagenta"
        Me.CheckBoxLEDSFunLightsMagenta.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsMagenta.Text = "LEDS Fun Lights Magenta"
        'CheckBoxLEDSFunLightsBlue
        Me.CheckBoxLEDSFunLightsBlue.Location = New System.Drawing.Point(142, 121)
        Me.CheckBoxLEDSFunLightsBlue.Name = "CheckBoxLEDSFunLightsBlue"
        Me.CheckBoxLEDSFunLightsBlue.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsBlue.Text = "LEDS Fun Lights Blue"
        'CheckBoxLEDSFunLightsYellow
        Me.CheckBoxLEDSFunLightsYellow.Location = New System.Drawing.Point(6, 142)
        Me.CheckBoxLEDSFunLightsYellow.Name = "CheckBoxLEDSFunLightsYellow"
        Me.CheckBoxLEDSFunLightsYellow.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsYellow.Text = "LEDS Fun Lights Yellow"
        'CheckBoxLEDSFunLightsGreen
        Me.CheckBoxLEDSFunLightsGreen.Location = New System.Drawing.Point(142, 142)
        Me.CheckBoxLEDSFunLightsGreen.Name = "CheckBoxLEDSFunLightsGreen"
        Me.CheckBoxLEDSFunLightsGreen.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsGreen.Text = "LEDS Fun Lights Green"
        'CheckBoxLEDSFunLightsRed
        Me.CheckBoxLEDSFunLightsRed.Location = New System.Drawing.Point(6, 163)
        Me.CheckBoxLEDSFunLightsRed.Name = "CheckBoxLEDSFunLightsRed"
        Me.CheckBoxLEDSFunLightsRed.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsRed.Text = "LEDS Fun Lights Red"
        'CheckBoxLEDSFunLightsBlack
        Me.CheckBoxLEDSFunLightsBlack.Location = New System.Drawing.Point(142, 163)
        Me.CheckBoxLEDSFunLightsBlack.Name = "CheckBoxLEDSFunLightsBlack"
        Me.CheckBoxLEDSFunLightsBlack.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSFunLightsBlack.Text = "LEDS Fun Lights Black"
        'CheckBoxLEDSCameraTorch
        Me.CheckBoxLEDSCameraTorch.Location = New System.Drawing.Point(6, 184)
        Me.CheckBoxLEDSCameraTorch.Name = "CheckBoxLEDSCameraTorch"
        Me.CheckBoxLEDSCameraTorch.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSCameraTorch.Text = "LEDS Camera Torch"
        'CheckBoxLEDSGreenLED
        Me.CheckBoxLEDSGreenLED.Location = New System.Drawing.Point(142, 184)
        Me.CheckBoxLEDSGreenLED.Name = "CheckBoxLEDSGreenLED"
        Me.CheckBoxLEDSGreenLED.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSGreenLED.Text = "LEDS Green LED"
        'CheckBoxLEDSRedLED
        Me.CheckBoxLEDSRedLED.Location = New System.Drawing.Point(6, 205)
        Me.CheckBoxLEDSRedLED.Name = "CheckBoxLEDSRedLED"
        Me.CheckBoxLEDSRedLED.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSRedLED.Text = "LEDS Red LED"
        'CheckBoxLEDSCLIDisplay
        Me.CheckBoxLEDSCLIDisplay.Location = New System.Drawing.Point(142, 205)
        Me.CheckBoxLEDSCLIDisplay.Name = "CheckBoxLEDSCLIDisplay"
        Me.CheckBoxLEDSCLIDisplay.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSCLIDisplay.Text = "LEDSCLI Display"
        'CheckBoxLEDSMainDisplay
        Me.CheckBoxLEDSMainDisplay.Location = New System.Drawing.Point(6, 226)
        Me.CheckBoxLEDSMainDisplay.Name = "CheckBoxLEDSMainDisplay"
        Me.CheckBoxLEDSMainDisplay.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSMainDisplay.Text = "LEDS Main Display"
        'CheckBoxLEDSKeypad
        Me.CheckBoxLEDSKeypad.Location = New System.Drawing.Point(142, 226)
        Me.CheckBoxLEDSKeypad.Name = "CheckBoxLEDSKeypad"
        Me.CheckBoxLEDSKeypad.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSKeypad.Text = "LEDS Keypad"
        'LabelLEDSFunlights
        Me.LabelLEDSFunlights.Location = New System.Drawing.Point(6, 247)
        Me.LabelLEDSFunlights.Name = "LabelLEDSFunlights"
        Me.LabelLEDSFunlights.Size = New System.Drawing.Size(110, 16)
        Me.LabelLEDSFunlights.Text = "LEDS Funlights"
        'ButtonPing
        Me.ButtonPing.Location = New System.Drawing.Point(6, 43)
        Me.ButtonPing.Name = "ButtonPing"
        Me.ButtonPing.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPing.Text = "Ping"
        'ButtonAUD_SAMP
        Me.ButtonAUD_SAMP.Location = New System.Drawing.Point(6, 36)
        Me.ButtonAUD_SAMP.Name = "ButtonAUD_SAMP"
        Me.ButtonAUD_SAMP.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_SAMP.Text = "AUD_SAMP"
        'GroupBoxAUD_SAMP
        Me.GroupBoxAUD_SAMP.Location = New System.Drawing.Point(616, 4)
        Me.GroupBoxAUD_SAMP.Name = "GroupBoxAUD_SAMP"
        Me.GroupBoxAUD_SAMP.Size = New System.Drawing.Size(300, 91)
        Me.GroupBoxAUD_SAMP.Text = "AUD_SAMP"
        'TextBoxAUD_SAMPData
        Me.TextBoxAUD_SAMPData.Location = New System.Drawing.Point(112, 36)
        Me.TextBoxAUD_SAMPData.Name = "TextBoxAUD_SAMPData"
        Me.TextBoxAUD_SAMPData.Size = New System.Drawing.Size(100, 20)
        'GroupBoxAUD_SAMPTime
        Me.GroupBoxAUD_SAMPTime.Location = New System.Drawing.Point(616, 99)
        Me.GroupBoxAUD_SAMPTime.Name = "GroupBoxAUD_SAMPTime"
        Me.GroupBoxAUD_SAMPTime.Size = New System.Drawing.Size(300, 83)
        Me.GroupBoxAUD_SAMPTime.Text = "AUD_SAMP Time"
        'RadioButtonAUD_SAMPTime100
        Me.RadioButtonAUD_SAMPTime100.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonAUD_SAMPTime100.Name = "RadioButtonAUD_SAMPTime100"
        Me.RadioButtonAUD_SAMPTime100.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_SAMPTime100.Text = "AUD_SAMP Time100"
        'RadioButtonAUD_SAMPTime80
        Me.RadioButtonAUD_SAMPTime80.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonAUD_SAMPTime80.Name = "RadioButtonAUD_SAMPTime80"
        Me.RadioButtonAUD_SAMPTime80.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_SAMPTime80.Text = "AUD_SAMP Time80"
        'RadioButtonAUD_SAMPTime60
        Me.RadioButtonAUD_SAMPTime60.Location = New System.Drawing.Point(6, 37)
        Me.RadioButtonAUD_SAMPTime60.Name = "RadioButtonAUD_SAMPTime60"
        Me.RadioButtonAUD_SAMPTime60.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_SAMPTime60.Text = "AUD_SAMP Time60"
        'RadioButtonAUD_SAMPTime40
        Me.RadioButtonAUD_SAMPTime40.Location = New System.Drawing.Point(142, 37)
        Me.RadioButtonAUD_SAMPTime40.Name = "RadioButtonAUD_SAMPTime40"
        Me.RadioButtonAUD_SAMPTime40.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_SAMPTime40.Text = "AUD_SAMP Time40"
        'RadioButtonAUD_SAMPTime20
        Me.RadioButtonAUD_SAMPTime20.Location = New System.Drawing.Point(6, 58)
        Me.RadioButtonAUD_SAMPTime20.Name = "RadioButtonAUD_SAMPTime20"
        Me.RadioButtonAUD_SAMPTime20.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_SAMPTime20.Text = "AUD_SAMP Time20"
        'TextBoxAUD_SAMPSamples
        Me.TextBoxAUD_SAMPSamples.Location = New System.Drawing.Point(6, 63)
        Me.TextBoxAUD_SAMPSamples.Name = "TextBoxAUD_SAMPSamples"
        Me.TextBoxAUD_SAMPSamples.Size = New System.Drawing.Size(100, 20)
        'GroupBoxAUD_SAMPRate
        Me.GroupBoxAUD_SAMPRate.Location = New System.Drawing.Point(616, 186)
        Me.GroupBoxAUD_SAMPRate.Name = "GroupBoxAUD_SAMPRate"
        Me.GroupBoxAUD_SAMPRate.Size = New System.Drawing.Size(300, 41)
        Me.GroupBoxAUD_SAMPRate.Text = "AUD_SAMP Rate"
        'RadioButtonAUD_SAMPRate16
        Me.RadioButtonAUD_SAMPRate16.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonAUD_SAMPRate16.Name = "RadioButtonAUD_SAMPRate16"
        Me.RadioButtonAUD_SAMPRate16.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_SAMPRate16.Text = "AUD_SAMP Rate16"
        'cmdPDSVersion
        Me.cmdPDSVersion.Location = New System.Drawing.Point(6, 16)
        Me.cmdPDSVersion.Name = "cmdPDSVersion"
        Me.cmdPDSVersion.Size = New System.Drawing.Size(100, 23)
        Me.cmdPDSVersion.Text = "Get"
        'txtPDSVersion
        Me.txtPDSVersion.Location = New System.Drawing.Point(112, 16)
        Me.txtPDSVersion.Name = "txtPDSVersion"
        Me.txtPDSVersion.Size = New System.Drawing.Size(100, 20)
        'CheckBoxLEDSPrivacyLED
        Me.CheckBoxLEDSPrivacyLED.Location = New System.Drawing.Point(122, 247)
        Me.CheckBoxLEDSPrivacyLED.Name = "CheckBoxLEDSPrivacyLED"
        Me.CheckBoxLEDSPrivacyLED.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSPrivacyLED.Text = "LEDS Privacy LED"
        'CheckBoxLEDSSOL
        Me.CheckBoxLEDSSOL.Location = New System.Drawing.Point(6, 268)
        Me.CheckBoxLEDSSOL.Name = "CheckBoxLEDSSOL"
        Me.CheckBoxLEDSSOL.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxLEDSSOL.Text = "SOL"
        'ButtonDisplayImage
        Me.ButtonDisplayImage.Location = New System.Drawing.Point(6, 16)
        Me.ButtonDisplayImage.Name = "ButtonDisplayImage"
        Me.ButtonDisplayImage.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDisplayImage.Text = "Execute"
        'ButtonAUD_CTRL
        Me.ButtonAUD_CTRL.Location = New System.Drawing.Point(6, 16)
        Me.ButtonAUD_CTRL.Name = "ButtonAUD_CTRL"
        Me.ButtonAUD_CTRL.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_CTRL.Text = "AUD_CTRL"
        'ComboBoxAUD_CTRL
        Me.ComboBoxAUD_CTRL.Location = New System.Drawing.Point(112, 16)
        Me.ComboBoxAUD_CTRL.Name = "ComboBoxAUD_CTRL"
        Me.ComboBoxAUD_CTRL.Size = New System.Drawing.Size(120, 21)
        'RadioButtonAUD_CTRLDisable
        Me.RadioButtonAUD_CTRLDisable.Location = New System.Drawing.Point(6, 43)
        Me.RadioButtonAUD_CTRLDisable.Name = "RadioButtonAUD_CTRLDisable"
        Me.RadioButtonAUD_CTRLDisable.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_CTRLDisable.Text = "AUD_CTRL Disable"
        'RadioButtonAUD_CTRLEnable
        Me.RadioButtonAUD_CTRLEnable.Location = New System.Drawing.Point(142, 43)
        Me.RadioButtonAUD_CTRLEnable.Name = "RadioButtonAUD_CTRLEnable"
        Me.RadioButtonAUD_CTRLEnable.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_CTRLEnable.Text = "AUD_CTRL Enable"
        'ButtonAUD_LPBK
        Me.ButtonAUD_LPBK.Location = New System.Drawing.Point(6, 16)
        Me.ButtonAUD_LPBK.Name = "ButtonAUD_LPBK"
        Me.ButtonAUD_LPBK.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_LPBK.Text = "Execute"
        'ComboBoxAUD_LPBK
        Me.ComboBoxAUD_LPBK.Location = New System.Drawing.Point(112, 16)
        Me.ComboBoxAUD_LPBK.Name = "ComboBoxAUD_LPBK"
        Me.ComboBoxAUD_LPBK.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxAUD_LPBK.Items.AddRange(New Object() {"0000000 - Codec", "0000011 - Speech Coder FR", "0000100 - Speech Coder EFR", "0000101 - Speech Coder HR", "0001000 - AUL ATI"})
        'RadioButtonAUD_LPBKDisable
        Me.RadioButtonAUD_LPBKDisable.Location = New System.Drawing.Point(6, 43)
        Me.RadioButtonAUD_LPBKDisable.Name = "RadioButtonAUD_LPBKDisable"
        Me.RadioButtonAUD_LPBKDisable.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_LPBKDisable.Text = "Disable"
        'RadioButtonAUD_LPBKEnable
        Me.RadioButtonAUD_LPBKEnable.Location = New System.Drawing.Point(142, 43)
        Me.RadioButtonAUD_LPBKEnable.Name = "RadioButtonAUD_LPBKEnable"
        Me.RadioButtonAUD_LPBKEnable.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_LPBKEnable.Checked = True
        Me.RadioButtonAUD_LPBKEnable.Text = "Enable"
        'NumericUpDownAUD_LVL
        Me.NumericUpDownAUD_LVL.Location = New System.Drawing.Point(6, 16)
        Me.NumericUpDownAUD_LVL.Name = "NumericUpDownAUD_LVL"
        Me.NumericUpDownAUD_LVL.Size = New System.Drawing.Size(60, 20)
        'LabelAUD_TN_GENSamplingFreq
        Me.LabelAUD_TN_GENSamplingFreq.Location = New System.Drawing.Point(1646, 14)
        Me.LabelAUD_TN_GENSamplingFreq.Name = "LabelAUD_TN_GENSamplingFreq"
        Me.LabelAUD_TN_GENSamplingFreq.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENSamplingFreq.Text = "AUD_TN_GEN Sampling Freq"
        'TextBoxAUD_TN_GENSamplingFreq
        Me.TextBoxAUD_TN_GENSamplingFreq.Location = New System.Drawing.Point(1540, 41)
        Me.TextBoxAUD_TN_GENSamplingFreq.Name = "TextBoxAUD_TN_GENSamplingFreq"
        Me.TextBoxAUD_TN_GENSamplingFreq.Size = New System.Drawing.Size(100, 20)
        'GroupBoxTST_DISPShiftPattern
        Me.GroupBoxTST_DISPShiftPattern.Location = New System.Drawing.Point(616, 231)
        Me.GroupBoxTST_DISPShiftPattern.Name = "GroupBoxTST_DISPShiftPattern"
        Me.GroupBoxTST_DISPShiftPattern.Size = New System.Drawing.Size(300, 96)
        Me.GroupBoxTST_DISPShiftPattern.Text = "TST_DISP Shift Pattern"
        'TextBoxTST_DISPShiftPatternPeriod
        Me.TextBoxTST_DISPShiftPatternPeriod.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxTST_DISPShiftPatternPeriod.Name = "TextBoxTST_DISPShiftPatternPeriod"
        Me.TextBoxTST_DISPShiftPatternPeriod.Size = New System.Drawing.Size(100, 20)
        'LabelTST_DISPShiftPatternPeriod
        Me.LabelTST_DISPShiftPatternPeriod.Location = New System.Drawing.Point(6, 43)
        Me.LabelTST_DISPShiftPatternPeriod.Name = "LabelTST_DISPShiftPatternPeriod"
        Me.LabelTST_DISPShiftPatternPeriod.Size = New System.Drawing.Size(110, 16)
        Me.LabelTST_DISPShiftPatternPeriod.Text = "TST_DISP Shift Pattern Period"
        'ComboBoxTST_DISPShiftPattern
        Me.ComboBoxTST_DISPShiftPattern.Location = New System.Drawing.Point(122, 43)
        Me.ComboBoxTST_DISPShiftPattern.Name = "ComboBoxTST_DISPShiftPattern"
        Me.ComboBoxTST_DISPShiftPattern.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxTST_DISPShiftPattern.Items.AddRange(New Object() {"04 - Shift Left", "05 - Shift Right", "06 - Shift Up", "07 - Shift Down", "08 - Stop Shift"})
        'TextBoxTST_DISPShiftPatternNumPixels
        Me.TextBoxTST_DISPShiftPatternNumPixels.Location = New System.Drawing.Point(6, 68)
        Me.TextBoxTST_DISPShiftPatternNumPixels.Name = "TextBoxTST_DISPShiftPatternNumPixels"
        Me.TextBoxTST_DISPShiftPatternNumPixels.Size = New System.Drawing.Size(100, 20)
        'LabelTST_DISPShiftPatternNumPixels
        Me.LabelTST_DISPShiftPatternNumPixels.Location = New System.Drawing.Point(112, 68)
        Me.LabelTST_DISPShiftPatternNumPixels.Name = "LabelTST_DISPShiftPatternNumPixels"
        Me.LabelTST_DISPShiftPatternNumPixels.Size = New System.Drawing.Size(110, 16)
        Me.LabelTST_DISPShiftPatternNumPixels.Text = "TST_DISP Shift Pattern Num Pixels"
        'GroupBoxVibrator
        Me.GroupBoxVibrator.Location = New System.Drawing.Point(616, 331)
        Me.GroupBoxVibrator.Name = "GroupBoxVibrator"
        Me.GroupBoxVibrator.Size = New System.Drawing.Size(300, 47)
        Me.GroupBoxVibrator.Text = "VIBRATOR"
        'ButtonVibratorOff
        Me.ButtonVibratorOff.Location = New System.Drawing.Point(6, 16)
        Me.ButtonVibratorOff.Name = "ButtonVibratorOff"
        Me.ButtonVibratorOff.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVibratorOff.Text = "Off"
        'ButtonVibratorFull
        Me.ButtonVibratorFull.Location = New System.Drawing.Point(112, 16)
        Me.ButtonVibratorFull.Name = "ButtonVibratorFull"
        Me.ButtonVibratorFull.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVibratorFull.Text = "Full Speed"
        'GroupBoxDisplayPattern
        Me.GroupBoxDisplayPattern.Location = New System.Drawing.Point(616, 382)
        Me.GroupBoxDisplayPattern.Name = "GroupBoxDisplayPattern"
        Me.GroupBoxDisplayPattern.Size = New System.Drawing.Size(300, 67)
        Me.GroupBoxDisplayPattern.Text = "Display Pattern"
        'TextBoxDisplayPatternData
        Me.TextBoxDisplayPatternData.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxDisplayPatternData.Name = "TextBoxDisplayPatternData"
        Me.TextBoxDisplayPatternData.Size = New System.Drawing.Size(100, 20)
        'LabelDisplayPatternData
        Me.LabelDisplayPatternData.Location = New System.Drawing.Point(6, 43)
        Me.LabelDisplayPatternData.Name = "LabelDisplayPatternData"
        Me.LabelDisplayPatternData.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayPatternData.Text = "Data:"
        'GroupBoxDisplayColor
        Me.GroupBoxDisplayColor.Location = New System.Drawing.Point(922, 4)
        Me.GroupBoxDisplayColor.Name = "GroupBoxDisplayColor"
        Me.GroupBoxDisplayColor.Size = New System.Drawing.Size(300, 163)
        Me.GroupBoxDisplayColor.Text = "Display Color"
        'TextBoxDisplayColorColor
        Me.TextBoxDisplayColorColor.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxDisplayColorColor.Name = "TextBoxDisplayColorColor"
        Me.TextBoxDisplayColorColor.Size = New System.Drawing.Size(100, 20)
        'LabelDisplayColorColor
        Me.LabelDisplayColorColor.Location = New System.Drawing.Point(6, 43)
        Me.LabelDisplayColorColor.Name = "LabelDisplayColorColor"
        Me.LabelDisplayColorColor.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorColor.Text = "Color (Hex)"
        'TextBoxDisplayColorLRCY
        Me.TextBoxDisplayColorLRCY.Location = New System.Drawing.Point(122, 43)
        Me.TextBoxDisplayColorLRCY.Name = "TextBoxDisplayColorLRCY"
        Me.TextBoxDisplayColorLRCY.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorLRCY.Text = "220"
        'LabelDisplayColorLRCY
        Me.LabelDisplayColorLRCY.Location = New System.Drawing.Point(6, 67)
        Me.LabelDisplayColorLRCY.Name = "LabelDisplayColorLRCY"
        Me.LabelDisplayColorLRCY.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorLRCY.Text = "LRC Y"
        'TextBoxDisplayColorLRCX
        Me.TextBoxDisplayColorLRCX.Location = New System.Drawing.Point(122, 67)
        Me.TextBoxDisplayColorLRCX.Name = "TextBoxDisplayColorLRCX"
        Me.TextBoxDisplayColorLRCX.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorLRCX.Text = "176"
        'LabelDisplayColorLRCX
        Me.LabelDisplayColorLRCX.Location = New System.Drawing.Point(6, 91)
        Me.LabelDisplayColorLRCX.Name = "LabelDisplayColorLRCX"
        Me.LabelDisplayColorLRCX.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorLRCX.Text = "LRC X"
        'TextBoxDisplayColorULCY
        Me.TextBoxDisplayColorULCY.Location = New System.Drawing.Point(122, 91)
        Me.TextBoxDisplayColorULCY.Name = "TextBoxDisplayColorULCY"
        Me.TextBoxDisplayColorULCY.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorULCY.Text = "1"
        'LabelDisplayColorULCY
        Me.LabelDisplayColorULCY.Location = New System.Drawing.Point(6, 115)
        Me.LabelDisplayColorULCY.Name = "LabelDisplayColorULCY"
        Me.LabelDisplayColorULCY.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorULCY.Text = "ULC Y"
        'TextBoxDisplayColorULCX
        Me.TextBoxDisplayColorULCX.Location = New System.Drawing.Point(122, 115)
        Me.TextBoxDisplayColorULCX.Name = "TextBoxDisplayColorULCX"
        Me.TextBoxDisplayColorULCX.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDisplayColorULCX.Text = "1"
        'LabelDisplayColorULCX
        Me.LabelDisplayColorULCX.Location = New System.Drawing.Point(6, 139)
        Me.LabelDisplayColorULCX.Name = "LabelDisplayColorULCX"
        Me.LabelDisplayColorULCX.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayColorULCX.Text = "ULC X"
        'GroupBoxDisplayImage
        Me.GroupBoxDisplayImage.Location = New System.Drawing.Point(922, 171)
        Me.GroupBoxDisplayImage.Name = "GroupBoxDisplayImage"
        Me.GroupBoxDisplayImage.Size = New System.Drawing.Size(300, 67)
        Me.GroupBoxDisplayImage.Text = "Display Image"
        'TextBoxDisplayImageFilename
        Me.TextBoxDisplayImageFilename.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxDisplayImageFilename.Name = "TextBoxDisplayImageFilename"
        Me.TextBoxDisplayImageFilename.Size = New System.Drawing.Size(100, 20)
        'LabelDisplayImageFileName
        Me.LabelDisplayImageFileName.Location = New System.Drawing.Point(6, 43)
        Me.LabelDisplayImageFileName.Name = "LabelDisplayImageFileName"
        Me.LabelDisplayImageFileName.Size = New System.Drawing.Size(110, 16)
        Me.LabelDisplayImageFileName.Text = "Filename: (ASCII)"
        'GroupBoxAUD_CTRL
        Me.GroupBoxAUD_CTRL.Location = New System.Drawing.Point(922, 242)
        Me.GroupBoxAUD_CTRL.Name = "GroupBoxAUD_CTRL"
        Me.GroupBoxAUD_CTRL.Size = New System.Drawing.Size(300, 68)
        Me.GroupBoxAUD_CTRL.Text = "AUD_CTRL"
        'GroupBoxAUD_TN_LST
        Me.GroupBoxAUD_TN_LST.Location = New System.Drawing.Point(922, 314)
        Me.GroupBoxAUD_TN_LST.Name = "GroupBoxAUD_TN_LST"
        Me.GroupBoxAUD_TN_LST.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxAUD_TN_LST.Text = "AUD_TN_LST"
        'GroupBoxAUD_LPBK
        Me.GroupBoxAUD_LPBK.Location = New System.Drawing.Point(922, 389)
        Me.GroupBoxAUD_LPBK.Name = "GroupBoxAUD_LPBK"
        Me.GroupBoxAUD_LPBK.Size = New System.Drawing.Size(300, 68)
        Me.GroupBoxAUD_LPBK.Text = "AUD_LPBK"
        'ButtonAUD_TN_LSTEnable
        Me.ButtonAUD_TN_LSTEnable.Location = New System.Drawing.Point(6, 16)
        Me.ButtonAUD_TN_LSTEnable.Name = "ButtonAUD_TN_LSTEnable"
        Me.ButtonAUD_TN_LSTEnable.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_TN_LSTEnable.Text = "AUD_TN_LST Enable"
        'ButtonAUD_TN_LSTDisable
        Me.ButtonAUD_TN_LSTDisable.Location = New System.Drawing.Point(112, 16)
        Me.ButtonAUD_TN_LSTDisable.Name = "ButtonAUD_TN_LSTDisable"
        Me.ButtonAUD_TN_LSTDisable.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_TN_LSTDisable.Text = "AUD_TN_LST Disable"
        'GroupBoxAUD_LVL
        Me.GroupBoxAUD_LVL.Location = New System.Drawing.Point(922, 461)
        Me.GroupBoxAUD_LVL.Name = "GroupBoxAUD_LVL"
        Me.GroupBoxAUD_LVL.Size = New System.Drawing.Size(300, 47)
        Me.GroupBoxAUD_LVL.Text = "AUD_LVL"
        'TextBoxAUD_TN_LSTTone
        Me.TextBoxAUD_TN_LSTTone.Location = New System.Drawing.Point(6, 43)
        Me.TextBoxAUD_TN_LSTTone.Name = "TextBoxAUD_TN_LSTTone"
        Me.TextBoxAUD_TN_LSTTone.Size = New System.Drawing.Size(100, 20)
        'LabelAUD_TN_LSTTone
        Me.LabelAUD_TN_LSTTone.Location = New System.Drawing.Point(112, 43)
        Me.LabelAUD_TN_LSTTone.Name = "LabelAUD_TN_LSTTone"
        Me.LabelAUD_TN_LSTTone.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_LSTTone.Text = "AUD_TN_LST Tone"
        'ButtonAUD_LVLGet
        Me.ButtonAUD_LVLGet.Location = New System.Drawing.Point(72, 16)
        Me.ButtonAUD_LVLGet.Name = "ButtonAUD_LVLGet"
        Me.ButtonAUD_LVLGet.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_LVLGet.Text = "AUD_LVL Get"
        'ButtonAUD_LVLSet
        Me.ButtonAUD_LVLSet.Location = New System.Drawing.Point(178, 16)
        Me.ButtonAUD_LVLSet.Name = "ButtonAUD_LVLSet"
        Me.ButtonAUD_LVLSet.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_LVLSet.Text = "AUD_LVL Set"
        'GroupBoxAUD_PATH
        Me.GroupBoxAUD_PATH.Location = New System.Drawing.Point(1228, 4)
        Me.GroupBoxAUD_PATH.Name = "GroupBoxAUD_PATH"
        Me.GroupBoxAUD_PATH.Size = New System.Drawing.Size(300, 113)
        Me.GroupBoxAUD_PATH.Text = "AUD_PATH"
        'ComboBoxAUD_PATHInput
        Me.ComboBoxAUD_PATHInput.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxAUD_PATHInput.Name = "ComboBoxAUD_PATHInput"
        Me.ComboBoxAUD_PATHInput.Size = New System.Drawing.Size(120, 21)
        'ComboBoxAUD_PATHOutput
        Me.ComboBoxAUD_PATHOutput.Location = New System.Drawing.Point(132, 16)
        Me.ComboBoxAUD_PATHOutput.Name = "ComboBoxAUD_PATHOutput"
        Me.ComboBoxAUD_PATHOutput.Size = New System.Drawing.Size(120, 21)
        'LabelAUD_PATHInput
        Me.LabelAUD_PATHInput.Location = New System.Drawing.Point(6, 41)
        Me.LabelAUD_PATHInput.Name = "LabelAUD_PATHInput"
        Me.LabelAUD_PATHInput.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_PATHInput.Text = "Input Path:"
        'LabelAUD_PATHOutput
        Me.LabelAUD_PATHOutput.Location = New System.Drawing.Point(122, 41)
        Me.LabelAUD_PATHOutput.Name = "LabelAUD_PATHOutput"
        Me.LabelAUD_PATHOutput.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_PATHOutput.Text = "Output Path:"
        'CheckBoxAUD_PATHRightChanMute
        Me.CheckBoxAUD_PATHRightChanMute.Location = New System.Drawing.Point(6, 61)
        Me.CheckBoxAUD_PATHRightChanMute.Name = "CheckBoxAUD_PATHRightChanMute"
        Me.CheckBoxAUD_PATHRightChanMute.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxAUD_PATHRightChanMute.Text = "AUD_PATH Right Chan Mute"
        'CheckBoxAUD_PATHLeftChanMute
        Me.CheckBoxAUD_PATHLeftChanMute.Location = New System.Drawing.Point(142, 61)
        Me.CheckBoxAUD_PATHLeftChanMute.Name = "CheckBoxAUD_PATHLeftChanMute"
        Me.CheckBoxAUD_PATHLeftChanMute.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxAUD_PATHLeftChanMute.Text = "AUD_PATH Left Chan Mute"
        'ButtonAUD_PATH
        Me.ButtonAUD_PATH.Location = New System.Drawing.Point(6, 82)
        Me.ButtonAUD_PATH.Name = "ButtonAUD_PATH"
        Me.ButtonAUD_PATH.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_PATH.Text = "AUD_PATH"
        'frmAUDTNGEN
        Me.frmAUDTNGEN.Location = New System.Drawing.Point(1228, 121)
        Me.frmAUDTNGEN.Name = "frmAUDTNGEN"
        Me.frmAUDTNGEN.Size = New System.Drawing.Size(300, 24)
        Me.frmAUDTNGEN.Text = "AUD_TN_GEN"
        'RadioButtonAUD_TN_GEN3Freqs
        Me.RadioButtonAUD_TN_GEN3Freqs.Location = New System.Drawing.Point(1646, 41)
        Me.RadioButtonAUD_TN_GEN3Freqs.Name = "RadioButtonAUD_TN_GEN3Freqs"
        Me.RadioButtonAUD_TN_GEN3Freqs.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_TN_GEN3Freqs.Text = "AUD_TN_GEN3 Freqs"
        'RadioButtonAUD_TN_GEN2Freqs
        Me.RadioButtonAUD_TN_GEN2Freqs.Location = New System.Drawing.Point(1540, 65)
        Me.RadioButtonAUD_TN_GEN2Freqs.Name = "RadioButtonAUD_TN_GEN2Freqs"
        Me.RadioButtonAUD_TN_GEN2Freqs.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_TN_GEN2Freqs.Text = "AUD_TN_GEN2 Freqs"
        'RadioButtonAUD_TN_GEN1Freq
        Me.RadioButtonAUD_TN_GEN1Freq.Location = New System.Drawing.Point(1676, 65)
        Me.RadioButtonAUD_TN_GEN1Freq.Name = "RadioButtonAUD_TN_GEN1Freq"
        Me.RadioButtonAUD_TN_GEN1Freq.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_TN_GEN1Freq.Text = "AUD_TN_GEN1 Freq"
        'LabelAUD_TN_GENFrequency3
        Me.LabelAUD_TN_GENFrequency3.Location = New System.Drawing.Point(1540, 86)
        Me.LabelAUD_TN_GENFrequency3.Name = "LabelAUD_TN_GENFrequency3"
        Me.LabelAUD_TN_GENFrequency3.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENFrequency3.Text = "AUD_TN_GEN Frequency3"
        'LabelAUD_TN_GENFrequency2
        Me.LabelAUD_TN_GENFrequency2.Location = New System.Drawing.Point(1656, 86)
        Me.LabelAUD_TN_GENFrequency2.Name = "LabelAUD_TN_GENFrequency2"
        Me.LabelAUD_TN_GENFrequency2.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENFrequency2.Text = "AUD_TN_GEN Frequency2"
        'LabelAUD_TN_GENFrequency1
        Me.LabelAUD_TN_GENFrequency1.Location = New System.Drawing.Point(1540, 106)
        Me.LabelAUD_TN_GENFrequency1.Name = "LabelAUD_TN_GENFrequency1"
        Me.LabelAUD_TN_GENFrequency1.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENFrequency1.Text = "AUD_TN_GEN Frequency1"
        'LabelAUD_TN_GENLevel3
        Me.LabelAUD_TN_GENLevel3.Location = New System.Drawing.Point(1656, 106)
        Me.LabelAUD_TN_GENLevel3.Name = "LabelAUD_TN_GENLevel3"
        Me.LabelAUD_TN_GENLevel3.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENLevel3.Text = "AUD_TN_GEN Level3"
        'LabelAUD_TN_GENLevel2
        Me.LabelAUD_TN_GENLevel2.Location = New System.Drawing.Point(1540, 126)
        Me.LabelAUD_TN_GENLevel2.Name = "LabelAUD_TN_GENLevel2"
        Me.LabelAUD_TN_GENLevel2.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENLevel2.Text = "AUD_TN_GEN Level2"
        'LabelAUD_TN_GENLevel1
        Me.LabelAUD_TN_GENLevel1.Location = New System.Drawing.Point(1656, 126)
        Me.LabelAUD_TN_GENLevel1.Name = "LabelAUD_TN_GENLevel1"
        Me.LabelAUD_TN_GENLevel1.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENLevel1.Text = "AUD_TN_GEN Level1"
        'LabelAUD_TN_GEN
        Me.LabelAUD_TN_GEN.Location = New System.Drawing.Point(1540, 146)
        Me.LabelAUD_TN_GEN.Name = "LabelAUD_TN_GEN"
        Me.LabelAUD_TN_GEN.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GEN.Text = "AUD_TN_GEN"
        'RadioButtonAUD_TN_GEN4Freqs
        Me.RadioButtonAUD_TN_GEN4Freqs.Location = New System.Drawing.Point(1656, 146)
        Me.RadioButtonAUD_TN_GEN4Freqs.Name = "RadioButtonAUD_TN_GEN4Freqs"
        Me.RadioButtonAUD_TN_GEN4Freqs.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonAUD_TN_GEN4Freqs.Text = "AUD_TN_GEN4 Freqs"
        'LabelAUD_TN_GENFrequency4
        Me.LabelAUD_TN_GENFrequency4.Location = New System.Drawing.Point(1540, 167)
        Me.LabelAUD_TN_GENFrequency4.Name = "LabelAUD_TN_GENFrequency4"
        Me.LabelAUD_TN_GENFrequency4.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENFrequency4.Text = "AUD_TN_GEN Frequency4"
        'LabelAUD_TN_GENLevel4
        Me.LabelAUD_TN_GENLevel4.Location = New System.Drawing.Point(1656, 167)
        Me.LabelAUD_TN_GENLevel4.Name = "LabelAUD_TN_GENLevel4"
        Me.LabelAUD_TN_GENLevel4.Size = New System.Drawing.Size(110, 16)
        Me.LabelAUD_TN_GENLevel4.Text = "AUD_TN_GEN Level4"
        'TextBoxAUD_TN_GENFreq3
        Me.TextBoxAUD_TN_GENFreq3.Location = New System.Drawing.Point(1540, 187)
        Me.TextBoxAUD_TN_GENFreq3.Name = "TextBoxAUD_TN_GENFreq3"
        Me.TextBoxAUD_TN_GENFreq3.Size = New System.Drawing.Size(100, 20)
        'TextBoxAUD_TN_GENFreq2
        Me.TextBoxAUD_TN_GENFreq2.Location = New System.Drawing.Point(1646, 187)
        Me.TextBoxAUD_TN_GENFreq2.Name = "TextBoxAUD_TN_GENFreq2"
        Me.TextBoxAUD_TN_GENFreq2.Size = New System.Drawing.Size(100, 20)
        'TextBoxAUD_TN_GENFreq1
        Me.TextBoxAUD_TN_GENFreq1.Location = New System.Drawing.Point(1540, 211)
        Me.TextBoxAUD_TN_GENFreq1.Name = "TextBoxAUD_TN_GENFreq1"
        Me.TextBoxAUD_TN_GENFreq1.Size = New System.Drawing.Size(100, 20)
        'TextBoxAUD_TN_GENFreq4
        Me.TextBoxAUD_TN_GENFreq4.Location = New System.Drawing.Point(1646, 211)
        Me.TextBoxAUD_TN_GENFreq4.Name = "TextBoxAUD_TN_GENFreq4"
        Me.TextBoxAUD_TN_GENFreq4.Size = New System.Drawing.Size(100, 20)
        'ButtonAUD_TN_GENClear
        Me.ButtonAUD_TN_GENClear.Location = New System.Drawing.Point(1540, 235)
        Me.ButtonAUD_TN_GENClear.Name = "ButtonAUD_TN_GENClear"
        Me.ButtonAUD_TN_GENClear.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_TN_GENClear.Text = "AUD_TN_GEN Clear"
        'ButtonAUD_TN_GENStop
        Me.ButtonAUD_TN_GENStop.Location = New System.Drawing.Point(1646, 235)
        Me.ButtonAUD_TN_GENStop.Name = "ButtonAUD_TN_GENStop"
        Me.ButtonAUD_TN_GENStop.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_TN_GENStop.Text = "AUD_TN_GEN Stop"
        'ButtonAUD_TN_GENStart
        Me.ButtonAUD_TN_GENStart.Location = New System.Drawing.Point(1540, 262)
        Me.ButtonAUD_TN_GENStart.Name = "ButtonAUD_TN_GENStart"
        Me.ButtonAUD_TN_GENStart.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUD_TN_GENStart.Text = "AUD_TN_GEN Start"
        'TextBoxAUD_TN_GENLevel4
        Me.TextBoxAUD_TN_GENLevel4.Location = New System.Drawing.Point(1646, 262)
        Me.TextBoxAUD_TN_GENLevel4.Name = "TextBoxAUD_TN_GENLevel4"
        Me.TextBoxAUD_TN_GENLevel4.Size = New System.Drawing.Size(100, 20)
        'TextBoxAUD_TN_GENLevel3
        Me.TextBoxAUD_TN_GENLevel3.Location = New System.Drawing.Point(1540, 289)
        Me.TextBoxAUD_TN_GENLevel3.Name = "TextBoxAUD_TN_GENLevel3"
        Me.TextBoxAUD_TN_GENLevel3.Size = New System.Drawing.Size(100, 20)
        'TextBoxAUD_TN_GENLevel2
        Me.TextBoxAUD_TN_GENLevel2.Location = New System.Drawing.Point(1646, 289)
        Me.TextBoxAUD_TN_GENLevel2.Name = "TextBoxAUD_TN_GENLevel2"
        Me.TextBoxAUD_TN_GENLevel2.Size = New System.Drawing.Size(100, 20)
        'TextBoxAUD_TN_GENLevel1
        Me.TextBoxAUD_TN_GENLevel1.Location = New System.Drawing.Point(1540, 313)
        Me.TextBoxAUD_TN_GENLevel1.Name = "TextBoxAUD_TN_GENLevel1"
        Me.TextBoxAUD_TN_GENLevel1.Size = New System.Drawing.Size(100, 20)
        'LineAUD_TN_GEN3
        Me.LineAUD_TN_GEN3.Location = New System.Drawing.Point(1646, 313)
        Me.LineAUD_TN_GEN3.Name = "LineAUD_TN_GEN3"
        Me.LineAUD_TN_GEN3.Size = New System.Drawing.Size(110, 16)
        Me.LineAUD_TN_GEN3.Text = "AUD_TN_GEN3"
        'LineAUD_TN_GEN2
        Me.LineAUD_TN_GEN2.Location = New System.Drawing.Point(1540, 337)
        Me.LineAUD_TN_GEN2.Name = "LineAUD_TN_GEN2"
        Me.LineAUD_TN_GEN2.Size = New System.Drawing.Size(110, 16)
        Me.LineAUD_TN_GEN2.Text = "AUD_TN_GEN2"
        'LineAUD_TN_GEN1
        Me.LineAUD_TN_GEN1.Location = New System.Drawing.Point(1656, 337)
        Me.LineAUD_TN_GEN1.Name = "LineAUD_TN_GEN1"
        Me.LineAUD_TN_GEN1.Size = New System.Drawing.Size(110, 16)
        Me.LineAUD_TN_GEN1.Text = "AUD_TN_GEN1"
        'GroupBoxMisc
        Me.GroupBoxMisc.Location = New System.Drawing.Point(1228, 149)
        Me.GroupBoxMisc.Name = "GroupBoxMisc"
        Me.GroupBoxMisc.Size = New System.Drawing.Size(300, 74)
        Me.GroupBoxMisc.Text = "Misc"
        'ButtonAUTOCYCLE
        Me.ButtonAUTOCYCLE.Location = New System.Drawing.Point(1540, 357)
        Me.ButtonAUTOCYCLE.Name = "ButtonAUTOCYCLE"
        Me.ButtonAUTOCYCLE.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAUTOCYCLE.Text = "AUTOCYCLE"
        'ButtonFLASH
        Me.ButtonFLASH.Location = New System.Drawing.Point(112, 43)
        Me.ButtonFLASH.Name = "ButtonFLASH"
        Me.ButtonFLASH.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFLASH.Text = "FLASH"
        'GroupBoxINVM
        Me.GroupBoxINVM.Location = New System.Drawing.Point(1228, 227)
        Me.GroupBoxINVM.Name = "GroupBoxINVM"
        Me.GroupBoxINVM.Size = New System.Drawing.Size(300, 47)
        Me.GroupBoxINVM.Text = "INVM"
        Me.GroupBoxAUD_SAMPRate.Controls.Add(Me.RadioButtonAUD_SAMPRate8)
        Me.GroupBoxAUD_SAMP.Controls.Add(Me.LabelAUD_SAMPData)
        Me.GroupBoxAUD_SAMP.Controls.Add(Me.LabelAUD_SAMPSamples)
        Me.GroupBoxTST_DISP.Controls.Add(Me.TextBoxTST_DISPGetDisplayConfig)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPGetDisplayConfig)
        Me.GroupBoxTST_DISPShiftPattern.Controls.Add(Me.ButtonTST_DISPShiftPattern)
        Me.GroupBoxTST_DISP.Controls.Add(Me.GroupBoxTST_DISPPreDefined)
        Me.GroupBoxTST_DISPPreDefined.Controls.Add(Me.ComboBoxTST_DISPPreDefined)
        Me.GroupBoxTST_DISPPreDefined.Controls.Add(Me.ButtonTST_DISPPreDefined)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPExternal)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPCLI)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPMain)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.ButtonAUD_PLAY_MEDIA_FILEDisable)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.ButtonAUD_PLAY_MEDIA_FILEEnable)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.TextBoxAUD_PLAY_MEDIA_FILE)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.LabelAUD_PLAY_MEDIA_FILE)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSTorlalioLogo)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSBT)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSSOCBCI)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSRegion3)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSRegion2)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSRegion1)
        Me.GroupBoxDisplayPattern.Controls.Add(Me.ButtonDisplayPattern)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPFLOnFull)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPFLOff)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPEnable)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPDisable)
        Me.GroupBoxDisplayColor.Controls.Add(Me.ButtonDisplayColor)
        Me.GroupBoxINVM.Controls.Add(Me.ButtonINVM)
        Me.GroupBoxINVM.Controls.Add(Me.ComboBoxINVM)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonPWR_OFF)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonRESTART)
        Me.GroupBoxFLIP.Controls.Add(Me.ButtonFLIPGet)
        Me.GroupBoxFLIP.Controls.Add(Me.ButtonFLIPClosed)
        Me.GroupBoxFLIP.Controls.Add(Me.ButtonFLIPOpen)
        Me.GroupBoxFLIP.Controls.Add(Me.LineFLIP)
        Me.GroupBoxFLIP.Controls.Add(Me.LabelFLIPState)
        Me.GroupBoxRTCC.Controls.Add(Me.RadioButtonRTCCSet)
        Me.GroupBoxRTCC.Controls.Add(Me.RadioButtonRTCCGet)
        Me.GroupBoxRTCC.Controls.Add(Me.TextBoxRTCCDay)
        Me.GroupBoxRTCC.Controls.Add(Me.TextBoxRTCCTime)
        Me.GroupBoxRTCC.Controls.Add(Me.ButtonRTCC)
        Me.GroupBoxRTCC.Controls.Add(Me.LabelRTCCTime)
        Me.GroupBoxRTCC.Controls.Add(Me.LabelRTCCDay)
        Me.GroupBoxVERSION.Controls.Add(Me.ComboBoxVERSION)
        Me.GroupBoxVERSION.Controls.Add(Me.ButtonVERSION)
        Me.GroupBoxVERSION.Controls.Add(Me.TextBoxVERSION)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSCameraFlash)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSExtKeypad)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsWhite)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsCyan)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsMagenta)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsBlue)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsYellow)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsGreen)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsRed)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSFunLightsBlack)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSCameraTorch)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSGreenLED)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSRedLED)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSCLIDisplay)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSMainDisplay)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSKeypad)
        Me.GroupBoxLEDS.Controls.Add(Me.LabelLEDSFunlights)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonPing)
        Me.GroupBoxAUD_SAMP.Controls.Add(Me.ButtonAUD_SAMP)
        Me.GroupBoxAUD_SAMP.Controls.Add(Me.TextBoxAUD_SAMPData)
        Me.GroupBoxAUD_SAMPTime.Controls.Add(Me.RadioButtonAUD_SAMPTime100)
        Me.GroupBoxAUD_SAMPTime.Controls.Add(Me.RadioButtonAUD_SAMPTime80)
        Me.GroupBoxAUD_SAMPTime.Controls.Add(Me.RadioButtonAUD_SAMPTime60)
        Me.GroupBoxAUD_SAMPTime.Controls.Add(Me.RadioButtonAUD_SAMPTime40)
        Me.GroupBoxAUD_SAMPTime.Controls.Add(Me.RadioButtonAUD_SAMPTime20)
        Me.GroupBoxAUD_SAMP.Controls.Add(Me.TextBoxAUD_SAMPSamples)
        Me.GroupBoxAUD_SAMPRate.Controls.Add(Me.RadioButtonAUD_SAMPRate16)
        Me.frmPDSVersion.Controls.Add(Me.cmdPDSVersion)
        Me.frmPDSVersion.Controls.Add(Me.txtPDSVersion)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSPrivacyLED)
        Me.GroupBoxLEDS.Controls.Add(Me.CheckBoxLEDSSOL)
        Me.GroupBoxDisplayImage.Controls.Add(Me.ButtonDisplayImage)
        Me.GroupBoxAUD_CTRL.Controls.Add(Me.ButtonAUD_CTRL)
        Me.GroupBoxAUD_CTRL.Controls.Add(Me.ComboBoxAUD_CTRL)
        Me.GroupBoxAUD_CTRL.Controls.Add(Me.RadioButtonAUD_CTRLDisable)
        Me.GroupBoxAUD_CTRL.Controls.Add(Me.RadioButtonAUD_CTRLEnable)
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.ButtonAUD_LPBK)
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.ComboBoxAUD_LPBK)
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.RadioButtonAUD_LPBKDisable)
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.RadioButtonAUD_LPBKEnable)
        Me.GroupBoxAUD_LVL.Controls.Add(Me.NumericUpDownAUD_LVL)
        Me.GroupBoxTST_DISPShiftPattern.Controls.Add(Me.TextBoxTST_DISPShiftPatternPeriod)
        Me.GroupBoxTST_DISPShiftPattern.Controls.Add(Me.LabelTST_DISPShiftPatternPeriod)
        Me.GroupBoxTST_DISPShiftPattern.Controls.Add(Me.ComboBoxTST_DISPShiftPattern)
        Me.GroupBoxTST_DISPShiftPattern.Controls.Add(Me.TextBoxTST_DISPShiftPatternNumPixels)
        Me.GroupBoxTST_DISPShiftPattern.Controls.Add(Me.LabelTST_DISPShiftPatternNumPixels)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorOff)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorFull)
        Me.GroupBoxDisplayPattern.Controls.Add(Me.TextBoxDisplayPatternData)
        Me.GroupBoxDisplayPattern.Controls.Add(Me.LabelDisplayPatternData)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorColor)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorColor)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorLRCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorLRCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorLRCX)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorLRCX)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorULCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorULCY)
        Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorULCX)
        Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorULCX)
        Me.GroupBoxDisplayImage.Controls.Add(Me.TextBoxDisplayImageFilename)
        Me.GroupBoxDisplayImage.Controls.Add(Me.LabelDisplayImageFileName)
        Me.GroupBoxAUD_TN_LST.Controls.Add(Me.ButtonAUD_TN_LSTEnable)
        Me.GroupBoxAUD_TN_LST.Controls.Add(Me.ButtonAUD_TN_LSTDisable)
        Me.GroupBoxAUD_TN_LST.Controls.Add(Me.TextBoxAUD_TN_LSTTone)
        Me.GroupBoxAUD_TN_LST.Controls.Add(Me.LabelAUD_TN_LSTTone)
        Me.GroupBoxAUD_LVL.Controls.Add(Me.ButtonAUD_LVLGet)
        Me.GroupBoxAUD_LVL.Controls.Add(Me.ButtonAUD_LVLSet)
        Me.GroupBoxAUD_PATH.Controls.Add(Me.ComboBoxAUD_PATHInput)
        Me.GroupBoxAUD_PATH.Controls.Add(Me.ComboBoxAUD_PATHOutput)
        Me.GroupBoxAUD_PATH.Controls.Add(Me.LabelAUD_PATHInput)
        Me.GroupBoxAUD_PATH.Controls.Add(Me.LabelAUD_PATHOutput)
        Me.GroupBoxAUD_PATH.Controls.Add(Me.CheckBoxAUD_PATHRightChanMute)
        Me.GroupBoxAUD_PATH.Controls.Add(Me.CheckBoxAUD_PATHLeftChanMute)
        Me.GroupBoxAUD_PATH.Controls.Add(Me.ButtonAUD_PATH)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonFLASH)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxTST_DISP)
        Me.Controls.Add(Me.GroupBoxAUD_PLAY_MEDIA_FILE)
        Me.Controls.Add(Me.frmPDSVersion)
        Me.Controls.Add(Me.ButtonPhoneStatus)
        Me.Controls.Add(Me.GroupBoxFLIP)
        Me.Controls.Add(Me.GroupBoxRTCC)
        Me.Controls.Add(Me.GroupBoxVERSION)
        Me.Controls.Add(Me.GroupBoxLEDS)
        Me.Controls.Add(Me.GroupBoxAUD_SAMP)
        Me.Controls.Add(Me.GroupBoxAUD_SAMPTime)
        Me.Controls.Add(Me.GroupBoxAUD_SAMPRate)
        Me.Controls.Add(Me.LabelAUD_TN_GENSamplingFreq)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENSamplingFreq)
        Me.Controls.Add(Me.GroupBoxTST_DISPShiftPattern)
        Me.Controls.Add(Me.GroupBoxVibrator)
        Me.Controls.Add(Me.GroupBoxDisplayPattern)
        Me.Controls.Add(Me.GroupBoxDisplayColor)
        Me.Controls.Add(Me.GroupBoxDisplayImage)
        Me.Controls.Add(Me.GroupBoxAUD_CTRL)
        Me.Controls.Add(Me.GroupBoxAUD_TN_LST)
        Me.Controls.Add(Me.GroupBoxAUD_LPBK)
        Me.Controls.Add(Me.GroupBoxAUD_LVL)
        Me.Controls.Add(Me.GroupBoxAUD_PATH)
        Me.Controls.Add(Me.frmAUDTNGEN)
        Me.Controls.Add(Me.RadioButtonAUD_TN_GEN3Freqs)
        Me.Controls.Add(Me.RadioButtonAUD_TN_GEN2Freqs)
        Me.Controls.Add(Me.RadioButtonAUD_TN_GEN1Freq)
        Me.Controls.Add(Me.LabelAUD_TN_GENFrequency3)
        Me.Controls.Add(Me.LabelAUD_TN_GENFrequency2)
        Me.Controls.Add(Me.LabelAUD_TN_GENFrequency1)
        Me.Controls.Add(Me.LabelAUD_TN_GENLevel3)
        Me.Controls.Add(Me.LabelAUD_TN_GENLevel2)
        Me.Controls.Add(Me.LabelAUD_TN_GENLevel1)
        Me.Controls.Add(Me.LabelAUD_TN_GEN)
        Me.Controls.Add(Me.RadioButtonAUD_TN_GEN4Freqs)
        Me.Controls.Add(Me.LabelAUD_TN_GENFrequency4)
        Me.Controls.Add(Me.LabelAUD_TN_GENLevel4)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENFreq3)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENFreq2)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENFreq1)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENFreq4)
        Me.Controls.Add(Me.ButtonAUD_TN_GENClear)
        Me.Controls.Add(Me.ButtonAUD_TN_GENStop)
        Me.Controls.Add(Me.ButtonAUD_TN_GENStart)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENLevel4)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENLevel3)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENLevel2)
        Me.Controls.Add(Me.TextBoxAUD_TN_GENLevel1)
        Me.Controls.Add(Me.LineAUD_TN_GEN3)
        Me.Controls.Add(Me.LineAUD_TN_GEN2)
        Me.Controls.Add(Me.LineAUD_TN_GEN1)
        Me.Controls.Add(Me.GroupBoxMisc)
        Me.Controls.Add(Me.ButtonAUTOCYCLE)
        Me.Controls.Add(Me.GroupBoxINVM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3GSM_CIT_1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub
End Class
