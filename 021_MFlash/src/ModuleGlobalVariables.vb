Imports System.Runtime.InteropServices
Imports System.IO

''' <summary>
''' Holds the program-wide state shared by the forms, worker threads and helper modules. This covers
''' late-bound helper objects, form instances, thread handles, flags, numeric codes and token names,
''' plus native entry points in M-FlashAPI.dll and user32.dll. Module fields are initialized in
''' declaration order when the module is first touched. As a result, the API version buffer exists
''' before the main form is built, and both window messages are registered at that moment. Several
''' fields are preallocated space-filled strings that the native calls below write into in place, so
''' each buffer's length caps what a call can return.
''' </summary>
Module ModuleGlobalVariables

    ' Used to Notify (i.e., error reporting emailer)
    Public EmailNotifierPtr As Object
    ''' <summary>
    ''' Both handles are filled by InitializeObjects and stay Nothing if loading fails; ErrorHandler
    ''' checks ErrorHandlerPtr before using it.
    ''' </summary>
    Public ErrorHandlerPtr As Object
    ''' <summary>
    ''' Set to True once the notifier has been attached to the error handler, so that step is not
    ''' repeated.
    ''' </summary>
    Public ErrorHandlerEmailSetup As Boolean = False
    Public Const RecipientList As String = "user01,user02"

    ' Global form pointers (i.e. FormMFlashPtr)
    Public MFlashAPIVersion As String = New String(" "c, 64) ' buffer the API writes its version into; set before the form below is made
    ''' <summary>
    ''' Each form is built once as a shared instance during module initialization, so touching any
    ''' member of this module also constructs both forms.
    ''' </summary>
    Public FormMFlashPtr As New FormMFlash
    Public FormImageSelectPtr As New FormImageSelect

    ' ---------------------------------------------------------------------
    ' Global variables for other utilities (i.e., used by different forms etc...
    Public MF_TREE_STR As String
    Public MF_TREE_LEVEL As Integer

    ''' <summary>
    ''' Starts at 0, the value of MF_TV_STATE_INIT; the MF_TV_STATE_ codes are the plain Integers 0
    ''' to 3 with no enum limiting the range.
    ''' </summary>
    Public MF_TREE_VIEW_STATE As Integer
    Public Const MF_TV_STATE_INIT As Integer = 0
    Public Const MF_TV_STATE_PARENT As Integer = 1
    Public Const MF_TV_STATE_CHILD As Integer = 2
    Public Const MF_TV_STATE_END As Integer = 3
    ' ----------------------------------------------------------------------

    ' Used for M_FlashGetDevTranspInfo call
    Public DeviceInfo As String = New String(" "c, 8193)
    ' Used for M_FlashGetFlashFileInfo call
    Public FlashFileInf As New String(" "c, 4096 + 1)

    ' Used for M_FlashGetDeviceConfig call
    Public DeviceConfig As String = New String(" "c, 8193)
    ' Used for general purpose
    Public ScrapBuf As String = New String(" "c, 65537)

    ' Worker thread objects and their start delegates
    Public FileProcThread As System.Threading.Thread
    Public DeviceInfoThread As System.Threading.Thread
    Public FileProcThreadStart As Threading.ThreadStart
    Public DeviceInfoThreadStart As Threading.ThreadStart

    Public GetDevInfoFlag As Boolean = False
    Public RequestingDevInfo As Boolean = False

    Public ImageSelDialog As FormImageSelect
    Public Image1Name As String
    Public Image2Name As String

    Public AppRunning As Boolean
    Public AppThrdFlag As Boolean = False
    ''' <summary>
    ''' Starts at 0, the value of STATUS_IDLE; the STATUS_ codes are the four distinct Integers 0 to
    ''' 3.
    ''' </summary>
    Public StatusFlag As Integer
    Public SwitchFlag As Boolean = False

    Public Const STATUS_IDLE As Integer = 0
    Public Const STATUS_FLASH As Integer = 1
    Public Const STATUS_DEVICE As Integer = 2
    Public Const STATUS_SWITCH As Integer = 3

    Public CommandArgs As Array
    Public AllDeviceList As String
    Public FlashFile As String
    Public FlashOptions As String
    Public Const CMD_LINE_DISABLE As Integer = 0
    Public Const CMD_LINE_INIT As Integer = 1
    Public Const CMD_LINE_FILE As Integer = 2
    Public Const CMD_LINE_DEVICE As Integer = 3
    Public Const CMD_LINE_FLASH As Integer = 4

    ''' <summary>
    ''' Starts at 0, the value of CMD_LINE_DISABLE.
    ''' </summary>
    Public CmdLineMode As Integer = 0

    Public flashFail As Boolean = False
    Public flashReason As String
    Public eraseCounter As Integer = 0

    Public autoClose As Boolean = False
    Public noDialog As Boolean = False
    Public mFlashOpts As Int64 = 0

    Public Const MFLASH_NO_ERR As Integer = 0
    Public Const DEVICE_ID_FLASH As Integer = 15
    Public Const DEVICE_ID_TSTCMD As Integer = 8

    Public Const MFF_STATUS_NORMAL As Integer = 0
    Public Const MFF_STATUS_ERROR As Integer = 1
    Public Const MFF_STATUS_WARNING As Integer = 2
    Public Const MFF_STATUS_FLASHING As Integer = 3
    Public Const MFF_STATUS_CLEAR As Integer = 10

    ''' <summary>
    ''' The option values 1, 2, 4 and 8 are separate bits, so they combine with Or. Disabling
    ''' checksums and restarts gives 1 Or 4 = 5, and 0 means no option is set.
    ''' </summary>
    Public Const MFF_OPTIONS_DEFAULT As Integer = 0
    Public Const MFF_OPTIONS_DISABLE_CHECKSUM As Integer = 1
    Public Const MFF_OPTIONS_DISABLE_WIN_MSG As Integer = 2
    Public Const MFF_OPTIONS_DISABLE_RESTART As Integer = 4
    Public Const MFF_OPTIONS_DISABLE_WARNINGS As Integer = 8

    Public imageList1 As ImageList

    ' TIME OUT LIMITS (values should be in milliseconds)
    Public MaxEnumTimeout As Integer = 10000

    ' File check return value
    Public checkFile As String = "Valid"

    ' Device Info component token strings
    Public Const NO_DEVICES As String = "NO_DEVICES"
    ''' <summary>
    ''' These are key names fit for GetTokenValue's field argument, which matches them after
    ''' trimming and without regard to case.
    ''' </summary>
    Public Const DEVICE_ID As String = "DEVID"
    Public Const DEVICE_TYPE As String = "DEVTYPE"
    Public Const DEV_PROD_DESC As String = "DEVPRODSTRDESC"
    Public Const DEV_TRANSPORT As String = "DEVTRANSP"
    Public Const DEV_PROTOCOL As String = "DEVPROTCL"
    Public Const DEV_HAB As String = "DEVHAB"
    Public Const DEV_HW_VERS As String = "DEVHWVERS"
    Public Const DEV_BP_SW_VERS As String = "DEVBPSWVERS"
    Public Const DEV_AP_SW_VERS As String = "DEVAPSWVERS"
    Public Const DEV_BOOTLOADER As String = "DEVBOOTLDR"
    Public Const DEV_SERIALNUM As String = "DEVSN"
    Public Const DEV_FLEX As String = "DEVFLEX"
    Public Const MFLASH_STATUS As String = "MFLASH_STATUS"
    Public Const MFLASH_ERROR As String = "MFLASH_ERROR"
    Public Const MFLASH_WARNING As String = "MFLASH_WARNING"
    Public Const MFLASH_PROG As String = "MFLASH_PROG"

    Public Const MFLASH_VERSION_STATUS As String = "PRELIMIARY"

    Public devInfoCmp As String

    ' New line chars used in text information Boxes
    Public Const NEWLINE As String = vbNewLine

    ''' <summary>
    ''' Every M-FlashAPI import sets ExactSpelling, so each entry point must match the export name
    ''' exactly with no A or W suffix search. Each also uses ANSI strings and sets SetLastError,
    ''' which lets Marshal.GetLastWin32Error read the native error code after a call. VBByRefStr
    ''' passes a String by reference as a writable ANSI buffer, and its contents are copied back
    ''' into the String when the call returns.
    ''' </summary>
    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetVersion", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashGetVersion(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef strVers As String) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashInitFlashFiles", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashInitFiles(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef strName As String, ByVal fileIndex As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashClose", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashClose() As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashInit", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashInit() As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashSetOptions", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashSetOptions(ByVal mfOpts As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetFlashFileInfo", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashFileInfo(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef FlashInfo As String, ByVal fIndex As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetDevTranspInfo", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashGetDevTranspInfo(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef DevString As String) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetDeviceConfig", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashGetDevConfig(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef DevString As String, ByVal devID As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashStartFlash", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashStartFlash(ByVal devId As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetFlashStatus", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashGetFlashStatus(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef retBuf As String, ByVal devId As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetCodeGroupStats", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashGetCodeGroupStats(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef retBuf As String, ByVal fIndex As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetErrStr", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashGetErrStr(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef retBuf As String, ByVal errCode As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetFlashData", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
        Public Function MFlashGetFlashData(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef dataOut As String, ByVal codeGroup As Integer, ByVal startAddr As Integer, ByVal endAddr As Integer, _
                                             ByVal datMode As Integer, ByVal devId1 As Integer, ByVal devLoc As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashInitDevMode", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Public Function MFlashInitDevs(ByVal devId As Integer) As Integer
    End Function

    ''' <summary>
    ''' time is a ByRef Integer, marshaled as a pointer through which the native side writes its
    ''' result.
    ''' </summary>
    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashGetFlashTime", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Public Function MFlashGetFlashTime(ByVal devId As Integer, ByRef time As Integer) As Integer
    End Function

    <DllImport("M-FlashAPI.dll", EntryPoint:="M_FlashSetLoggerState", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Public Function MFlashSetLogger(ByVal state As Integer) As Integer
    End Function

    ''' <summary>
    ''' Returns the same message ID to every process that registers the same name, and 0 on failure.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="RegisterWindowMessageA", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Public Function RegisterWindowMessageA(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpString As String) As Integer
    End Function

    ''' <summary>
    ''' Registered during module initialization; a string literal passed ByRef is copied into a
    ''' temporary, so the literal itself cannot be changed.
    ''' </summary>
    Public WM_MFLASH_STATUS_UPDATE As Integer = RegisterWindowMessageA("WM_MFLASH_STATUS_UPDATE")
    Public WM_MLINK_TEST_CMD_READY As Integer = RegisterWindowMessageA("WM_MLINK_TEST_CMD_READY")

    ''' <summary>
    ''' Application.StartupPath has no trailing separator, so LoadDll inserts a backslash before the
    ''' DLL name.
    ''' </summary>
    Public MFlashAppPath As String = Application.StartupPath
    ''' <summary>
    ''' Written by LoadDll on each call, so it reflects only the latest load.
    ''' </summary>
    Public VBNetDll As Boolean
    ''' <summary>
    ''' Read by LoadDll's COM fallback: False selects GetObject and True selects CreateObject; it
    ''' starts False.
    ''' </summary>
    Public NewInstance As Boolean
    ''' <summary>
    ''' Sent to the error handler as AppVersion, and Nothing until assigned.
    ''' </summary>
    Public MFlashVersion As String
    Public MFlashFormValid As Boolean = False

    Public MSJSharpRedistFound As Boolean = False


End Module
