Module ModuleGlobalVariables
    '****************************
    '*  Purpose - Declare global variables, enums, and constants
    '*  Audience - P-Force Software Development
    '*  Platform - P-Force Console Application (PFSC.EXE)
    '*  Certification Level Ie Personal/Professional  - Enterprise
    '****************************
    '*     Change Log
    '*     2000-10-01 Added Logging and Error Handling
    '*     2000-11-02 Added dummycallback for thumbnail
    '*     2000-11-24 Added Enums for Net, and socket  calls
    '       2001-01-29 revised for Pforce 2.0 engine
    '       2001-09-12 added SBCM in engine settings
    '****************************


    '****************************
    '* Purpose - Define enumerated values for Communication Status
    '****************************
    Enum TCStatusP2K
        ''' <summary>
        ''' Failure codes are all negative and success codes zero or positive. Keep new codes on the
        ''' matching side so a sign test still separates them.
        ''' </summary>
        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        UnknownErrorP2K = -999
        NoErrorP2K = 0
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
    End Enum

    '****************************
    '*  Purpose - declare global constants
    '****************************
    Public Const CRLF As String = vbCrLf
    Public Const TAB As Char = Chr(9)
    ''' <summary>
    ''' ChrW takes a Unicode code point, so this character does not depend on the system code page.
    ''' </summary>
    Public Const SEPERATOR As Char = ChrW(219)

    '*********************************
    '* Purpose - declare global variables
    '*********************************

    Public EMAILNOTIFIER ' : application-level object
    ''' <summary>
    ''' Declared without a type, these are Object and bound late.
    ''' </summary>
    Public ERR_HANDLER ' : application-level object
    Public Engine ' : application-level object
    Public Utilities ' : application-level object
    ''' <summary>
    ''' As New builds this form while the module initializes, so first touching any module member
    ''' constructs it.
    ''' </summary>
    Public FormMainPtr As New FormMain 'Public global pointer variable set at load time to allow functions to appear to be members of the main form
    Public SBCMAppPath As String
    Public SBCMVersion As String
    Public IntResponse As Integer ' : Gloabl Communication Return variable (TC return of PST status)
    Public CommP2KPtr
    Public CmdTimeout As Single 'Used to set command timeouts globally
    Public AnsGeneral As Short ' : Main P2K SCM Commands for Answers
    Public CM As String
    Public CommPort As Short ' : Communication Port
    Public BaudRate As Integer ' : Baud Rate
    Public RunAs As String ' : Mode to run in
    Public CmdFormat As String ' : Type of Command P2K,etc
    ''' <summary>
    ''' Holds 8 until code assigns another length.
    ''' </summary>
    Public ExpectedAnswer As Integer = 8 ' : Expected Length of Bytes
    Public CommMode As CommModeType ' : Running in RS232 , PSTUSB, P2KTCPIP, P2KPSTTCPIPUSB or P2KPSTMLINKUSB Mode
    Public AnsP2K As Short ' : Main P2K SCM Commands for Answers
    Public HexIn As String = ""
    Public HexOut As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""

    ''' <summary>
    ''' Values start at 1, so an unset CommMode stays 0 and matches no member.
    ''' </summary>
    Enum CommModeType
        RS232 = 1
        GNPOUSB = 2
        TCPIPUSB = 3
        TCPIP = 4
        PSTUSB = 5
        PSTTCPIPUSB = 6
        MLINKUSB = 7
        MLINKTCPIPUSB = 8
    End Enum

    Public ButtonColorRed As Color = Color.Red
    ''' <summary>
    ''' Follows the Windows theme colour and restores a button's default look.
    ''' </summary>
    Public ButtonColorOrig As Color = System.Drawing.SystemColors.Control
    Public ButtonColorGreen As Color = Color.LawnGreen
    Public ButtonColorBlue As Color = Color.DodgerBlue
    Public ButtonColorYellow As Color = Color.Yellow
    Public ButtonColorCyan As Color = Color.Cyan
    Public ButtonColorPurple As Color = Color.MediumOrchid
    Public ButtonColorOrange As Color = Color.Orange

    Public DisableResultsDisplay As Boolean = False 'Disables Display output and intermediate results


    '****************************
    'PST SPECIFIC
    '****************************
    Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer
    'Used to customize turbocommunication specific messages for listing for device discovery in D3
    Public Found As Integer
    ''' <summary>
    ''' RegisterWindowMessageA runs once when the module is first used. It returns the same ID for
    ''' the same string in every process of the session, so the names must match the sender's
    ''' exactly. Zero means registration failed.
    ''' </summary>
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
    Public WM_PST_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_ARRIVAL")
    Public WM_PST_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_REMOVAL")
    Public WM_GNPO_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_MDMDEVICE_ARRIVAL")
    Public WM_GNPO_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_ARRIVAL")
    Public WM_GNPO_BLAN_DEVICE_CONNECT As Integer = RegisterWindowMessageA("WM_GNPO_BLAN_DEVICE_CONNECT")
    Public WM_PST_BLAN_DEVICE_ENUMERATION As Integer = RegisterWindowMessageA("WM_PST_BLAN_DEVICE_ENUMERATION")
    Public WM_GNPO_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_REMOVAL")

    Public WM_MLINK_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_MLINK_MDMDEVICE_ARRIVAL")
    Public WM_MLINK_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_MLINK_DEVICE_ARRIVAL")
    Public WM_MLINK_BLAN_DEVICE_CONNECT As Integer = RegisterWindowMessageA("WM_MLINK_BLAN_DEVICE_CONNECT")
    Public WM_MLINK_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_MLINK_DEVICE_REMOVAL")

    '***********************************************************
    'GENERIC KEY IMAGES


    Public ImageRed As Image
    ''' <summary>
    ''' These stay Nothing until assigned.
    ''' </summary>
    Public ImageBlue As Image
    Public ImageGreen As Image
    Public ImagePink As Image
    Public ImageYellow As Image

    'Keep sure to replace dummyCallBack in the following line with
    'your own callback.
    Public dummyCallBack As Image.GetThumbnailImageAbort


    Public StopParsing As Boolean = False
    Public StopDownloading As Boolean = False


End Module
