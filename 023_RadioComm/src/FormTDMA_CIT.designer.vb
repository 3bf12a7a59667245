Friend Partial Class FormTDMA_CIT
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdSetFlipClosed As System.Windows.Forms.Button
    Public WithEvents cmdGetFlipState As System.Windows.Forms.Button
    Public WithEvents cmdSetFlipOpen As System.Windows.Forms.Button
    Public WithEvents lblFlipState As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents frmFlip As System.Windows.Forms.GroupBox
    Public WithEvents cmdVibOff As System.Windows.Forms.Button
    Public WithEvents cmdVibOn As System.Windows.Forms.Button
    Public WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
    Public WithEvents cmdAlertDisable As System.Windows.Forms.Button
    Public WithEvents optAlertBeep As System.Windows.Forms.RadioButton
    Public WithEvents optAlertDingDong As System.Windows.Forms.RadioButton
    Public WithEvents optAlertAttention As System.Windows.Forms.RadioButton
    Public WithEvents optAlertContinental As System.Windows.Forms.RadioButton
    Public WithEvents optAlertClassic As System.Windows.Forms.RadioButton
    Public WithEvents cmdAlertEnable As System.Windows.Forms.Button
    Public WithEvents frmAlert As System.Windows.Forms.GroupBox
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents txtThirdLevel As System.Windows.Forms.TextBox
    Public WithEvents txtThirdFreq As System.Windows.Forms.TextBox
    Public WithEvents txtSecondLevel As System.Windows.Forms.TextBox
    Public WithEvents txtSecondFreq As System.Windows.Forms.TextBox
    Public WithEvents txtFirstLevel As System.Windows.Forms.TextBox
    Public WithEvents txtFirstFreq As System.Windows.Forms.TextBox
    Public WithEvents opt3Freqs As System.Windows.Forms.RadioButton
    Public WithEvents opt2Freqs As System.Windows.Forms.RadioButton
    Public WithEvents opt1Freq As System.Windows.Forms.RadioButton
    Public WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
    Public WithEvents cmdGenerateTone As System.Windows.Forms.Button
    Public WithEvents lblFrequency3 As System.Windows.Forms.Label
    Public WithEvents lblFrequency2 As System.Windows.Forms.Label
    Public WithEvents lblFrequency1 As System.Windows.Forms.Label
    Public WithEvents lblLevel3 As System.Windows.Forms.Label
    Public WithEvents lblLevel2 As System.Windows.Forms.Label
    Public WithEvents lblLevel1 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents lblAUDTNGEN As System.Windows.Forms.Label
    Public WithEvents frmAUDTNGEN As System.Windows.Forms.GroupBox
    Public WithEvents cmdDisableTone As System.Windows.Forms.Button
    Public WithEvents cmdEnableTone As System.Windows.Forms.Button
    Public WithEvents txtTone As System.Windows.Forms.TextBox
    Public WithEvents lblTone As System.Windows.Forms.Label
    Public WithEvents frmAudTnLst As System.Windows.Forms.GroupBox
    Public WithEvents cmdClearLongStat As System.Windows.Forms.Button
    Public WithEvents cmdLongStat As System.Windows.Forms.Button
    Public WithEvents txtLongStatData As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatHex0 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin0 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin1 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin2 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin3 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin4 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin5 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin6 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin7 As System.Windows.Forms.TextBox
    Public WithEvents lblLongStatCarrier As System.Windows.Forms.Label
    Public WithEvents lblLongStatHeadset As System.Windows.Forms.Label
    Public WithEvents lblLongStatMode As System.Windows.Forms.Label
    Public WithEvents lblLongStatChan As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmFactoryByte = New System.Windows.Forms.GroupBox
        Me.cmdTracActiveOfftoST = New System.Windows.Forms.Button
        Me.cmdTracActiveSTtoOn = New System.Windows.Forms.Button
        Me.cmdTracActiveOfftoOn = New System.Windows.Forms.Button
        Me.frmTracActive = New System.Windows.Forms.GroupBox
        Me.frmTstDisp = New System.Windows.Forms.GroupBox
        Me.lblTstDispChooseDisp = New System.Windows.Forms.Label
        Me.frmTstDispPixels = New System.Windows.Forms.GroupBox
        Me.txtGetDisplayConfig = New System.Windows.Forms.TextBox
        Me.cmdGetDisplayConfig = New System.Windows.Forms.Button
        Me.cmdFactoryByteSetOut = New System.Windows.Forms.Button
        Me.cmdFactoryByteSetIn = New System.Windows.Forms.Button
        Me.cmdFactoryByteGet = New System.Windows.Forms.Button
        Me.frmLeds = New System.Windows.Forms.GroupBox
        Me.lblLongStatusMode = New System.Windows.Forms.Label
        Me.chkKeypad = New System.Windows.Forms.CheckBox
        Me.chkMainDisplay = New System.Windows.Forms.CheckBox
        Me.chkCLIDisplay = New System.Windows.Forms.CheckBox
        Me.lblLongStatusByte7 = New System.Windows.Forms.Label
        Me.cmdSetTstDispMain = New System.Windows.Forms.Button
        Me.cmdSetTstDispCLI = New System.Windows.Forms.Button
        Me.lblLongStatusByte0 = New System.Windows.Forms.Label
        Me.chkRedLed = New System.Windows.Forms.CheckBox
        Me.chkGreenLed = New System.Windows.Forms.CheckBox
        Me.cmdSetTstDispExternal = New System.Windows.Forms.Button
        Me.lblLongStatusByte1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdTstDispAllPixelsOn = New System.Windows.Forms.Button
        Me.cmdTstDispAllPixelsOff = New System.Windows.Forms.Button
        Me.cmdTstDispCheckerboardA = New System.Windows.Forms.Button
        Me.cmdTstDispCheckerboardB = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.frmLongStat = New System.Windows.Forms.GroupBox
        Me.cmdSetFlipClosed = New System.Windows.Forms.Button
        Me.cmdGetFlipState = New System.Windows.Forms.Button
        Me.cmdSetFlipOpen = New System.Windows.Forms.Button
        Me.lblFlipState = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.frmFlip = New System.Windows.Forms.GroupBox
        Me.cmdVibOff = New System.Windows.Forms.Button
        Me.cmdVibOn = New System.Windows.Forms.Button
        Me.frmAudCtrl = New System.Windows.Forms.GroupBox
        Me.cmdAlertDisable = New System.Windows.Forms.Button
        Me.optAlertBeep = New System.Windows.Forms.RadioButton
        Me.optAlertDingDong = New System.Windows.Forms.RadioButton
        Me.optAlertAttention = New System.Windows.Forms.RadioButton
        Me.optAlertContinental = New System.Windows.Forms.RadioButton
        Me.optAlertClassic = New System.Windows.Forms.RadioButton
        Me.cmdAlertEnable = New System.Windows.Forms.Button
        Me.frmAlert = New System.Windows.Forms.GroupBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.txtThirdLevel = New System.Windows.Forms.TextBox
        Me.txtThirdFreq = New System.Windows.Forms.TextBox
        Me.txtSecondLevel = New System.Windows.Forms.TextBox
        Me.txtSecondFreq = New System.Windows.Forms.TextBox
        Me.txtFirstLevel = New System.Windows.Forms.TextBox
        Me.txtFirstFreq = New System.Windows.Forms.TextBox
        Me.opt3Freqs = New System.Windows.Forms.RadioButton
        Me.opt2Freqs = New System.Windows.Forms.RadioButton
        Me.opt1Freq = New System.Windows.Forms.RadioButton
        Me.cmdStopGeneratingTone = New System.Windows.Forms.Button
        Me.cmdGenerateTone = New System.Windows.Forms.Button
        Me.lblFrequency3 = New System.Windows.Forms.Label
        Me.lblFrequency2 = New System.Windows.Forms.Label
        Me.lblFrequency1 = New System.Windows.Forms.Label
        Me.lblLevel3 = New System.Windows.Forms.Label
        Me.lblLevel2 = New System.Windows.Forms.Label
        Me.lblLevel1 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.lblAUDTNGEN = New System.Windows.Forms.Label
        Me.frmAUDTNGEN = New System.Windows.Forms.GroupBox
        Me.cmdDisableTone = New System.Windows.Forms.Button
        Me.cmdEnableTone = New System.Windows.Forms.Button
        Me.txtTone = New System.Windows.Forms.TextBox
        Me.lblTone = New System.Windows.Forms.Label
        Me.frmAudTnLst = New System.Windows.Forms.GroupBox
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
        Me.SuspendLayout()
        'frmFactoryByte
        Me.frmFactoryByte.Location = New System.Drawing.Point(4, 4)
        Me.frmFactoryByte.Name = "frmFactoryByte"
        Me.frmFactoryByte.Size = New System.Drawing.Size(300, 74)
        Me.frmFactoryByte.Text = "Factory Byte"
        'cmdTracActiveOfftoST
        Me.cmdTracActiveOfftoST.Location = New System.Drawing.Point(6, 16)
        Me.cmdTracActiveOfftoST.Name = "cmdTracActiveOfftoST"
        Me.cmdTracActiveOfftoST.Size = New System.Drawing.Size(100, 23)
        Me.cmdTracActiveOfftoST.Text = "Off to ST"
        'cmdTracActiveSTtoOn
        Me.cmdTracActiveSTtoOn.Location = New System.Drawing.Point(112, 16)
        Me.cmdTracActiveSTtoOn.Name = "cmdTracActiveSTtoOn"
        Me.cmdTracActiveSTtoOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdTracActiveSTtoOn.Text = "ST to On"
        'cmdTracActiveOfftoOn
        Me.cmdTracActiveOfftoOn.Location = New System.Drawing.Point(6, 43)
        Me.cmdTracActiveOfftoOn.Name = "cmdTracActiveOfftoOn"
        Me.cmdTracActiveOfftoOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdTracActiveOfftoOn.Text = "Off to On"
        'frmTracActive
        Me.frmTracActive.Location = New System.Drawing.Point(4, 82)
        Me.frmTracActive.Name = "frmTracActive"
        Me.frmTracActive.Size = New System.Drawing.Size(300, 74)
        Me.frmTracActive.Text = "TRAC_ACTIVE"
        'frmTstDisp
        Me.frmTstDisp.Location = New System.Drawing.Point(4, 160)
        Me.frmTstDisp.Name = "frmTstDisp"
        Me.frmTstDisp.Size = New System.Drawing.Size(300, 199)
        Me.frmTstDisp.Text = "TST_DISP"
        'lblTstDispChooseDisp
        Me.lblTstDispChooseDisp.Location = New System.Drawing.Point(6, 16)
        Me.lblTstDispChooseDisp.Name = "lblTstDispChooseDisp"
        Me.lblTstDispChooseDisp.Size = New System.Drawing.Size(110, 16)
        Me.lblTstDispChooseDisp.Text = "Choose Display:"
        'frmTstDispPixels
        Me.frmTstDispPixels.Location = New System.Drawing.Point(6, 36)
        Me.frmTstDispPixels.Name = "frmTstDispPixels"
        Me.frmTstDispPixels.Size = New System.Drawing.Size(300, 74)
        Me.frmTstDispPixels.Text = "Pre Defined"
        'txtGetDisplayConfig
        Me.txtGetDisplayConfig.Location = New System.Drawing.Point(6, 114)
        Me.txtGetDisplayConfig.Name = "txtGetDisplayConfig"
        Me.txtGetDisplayConfig.Size = New System.Drawing.Size(100, 20)
        'cmdGetDisplayConfig
        Me.cmdGetDisplayConfig.Location = New System.Drawing.Point(112, 114)
        Me.cmdGetDisplayConfig.Name = "cmdGetDisplayConfig"
        Me.cmdGetDisplayConfig.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetDisplayConfig.Text = "Get Display Config"
        'cmdFactoryByteSetOut
        Me.cmdFactoryByteSetOut.Location = New System.Drawing.Point(6, 16)
        Me.cmdFactoryByteSetOut.Name = "cmdFactoryByteSetOut"
        Me.cmdFactoryByteSetOut.Size = New System.Drawing.Size(100, 23)
        Me.cmdFactoryByteSetOut.Text = "Out"
        'cmdFactoryByteSetIn
        Me.cmdFactoryByteSetIn.Location = New System.Drawing.Point(112, 16)
        Me.cmdFactoryByteSetIn.Name = "cmdFactoryByteSetIn"
        Me.cmdFactoryByteSetIn.Size = New System.Drawing.Size(100, 23)
        Me.cmdFactoryByteSetIn.Text = "In"
        'cmdFactoryByteGet
        Me.cmdFactoryByteGet.Location = New System.Drawing.Point(6, 43)
        Me.cmdFactoryByteGet.Name = "cmdFactoryByteGet"
        Me.cmdFactoryByteGet.Size = New System.Drawing.Size(100, 23)
        Me.cmdFactoryByteGet.Text = "Get"
        'frmLeds
        Me.frmLeds.Location = New System.Drawing.Point(4, 363)
        Me.frmLeds.Name = "frmLeds"
        Me.frmLeds.Size = New System.Drawing.Size(300, 83)
        Me.frmLeds.Text = "LEDS"
        'lblLongStatusMode
        Me.lblLongStatusMode.Location = New System.Drawing.Point(6, 16)
        Me.lblLongStatusMode.Name = "lblLongStatusMode"
        Me.lblLongStatusMode.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusMode.Text = " Signalling Mode:"
        'chkKeypad
        Me.chkKeypad.Location = New System.Drawing.Point(6, 16)
        Me.chkKeypad.Name = "chkKeypad"
        Me.chkKeypad.Size = New System.Drawing.Size(130, 17)
        Me.chkKeypad.Text = "Keypad"
        'chkMainDisplay
        Me.chkMainDisplay.Location = New System.Drawing.Point(142, 16)
        Me.chkMainDisplay.Name = "chkMainDisplay"
        Me.chkMainDisplay.Size = New System.Drawing.Size(130, 17)
        Me.chkMainDisplay.Text = "Main Display"
        'chkCLIDisplay
        Me.chkCLIDisplay.Location = New System.Drawing.Point(6, 37)
        Me.chkCLIDisplay.Name = "chkCLIDisplay"
        Me.chkCLIDisplay.Size = New System.Drawing.Size(130, 17)
        Me.chkCLIDisplay.Text = "CLI Display"
        'lblLongStatusByte7
        Me.lblLongStatusByte7.Location = New System.Drawing.Point(122, 16)
        Me.lblLongStatusByte7.Name = "lblLongStatusByte7"
        Me.lblLongStatusByte7.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusByte7.Text = "Byte 7:"
        'cmdSetTstDispMain
        Me.cmdSetTstDispMain.Location = New System.Drawing.Point(6, 141)
        Me.cmdSetTstDispMain.Name = "cmdSetTstDispMain"
        Me.cmdSetTstDispMain.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTstDispMain.Text = "Main"
        'cmdSetTstDispCLI
        Me.cmdSetTstDispCLI.Location = New System.Drawing.Point(112, 141)
        Me.cmdSetTstDispCLI.Name = "cmdSetTstDispCLI"
        Me.cmdSetTstDispCLI.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTstDispCLI.Text = "CLI"
        'lblLongStatusByte0
        Me.lblLongStatusByte0.Location = New System.Drawing.Point(6, 36)
        Me.lblLongStatusByte0.Name = "lblLongStatusByte0"
        Me.lblLongStatusByte0.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusByte0.Text = "Byte 0:"
        'chkRedLed
        Me.chkRedLed.Location = New System.Drawing.Point(142, 37)
        Me.chkRedLed.Name = "chkRedLed"
        Me.chkRedLed.Size = New System.Drawing.Size(130, 17)
        Me.chkRedLed.Text = "Red LED"
        'chkGreenLed
        Me.chkGreenLed.Location = New System.Drawing.Point(6, 58)
        Me.chkGreenLed.Name = "chkGreenLed"
        Me.chkGreenLed.Size = New System.Drawing.Size(130, 17)
        Me.chkGreenLed.Text = "Green LED"
        'cmdSetTstDispExternal
        Me.cmdSetTstDispExternal.Location = New System.Drawing.Point(6, 168)
        Me.cmdSetTstDispExternal.Name = "cmdSetTstDispExternal"
        Me.cmdSetTstDispExternal.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTstDispExternal.Text = "External"
        'lblLongStatusByte1
        Me.lblLongStatusByte1.Location = New System.Drawing.Point(122, 36)
        Me.lblLongStatusByte1.Name = "lblLongStatusByte1"
        Me.lblLongStatusByte1.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatusByte1.Text = "Byte 1:"
        'Label2
        Me.Label2.Location = New System.Drawing.Point(622, 360)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 16)
        Me.Label2.Text = "# 20mS Segments:"
        'Label3
        Me.Label3.Location = New System.Drawing.Point(738, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.Text = "3"
        'Label4
        Me.Label4.Location = New System.Drawing.Point(622, 380)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 16)
        Me.Label4.Text = "Input:"
        'Label5
        Me.Label5.Location = New System.Drawing.Point(738, 380)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.Text = "Power Level:"
        'cmdTstDispAllPixelsOn
        Me.cmdTstDispAllPixelsOn.Location = New System.Drawing.Point(6, 16)
        Me.cmdTstDispAllPixelsOn.Name = "cmdTstDispAllPixelsOn"
        Me.cmdTstDispAllPixelsOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdTstDispAllPixelsOn.Text = "All Pixels On"
        'cmdTstDispAllPixelsOff
        Me.cmdTstDispAllPixelsOff.Location = New System.Drawing.Point(112, 16)
        Me.cmdTstDispAllPixelsOff.Name = "cmdTstDispAllPixelsOff"
        Me.cmdTstDispAllPixelsOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdTstDispAllPixelsOff.Text = "All Pixels Off"
        'cmdTstDispCheckerboardA
        Me.cmdTstDispCheckerboardA.Location = New System.Drawing.Point(6, 43)
        Me.cmdTstDispCheckerboardA.Name = "cmdTstDispCheckerboardA"
        Me.cmdTstDispCheckerboardA.Size = New System.Drawing.Size(100, 23)
        Me.cmdTstDispCheckerboardA.Text = "Checkerboard A"
        'cmdTstDispCheckerboardB
        Me.cmdTstDispCheckerboardB.Location = New System.Drawing.Point(112, 43)
        Me.cmdTstDispCheckerboardB.Name = "cmdTstDispCheckerboardB"
        Me.cmdTstDispCheckerboardB.Size = New System.Drawing.Size(100, 23)
        Me.cmdTstDispCheckerboardB.Text = "Checkerboard B"
        'Label1
        Me.Label1.Location = New System.Drawing.Point(622, 400)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.Text = "1"
        'frmLongStat
        Me.frmLongStat.Location = New System.Drawing.Point(310, 4)
        Me.frmLongStat.Name = "frmLongStat"
        Me.frmLongStat.Size = New System.Drawing.Size(300, 247)
        Me.frmLongStat.Text = "LONG_STATUS"
        'cmdSetFlipClosed
        Me.cmdSetFlipClosed.Location = New System.Drawing.Point(6, 16)
        Me.cmdSetFlipClosed.Name = "cmdSetFlipClosed"
        Me.cmdSetFlipClosed.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetFlipClosed.Text = "Set CLOSED"
        'cmdGetFlipState
        Me.cmdGetFlipState.Location = New System.Drawing.Point(112, 16)
        Me.cmdGetFlipState.Name = "cmdGetFlipState"
        Me.cmdGetFlipState.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetFlipState.Text = "Get Flip State"
        'cmdSetFlipOpen
        Me.cmdSetFlipOpen.Location = New System.Drawing.Point(6, 43)
        Me.cmdSetFlipOpen.Name = "cmdSetFlipOpen"
        Me.cmdSetFlipOpen.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetFlipOpen.Text = "Set OPEN"
        'lblFlipState
        Me.lblFlipState.Location = New System.Drawing.Point(112, 43)
        Me.lblFlipState.Name = "lblFlipState"
        Me.lblFlipState.Size = New System.Drawing.Size(110, 16)
        Me.lblFlipState.Text = "Flip State:"
        'Line1
        Me.Line1.Location = New System.Drawing.Point(6, 70)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(110, 16)
        Me.Line1.Text = "1"
        'frmFlip
        Me.frmFlip.Location = New System.Drawing.Point(310, 255)
        Me.frmFlip.Name = "frmFlip"
        Me.frmFlip.Size = New System.Drawing.Size(300, 94)
        Me.frmFlip.Text = "FLIP"
        'cmdVibOff
        Me.cmdVibOff.Location = New System.Drawing.Point(6, 16)
        Me.cmdVibOff.Name = "cmdVibOff"
        Me.cmdVibOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdVibOff.Text = "Vibrator OFF"
        'cmdVibOn
        Me.cmdVibOn.Location = New System.Drawing.Point(112, 16)
        Me.cmdVibOn.Name = "cmdVibOn"
        Me.cmdVibOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdVibOn.Text = "Vibrator ON"
        'frmAudCtrl
        Me.frmAudCtrl.Location = New System.Drawing.Point(310, 353)
        Me.frmAudCtrl.Name = "frmAudCtrl"
        Me.frmAudCtrl.Size = New System.Drawing.Size(300, 47)
        Me.frmAudCtrl.Text = "AUD_CTRL"
        'cmdAlertDisable
        Me.cmdAlertDisable.Location = New System.Drawing.Point(6, 16)
        Me.cmdAlertDisable.Name = "cmdAlertDisable"
        Me.cmdAlertDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAlertDisable.Text = "Disable"
        'optAlertBeep
        Me.optAlertBeep.Location = New System.Drawing.Point(112, 16)
        Me.optAlertBeep.Name = "optAlertBeep"
        Me.optAlertBeep.Size = New System.Drawing.Size(130, 17)
        Me.optAlertBeep.Text = "Beep"
        'optAlertDingDong
        Me.optAlertDingDong.Location = New System.Drawing.Point(6, 43)
        Me.optAlertDingDong.Name = "optAlertDingDong"
        Me.optAlertDingDong.Size = New System.Drawing.Size(130, 17)
        Me.optAlertDingDong.Text = "Ding Dong"
        'optAlertAttention
        Me.optAlertAttention.Location = New System.Drawing.Point(142, 43)
        Me.optAlertAttention.Name = "optAlertAttention"
        Me.optAlertAttention.Size = New System.Drawing.Size(130, 17)
        Me.optAlertAttention.Text = "Attention"
        'optAlertContinental
        Me.optAlertContinental.Location = New System.Drawing.Point(6, 64)
        Me.optAlertContinental.Name = "optAlertContinental"
        Me.optAlertContinental.Size = New System.Drawing.Size(130, 17)
        Me.optAlertContinental.Text = "Continental"
        'optAlertClassic
        Me.optAlertClassic.Location = New System.Drawing.Point(142, 64)
        Me.optAlertClassic.Name = "optAlertClassic"
        Me.optAlertClassic.Size = New System.Drawing.Size(130, 17)
        Me.optAlertClassic.Checked = True
        Me.optAlertClassic.Text = "Classic"
        'cmdAlertEnable
        Me.cmdAlertEnable.Location = New System.Drawing.Point(6, 85)
        Me.cmdAlertEnable.Name = "cmdAlertEnable"
        Me.cmdAlertEnable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAlertEnable.Text = "Enable"
        'frmAlert
        Me.frmAlert.Location = New System.Drawing.Point(310, 404)
        Me.frmAlert.Name = "frmAlert"
        Me.frmAlert.Size = New System.Drawing.Size(300, 116)
        Me.frmAlert.Text = "Alert"
        'cmdClear
        Me.cmdClear.Location = New System.Drawing.Point(6, 16)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(100, 23)
        Me.cmdClear.Text = "Clear"
        'txtThirdLevel
        Me.txtThirdLevel.Location = New System.Drawing.Point(112, 16)
        Me.txtThirdLevel.Name = "txtThirdLevel"
        Me.txtThirdLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtThirdLevel.Text = "7FFF"
        'txtThirdFreq
        Me.txtThirdFreq.Location = New System.Drawing.Point(6, 43)
        Me.txtThirdFreq.Name = "txtThirdFreq"
        Me.txtThirdFreq.Size = New System.Drawing.Size(100, 20)
        'txtSecondLevel
        Me.txtSecondLevel.Location = New System.Drawing.Point(112, 43)
        Me.txtSecondLevel.Name = "txtSecondLevel"
        Me.txtSecondLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtSecondLevel.Text = "7FFF"
        'txtSecondFreq
        Me.txtSecondFreq.Location = New System.Drawing.Point(6, 67)
        Me.txtSecondFreq.Name = "txtSecondFreq"
        Me.txtSecondFreq.Size = New System.Drawing.Size(100, 20)
        'txtFirstLevel
        Me.txtFirstLevel.Location = New System.Drawing.Point(112, 67)
        Me.txtFirstLevel.Name = "txtFirstLevel"
        Me.txtFirstLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstLevel.Text = "7FFF"
        'txtFirstFreq
        Me.txtFirstFreq.Location = New System.Drawing.Point(6, 91)
        Me.txtFirstFreq.Name = "txtFirstFreq"
        Me.txtFirstFreq.Size = New System.Drawing.Size(100, 20)
        'opt3Freqs
        Me.opt3Freqs.Location = New System.Drawing.Point(112, 91)
        Me.opt3Freqs.Name = "opt3Freqs"
        Me.opt3Freqs.Size = New System.Drawing.Size(130, 17)
        Me.opt3Freqs.Text = "3 Freqs."
        'opt2Freqs
        Me.opt2Freqs.Location = New System.Drawing.Point(6, 115)
        Me.opt2Freqs.Name = "opt2Freqs"
        Me.opt2Freqs.Size = New System.Drawing.Size(130, 17)
        Me.opt2Freqs.Text = "2 Freqs."
        'opt1Freq
        Me.opt1Freq.Location = New System.Drawing.Point(142, 115)
        Me.opt1Freq.Name = "opt1Freq"
        Me.opt1Freq.Size = New System.Drawing.Size(130, 17)
        Me.opt1Freq.Checked = True
        Me.opt1Freq.Text = "1 Freq."
        'cmdStopGeneratingTone
        Me.cmdStopGeneratingTone.Location = New System.Drawing.Point(6, 136)
        Me.cmdStopGeneratingTone.Name = "cmdStopGeneratingTone"
        Me.cmdStopGeneratingTone.Size = New System.Drawing.Size(100, 23)
        Me.cmdStopGeneratingTone.Text = "Stop Tones"
        'cmdGenerateTone
        Me.cmdGenerateTone.Location = New System.Drawing.Point(112, 136)
        Me.cmdGenerateTone.Name = "cmdGenerateTone"
        Me.cmdGenerateTone.Size = New System.Drawing.Size(100, 23)
        Me.cmdGenerateTone.Text = "Start Tones"
        'lblFrequency3
        Me.lblFrequency3.Location = New System.Drawing.Point(6, 163)
        Me.lblFrequency3.Name = "lblFrequency3"
        Me.lblFrequency3.Size = New System.Drawing.Size(110, 16)
        Me.lblFrequency3.Text = "Freq. 3 (Hz)"
        'lblFrequency2
        Me.lblFrequency2.Location = New System.Drawing.Point(122, 163)
        Me.lblFrequency2.Name = "lblFrequency2"
        Me.lblFrequency2.Size = New System.Drawing.Size(110, 16)
        Me.lblFrequency2.Text = "Freq. 2 (Hz)"
        'lblFrequency1
        Me.lblFrequency1.Location = New System.Drawing.Point(6, 183)
        Me.lblFrequency1.Name = "lblFrequency1"
        Me.lblFrequency1.Size = New System.Drawing.Size(110, 16)
        Me.lblFrequency1.Text = "Freq. 1 (Hz)"
        'lblLevel3
        Me.lblLevel3.Location = New System.Drawing.Point(122, 183)
        Me.lblLevel3.Name = "lblLevel3"
        Me.lblLevel3.Size = New System.Drawing.Size(110, 16)
        Me.lblLevel3.Text = "Level 3"
        'lblLevel2
        Me.lblLevel2.Location = New System.Drawing.Point(6, 203)
        Me.lblLevel2.Name = "lblLevel2"
        Me.lblLevel2.Size = New System.Drawing.Size(110, 16)
        Me.lblLevel2.Text = "Level 2"
        'lblLevel1
        Me.lblLevel1.Location = New System.Drawing.Point(122, 203)
        Me.lblLevel1.Name = "lblLevel1"
        Me.lblLevel1.Size = New System.Drawing.Size(110, 16)
        Me.lblLevel1.Text = "Level 1"
        'Line3
        Me.Line3.Location = New System.Drawing.Point(6, 223)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(110, 16)
        Me.Line3.Text = "3"
        'Line2
        Me.Line2.Location = New System.Drawing.Point(122, 223)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(110, 16)
        Me.Line2.Text = "2"
        'lblAUDTNGEN
        Me.lblAUDTNGEN.Location = New System.Drawing.Point(6, 243)
        Me.lblAUDTNGEN.Name = "lblAUDTNGEN"
        Me.lblAUDTNGEN.Size = New System.Drawing.Size(110, 16)
        Me.lblAUDTNGEN.Text = "Number of Frequencies to be Generated"
        'frmAUDTNGEN
        Me.frmAUDTNGEN.Location = New System.Drawing.Point(616, 4)
        Me.frmAUDTNGEN.Name = "frmAUDTNGEN"
        Me.frmAUDTNGEN.Size = New System.Drawing.Size(300, 267)
        Me.frmAUDTNGEN.Text = "AUD_TN_GEN"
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
        Me.frmAudTnLst.Location = New System.Drawing.Point(616, 275)
        Me.frmAudTnLst.Name = "frmAudTnLst"
        Me.frmAudTnLst.Size = New System.Drawing.Size(300, 71)
        Me.frmAudTnLst.Text = "AUD_TN_LIST"
        'cmdClearLongStat
        Me.cmdClearLongStat.Location = New System.Drawing.Point(6, 56)
        Me.cmdClearLongStat.Name = "cmdClearLongStat"
        Me.cmdClearLongStat.Size = New System.Drawing.Size(100, 23)
        Me.cmdClearLongStat.Text = "Clear"
        'cmdLongStat
        Me.cmdLongStat.Location = New System.Drawing.Point(112, 56)
        Me.cmdLongStat.Name = "cmdLongStat"
        Me.cmdLongStat.Size = New System.Drawing.Size(100, 23)
        Me.cmdLongStat.Text = "Execute"
        'txtLongStatData
        Me.txtLongStatData.Location = New System.Drawing.Point(6, 83)
        Me.txtLongStatData.Name = "txtLongStatData"
        Me.txtLongStatData.Size = New System.Drawing.Size(100, 20)
        'txtLongStatHex0
        Me.txtLongStatHex0.Location = New System.Drawing.Point(112, 83)
        Me.txtLongStatHex0.Name = "txtLongStatHex0"
        Me.txtLongStatHex0.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin0
        Me.txtLongStatBin0.Location = New System.Drawing.Point(6, 107)
        Me.txtLongStatBin0.Name = "txtLongStatBin0"
        Me.txtLongStatBin0.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin1
        Me.txtLongStatBin1.Location = New System.Drawing.Point(112, 107)
        Me.txtLongStatBin1.Name = "txtLongStatBin1"
        Me.txtLongStatBin1.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin2
        Me.txtLongStatBin2.Location = New System.Drawing.Point(6, 131)
        Me.txtLongStatBin2.Name = "txtLongStatBin2"
        Me.txtLongStatBin2.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin3
        Me.txtLongStatBin3.Location = New System.Drawing.Point(112, 131)
        Me.txtLongStatBin3.Name = "txtLongStatBin3"
        Me.txtLongStatBin3.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin4
        Me.txtLongStatBin4.Location = New System.Drawing.Point(6, 155)
        Me.txtLongStatBin4.Name = "txtLongStatBin4"
        Me.txtLongStatBin4.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin5
        Me.txtLongStatBin5.Location = New System.Drawing.Point(112, 155)
        Me.txtLongStatBin5.Name = "txtLongStatBin5"
        Me.txtLongStatBin5.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin6
        Me.txtLongStatBin6.Location = New System.Drawing.Point(6, 179)
        Me.txtLongStatBin6.Name = "txtLongStatBin6"
        Me.txtLongStatBin6.Size = New System.Drawing.Size(100, 20)
        'txtLongStatBin7
        Me.txtLongStatBin7.Location = New System.Drawing.Point(112, 179)
        Me.txtLongStatBin7.Name = "txtLongStatBin7"
        Me.txtLongStatBin7.Size = New System.Drawing.Size(100, 20)
        'lblLongStatCarrier
        Me.lblLongStatCarrier.Location = New System.Drawing.Point(6, 203)
        Me.lblLongStatCarrier.Name = "lblLongStatCarrier"
        Me.lblLongStatCarrier.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatCarrier.Text = "Carrier:"
        'lblLongStatHeadset
        Me.lblLongStatHeadset.Location = New System.Drawing.Point(122, 203)
        Me.lblLongStatHeadset.Name = "lblLongStatHeadset"
        Me.lblLongStatHeadset.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatHeadset.Text = "Headset:"
        'lblLongStatMode
        Me.lblLongStatMode.Location = New System.Drawing.Point(6, 223)
        Me.lblLongStatMode.Name = "lblLongStatMode"
        Me.lblLongStatMode.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatMode.Text = "Radio Mode:"
        'lblLongStatChan
        Me.lblLongStatChan.Location = New System.Drawing.Point(122, 223)
        Me.lblLongStatChan.Name = "lblLongStatChan"
        Me.lblLongStatChan.Size = New System.Drawing.Size(110, 16)
        Me.lblLongStatChan.Text = "Channel:"
        Me.frmTracActive.Controls.Add(Me.cmdTracActiveOfftoST)
        Me.frmTracActive.Controls.Add(Me.cmdTracActiveSTtoOn)
        Me.frmTracActive.Controls.Add(Me.cmdTracActiveOfftoOn)
        Me.frmTstDisp.Controls.Add(Me.lblTstDispChooseDisp)
        Me.frmTstDisp.Controls.Add(Me.frmTstDispPixels)
        Me.frmTstDisp.Controls.Add(Me.txtGetDisplayConfig)
        Me.frmTstDisp.Controls.Add(Me.cmdGetDisplayConfig)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetOut)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetIn)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteGet)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusMode)
        Me.frmLeds.Controls.Add(Me.chkKeypad)
        Me.frmLeds.Controls.Add(Me.chkMainDisplay)
        Me.frmLeds.Controls.Add(Me.chkCLIDisplay)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte7)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispMain)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispCLI)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte0)
        Me.frmLeds.Controls.Add(Me.chkRedLed)
        Me.frmLeds.Controls.Add(Me.chkGreenLed)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispExternal)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte1)
        Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispAllPixelsOn)
        Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispAllPixelsOff)
        Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispCheckerboardA)
        Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispCheckerboardB)
        Me.frmFlip.Controls.Add(Me.cmdSetFlipClosed)
        Me.frmFlip.Controls.Add(Me.cmdGetFlipState)
        Me.frmFlip.Controls.Add(Me.cmdSetFlipOpen)
        Me.frmFlip.Controls.Add(Me.lblFlipState)
        Me.frmFlip.Controls.Add(Me.Line1)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOn)
        Me.frmAlert.Controls.Add(Me.cmdAlertDisable)
        Me.frmAlert.Controls.Add(Me.optAlertBeep)
        Me.frmAlert.Controls.Add(Me.optAlertDingDong)
        Me.frmAlert.Controls.Add(Me.optAlertAttention)
        Me.frmAlert.Controls.Add(Me.optAlertContinental)
        Me.frmAlert.Controls.Add(Me.optAlertClassic)
        Me.frmAlert.Controls.Add(Me.cmdAlertEnable)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdClear)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.opt3Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.opt2Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.opt1Freq)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdStopGeneratingTone)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdGenerateTone)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency1)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel1)
        Me.frmAUDTNGEN.Controls.Add(Me.Line3)
        Me.frmAUDTNGEN.Controls.Add(Me.Line2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblAUDTNGEN)
        Me.frmAudTnLst.Controls.Add(Me.cmdDisableTone)
        Me.frmAudTnLst.Controls.Add(Me.cmdEnableTone)
        Me.frmAudTnLst.Controls.Add(Me.txtTone)
        Me.frmAudTnLst.Controls.Add(Me.lblTone)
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
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmFactoryByte)
        Me.Controls.Add(Me.frmTracActive)
        Me.Controls.Add(Me.frmTstDisp)
        Me.Controls.Add(Me.frmLeds)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.frmLongStat)
        Me.Controls.Add(Me.frmFlip)
        Me.Controls.Add(Me.frmAudCtrl)
        Me.Controls.Add(Me.frmAlert)
        Me.Controls.Add(Me.frmAUDTNGEN)
        Me.Controls.Add(Me.frmAudTnLst)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormTDMA_CIT"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub
End Class
