' Written for this build: the part shipped without this module. It holds the globals, enums and
' message ids that the part's files use, shaped like the sibling applets' modules of this name.
Module ModuleGlobalVariables

    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    Public Engine As Object
    Public Utilities As Object

    Public FormMainPtr As New FormMain
    Public FIAppPath As String
    Public FIVersion As String
    Public IntResponse As Integer
    Public RunAs As String
    Public CommP2KPtr As Object
    Public CommQCPtr As Object
    Public CmdTimeout As Single = 30
    Public AnsGeneral As Short
    Public CmdFormat As String
    Public CommMode As CommModeType
    Public AnsP2K As Integer
    Public AnsQC As Boolean
    Public HexOut As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    Public MA As MAType
    Public SubMA As SubMAType
    Public Found As Integer

    'Define Plug and Play windows messages.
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

    'Code for creating thumnail
    Public ImageRed As Drawing.Image
    Public ImageBlue As Drawing.Image
    Public ImageGreen As Drawing.Image
    Public ImagePink As Drawing.Image
    Public ImageYellow As Drawing.Image
    Public dummyCallBack As System.Drawing.Image.GetThumbnailImageAbort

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

    Public Enum TCStatusQC As Integer
        SerialPortNotOpenQC = -1
        Fail_SendSerialQC = -2
        Fail_ReceiveSerialQC = -3
        Fail_ValidateCmdQC = -4
        UnknownErrorQC = -999
        NoErrorQC = 0
        GenericSuccessQC = 1
        Pass_SendSerialQC = 2
        Pass_ReceiveSerialQC = 3
        TCSuccess_DataQC = 8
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

    Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer

End Module
