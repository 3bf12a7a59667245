Option Strict Off
Option Explicit On
Partial Friend Class FormMDIMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMDIMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuMain = New System.Windows.Forms.MenuItem
        Me.MenuMA = New System.Windows.Forms.MenuItem
        Me.mnuMainMA3G = New System.Windows.Forms.MenuItem
        Me.mnuMainMA3GAllOther = New System.Windows.Forms.MenuItem
        Me.mnuMainMA3G6246 = New System.Windows.Forms.MenuItem
        Me.mnuMainMA3G6280 = New System.Windows.Forms.MenuItem
        Me.mnuMainMA3GSM = New System.Windows.Forms.MenuItem
        Me.mnuMainMA3GSMAllOther = New System.Windows.Forms.MenuItem
        Me.mnuMainMA3GSM7201 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X510x = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X_iDEN = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X6050 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X6100 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X6300 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X6500 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X6x50 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X6800 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X60x0 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X60x5 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X4G = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X7500 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACDMA1X7500A = New System.Windows.Forms.MenuItem
        Me.mnuCommon = New System.Windows.Forms.MenuItem
        Me.mnuMainMACommonAllOther = New System.Windows.Forms.MenuItem
        Me.mnuMainMACommonMDM6x00 = New System.Windows.Forms.MenuItem
        Me.mnuMainMACommonKeystone = New System.Windows.Forms.MenuItem
        Me.mnuMainMAGSM = New System.Windows.Forms.MenuItem
        Me.MenuSeperator1 = New System.Windows.Forms.MenuItem
        Me.MenuExit = New System.Windows.Forms.MenuItem
        Me.mnuSetting = New System.Windows.Forms.MenuItem
        Me.MenuRS232 = New System.Windows.Forms.MenuItem
        Me.MenuRS232Settings = New System.Windows.Forms.MenuItem
        Me.MenuSelectCOMPort = New System.Windows.Forms.MenuItem
        Me.MenuCOM1 = New System.Windows.Forms.MenuItem
        Me.MenuCOM2 = New System.Windows.Forms.MenuItem
        Me.MenuCOM3 = New System.Windows.Forms.MenuItem
        Me.MenuCOM4 = New System.Windows.Forms.MenuItem
        Me.MenuCloseCOM = New System.Windows.Forms.MenuItem
        Me.MenuSeperator8 = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateP2K = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateP2K19200 = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateP2K115200 = New System.Windows.Forms.MenuItem
        Me.MenuSeperator9 = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateQC = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateQC38400 = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateQC115200 = New System.Windows.Forms.MenuItem
        Me.MenuSeperator10 = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateDefault = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateDefault19200 = New System.Windows.Forms.MenuItem
        Me.MenuBaudRateDefault115200 = New System.Windows.Forms.MenuItem
        Me.MenuSeperator11 = New System.Windows.Forms.MenuItem
        Me.MenuForceBaudRate = New System.Windows.Forms.MenuItem
        Me.MenuForceBaudRate19200 = New System.Windows.Forms.MenuItem
        Me.MenuForceBaudRate38400 = New System.Windows.Forms.MenuItem
        Me.MenuForceBaudRate115200 = New System.Windows.Forms.MenuItem
        Me.MenuSeperator12 = New System.Windows.Forms.MenuItem
        Me.MenuSeperator4 = New System.Windows.Forms.MenuItem
        Me.MenuUSB = New System.Windows.Forms.MenuItem
        Me.MenuGNPOUSB = New System.Windows.Forms.MenuItem
        Me.MenuPSTUSB = New System.Windows.Forms.MenuItem
        Me.MenuMLinkUSB = New System.Windows.Forms.MenuItem
        Me.MenuUSBSettings = New System.Windows.Forms.MenuItem
        Me.mnuEnableVirtualPort = New System.Windows.Forms.MenuItem
        Me.mnuDisableVirtualPort = New System.Windows.Forms.MenuItem
        Me.mnuSetVirtualPort = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuTCPIPUSB = New System.Windows.Forms.MenuItem
        Me.MenuGNPOTCPIPUSB = New System.Windows.Forms.MenuItem
        Me.MenuPSTTCPIPUSB = New System.Windows.Forms.MenuItem
        Me.MenuMLinkTCPIPUSB = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuTCPIP = New System.Windows.Forms.MenuItem
        Me.MenuMLINKTCPIP = New System.Windows.Forms.MenuItem
        Me.MenuTCPIPSettings = New System.Windows.Forms.MenuItem
        Me.MenuTCPIPSettingsSetIPPort = New System.Windows.Forms.MenuItem
        Me.MenuSeperator5 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout1 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout3 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout5 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout10 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout15 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout20 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout30 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeoutUser = New System.Windows.Forms.MenuItem
        Me.MenuFSACCmdTimeout = New System.Windows.Forms.MenuItem
        Me.MenuFSACCmdTime600 = New System.Windows.Forms.MenuItem
        Me.MenuFSACCmdTimeUser = New System.Windows.Forms.MenuItem
        Me.MenuSeperator7 = New System.Windows.Forms.MenuItem
        Me.MenuCmdRetries = New System.Windows.Forms.MenuItem
        Me.MenuCmdRetries0 = New System.Windows.Forms.MenuItem
        Me.MenuCmdRetries1 = New System.Windows.Forms.MenuItem
        Me.MenuCmdRetries2 = New System.Windows.Forms.MenuItem
        Me.MenuCmdRetries3 = New System.Windows.Forms.MenuItem
        Me.MenuSeperator13 = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormat = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K05 = New System.Windows.Forms.MenuItem
        Me.MenuSeperator14 = New System.Windows.Forms.MenuItem
        Me.MenuItemSPPTInclusion = New System.Windows.Forms.MenuItem
        Me.MenuItemIncludeSPPT = New System.Windows.Forms.MenuItem
        Me.MenuItemExcludeSPPT = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItemQCPortValue = New System.Windows.Forms.MenuItem
        Me.MenuItemQCPort11008 = New System.Windows.Forms.MenuItem
        Me.MenuItemQCPort11004 = New System.Windows.Forms.MenuItem
        Me.MenuTestCommandLogging = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuToggleOnOff = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuSearchForDevices = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuCheckforProgramUpdates = New System.Windows.Forms.MenuItem
        Me.MenuCommonFeatures = New System.Windows.Forms.MenuItem
        Me.MenuFlash = New System.Windows.Forms.MenuItem
        Me.MenuNVSEEM = New System.Windows.Forms.MenuItem
        Me.MenuItemP2KCommandCalc = New System.Windows.Forms.MenuItem
        Me.MenuBackupRestore = New System.Windows.Forms.MenuItem
        Me.MenuTestCommandScript = New System.Windows.Forms.MenuItem
        Me.mnu3rdPartyApps = New System.Windows.Forms.MenuItem
        Me.MenuItemDriverDetails = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.MenuHelpManual = New System.Windows.Forms.MenuItem
        Me.MenuSeperator2 = New System.Windows.Forms.MenuItem
        Me.MenuItemCommonApplicationInformation = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuReleaseNotes = New System.Windows.Forms.MenuItem
        Me.MenuSeperator3 = New System.Windows.Forms.MenuItem
        Me.MenuAbout = New System.Windows.Forms.MenuItem
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarCM = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarCP = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarBR = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarUSB = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarCR = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarCT = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarMIUO = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarCopyright = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarCF = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarNetworkSocketsIP = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarNetworkSocketsPort = New System.Windows.Forms.StatusBarPanel
        CType(Me.StatusBarCM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarUSB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarMIUO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCopyright, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarNetworkSocketsIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarNetworkSocketsPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMain, Me.mnuSetting, Me.MenuCommonFeatures, Me.mnu3rdPartyApps, Me.MenuItemDriverDetails, Me.mnuHelp})
        '
        'mnuMain
        '
        Me.mnuMain.Index = 0
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuMA, Me.MenuSeperator1, Me.MenuExit})
        Me.mnuMain.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMain.Text = "Main"
        '
        'MenuMA
        '
        Me.MenuMA.Index = 0
        Me.MenuMA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMainMA3G, Me.mnuMainMA3GSM, Me.mnuMainMACDMA1X, Me.mnuCommon, Me.mnuMainMAGSM})
        Me.MenuMA.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuMA.Text = "MA"
        '
        'mnuMainMA3G
        '
        Me.mnuMainMA3G.Index = 0
        Me.mnuMainMA3G.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMainMA3GAllOther, Me.mnuMainMA3G6246, Me.mnuMainMA3G6280})
        Me.mnuMainMA3G.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMA3G.Text = "3G"
        '
        'mnuMainMA3GAllOther
        '
        Me.mnuMainMA3GAllOther.Index = 0
        Me.mnuMainMA3GAllOther.Text = "All Others"
        '
        'mnuMainMA3G6246
        '
        Me.mnuMainMA3G6246.Index = 1
        Me.mnuMainMA3G6246.Text = "MSM 6246 Chipset Base"
        '
        'mnuMainMA3G6280
        '
        Me.mnuMainMA3G6280.Index = 2
        Me.mnuMainMA3G6280.Text = "MSM 6280 Chipset Base"
        '
        'mnuMainMA3GSM
        '
        Me.mnuMainMA3GSM.Index = 1
        Me.mnuMainMA3GSM.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMainMA3GSMAllOther, Me.mnuMainMA3GSM7201})
        Me.mnuMainMA3GSM.Text = "3GSM"
        '
        'mnuMainMA3GSMAllOther
        '
        Me.mnuMainMA3GSMAllOther.Index = 0
        Me.mnuMainMA3GSMAllOther.Text = "All Others"
        '
        'mnuMainMA3GSM7201
        '
        Me.mnuMainMA3GSM7201.Index = 1
        Me.mnuMainMA3GSM7201.Text = "MSM 7201 Chipset Base"
        '
        'mnuMainMACDMA1X
        '
        Me.mnuMainMACDMA1X.Index = 2
        Me.mnuMainMACDMA1X.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMainMACDMA1X510x, Me.mnuMainMACDMA1X_iDEN, Me.mnuMainMACDMA1X6050, Me.mnuMainMACDMA1X6100, Me.mnuMainMACDMA1X6300, Me.mnuMainMACDMA1X6500, Me.mnuMainMACDMA1X6x50, Me.mnuMainMACDMA1X6800, Me.mnuMainMACDMA1X60x0, Me.mnuMainMACDMA1X60x5, Me.mnuMainMACDMA1X4G, Me.mnuMainMACDMA1X7500, Me.mnuMainMACDMA1X7500A})
        Me.mnuMainMACDMA1X.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMACDMA1X.Text = "CDMA1X"
        '
        'mnuMainMACDMA1X510x
        '
        Me.mnuMainMACDMA1X510x.Index = 0
        Me.mnuMainMACDMA1X510x.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMACDMA1X510x.Text = "MSM 5105/5100 Chipset Base"
        '
        'mnuMainMACDMA1X_iDEN
        '
        Me.mnuMainMACDMA1X_iDEN.Index = 1
        Me.mnuMainMACDMA1X_iDEN.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMACDMA1X_iDEN.Text = "MSM 5105/5100 iDEN Chipset Base"
        '
        'mnuMainMACDMA1X6050
        '
        Me.mnuMainMACDMA1X6050.Index = 2
        Me.mnuMainMACDMA1X6050.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMACDMA1X6050.Text = "MSM 6050 Chipset Base"
        '
        'mnuMainMACDMA1X6100
        '
        Me.mnuMainMACDMA1X6100.Index = 3
        Me.mnuMainMACDMA1X6100.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMACDMA1X6100.Text = "MSM 6100 Chipset Base"
        '
        'mnuMainMACDMA1X6300
        '
        Me.mnuMainMACDMA1X6300.Index = 4
        Me.mnuMainMACDMA1X6300.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMACDMA1X6300.Text = "MSM 6300 Chipset Base"
        '
        'mnuMainMACDMA1X6500
        '
        Me.mnuMainMACDMA1X6500.Index = 5
        Me.mnuMainMACDMA1X6500.Text = "MSM 6500 Chipset Base"
        '
        'mnuMainMACDMA1X6x50
        '
        Me.mnuMainMACDMA1X6x50.Index = 6
        Me.mnuMainMACDMA1X6x50.Text = "MSM 6x50 Chipset Base (6150/6550)"
        '
        'mnuMainMACDMA1X6800
        '
        Me.mnuMainMACDMA1X6800.Index = 7
        Me.mnuMainMACDMA1X6800.Text = "MSM 6800/6575 Chipset Base"
        '
        'mnuMainMACDMA1X60x0
        '
        Me.mnuMainMACDMA1X60x0.Index = 8
        Me.mnuMainMACDMA1X60x0.Text = "QSC 60x0 Chipset Base (6010/6020/6030)"
        '
        'mnuMainMACDMA1X60x5
        '
        Me.mnuMainMACDMA1X60x5.Index = 9
        Me.mnuMainMACDMA1X60x5.Text = "QSC 60x5 Chipset Base (6055/6075/6085)"
        '
        'mnuMainMACDMA1X4G
        '
        Me.mnuMainMACDMA1X4G.Index = 10
        Me.mnuMainMACDMA1X4G.Text = "WiMax (MSM 6800)"
        '
        'mnuMainMACDMA1X7500
        '
        Me.mnuMainMACDMA1X7500.Index = 11
        Me.mnuMainMACDMA1X7500.Text = "MSM 7500 Chipset Base"
        '
        'mnuMainMACDMA1X7500A
        '
        Me.mnuMainMACDMA1X7500A.Index = 12
        Me.mnuMainMACDMA1X7500A.Text = "MSM 7500 Chipset Base w/Android"
        '
        'mnuCommon
        '
        Me.mnuCommon.Index = 3
        Me.mnuCommon.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMainMACommonAllOther, Me.mnuMainMACommonMDM6x00, Me.mnuMainMACommonKeystone})
        Me.mnuCommon.Text = "Common"
        '
        'mnuMainMACommonAllOther
        '
        Me.mnuMainMACommonAllOther.Index = 0
        Me.mnuMainMACommonAllOther.Text = "All Others"
        '
        'mnuMainMACommonMDM6x00
        '
        Me.mnuMainMACommonMDM6x00.Index = 1
        Me.mnuMainMACommonMDM6x00.Text = "MDM 6x00 Chipset Base"
        '
        'mnuMainMACommonKeystone
        '
        Me.mnuMainMACommonKeystone.Index = 2
        Me.mnuMainMACommonKeystone.Text = "Keystone"
        '
        'mnuMainMAGSM
        '
        Me.mnuMainMAGSM.Index = 4
        Me.mnuMainMAGSM.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuMainMAGSM.Text = "GSM"
        '
        'MenuSeperator1
        '
        Me.MenuSeperator1.Index = 1
        Me.MenuSeperator1.Text = "-"
        '
        'MenuExit
        '
        Me.MenuExit.Index = 2
        Me.MenuExit.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuExit.Text = "E&xit"
        '
        'mnuSetting
        '
        Me.mnuSetting.Index = 1
        Me.mnuSetting.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuRS232, Me.MenuRS232Settings, Me.MenuSeperator4, Me.MenuUSB, Me.MenuUSBSettings, Me.MenuItem2, Me.MenuTCPIPUSB, Me.MenuTCPIPSettings, Me.MenuItemQCPortValue, Me.MenuSeperator5, Me.MenuCmdTimeout, Me.MenuFSACCmdTimeout, Me.MenuSeperator7, Me.MenuCmdRetries, Me.MenuSeperator13, Me.MenuCmdFormat, Me.MenuSeperator14, Me.MenuItemSPPTInclusion, Me.MenuItem9, Me.MenuTestCommandLogging, Me.MenuItem3, Me.MenuToggleOnOff, Me.MenuItem5, Me.MenuSearchForDevices, Me.MenuItem6, Me.MenuCheckforProgramUpdates})
        Me.mnuSetting.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuSetting.Text = "Settings"
        '
        'MenuRS232
        '
        Me.MenuRS232.Checked = True
        Me.MenuRS232.Index = 0
        Me.MenuRS232.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuRS232.Text = "RS232"
        '
        'MenuRS232Settings
        '
        Me.MenuRS232Settings.Index = 1
        Me.MenuRS232Settings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuSelectCOMPort, Me.MenuSeperator8, Me.MenuBaudRateP2K, Me.MenuSeperator9, Me.MenuBaudRateQC, Me.MenuSeperator10, Me.MenuBaudRateDefault, Me.MenuSeperator11, Me.MenuForceBaudRate, Me.MenuSeperator12})
        Me.MenuRS232Settings.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuRS232Settings.Text = "RS232 Settings"
        '
        'MenuSelectCOMPort
        '
        Me.MenuSelectCOMPort.Index = 0
        Me.MenuSelectCOMPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCOM1, Me.MenuCOM2, Me.MenuCOM3, Me.MenuCOM4, Me.MenuCloseCOM})
        Me.MenuSelectCOMPort.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuSelectCOMPort.Text = "Select COM Port"
        '
        'MenuCOM1
        '
        Me.MenuCOM1.Checked = True
        Me.MenuCOM1.Index = 0
        Me.MenuCOM1.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCOM1.Text = "COM1"
        '
        'MenuCOM2
        '
        Me.MenuCOM2.Index = 1
        Me.MenuCOM2.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCOM2.Text = "COM2"
        '
        'MenuCOM3
        '
        Me.MenuCOM3.Index = 2
        Me.MenuCOM3.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCOM3.Text = "COM3"
        '
        'MenuCOM4
        '
        Me.MenuCOM4.Index = 3
        Me.MenuCOM4.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCOM4.Text = "COM4"
        '
        'MenuCloseCOM
        '
        Me.MenuCloseCOM.Index = 4
        Me.MenuCloseCOM.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCloseCOM.Text = "Close COM Port"
        '
        'MenuSeperator8
        '
        Me.MenuSeperator8.Index = 1
        Me.MenuSeperator8.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuSeperator8.Text = "-"
        '
        'MenuBaudRateP2K
        '
        Me.MenuBaudRateP2K.Index = 2
        Me.MenuBaudRateP2K.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuBaudRateP2K19200, Me.MenuBaudRateP2K115200})
        Me.MenuBaudRateP2K.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateP2K.Text = "Desired P2K Baud Rate"
        '
        'MenuBaudRateP2K19200
        '
        Me.MenuBaudRateP2K19200.Index = 0
        Me.MenuBaudRateP2K19200.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateP2K19200.Text = "19200"
        '
        'MenuBaudRateP2K115200
        '
        Me.MenuBaudRateP2K115200.Index = 1
        Me.MenuBaudRateP2K115200.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateP2K115200.Text = "115200"
        '
        'MenuSeperator9
        '
        Me.MenuSeperator9.Index = 3
        Me.MenuSeperator9.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuSeperator9.Text = "-"
        '
        'MenuBaudRateQC
        '
        Me.MenuBaudRateQC.Index = 4
        Me.MenuBaudRateQC.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuBaudRateQC38400, Me.MenuBaudRateQC115200})
        Me.MenuBaudRateQC.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateQC.Text = "Desired QC Baud Rate"
        '
        'MenuBaudRateQC38400
        '
        Me.MenuBaudRateQC38400.Index = 0
        Me.MenuBaudRateQC38400.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateQC38400.Text = "38400"
        '
        'MenuBaudRateQC115200
        '
        Me.MenuBaudRateQC115200.Index = 1
        Me.MenuBaudRateQC115200.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateQC115200.Text = "115200"
        '
        'MenuSeperator10
        '
        Me.MenuSeperator10.Index = 5
        Me.MenuSeperator10.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuSeperator10.Text = "-"
        '
        'MenuBaudRateDefault
        '
        Me.MenuBaudRateDefault.Index = 6
        Me.MenuBaudRateDefault.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuBaudRateDefault19200, Me.MenuBaudRateDefault115200})
        Me.MenuBaudRateDefault.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateDefault.Text = "Default Radio Baud Rate At PowerUp"
        '
        'MenuBaudRateDefault19200
        '
        Me.MenuBaudRateDefault19200.Index = 0
        Me.MenuBaudRateDefault19200.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateDefault19200.Text = "19200"
        '
        'MenuBaudRateDefault115200
        '
        Me.MenuBaudRateDefault115200.Index = 1
        Me.MenuBaudRateDefault115200.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBaudRateDefault115200.Text = "115200"
        '
        'MenuSeperator11
        '
        Me.MenuSeperator11.Index = 7
        Me.MenuSeperator11.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuSeperator11.Text = "-"
        '
        'MenuForceBaudRate
        '
        Me.MenuForceBaudRate.Index = 8
        Me.MenuForceBaudRate.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuForceBaudRate19200, Me.MenuForceBaudRate38400, Me.MenuForceBaudRate115200})
        Me.MenuForceBaudRate.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuForceBaudRate.Text = "Force COM Port Baud Rate"
        '
        'MenuForceBaudRate19200
        '
        Me.MenuForceBaudRate19200.Index = 0
        Me.MenuForceBaudRate19200.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuForceBaudRate19200.Text = "19200"
        '
        'MenuForceBaudRate38400
        '
        Me.MenuForceBaudRate38400.Index = 1
        Me.MenuForceBaudRate38400.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuForceBaudRate38400.Text = "38400"
        '
        'MenuForceBaudRate115200
        '
        Me.MenuForceBaudRate115200.Index = 2
        Me.MenuForceBaudRate115200.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuForceBaudRate115200.Text = "115200"
        '
        'MenuSeperator12
        '
        Me.MenuSeperator12.Index = 9
        Me.MenuSeperator12.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuSeperator12.Text = "-"
        '
        'MenuSeperator4
        '
        Me.MenuSeperator4.Index = 2
        Me.MenuSeperator4.Text = "-"
        '
        'MenuUSB
        '
        Me.MenuUSB.Index = 3
        Me.MenuUSB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOUSB, Me.MenuPSTUSB, Me.MenuMLinkUSB})
        Me.MenuUSB.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuUSB.Text = "USB"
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
        Me.MenuMLinkUSB.Text = "M-Link USB Driver"
        '
        'MenuUSBSettings
        '
        Me.MenuUSBSettings.Index = 4
        Me.MenuUSBSettings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEnableVirtualPort, Me.mnuDisableVirtualPort, Me.mnuSetVirtualPort})
        Me.MenuUSBSettings.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuUSBSettings.Text = "USB Settings (GNPO Driver  Only)"
        '
        'mnuEnableVirtualPort
        '
        Me.mnuEnableVirtualPort.Index = 0
        Me.mnuEnableVirtualPort.Text = "Enable Virtual Port"
        '
        'mnuDisableVirtualPort
        '
        Me.mnuDisableVirtualPort.Enabled = False
        Me.mnuDisableVirtualPort.Index = 1
        Me.mnuDisableVirtualPort.Text = "Disable Virtual Port"
        '
        'mnuSetVirtualPort
        '
        Me.mnuSetVirtualPort.Enabled = False
        Me.mnuSetVirtualPort.Index = 2
        Me.mnuSetVirtualPort.Text = "Set Virtual Port"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 5
        Me.MenuItem2.Text = "-"
        '
        'MenuTCPIPUSB
        '
        Me.MenuTCPIPUSB.Index = 6
        Me.MenuTCPIPUSB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOTCPIPUSB, Me.MenuPSTTCPIPUSB, Me.MenuMLinkTCPIPUSB, Me.MenuItem4, Me.MenuTCPIP, Me.MenuMLINKTCPIP})
        Me.MenuTCPIPUSB.Text = "TCPIP "
        '
        'MenuGNPOTCPIPUSB
        '
        Me.MenuGNPOTCPIPUSB.Index = 0
        Me.MenuGNPOTCPIPUSB.Text = "GNPO USB LAN Driver"
        '
        'MenuPSTTCPIPUSB
        '
        Me.MenuPSTTCPIPUSB.Index = 1
        Me.MenuPSTTCPIPUSB.Text = "PST USB LAN Driver"
        '
        'MenuMLinkTCPIPUSB
        '
        Me.MenuMLinkTCPIPUSB.Index = 2
        Me.MenuMLinkTCPIPUSB.Text = "M-Link USB LAN Driver"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'MenuTCPIP
        '
        Me.MenuTCPIP.Index = 4
        Me.MenuTCPIP.Text = "GNPO System Simulator Mode"
        '
        'MenuMLINKTCPIP
        '
        Me.MenuMLINKTCPIP.Index = 5
        Me.MenuMLINKTCPIP.Text = "M-Link System Simulator Mode"
        '
        'MenuTCPIPSettings
        '
        Me.MenuTCPIPSettings.Index = 7
        Me.MenuTCPIPSettings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuTCPIPSettingsSetIPPort})
        Me.MenuTCPIPSettings.Text = "TCPIP Settings"
        '
        'MenuTCPIPSettingsSetIPPort
        '
        Me.MenuTCPIPSettingsSetIPPort.Index = 0
        Me.MenuTCPIPSettingsSetIPPort.Text = "Set IP and Port"
        '
        'MenuSeperator5
        '
        Me.MenuSeperator5.Index = 9
        Me.MenuSeperator5.Text = "-"
        '
        'MenuCmdTimeout
        '
        Me.MenuCmdTimeout.Index = 10
        Me.MenuCmdTimeout.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdTimeout1, Me.MenuCmdTimeout3, Me.MenuCmdTimeout5, Me.MenuCmdTimeout10, Me.MenuCmdTimeout15, Me.MenuCmdTimeout20, Me.MenuCmdTimeout30, Me.MenuCmdTimeoutUser})
        Me.MenuCmdTimeout.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout.Text = "Test Command Timeout"
        '
        'MenuCmdTimeout1
        '
        Me.MenuCmdTimeout1.Index = 0
        Me.MenuCmdTimeout1.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout1.Text = "1 Sec"
        '
        'MenuCmdTimeout3
        '
        Me.MenuCmdTimeout3.Checked = True
        Me.MenuCmdTimeout3.Index = 1
        Me.MenuCmdTimeout3.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout3.Text = "3 Sec"
        '
        'MenuCmdTimeout5
        '
        Me.MenuCmdTimeout5.Index = 2
        Me.MenuCmdTimeout5.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout5.Text = "5 Sec"
        '
        'MenuCmdTimeout10
        '
        Me.MenuCmdTimeout10.Index = 3
        Me.MenuCmdTimeout10.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout10.Text = "10 Sec"
        '
        'MenuCmdTimeout15
        '
        Me.MenuCmdTimeout15.Index = 4
        Me.MenuCmdTimeout15.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout15.Text = "15 Sec"
        '
        'MenuCmdTimeout20
        '
        Me.MenuCmdTimeout20.Index = 5
        Me.MenuCmdTimeout20.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout20.Text = "20 Sec"
        '
        'MenuCmdTimeout30
        '
        Me.MenuCmdTimeout30.Index = 6
        Me.MenuCmdTimeout30.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeout30.Text = "30 Sec"
        '
        'MenuCmdTimeoutUser
        '
        Me.MenuCmdTimeoutUser.Index = 7
        Me.MenuCmdTimeoutUser.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdTimeoutUser.Text = "User Def (Not Set)"
        '
        'MenuFSACCmdTimeout
        '
        Me.MenuFSACCmdTimeout.Index = 11
        Me.MenuFSACCmdTimeout.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFSACCmdTime600, Me.MenuFSACCmdTimeUser})
        Me.MenuFSACCmdTimeout.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuFSACCmdTimeout.Text = "FSAC 'Clear All Files' Timeout"
        '
        'MenuFSACCmdTime600
        '
        Me.MenuFSACCmdTime600.Checked = True
        Me.MenuFSACCmdTime600.Index = 0
        Me.MenuFSACCmdTime600.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuFSACCmdTime600.Text = "600 Seconds"
        '
        'MenuFSACCmdTimeUser
        '
        Me.MenuFSACCmdTimeUser.Index = 1
        Me.MenuFSACCmdTimeUser.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuFSACCmdTimeUser.Text = "User Def (Not Set)"
        '
        'MenuSeperator7
        '
        Me.MenuSeperator7.Index = 12
        Me.MenuSeperator7.Text = "-"
        '
        'MenuCmdRetries
        '
        Me.MenuCmdRetries.Index = 13
        Me.MenuCmdRetries.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdRetries0, Me.MenuCmdRetries1, Me.MenuCmdRetries2, Me.MenuCmdRetries3})
        Me.MenuCmdRetries.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdRetries.Text = "Test Command Retries"
        '
        'MenuCmdRetries0
        '
        Me.MenuCmdRetries0.Index = 0
        Me.MenuCmdRetries0.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdRetries0.Text = "0"
        '
        'MenuCmdRetries1
        '
        Me.MenuCmdRetries1.Checked = True
        Me.MenuCmdRetries1.Index = 1
        Me.MenuCmdRetries1.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdRetries1.Text = "1"
        '
        'MenuCmdRetries2
        '
        Me.MenuCmdRetries2.Index = 2
        Me.MenuCmdRetries2.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdRetries2.Text = "2"
        '
        'MenuCmdRetries3
        '
        Me.MenuCmdRetries3.Index = 3
        Me.MenuCmdRetries3.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCmdRetries3.Text = "3"
        '
        'MenuSeperator13
        '
        Me.MenuSeperator13.Index = 14
        Me.MenuSeperator13.Text = "-"
        '
        'MenuCmdFormat
        '
        Me.MenuCmdFormat.Index = 15
        Me.MenuCmdFormat.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdFormatP2K, Me.MenuCmdFormatP2K05})
        Me.MenuCmdFormat.Text = "Test Command Format"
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
        'MenuSeperator14
        '
        Me.MenuSeperator14.Index = 16
        Me.MenuSeperator14.Text = "-"
        '
        'MenuItemSPPTInclusion
        '
        Me.MenuItemSPPTInclusion.Index = 17
        Me.MenuItemSPPTInclusion.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemIncludeSPPT, Me.MenuItemExcludeSPPT})
        Me.MenuItemSPPTInclusion.Text = "Test Command SPPT Inclusion"
        '
        'MenuItemIncludeSPPT
        '
        Me.MenuItemIncludeSPPT.Index = 0
        Me.MenuItemIncludeSPPT.Text = "Include SPPT"
        '
        'MenuItemExcludeSPPT
        '
        Me.MenuItemExcludeSPPT.Index = 1
        Me.MenuItemExcludeSPPT.Text = "Exclude SPPT"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 18
        Me.MenuItem9.Text = "-"
        '
        'MenuItemQCPortValue
        '
        Me.MenuItemQCPortValue.Index = 8
        Me.MenuItemQCPortValue.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemQCPort11008, Me.MenuItemQCPort11004})
        Me.MenuItemQCPortValue.Text = "TCPIP Port for QC Commands"
        '
        'MenuItemQCPort11008
        '
        Me.MenuItemQCPort11008.Index = 0
        Me.MenuItemQCPort11008.Text = "11008"
        '
        'MenuItemQCPort11004
        '
        Me.MenuItemQCPort11004.Index = 1
        Me.MenuItemQCPort11004.Text = "11004"
        '
        'MenuTestCommandLogging
        '
        Me.MenuTestCommandLogging.Index = 19
        Me.MenuTestCommandLogging.Text = "Test Command Logging to File"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 20
        Me.MenuItem3.Text = "-"
        '
        'MenuToggleOnOff
        '
        Me.MenuToggleOnOff.Index = 21
        Me.MenuToggleOnOff.Text = "Toggle On/Off Line"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 22
        Me.MenuItem5.Text = "-"
        '
        'MenuSearchForDevices
        '
        Me.MenuSearchForDevices.Index = 23
        Me.MenuSearchForDevices.Text = "Search For Devices"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 24
        Me.MenuItem6.Text = "-"
        '
        'MenuCheckforProgramUpdates
        '
        Me.MenuCheckforProgramUpdates.Checked = True
        Me.MenuCheckforProgramUpdates.Index = 25
        Me.MenuCheckforProgramUpdates.Text = "Check for program updates"
        '
        'MenuCommonFeatures
        '
        Me.MenuCommonFeatures.Index = 2
        Me.MenuCommonFeatures.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFlash, Me.MenuNVSEEM, Me.MenuItemP2KCommandCalc, Me.MenuBackupRestore, Me.MenuTestCommandScript})
        Me.MenuCommonFeatures.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuCommonFeatures.Text = "Features"
        '
        'MenuFlash
        '
        Me.MenuFlash.Index = 0
        Me.MenuFlash.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuFlash.Text = "Flash"
        '
        'MenuNVSEEM
        '
        Me.MenuNVSEEM.Index = 1
        Me.MenuNVSEEM.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuNVSEEM.Text = "NV / SEEM"
        '
        'MenuItemP2KCommandCalc
        '
        Me.MenuItemP2KCommandCalc.Index = 2
        Me.MenuItemP2KCommandCalc.Text = "P2K Test Command Calculator"
        '
        'MenuBackupRestore
        '
        Me.MenuBackupRestore.Index = 3
        Me.MenuBackupRestore.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuBackupRestore.Text = "Radio Backup/Restore"
        '
        'MenuTestCommandScript
        '
        Me.MenuTestCommandScript.Index = 4
        Me.MenuTestCommandScript.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuTestCommandScript.Text = "Run Test Command Script"
        '
        'mnu3rdPartyApps
        '
        Me.mnu3rdPartyApps.Index = 3
        Me.mnu3rdPartyApps.Text = "Common Applications"
        '
        'MenuItemDriverDetails
        '
        Me.MenuItemDriverDetails.Index = 4
        Me.MenuItemDriverDetails.Text = "Driver Details"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 5
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuHelpManual, Me.MenuSeperator2, Me.MenuItemCommonApplicationInformation, Me.MenuItem7, Me.MenuReleaseNotes, Me.MenuSeperator3, Me.MenuAbout})
        Me.mnuHelp.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuHelp.Text = "Help"
        '
        'MenuHelpManual
        '
        Me.MenuHelpManual.Index = 0
        Me.MenuHelpManual.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuHelpManual.Text = "User Manual"
        '
        'MenuSeperator2
        '
        Me.MenuSeperator2.Index = 1
        Me.MenuSeperator2.Text = "-"
        '
        'MenuItemCommonApplicationInformation
        '
        Me.MenuItemCommonApplicationInformation.Index = 2
        Me.MenuItemCommonApplicationInformation.Text = "Common Application Information"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        Me.MenuItem7.Text = "-"
        '
        'MenuReleaseNotes
        '
        Me.MenuReleaseNotes.Index = 4
        Me.MenuReleaseNotes.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuReleaseNotes.Text = "Release Notes"
        '
        'MenuSeperator3
        '
        Me.MenuSeperator3.Index = 5
        Me.MenuSeperator3.Text = "-"
        '
        'MenuAbout
        '
        Me.MenuAbout.Index = 6
        Me.MenuAbout.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.MenuAbout.Text = "About RadioComm"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 643)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarCM, Me.StatusBarCP, Me.StatusBarBR, Me.StatusBarUSB, Me.StatusBarCR, Me.StatusBarCT, Me.StatusBarMIUO, Me.StatusBarCopyright, Me.StatusBarCF, Me.StatusBarNetworkSocketsIP, Me.StatusBarNetworkSocketsPort})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(999, 18)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarCM
        '
        Me.StatusBarCM.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCM.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarCM.Name = "StatusBarCM"
        Me.StatusBarCM.Text = " Mode: "
        Me.StatusBarCM.Width = 49
        '
        'StatusBarCP
        '
        Me.StatusBarCP.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCP.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarCP.Name = "StatusBarCP"
        Me.StatusBarCP.Text = " Port: "
        Me.StatusBarCP.Width = 41
        '
        'StatusBarBR
        '
        Me.StatusBarBR.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarBR.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarBR.Name = "StatusBarBR"
        Me.StatusBarBR.Text = " BR: "
        Me.StatusBarBR.Width = 36
        '
        'StatusBarUSB
        '
        Me.StatusBarUSB.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarUSB.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarUSB.Name = "StatusBarUSB"
        Me.StatusBarUSB.Width = 10
        '
        'StatusBarCR
        '
        Me.StatusBarCR.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCR.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarCR.Name = "StatusBarCR"
        Me.StatusBarCR.Text = " CR: "
        Me.StatusBarCR.Width = 37
        '
        'StatusBarCT
        '
        Me.StatusBarCT.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCT.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarCT.Name = "StatusBarCT"
        Me.StatusBarCT.Text = " CT: "
        Me.StatusBarCT.Width = 35
        '
        'StatusBarMIUO
        '
        Me.StatusBarMIUO.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarMIUO.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarMIUO.Name = "StatusBarMIUO"
        Me.StatusBarMIUO.Text = " Pritatro Internal Use Only"
        Me.StatusBarMIUO.Width = 152
        '
        'StatusBarCopyright
        '
        Me.StatusBarCopyright.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCopyright.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarCopyright.Name = "StatusBarCopyright"
        Me.StatusBarCopyright.Width = 10
        '
        'StatusBarCF
        '
        Me.StatusBarCF.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCF.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarCF.Name = "StatusBarCF"
        Me.StatusBarCF.Text = "CF:"
        Me.StatusBarCF.Width = 32
        '
        'StatusBarNetworkSocketsIP
        '
        Me.StatusBarNetworkSocketsIP.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarNetworkSocketsIP.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarNetworkSocketsIP.Name = "StatusBarNetworkSocketsIP"
        Me.StatusBarNetworkSocketsIP.Text = "IP:"
        Me.StatusBarNetworkSocketsIP.Width = 28
        '
        'StatusBarNetworkSocketsPort
        '
        Me.StatusBarNetworkSocketsPort.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarNetworkSocketsPort.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarNetworkSocketsPort.Name = "StatusBarNetworkSocketsPort"
        Me.StatusBarNetworkSocketsPort.Text = "Port:"
        Me.StatusBarNetworkSocketsPort.Width = 38
        '
        'FormMDIMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me.ClientSize = New System.Drawing.Size(999, 661)
        Me.Controls.Add(Me.StatusBar1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(11, 30)
        Me.Menu = Me.MainMenu1
        Me.Name = "FormMDIMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.StatusBarCM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarUSB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarMIUO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCopyright, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarNetworkSocketsIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarNetworkSocketsPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
