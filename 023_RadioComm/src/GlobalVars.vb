Option Strict Off
Option Explicit On 

Imports System.Security.Cryptography
Imports System.IO
Imports System.Collections
Imports System.Diagnostics

''' <summary>
''' Fields start up in the order written on first access to the module, so RCAppPath must stay above
''' AppDefaultDrive, IniFile and the images that build on it. The forms created with New belong to
''' the thread that first touches this module, so that first touch must come from the GUI thread.
''' </summary>
Module GlobalVars

#Region " Global Declarations "
    'TCStatus Codes used by P2K, GSM, TDMA, Global and DSWHeadsetSubs
    Public Enum TCStatusP2K
        'Executer Run Results
        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        Fail_NoOKResponse = -5
        Fail_NotEnoughReturnData = -6
        Fail_SequenceTagMismatch = -7
        UnknownErrorP2K = -999   'Unknown error code
        ''' <summary>
        ''' Negative codes are failures, zero is the neutral state and positive codes are passes. A
        ''' new code must go on the side that matches its result.
        ''' </summary>
        NoErrorP2K = 0           'Executer's "no error condition" switch
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3
        'Command_Success Results
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9
    End Enum

    Public Enum TCStatusQC
        'Executer Run Results
        SerialPortNotOpenQC = -1
        Fail_SendSerialQC = -2
        Fail_ReceiveSerialQC = -3
        Fail_ValidateCmdQC = -4
        UnknownErrorQC = -999   'Unknown error code
        ''' <summary>
        ''' Same sign rule as TCStatusP2K: failures are negative and passes are positive.
        ''' </summary>
        NoErrorQC = 0           'Executer's "no error condition" switch
        GenericSuccessQC = 1
        Pass_SendSerialQC = 2
        Pass_ReceiveSerialQC = 3
        'Command_Success Results
        TCSuccess_NoDataQC = 6
        TCSuccess_DataQC = 8
    End Enum

    Public Enum DataGridCellBackcolor
        ''' <summary>
        ''' The values start at 1, so a new GridCellArray filled with the default 0 holds no valid
        ''' color until each cell is set.
        ''' </summary>
        Normal = 1
        Red = 2
        Green = 3
    End Enum

    'Compile type
    Public Enum CompileType
        ''' <summary>
        ''' FullVersion is 0, so Compile reads as FullVersion until it is assigned.
        ''' </summary>
        FullVersion = 0
        ServiceEdition = 1
        GSMODM = 2
        FQA_Test = 3
        GSMODMBasic = 4
        i3GODM = 5
    End Enum

    'Master Acces - Phone Type
    Public Enum MAType
        ''' <summary>
        ''' The values start at 1, so MA left at its default 0 means no phone type is chosen. The
        ''' same holds for SubMA and CommMode.
        ''' </summary>
        CDMA = 1
        GSM = 2
        TDMA = 3
        CDMA1X = 4
        i3G = 5
    End Enum

    'Sub Access  - Phone Type
    Public Enum SubMAType
        i510x = 1
        i510x_iden = 2
        i6050 = 3
        i6100 = 4
        i6300 = 5
        GSMOther = 6
        GSMAMPS = 7
        i6500 = 8
        i6x50 = 9
    End Enum

    'Comm Types
    Public Enum CommModeType
        RS232 = 1
        GNPOUSB = 2
        TCPIPUSB = 3
        TCPIP = 4
        PSTUSB = 5         'NEET (3G)
        PSTTCPIPUSB = 6    'NEET (3G)
    End Enum

    'RadioComm required only for FileSearchFiles Command Set
    Public Structure FileSystemFiles
        Public FileName As String
        Public FileAttribute As String
        Public FileOwnerID As String
        ''' <summary>
        ''' Every field is text, including FileSize, so convert it before doing arithmetic.
        ''' </summary>
        Public FileSize As String
    End Structure

    ''' <summary>
    ''' ANSI call: sReturnedString must already be lSize characters long, for example Space(lSize).
    ''' The return value is the number of characters copied, so trim the buffer to that length.
    ''' </summary>
    Public Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal sSectionName As String, ByVal sKeyName As String, ByVal sDefault As String, ByVal sReturnedString As String, ByVal lSize As Integer, ByVal sFileName As String) As Integer
    ''' <summary>
    ''' The section comes back as key=value entries, each ended by a null character, with an extra
    ''' null at the end.
    ''' </summary>
    Public Declare Function GetPrivateProfileSection Lib "kernel32" Alias "GetPrivateProfileSectionA" (ByVal sSectionName As String, ByVal sReturnedString As String, ByVal lSize As Integer, ByVal sFileName As String) As Integer
    ''' <summary>
    ''' This replaces the whole section, so any key left out of sString is deleted from the file.
    ''' </summary>
    Public Declare Function WritePrivateProfileSection Lib "kernel32" Alias "WritePrivateProfileSectionA" (ByVal sSectionName As String, ByVal sString As String, ByVal sFileName As String) As Integer
    Public Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal sSectionName As String, ByVal sKeyName As String, ByVal sString As String, ByVal sFileName As String) As Integer
    ''' <summary>
    ''' Each key press needs a second call with the key-up flag, or the key stays down.
    ''' </summary>
    Public Declare Sub keybd_event Lib "user32.dll" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    Public Declare Function GetDesktopWindow Lib "user32.dll" Alias "GetDesktopWindow" () As Int32
    ''' <summary>
    ''' Each GetDC must be matched by a ReleaseDC on the same window, or the device context leaks.
    ''' </summary>
    Public Declare Function GetDC Lib "user32.dll" Alias "GetDC" (ByVal hWnd As Int32) As Int32
    Public Declare Function ReleaseDC Lib "user32.dll" Alias "ReleaseDC" (ByVal hWnd As Int32, ByVal hDC As Int32) As Int32

    Public Declare Function GetDeviceCaps Lib "gdi32.dll" (ByVal hDC As Integer, ByVal nIndex As Integer) As Integer

    'Flash Message
    Public Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer

    Public FormMDIMainPtr As New FormMDIMain

    Public GSM_Cpmode As Short
    Public CDMA_Cpmode As Short
    Public TDMA_Cpmode As Short
    Public CDMA1XP2K_Cpmode As Short
    Public CDMA1X_Cpmode As Short

    Public MasterMode As String = "P2K"
    Public OldMasterMode As String
    Public CommPort As Short                'Store Process Comm Port

    'Ini Key File Data
    Public CmdTimeout As Single
    Public FSACCmdTimeout As Single         'Need for FSAC which is an extended command timeout with two retry seconds
    Public CmdRetries As Short
    Public CmdFormat As String
    Public BaudRateQC As Integer
    Public BaudRate As Integer              'Used by P2K phones
    Public BaudRateP2K As Integer           'Used by P2K Phones as a selectable comm option in the GUI
    Public BaudRateDefault As Integer       'Initial Default Comm baud rate
    Public MACaption As String
    Public IntResponse As Short
    Public InputAnswer As String
    Public RCVersion As String = General.StripVersion()
    Public RCVersionfromPTE As String
    Public RCAppPath As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' The first character of the startup path, for example "C" from "C:\Tools". A UNC path gives
    ''' "\".
    ''' </summary>
    Public AppDefaultDrive As String = Mid(RCAppPath, 1, 1)
    Public RCCopyright As System.Reflection.AssemblyCopyrightAttribute = CType(Attribute.GetCustomAttribute(System.Reflection.Assembly.GetExecutingAssembly, GetType(System.Reflection.AssemblyCopyrightAttribute)), System.Reflection.AssemblyCopyrightAttribute)
    ''' <summary>
    ''' StartupPath has no trailing backslash, so the separator is added here. The same applies to
    ''' the image paths below.
    ''' </summary>
    Public IniFile As String = RCAppPath & "\RadioComm.ini"

    Public DialogResult As System.Windows.Forms.DialogResult

    Public DisableResultsDisplay As Boolean = False         'Used to suppress command and response results for faster data collection
    Public NetworkSocketsIP As String = "169.254.142.2"     'Used as default ip address for all phones by 1x
    Public NetworkSocketsPort As Integer = 11000            'Used for CDMA1x network mode debugging on the i9500
    '5k Node 1 11000, Node 2 11001
    '2k Node 1 10000, Node 2 10001
    Public VirtualPortQC As Short = 0                       'Used for legacy CDMA, GSM, TDMA(Not Used??)
    Public VirtualPortP2K As Short = 0                      'Used for P2K Phones

    'Script Parms
    Public StopScript As Boolean
    ''' <summary>
    ''' Stored in upper case, so compare it with upper-case text.
    ''' </summary>
    Public UserName As String = UCase(Environment.UserName)
    Public ScriptStoponFail As Boolean = True
    Public ScriptLogFileType As String = "NONE"
    Public ScriptNumberOfTimesToRun As Integer = 1

    'Radiocomm Updates Available
    Public RCUpdatesAvailable As Boolean = False

    'RadioComm required only for FileSearchFiles Command Set
    Public FileSearchArray() As FileSystemFiles

    'RCP Specific
    Public RunFromVOB As Boolean = False

    'Below functions apply to any Mode. They are Secondary threads and do not run connected to the GUI
    Public EnginePtr As New ClassEngine
    Public UtilitiesPtr As New ClassUtilities
    Public RunApplicationThreadClassPointer As ClassLaunchApplication

    ''Added for ability to specify maximum number of threads
    Public ApplicationThread(3) As System.Threading.Thread

    'Added for Access Authentication
    Public VBNetDll As Boolean
    Public NewInstance As Boolean
    Public DllPointer As Object

    Public ButtonColorRed As Color = Color.Red
    Public ButtonColorOrig As Color = System.Drawing.SystemColors.Control
    Public ButtonColorGreen As Color = Color.LawnGreen
    Public ButtonColorBlue As Color = Color.DodgerBlue
    Public ButtonColorYellow As Color = Color.Yellow
    Public ButtonColorCyan As Color = Color.Cyan
    Public ButtonColorPurple As Color = Color.MediumOrchid
    Public ButtonColorOrange As Color = Color.Orange

    ''' <summary>
    ''' Each name mirrors the ButtonColor field of the same suffix above. Change both together.
    ''' </summary>
    Public CustomButtonColorRed As String = "Red"
    Public CustomButtonColorOrig As String = "System.Drawing.SystemColors.Control"
    Public CustomButtonColorGreen As String = "LawnGreen"
    Public CustomButtonColorBlue As String = "DodgerBlue"
    Public CustomButtonColorYellow As String = "Yellow"
    Public CustomButtonColorCyan As String = "Cyan"
    Public CustomButtonColorPurple As String = "MediumOrchid"
    Public CustomButtonColorOrange As String = "Orange"

    Public Serial_Polling_State As Boolean = False
    Public Comm_Port_In_Use As Boolean = False
    Public Poll_After_Command As Boolean = False
    Public PollingHexData As String = ""

    Public SaveScript As Boolean = False
    Public SaveScriptCount As Short
    Public ArrayTestScript(,) As String                'Store commands in Script to execute

    ''' <summary>
    ''' VB bounds are upper limits: 25 rows (0 to 24) by 5 columns (0 to 4). One row for each entry
    ''' in Button(24).
    ''' </summary>
    Public ArrayCustomButtons(24, 4) As String              'Custom Buttons Command Storage
    ''' <summary>
    ''' 25 buttons, indexes 0 to 24, matched to the rows of ArrayCustomButtons.
    ''' </summary>
    Public Button(24) As System.Windows.Forms.Button                         'Phone Testing Support for One Button Commands

    Public NV_Selections_Loaded As Boolean = False
    Public StopRowColChecking As Boolean    'Used to terminate row/col

    Public CompareDataLoaded As Boolean     'True when data is loaded into the global arrays. Avoid storing the data again.

    Public CommP2KPtr As Object
    Public CommQCPtr As Object

    Public AnsP2K As Short
    Public AnsQC As Boolean
    Public AnsGeneral As Short

    'If I0 or L0(For FQA), there is no difference in byte count for the Index.
    Public HexIn As String
    Public HexOut As String
    Public FullSendData As String
    Public FullReturnData As String

    Public Compile As CompileType
    Public MA As MAType
    Public SubMA As SubMAType
    Public GridCellArray(, ) As DataGridCellBackcolor

    Public CommMode As CommModeType

    ''' <summary>
    ''' Date.MinValue until it is assigned.
    ''' </summary>
    Public DongleCheckTime As Date
    Public SuspendDongleCheck As Boolean = False
    Public OKToUseUSBwiththisOSVersion As Boolean = False

    Public FlexPath As String
    Public FlexName As String
    Public FlexData(,) As String

    Public RunFromPTE As Boolean = False
    Public RunFromPTENET As Boolean = False          'RCP to Seem
    Public PTEEngine As Object
    Public Found As Short                   'For Comparing Strings

    'Added for Seem to correct disappearing txt bug
    Public RunFromPC As Boolean = False     'Seem running from PC.

    Public IsSystemFontNormal As Boolean
    Public hDC As Integer
    Public SystemFontDPI As Integer
    Public ScaleFactor As Double

    Public FormAboutPtr As New FormAbout
    Public FormSplashPtr As New FormSplash
    Public FormCustomButtonsPtr As New FormCustomButtons
    Public FormGeneralPtr As New FormGeneral
    Public FormCustomButtonsEntryPtr As FormCustomButtonsEntry
    Public FormTestCommandScriptPtr As FormTestCommandScript
    Public FormKeysPtr As FormKeys
    Public FormCameraPtr As FormCamera
    Public FormFactoryInfoPtr As FormFactoryInfo
    Public FormFlashPtr As FormFlash
    Public FormFlexPtr As FormFlex
    Public FormP2KCommandCalcPtr As FormP2KCommandCalc
    Public FormPanicPtr As FormPanic
    Public FormSeemPtr As FormSeem
    Public FormGPSPtr As FormGPS
    Public Form3G_1Ptr As Form3G_1
    Public Form3G_2Ptr As Form3G_2
    Public Form3G_3Ptr As Form3G_3
    Public Form3G_4Ptr As Form3G_4
    Public Form3G_5Ptr As Form3G_5
    Public Form3G_6Ptr As Form3G_6
    Public Form3G_HeaderPtr As Form3G_Header
    Public Form3G_TabPtr As Form3G_Tab
    Public Form3G_TestsPtr As Form3G_Tests
    Public FormCDMA_1Ptr As FormCDMA_1
    Public FormCDMA_2Ptr As FormCDMA_2
    Public FormCDMA_CITPtr As FormCDMA_CIT
    Public FormCDMA_HeaderPtr As FormCDMA_Header
    Public FormCDMA_TabPtr As FormCDMA_Tab
    Public FormCDMA_TestsPtr As FormCDMA_Tests
    Public FormCDMA1X_510x_TabPtr As FormCDMA1X_510x_Tab
    Public FormCDMA1X_6050_TabPtr As FormCDMA1X_6050_Tab
    Public FormCDMA1X_6100_TabPtr As FormCDMA1X_6100_Tab
    Public FormCDMA1X_6300_TabPtr As FormCDMA1X_6300_Tab
    Public FormCDMA1X_6500_TabPtr As FormCDMA1X_6500_Tab
    Public FormCDMA1X_6x50_TabPtr As FormCDMA1X_6x50_Tab
    Public FormCDMA1X_Diag1Ptr As FormCDMA1X_Diag1
    Public FormCDMA1X_Diag2Ptr As FormCDMA1X_Diag2
    Public FormCDMA1X_Diag3Ptr As FormCDMA1X_Diag3
    Public FormCDMA1X_FTM_Tests1Ptr As FormCDMA1X_FTM_Tests1
    Public FormCDMA1X_FTM1Ptr As FormCDMA1X_FTM1
    Public FormCDMA1X_FTM1_6050Ptr As FormCDMA1X_FTM1_6050
    Public FormCDMA1X_FTM2Ptr As FormCDMA1X_FTM2
    Public FormCDMA1X_FTM3Ptr As FormCDMA1X_FTM3
    Public FormCDMA1X_FTM4Ptr As FormCDMA1X_FTM4
    Public FormCDMA1X_FTM5Ptr As FormCDMA1X_FTM5
    Public FormCDMA1X_FTM6Ptr As FormCDMA1X_FTM6
    Public FormCDMA1X_FTM7Ptr As FormCDMA1X_FTM7
    Public FormCDMA1X_HeaderPtr As FormCDMA1X_Header
    Public FormCDMA1X_LoadCAGCPtr As FormCDMA1X_LoadCAGC
    Public FormCDMA1X_P2K_Tests1Ptr As FormCDMA1X_P2K_Tests1
    Public FormCDMA1X_P2K1Ptr As FormCDMA1X_P2K1
    Public FormCDMA1X_P2K2Ptr As FormCDMA1X_P2K2
    Public FormCDMA1X_P2K3Ptr As FormCDMA1X_P2K3
    Public FormCDMA1X_PhoneT_Tests1Ptr As FormCDMA1X_PhoneT_Tests1
    Public FormCDMA1X_PhoneT1Ptr As FormCDMA1X_PhoneT1
    Public FormCDMA1X_PhoneT2Ptr As FormCDMA1X_PhoneT2
    Public FormGSM_1Ptr As FormGSM_1
    Public FormGSM_2Ptr As FormGSM_2
    Public FormGSM_3Ptr As FormGSM_3
    Public FormGSM_CITPtr As FormGSM_CIT
    Public FormGSM_HeaderPtr As FormGSM_Header
    Public FormGSM_TabPtr As FormGSM_Tab
    Public FormGSM_TestsPtr As FormGSM_Tests
    Public FormGSMAMPS_1Ptr As FormGSMAMPS_1
    Public FormGSMAMPS_TabPtr As FormGSMAMPS_Tab
    Public FormTDMA_1Ptr As FormTDMA_1
    Public FormTDMA_2Ptr As FormTDMA_2
    Public FormTDMA_CITPtr As FormTDMA_CIT
    Public FormTDMA_HeaderPtr As FormTDMA_Header
    Public FormTDMA_TabPtr As FormTDMA_Tab
    Public FormTDMA_TestsPtr As FormTDMA_Tests
    Public FormRCUpdatesPtr As New FormRCUpdates

    ''Chi Inv Globals
    'Used in digits calc
    Public ChiinvLookup As New Collections.Hashtable
    ''' <summary>
    ''' Fill ChiinvLookup once, then set this flag so the table is not loaded again.
    ''' </summary>
    Public ChiinvLookupLoaded As Boolean = False

    ''' <summary>
    ''' RegisterWindowMessageA gives the same ID to every process that registers the same string in
    ''' the session, and 0 if it fails. The number can change between sessions, so compare against
    ''' these fields, never a fixed value.
    ''' </summary>
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
    Public WM_PST_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_ARRIVAL")
    Public WM_PST_DISPLAY_PROGRESS As Integer = RegisterWindowMessageA("WM_PST_DISPLAY_PROGRESS")
    Public WM_PST_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_REMOVAL")
    Public WM_GNPO_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_MDMDEVICE_ARRIVAL")
    Public WM_GNPO_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_ARRIVAL")
    Public WM_GNPO_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_REMOVAL")

    ''' <summary>
    ''' Image.FromFile throws if the file is missing, and that happens during module start-up, so
    ''' the first use of any member of this module fails with a TypeInitializationException. The GIF
    ''' stays locked on disk while the image is alive.
    ''' </summary>
    Public ImageRed As System.Drawing.Image = System.Drawing.Image.FromFile(RCAppPath & "\Red.gif")
    Public ImageBlue As System.Drawing.Image = System.Drawing.Image.FromFile(RCAppPath & "\Blue.gif")
    Public ImageGreen As System.Drawing.Image = System.Drawing.Image.FromFile(RCAppPath & "\Green.gif")
    Public ImagePink As System.Drawing.Image = System.Drawing.Image.FromFile(RCAppPath & "\Pink.gif")

    ''' <summary>
    ''' Left as Nothing; GetThumbnailImage does not call the abort callback.
    ''' </summary>
    Public dummyCallBack As System.Drawing.Image.GetThumbnailImageAbort

    'Added for GNPO USB Comm detection
    Public DeviceArrived As Boolean = False
    Public MDMArrived As Boolean = False

#End Region

End Module
