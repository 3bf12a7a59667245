Module ModuleGlobalVariables


    Public Const CRLF As String = Chr(13) + Chr(10)
    Public Const TAB As Char = Chr(9)
    Public Const SEPERATOR As Char = "Û"
    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    Public Engine As Object
    Public Utilities As Object


    Public PassedFailCount As Integer = 0
    ''' <summary>
    ''' Created when the module is first used, so every reference shares this one form instance.
    ''' </summary>
    Public FormMainPtr As New FormMain
    Public CTAppPath As String
    Public CTVersion As String
    Public IntResponse As Integer
    Public RunAs As String
    Public CommP2KPtr As Object
    Public CmdTimeout As Single = 30
    Public AnsGeneral As Short
    Public CM As String
    Public CommPort As Short
    Public BaudRate As Integer
    Public CmdFormat As String
    Public FailCount As Integer
    ''' <summary>
    ''' Left unassigned this is 0, which matches no CommModeType member, because the enum starts at
    ''' 1.
    ''' </summary>
    Public CommMode As CommModeType
    Public AnsP2K As Integer
    Public AnsQC As Boolean
    Public HexIn As String = ""
    Public HexOut As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    ''' <summary>
    ''' Starts at 0, which is outside SubMAType until assigned.
    ''' </summary>
    Public SubMA As SubMAType
    Public Found As Integer


    'Define Plug and Play windows messages.
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
    ''' <summary>
    ''' Windows returns the same ID for a given name in every process that registers it, so handset
    ''' drivers and this tool agree on these values at run time. A failed registration yields 0.
    ''' </summary>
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


    'Code for creating thumnail
    Public ImageRed As Drawing.Image
    Public ImageBlue As Drawing.Image
    Public ImageGreen As Drawing.Image
    Public ImagePink As Drawing.Image
    Public ImageYellow As Drawing.Image
    ''' <summary>
    ''' Image.GetThumbnailImage takes an abort delegate argument. This field is never assigned here,
    ''' so it is passed as Nothing.
    ''' </summary>
    Public dummyCallBack As System.Drawing.Image.GetThumbnailImageAbort

    Public DisableResultsDisplay As Boolean = False

    Public Poll_After_Command As Boolean = False
    Public PollingHexData As String = ""

    Public Serial_Polling_State As Boolean = False


    Public Enum CommModeType As Integer
        RS232 = 1
        GNPOUSB = 2
        TCPIPUSB = 3
        TCPIP = 4
        PSTUSB = 5
        PSTTCPIPUSB = 6
        MLINKUSB = 7
        MLINKTCPIPUSB = 8
    End Enum

    'Possible returns from communicating with the phone.
    Public Enum TCStatusP2K As Integer
        ''' <summary>
        ''' Failures are negative and successes are zero or above, so a sign test separates them.
        ''' New codes should keep to that split.
        ''' </summary>
        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        Fail_NoOKResponse = -5
        Fail_NotEnoughReturnData = -6
        Fail_SequenceTagMismatch = -7
        UnknownErrorP2K = -999
        NoErrorP2K = 0
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9 'Command was successful, but no data returned by the phone.
        TCSuccess_FailBitSet = 10           'Command failed on the phone
    End Enum

    Public Enum SubMAType As Integer
        i510x = 1
        i510x_iden = 2
        i6050 = 3
        i6100 = 4
        i6300 = 5
        i6500 = 6
        i6x50 = 7
    End Enum

    Public Enum MAType As Integer
        CDMA = 1
        GSM = 2
        TDMA = 3
        CDMA1X = 4
        i3G = 5
        i3GSM = 6
    End Enum
    ''' <summary>
    ''' Starts at 0, which is outside MAType until assigned.
    ''' </summary>
    Public MA As MAType

    '''<summary>
    '''The RegisterWindowMessage function defines a new window message that is guaranteed to be unique throughout the system. The message value can be used when sending or posting messages.
    '''</summary>
    '''<param name="lpString">This parameter identifies the message to be registered.</param>
    '''<returns>
    '''If the message is successfully registered, the return value is a message identifier in the range 0xC000 through 0xFFFF.</returns>
    Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer

End Module
