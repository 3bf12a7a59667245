''' <summary>
''' Keys globals (written for this applet after 016_CameraTester's module, with only the names
''' this applet uses).
''' </summary>
Module ModuleGlobalVariables

    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    Public Engine As Object

    ''' <summary>
    ''' Created when the module is first used, so every reference shares this one form instance.
    ''' </summary>
    Public FormMainPtr As New FormMain
    Public KSAppPath As String
    Public KSVersion As String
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
    Public HexIn As String = ""
    Public HexOut As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    Public Found As Integer
    Public MA As MAType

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

    Public ButtonColorRed As Color = Color.Red
    Public ButtonColorOrig As Color = System.Drawing.SystemColors.Control
    Public ButtonColorGreen As Color = Color.LawnGreen

    Public Enum CommModeType As Integer
        GNPOUSB = 2
        TCPIPUSB = 3
        PSTUSB = 5
        PSTTCPIPUSB = 6
        MLINKUSB = 7
        MLINKTCPIPUSB = 8
    End Enum

    Public Enum MAType As Integer
        CDMA = 1
        GSM = 2
        TDMA = 3
        CDMA1X = 4
        i3G = 5
        i3GSM = 6
    End Enum

    'Possible returns from communicating with the phone.
    Public Enum TCStatusP2K As Integer
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9 'Command was successful, but no data returned by the phone.
        TCSuccess_FailBitSet = 10           'Command failed on the phone
    End Enum

    Public Enum TCStatusQC As Integer
        TCSuccess_DataQC = 8
    End Enum

    Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer

End Module
