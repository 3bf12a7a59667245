Module ModuleGlobalVars
    Public Engine As Object
    Public AppPath As String    'Application path
    Public RunAs As String      'Runas profile

    ''' <summary>
    ''' Late-bound: members such as TESTCMD are resolved only at run time, so a wrong name or
    ''' argument count fails when the call runs.
    ''' </summary>
    Public CommP2KPtr As Object    'Pointer to CommP2K functions
    Public Version As String       'Application version

    Public MainFormPtr As MainForm      'Pointer to the main form
    Public AnsP2K As Short              'Answer from P2K
    ''' <summary>
    ''' Inside CommP2K, a ByRef parameter with the same name hides this variable.
    ''' </summary>
    Public HexOut As String = ""        'Answer from P2K as a hex number
    'Communication mode between AtlasReader and CommP2K
    Enum CommModeType
        ''' <summary>
        ''' Numbering starts at 1, so an unset CommMode holds 0, which matches no member.
        ''' </summary>
        RS232 = 1
        GNPOUSB = 2
        TCPIPUSB = 3
        TCPIP = 4
        PSTUSB = 5
        PSTTCPIPUSB = 6
        MLINKUSB = 7
        MLINKTCPIPUSB = 8
    End Enum

    'Answer status from CommP2K
    Enum TCStatusP2K
        'Error codes
        SerialPortNotOpenP2K = -1   'Serial port is not open
        ''' <summary>
        ''' Every failure code is negative and every success code is zero or above, so the sign of
        ''' an answer tells them apart.
        ''' </summary>
        Fail_SendSerialP2K = -2     'Can not send data
        Fail_ReceiveSerialP2K = -3  'Can not receive data
        Fail_ValidateCmdP2K = -4    'Data transmission error
        UnknownErrorP2K = -999      'Unknown Error
        'Success codes
        NoErrorP2K = 0              'No error
        GenericSuccessP2K = 1       'Generic success
        Pass_SendSerialP2K = 2      'Send data successful
        Pass_ReceiveSerialP2K = 3   'Receive data successful
        TCSuccess_NoDataP2K = 6     'Success: Validate and No Answer
        TCSuccess_DataP2K = 8       'Success: Validate and Answer
    End Enum

    'CommP2K return parameters
    Public CommMode As CommModeType

    'CommP2K messages
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
    ''' <summary>
    ''' Windows assigns each ID from its name when this module is first used, and the same string
    ''' gives the same number in every process. Compare messages against these variables, not fixed
    ''' values.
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

    'Images
    Public ImageRed As Drawing.Image
    Public ImageBlue As Drawing.Image
    Public ImageGreen As Drawing.Image
    Public ImagePink As Drawing.Image
    Public ImageYellow As Drawing.Image
    Public dummyCallBack As Drawing.Image.GetThumbnailImageAbort

    'Register window message declaration
    Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer

    'Phone is connected (or not)
    Public PhoneIsConnected As Boolean

End Module
