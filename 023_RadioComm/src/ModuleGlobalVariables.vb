Option Strict Off
Option Explicit On 
Imports System.Threading

''' <summary>
''' Every field in this module is shared and is set in declaration order the first time any member
''' is touched. An exception from any initializer below, such as a missing image file or a failing
''' call, surfaces as a TypeInitializationException, and the whole module is unusable for the rest
''' of the run.
''' </summary>
Module ModuleGlobalVariables
    '*************************************************************************************************
    ' Global enumerations, shared declarations and assignments are made in this module.
    ' This module mainly contains global variable declarations
    '*************************************************************************************************


    'General / Diagnostic
    Enum MAType
        CDMA = 1
        GSM = 2
        TDMA = 3
        CDMA1X = 4
        i3G = 5
        i3GSM = 6
        Common = 7
    End Enum
    Enum SubMAType
        i510x = 1
        i510x_iden = 2
        i6050 = 3
        i6100 = 4
        i6300 = 5
        i6500 = 6
        i6x50 = 7
        i60x0 = 8
        i6800 = 9
        iWiMax = 10
        i60x5 = 11
        i6280 = 12
        i7500 = 13
        i6246 = 14
        i3gallothers = 15
        i3gsmallothers = 16
        i7201 = 17
        i7500a = 18
        i6x00 = 19
        icommonallothers = 20 'to make it unique for a display item/field
        iKeystone = 21
    End Enum

    'Description:FormMDIMain object creation and initialization
    Public FormMDIMainPtr As FormMDIMain = New FormMDIMain()

    Public MasterMode As String = "P2K"
    Public OldMasterMode As String = ""
    Public CommPort As Integer
    Public CmdTimeout As Single
    Public FSACCmdTimeout As Single
    Public CmdRetries As Short = 0
    Public CmdFormat As String = ""
    Public SPPTState As String = ""
    'the command mode settings named with a number are seprate modes and need to have their own baud rate
    Public BaudRateQC As Integer 'this should not change
    Public BaudRate As Integer 'DO NOT CHANGE, command modules/drivers use this
    Public BaudRateP2K As Integer '115200, p2k only
    Public BaudRateDefault As Integer '9600
    Public MACaption As String = ""
    Public IntResponse As Short = 0
    Public InputAnswer As String = ""
    ''' <summary>
    ''' StripVersion runs during module initialization, so any exception it throws breaks the whole
    ''' module.
    ''' </summary>
    Public RCVersion As String = General.StripVersion() 'used in mdimain and about
    Public RCVersionfromPTE As String 'required so we can capture the version from the pte for display in my INI file
    Public RCAppPath As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' This must stay below RCAppPath, which fills in first. It takes only the first character of
    ''' the path, so "C:\Tools" gives "C", and a UNC path gives "\".
    ''' </summary>
    Public AppDefaultDrive As String = Mid(RCAppPath, 1, 1)
    Public RCCopyright As System.Reflection.AssemblyCopyrightAttribute = CType(System.Attribute.GetCustomAttribute(System.Reflection.Assembly.GetExecutingAssembly(), GetType(System.Reflection.AssemblyCopyrightAttribute)), System.Reflection.AssemblyCopyrightAttribute)
    Public DialogResult As System.Windows.Forms.DialogResult
    Public DisableResultsDisplay As Boolean = False 'this is recorded in the PTE files as effectively disable RC

    'used for network cables
    Public NetworkSocketsIP As String = "192.168.0.254"
    Public NetworkSocketsPort As Integer = 11000
    '
    Public VirtualPortQC As Short = 0
    Public VirtualPortP2K As Short = 0

    Public StopScript As Boolean
    ''' <summary>
    ''' This is read once when the module initializes and upper-cased. Compare it against upper-case
    ''' text.
    ''' </summary>
    Public UserName As String = UCase(System.Environment.UserName)
    Public ScriptStoponFail As Boolean = True
    Public ScriptFailCount As Integer = 0
    Public ScriptLogFileType As String = "NONE"
    Public ScriptNumberOfTimesToRun As Integer = 1


    'File System/Update
    '
    Public RCUpdatesAvailable As Boolean = False

    Structure FileSystemFiles
        Public FileName As String
        Public FileAttribute As String
        Public FileOwnerID As String
        Public FileSize As String
    End Structure
    ''' <summary>
    ''' This stays Nothing until it is ReDim'ed, so check it before taking UBound.
    ''' </summary>
    Public FileSearchArray() As FileSystemFiles
    '
    'this app is configured to run from folders in a vms and converted to a vob
    Public RunFromVOB As Boolean = False
    '
    Public DiversityString As String = ""

    'QC data array for alignment script

    Public QCElementIDCollection As New Collection 'hexadecimal storage as bytes x 2 = length of string hexadecimal
    Public QCBytesEachCollection As New Collection 'bytes for each data element
    Public QCNumItemsCollection As New Collection 'bytes for each data element

    'the email notifier is created within the form displayerror portion of the process
    Public EmailNotifierPtr As Object

    'Error handler is in dll and is called from form displayerror
    Public ErrorHandlerPtr As Object
    Public ErrorHandlerEmailSetup As Boolean = False

    'Constants
    '*********
    ' Description: SEPERATOR is used to separate command, data and alpha part of a command string at time of parsing
    Public Const CRLF As String = vbCrLf
    ''' <summary>
    ''' Command, data and alpha text are split on this character. Any text that itself contains it
    ''' will be split at the wrong place.
    ''' </summary>
    Public Const SEPERATOR As Char = "Û"c
    Public Const RecipientList As String = "supportid01"


    'Thread

    'Description:ClassEngine object creation and initialization
    Public EnginePtr As New ClassEngine()
    'Description:ClassUtilities object creation and initialization
    Public UtilitiesPtr As New ClassUtilities()
    'Description: ClassLaunchApplication object creation and initialization
    Public RunApplicationThreadClassPointer As ClassLaunchApplication
    'Description: ClassFlash object creation and initialization
    Public FlashThreadClassPointer As ClassFlash
    'Description: Thread object creation for ClassFlash class
    Public FlashThread As Thread
    'Description: List of Thread objects used in running selected application asynchronously
    Public ApplicationThread(100) As Thread
    'Description: List of flash, vb objects whose pointer is read before creating instance
    Public ApplicationThreadDllPointer(100) As Object
    'Description: Dll version
    Public VBNetDll As Boolean
    Public NewInstance As Boolean
    'End: Thread

    'Button

    Public ButtonColorRed As System.Drawing.Color = System.Drawing.Color.Red
    Public ButtonColorOrig As System.Drawing.Color = System.Drawing.SystemColors.Control
    Public ButtonColorGreen As System.Drawing.Color = System.Drawing.Color.LawnGreen
    Public ButtonColorBlue As System.Drawing.Color = System.Drawing.Color.DodgerBlue
    Public ButtonColorYellow As System.Drawing.Color = System.Drawing.Color.Yellow
    Public ButtonColorCyan As System.Drawing.Color = System.Drawing.Color.Cyan
    Public ButtonColorPurple As System.Drawing.Color = System.Drawing.Color.MediumOrchid
    Public ButtonColorOrange As System.Drawing.Color = System.Drawing.Color.Orange
    'the old color custom buttons come out in the file the way you created them
    Public CustomButtonColorRed As String = "Red"
    Public CustomButtonColorOrig As String = "System.Drawing.SystemColors.Control"
    Public CustomButtonColorGreen As String = "LawnGreen"
    Public CustomButtonColorBlue As String = "DodgerBlue"
    Public CustomButtonColorYellow As String = "Yellow"
    Public CustomButtonColorCyan As String = "Cyan"
    Public CustomButtonColorPurple As String = "MediumOrchid"
    Public CustomButtonColorOrange As String = "Orange"

    'Serial

    'Description: Boolean value which determines whether serial port polling is set or not
    Public Serial_Polling_State As Boolean = False
    'Description: Boolean value which determines whether serial port is assigned or not
    Public Comm_Port_In_Use As Boolean = False
    Public Poll_After_Command As Boolean = False
    'Description: Hex data which is stored while serial port polling is set
    Public PollingHexData As String = ""
    Public SaveScript As Boolean = False
    'was used to track custom button info
    Public ArrayCustomButtons(24, 4) As String
    Public Button(24) As System.Windows.Forms.Button
    'Ini File Section

    Public NV_Selections_Loaded As Boolean = False 'keeps from loading multiple times

    'flag used in locking the nongrammar'ed cells in the datagrid if
    'missing rows are encountered in an adjacent grammar'ed column
    Public StopRowColChecking As Boolean
    'indicates CSV file read
    Public CompareDataLoaded As Boolean

    ''' <summary>
    ''' These are late bound (Option Strict Off). A misspelt member or a wrong argument count only
    ''' fails at run time, when the call is made.
    ''' </summary>
    Public CommP2KPtr As Object
    Public CommQCPtr As Object

    Public AnsP2K As Integer
    Public AnsQC As Boolean
    Public AnsGeneral As Short
    Public HexIn As String
    Public HexOut As String
    Public FullSendData As String
    Public FullReturnData As String

    ''' <summary>
    ''' CompileType starts at 0, so an unassigned Compile reads as FullVersion.
    ''' </summary>
    Public Compile As CompileType

    Enum CompileType
        FullVersion = 0
        ServiceEdition = 1
        GSMODM = 2
        GSMODMBasic = 3
        i3GODM = 4
        GSM_3G_3GSM = 5
        CDMAODM = 6
        CommonODMMotOnly = 7
    End Enum

    ''' <summary>
    ''' This is the ANSI variant, so text is converted through the system code page. It reports
    ''' failure by returning 0 and does not throw.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal sSectionName As String, ByVal sKeyName As String, ByVal sString As String, ByVal sFileName As String) As Integer

    ''' <summary>
    ''' MAType and SubMAType start at 1, so until these are assigned they hold 0, which matches no
    ''' member.
    ''' </summary>
    Public MA As MAType
    Public SubMA As SubMAType

    'grid colors

    Public GridCellArray(,) As DataGridCellBackcolor
    Enum DataGridCellBackcolor
        Normal = 1
        Red = 2
        Green = 3
    End Enum

    ''' <summary>
    ''' CommModeType starts at 1, so this and OldCommMode read 0, which is no mode, until they are
    ''' assigned.
    ''' </summary>
    Public CommMode As CommModeType
    Enum CommModeType
        RS232 = 1
        GNPOUSB = 2
        TCPIPUSB = 3
        TCPIP = 4
        PSTUSB = 5
        PSTTCPIPUSB = 6
        MLINKUSB = 7
        MLINKTCPIPUSB = 8
        MLINKTCPIP = 9
    End Enum

    Public DefaultDriver As String = "PST"

    'dongle
    Public DongleCheckTime As Date

    Public SuspendDongleCheck As Boolean = False

    Public OKToUseUSBwiththisOSVersion As Boolean = False
    Public RunFromPTE As Boolean = False
    Public RunFromPTENET As Boolean = False

    ' link to PTEengine
    Public PTEEngine As Object
    Public Found As Short

    Public RunFromPC As Boolean = False

    'dpi system font and button resizing code

    Public IsSystemFontNormal As Boolean
    ''' <summary>
    ''' ExactSpelling with Ansi makes the runtime bind only the exact export name. These user32 and
    ''' gdi32 functions have no A/W suffix, so the name must stay exactly as written.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, _
     SetLastError:=True)> Public Sub keybd_event(ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)
    End Sub
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, _
     SetLastError:=True)> Public Function GetDesktopWindow() As Integer
    End Function
    ''' <summary>
    ''' Every DC obtained here must be handed back through ReleaseDC with the same window handle.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, _
     SetLastError:=True)> Public Function GetDC(ByVal hWnd As Integer) As Integer
    End Function
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, _
     SetLastError:=True)> Public Function ReleaseDC(ByVal hWnd As Integer, ByVal hDC As Integer) As Integer
    End Function
    <System.Runtime.InteropServices.DllImport("gdi32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, _
                                                                                       SetLastError:=True)> Public Function GetDeviceCaps(ByVal hDC As Integer, ByVal nIndex As Integer) As Integer
    End Function

    Public Const LOGPIXELSX As Integer = 88
    Public hDC As Integer
    Public SystemFontDPI As Integer
    Public ScaleFactor As Double

    'Error Description:FormError object creation and initialization
    Public ErrorCollection As New Collection

    'Form and sub form object creation and initialization
    Public FormAboutPtr As New FormAbout
    Public FormSplashPtr As New FormSplash
    Public FormCustomButtonsPtr As New FormCustomButtons
    Public FormGeneralPtr As New FormGeneral
    Public FormCustomButtonsEntryPtr As FormCustomButtonsEntry
    Public FormTestCommandScriptPtr As FormTestCommandScript
    Public FormP2KCommandCalcPtr As FormP2KCommandCalc
    Public FormSeemPtr As FormSeem
    Public FormGraphingPtr As FormGraphing
    Public Form3G_1Ptr As Form3G_1
    Public Form3G_2Ptr As Form3G_2
    Public Form3G_3Ptr As Form3G_3
    Public Form3G_4Ptr As Form3G_4
    Public Form3G_5Ptr As Form3G_5
    Public Form3G_6Ptr As Form3G_6
    Public Form3G_HeaderPtr As Form3G_Header
    Public Form3G_TabPtr As Form3G_Tab
    Public Form3G_TestsPtr As Form3G_Tests
    Public Form3G_6246_TabPtr As Form3G_6246_Tab
    Public Form3G_6280_TabPtr As Form3G_6280_Tab
    Public FormCDMA1X_510x_TabPtr As FormCDMA1X_510x_Tab
    Public FormCDMA1X_6050_TabPtr As FormCDMA1X_6050_Tab
    Public FormCDMA1X_6100_TabPtr As FormCDMA1X_6100_Tab
    Public FormCDMA1X_6300_TabPtr As FormCDMA1X_6300_Tab
    Public FormCDMA1X_6500_TabPtr As FormCDMA1X_6500_Tab
    Public FormCDMA1X_6x50_TabPtr As FormCDMA1X_6x50_Tab
    Public FormCDMA1X_60x0_TabPtr As FormCDMA1X_60x0_Tab
    Public FormCDMA1X_60x5_TabPtr As FormCDMA1X_60x5_Tab
    Public FormCDMA1X_6800_TabPtr As FormCDMA1X_6800_Tab
    Public FormCDMA1X_7500_TabPtr As FormCDMA1X_7500_Tab
    Public FormCDMA1X_4G_TabPtr As FormCDMA1X_4G_Tab
    Public FormCDMA1X_Diag1Ptr As FormCDMA1X_Diag1
    Public FormCDMA1X_Diag2Ptr As FormCDMA1X_Diag2
    Public FormCDMA1X_Diag3Ptr As FormCDMA1X_Diag3
    Public FormCDMA1X_Diag4Ptr As FormCDMA1X_Diag4
    Public FormCDMA1X_FTM_Tests1Ptr As FormCDMA1X_FTM_Tests1
    Public FormCDMA1X_FTM1Ptr As FormCDMA1X_FTM1
    Public FormCDMA1X_FTM1_6050Ptr As FormCDMA1X_FTM1_6050
    Public FormCDMA1X_FTM2Ptr As FormCDMA1X_FTM2
    Public FormCDMA1X_FTM3Ptr As FormCDMA1X_FTM3
    Public FormCDMA1X_FTM4Ptr As FormCDMA1X_FTM4
    Public FormCDMA1X_FTM5Ptr As FormCDMA1X_FTM5
    Public FormCDMA1X_FTM6Ptr As FormCDMA1X_FTM6
    Public FormCDMA1X_FTM7Ptr As FormCDMA1X_FTM7
    Public FormCDMA1X_FTM8Ptr As FormCDMA1X_FTM8
    Public FormCDMA1X_FTM9Ptr As FormCDMA1X_FTM9
    Public FormCDMA1X_FTM10Ptr As FormCDMA1X_FTM10
    Public FormCDMA1X_FTM11Ptr As FormCDMA1X_FTM11
    Public FormCDMA1X_FTM12Ptr As FormCDMA1X_FTM12
    Public FormCDMA1X_FTM13Ptr As FormCDMA1X_FTM13
    Public FormCDMA1X_FTM14Ptr As FormCDMA1X_FTM14
    Public FormCDMA1X_FTM15Ptr As FormCDMA1X_FTM15
    Public FormCDMA1X_FTM16Ptr As FormCDMA1X_FTM16
    Public FormCDMA1X_FTM17Ptr As FormCDMA1X_FTM17
    Public FormCDMA1X_FTM18Ptr As FormCDMA1X_FTM18
    Public FormCDMA1X_FTM19Ptr As FormCDMA1X_FTM19
    Public FormCDMA1X_FTM20Ptr As FormCDMA1X_FTM20
    Public FormCDMA1X_FTM21Ptr As FormCDMA1X_FTM21
    Public FormCDMA1X_HeaderPtr As FormCDMA1X_Header
    Public FormCDMA1X_LoadCAGCPtr As FormCDMA1X_LoadCAGC
    Public FormCDMA1X_P2K_Tests1Ptr As FormCDMA1X_P2K_Tests1
    Public FormCDMA1X_P2K1Ptr As FormCDMA1X_P2K1
    Public FormCDMA1X_P2K2Ptr As FormCDMA1X_P2K2
    Public FormCDMA1X_P2K3Ptr As FormCDMA1X_P2K3
    Public FormCDMA1X_P2K4Ptr As FormCDMA1X_P2K4
    Public FormCDMA1X_P2K5Ptr As FormCDMA1X_P2K5
    Public FormCDMA1X_P2K6Ptr As FormCDMA1X_P2K6
    Public FormCDMA1X_4G_P2K1Ptr As FormCDMA1X_4G_P2K1
    Public FormCDMA1X_4G_P2K2Ptr As FormCDMA1X_4G_P2K2
    Public FormCDMA1X_4G_P2K3Ptr As FormCDMA1X_4G_P2K3
    Public FormCDMA1X_PhoneT_Tests1Ptr As FormCDMA1X_PhoneT_Tests1
    Public FormCDMA1X_PhoneT1Ptr As FormCDMA1X_PhoneT1
    Public FormCDMA1X_PhoneT2Ptr As FormCDMA1X_PhoneT2
    Public FormGSM_1Ptr As FormGSM_1
    Public FormGSM_2Ptr As FormGSM_2
    Public FormGSM_3Ptr As FormGSM_3
    Public FormGSM_4Ptr As FormGSM_4
    Public FormGSM_CITPtr As FormGSM_CIT
    Public FormGSM_HeaderPtr As FormGSM_Header
    Public FormGSM_TabPtr As FormGSM_Tab
    Public FormGSM_TestsPtr As FormGSM_Tests
    Public Form3GSM_TabPtr As Form3GSM_Tab
    Public Form3GSM_HeaderPtr As Form3GSM_Header
    Public Form3GSM_GSM_1Ptr As Form3GSM_GSM_1
    Public Form3GSM_GSM_2Ptr As Form3GSM_GSM_2
    Public Form3GSM_GSM_3Ptr As Form3GSM_GSM_3
    Public Form3GSM_GSM_4Ptr As Form3GSM_GSM_4
    Public Form3GSM_WCDMA_1Ptr As Form3GSM_WCDMA_1
    Public Form3GSM_CIT_1Ptr As Form3GSM_CIT_1
    Public Form3GSM_CIT_2Ptr As Form3GSM_CIT_2
    Public Form3GSM_7201_TabPtr As Form3GSM_7201_Tab
    Public FormCommon_TabPtr As FormCommon_Tab
    Public FormCommon_6x00_TabPtr As FormCommon_6x00_Tab
    Public FormCommon_HeaderPtr As FormCommon_Header
    Public FormCommon_P2K_1Ptr As FormCommon_P2K_1
    Public FormCommon_P2K_2Ptr As FormCommon_P2K_2
    Public FormCommon_P2K_3Ptr As FormCommon_P2K_3
    Public FormCommon_P2K_4Ptr As FormCommon_P2K_4
    Public FormCommon_P2K_5Ptr As FormCommon_P2K_5
    Public FormCommon_P2K_6Ptr As FormCommon_P2K_6
    Public FormCommon_NAM_1Ptr As FormCommon_NAM_1
    Public FormCommon_ETS_1Ptr As FormCommon_ETS_1
    Public FormRCUpdatesPtr As New FormRCUpdates
    Public FormKeysteon_1PTR As FormCommon_NAM_1
    Public FormCDMA1X_6550_TabPtr As FormCDMA1X_6550_Tab
    Public FormConversionsPtr As FormConversions
    'from GlobalVars.vb (older copy of this module)
    Public GSM_Cpmode As Short
    Public CDMA_Cpmode As Short
    Public TDMA_Cpmode As Short
    Public CDMA1XP2K_Cpmode As Short
    Public CDMA1X_Cpmode As Short
    Public FlexName As String
    Public FormCameraPtr As FormCamera
    Public FormFactoryInfoPtr As FormFactoryInfo
    Public FormFlashPtr As FormFlash
    Public FormFlexPtr As FormFlex
    Public FormGPSPtr As FormGPS
    Public FormCDMA_CITPtr As FormCDMA_CIT
    Public FormCDMA_HeaderPtr As FormCDMA_Header
    Public FormTDMA_HeaderPtr As FormTDMA_Header

    ''' <summary>
    ''' Failures are negative, 0 means no error, and success starts at 1, so the sign alone
    ''' separates the outcomes. The gaps (4, 5, 7) are intentional; do not renumber existing
    ''' members.
    ''' </summary>
    Enum TCStatusP2K
        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        Fail_NoOKResponse = -5
        Fail_NotEnoughReturnData = -6
        Fail_SequenceTagMismatch = -7
        UnknownErrorP2K = -999
        NoErrorP2K = 0
        'success
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9
        TCSuccess_FailBitSet = 10
    End Enum

    ''' <summary>
    ''' The QC codes reuse the P2K numbers for the matching conditions (-1, -2, -3, -4, -999, 0, 1,
    ''' 2, 3, 8). Keep the two enums aligned if either one changes.
    ''' </summary>
    Enum TCStatusQC
        SerialPortNotOpenQC = -1
        Fail_SendSerialQC = -2 ' unable to write serial port
        Fail_ReceiveSerialQC = -3 ' timed out receiving all bytes
        Fail_ValidateCmdQC = -4 ' validate command failed (non-specfic: mismatch of OpCode num of bytes, etc)
        UnknownErrorQC = -999
        NoErrorQC = 0
        '******************************************
        'success
        GenericSuccessQC = 1
        Pass_SendSerialQC = 2 ' the serial send worked
        Pass_ReceiveSerialQC = 3 ' all of the received serial port are in (with no other error upon receive)
        TCSuccess_DataQC = 8 ' data was present
    End Enum

    Public ChiinvLookup As New Hashtable
    Public ChiinvLookupLoaded As Boolean = False

    ''' <summary>
    ''' This is the ANSI entry point. Windows returns the same number to every process that
    ''' registers the same string.
    ''' </summary>
    Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer
    ''' <summary>
    ''' Each name must match, character for character, the string the driver side registers, or the
    ''' two sides get different message numbers. The IDs hold only for the current Windows session.
    ''' A failed registration returns 0.
    ''' </summary>
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
    Public WM_PST_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_ARRIVAL")
    Public WM_PST_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_REMOVAL")

    Public WM_GNPO_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_MDMDEVICE_ARRIVAL")
    Public WM_GNPO_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_ARRIVAL")
    Public WM_GNPO_BLAN_DEVICE_CONNECT As Integer = RegisterWindowMessageA("WM_GNPO_BLAN_DEVICE_CONNECT")
    Public WM_PST_BLAN_DEVICE_ENUMERATION As Integer = RegisterWindowMessageA("WM_PST_BLAN_DEVICE_ENUMERATION")
    Public WM_GNPO_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_REMOVAL")
    Public WM_GNPO_USBRS232_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_USBRS232_ARRIVAL")

    Public WM_MLINK_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_MLINK_MDMDEVICE_ARRIVAL")
    Public WM_MLINK_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_MLINK_DEVICE_ARRIVAL")
    Public WM_MLINK_BLAN_DEVICE_CONNECT As Integer = RegisterWindowMessageA("WM_MLINK_BLAN_DEVICE_CONNECT")
    Public WM_MLINK_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_MLINK_DEVICE_REMOVAL")

    Public OldCommMode As CommModeType

    ''' <summary>
    ''' These files are loaded while the module initializes, so a missing or unreadable gif stops
    ''' the whole module, not just this image. Image.FromFile also keeps each file locked until the
    ''' image is disposed.
    ''' </summary>
    Public ImageRed As System.Drawing.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "Red.gif"))
    Public ImageBlue As System.Drawing.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "Blue.gif"))
    Public ImageGreen As System.Drawing.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "Green.gif"))
    Public ImagePink As System.Drawing.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "Pink.gif"))
    Public ImageYellow As System.Drawing.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "Yellow.gif"))
    Public ImageDarkGreen As System.Drawing.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "DarkGreen.gif"))

    Public dummyCallBack As System.Drawing.Image.GetThumbnailImageAbort

    Public PerformSecurityKeyCheck As Boolean = False

    Public SkipDeviceNotificationinWndProc As Boolean = True
    Public ThirdPartyAppDetails As String

    Public ShellReturn As Double
    Public RSDLitePath As String = ""

End Module
