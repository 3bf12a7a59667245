Module ModuleGlobalVariables
    'Module for usage of global variables in P2K project

    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object

    Public Engine As Object

    Public Const CRLF As String = Chr(13) & Chr(10)
    Public Const TAB As Char = Chr(9)
    Public Const SEPERATOR As Char = ChrW(219)

    ''' <summary>
    ''' Declare defaults to ANSI string marshalling, which matches the A entry point.
    ''' </summary>
    Public Declare Function RegisterWindowMessageA Lib "user32" _
(ByVal lpString As String) As Integer

    Public Utilities As Object
    ''' <summary>
    ''' This form is built while the module initializes, before Sub New below fills the message ids,
    ''' so any id read while constructing FormMain is still zero.
    ''' </summary>
    Public FormMainPtr As New FormMain
    Public PBAppPath As String
    Public PBVersion As String
    Public IntResponse As Integer

    Public StopRowColChecking As Boolean
    Public RunAs As String
    Public CommP2KPtr As Object
    Public CmdTimeout As Single

    ''' <summary>
    ''' Numbering starts at 1, so an unset CommMode (0) matches no mode.
    ''' </summary>
    Public Enum CommModeType
        RS232 = 1
        GNPOUSB = 2
        TCPIPUSB = 3
        TCPIP = 4
        PSTUSB = 5
        PSTTCPIPUSB = 6
        MLINKUSB = 7
        MLINKTCPIPUSB = 8
    End Enum

    ''' <summary>
    ''' Every failure value is negative, and success values are zero or above.
    ''' </summary>
    Public Enum TCStatusP2K
        SerialPortNotOpenP2K = -1    'serial port not opened
        Fail_SendSerialP2K = -2    'Could not send data to serial port
        Fail_ReceiveSerialP2K = -3    'Could not get data in serial port
        Fail_ValidateCmdP2K = -4     'Could not match appropriate acknowlegement/command 
        UnknownErrorP2K = -999
        NoErrorP2K = 0
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2    'Sucessfully send data to serial port
        Pass_ReceiveSerialP2K = 3    'Sucessfully get data in serial port
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
    End Enum

    Public CM As String
    Public CommPort As Short
    Public BaudRate As Integer
    Public CommMode As CommModeType

    Public AnsGeneral As Short
    Public AnsP2K As Integer
    Public AnsQC As Boolean

    Public HexIn As String = ""
    Public HexOut As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""

    '---------------------------------------------
    'Added 20 Apr 07
    Public StopPressed As Boolean = False
    ''' <summary>
    ''' Bounds are upper indexes, so this is 5 rows (0 to 4) by 2 columns (0 to 1).
    ''' </summary>
    Public PhoneBookArray(4, 1) As String

    Public WriteToWindow As Boolean = True
    Public DisableResultsDisplay As Boolean = True


    Public Found As Integer

    'Retrieve Phonemodel/Phonebook Locate
    Public PhoneSim As String
    Public PhoneModel As String
    Public PhoneBands As String

    'Generic labels----------------------

    Public Structure PhoneBookItem
        Dim Location As String
        Dim Name As String
        Dim Number As String
        Dim Type As String
    End Structure
    '------------------------------

    Public InProcess As Boolean = False

    'Added 080903 to save new and changed entries------------
    'Added 121503 for Phonebook write enhancement-----
    Public EnhancedPB As Integer

    Public Enhanced As Boolean = False

    Public Unicode As New Collection
    Public PhoneEntry As New Collection
    Public PhoneEntryAscii As New Collection

    ''' <summary>
    ''' As New gives each of the five names its own Collection. Collection indexes start at 1.
    ''' </summary>
    Public index, sub_index, info, type, text As New Collection

    '------------------------------------------------------------------

    'Added 052705 for Dynamic Event Binding
    '----names are actually USB Event Message strings for 6 comm bases
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer
    Public WM_PST_DEVICE_ARRIVAL As Integer
    Public WM_PST_DEVICE_REMOVAL As Integer

    Public WM_GNPO_MDMDEVICE_ARRIVAL As Integer
    Public WM_GNPO_DEVICE_ARRIVAL As Integer
    Public WM_GNPO_BLAN_DEVICE_CONNECT As Integer
    Public WM_PST_BLAN_DEVICE_ENUMERATION As Integer
    Public WM_GNPO_DEVICE_REMOVAL As Integer

    Public WM_MLINK_MDMDEVICE_ARRIVAL As Integer
    Public WM_MLINK_DEVICE_ARRIVAL As Integer
    Public WM_MLINK_BLAN_DEVICE_CONNECT As Integer
    Public WM_MLINK_DEVICE_REMOVAL As Integer

    'Added 090405 for icon color change
    'Red image
    Public ImageRed As System.Drawing.Image     'NOT USED
    'Blue Image
    Public ImageBlue As System.Drawing.Image
    'Green Image
    Public ImageGreen As System.Drawing.Image
    'Pink Image
    Public ImagePink As System.Drawing.Image    'NOT USED
    'Yellow Image
    Public ImageYellow As System.Drawing.Image
    Public dummyCallBack As System.Drawing.Image.GetThumbnailImageAbort

    ''' <summary>
    ''' A Module's Sub New is its shared constructor. It runs once, before the first use of any
    ''' member of this module, so these ids stay zero until then. RegisterWindowMessage gives the
    ''' same id to every process that registers the same name, which lets another process and this
    ''' window agree on them. It returns 0 on failure.
    ''' </summary>
    Sub New()
        WM_PST_MDMDEVICE_ARRIVAL = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
        WM_PST_DEVICE_ARRIVAL = RegisterWindowMessageA("WM_PST_DEVICE_ARRIVAL")
        WM_PST_DEVICE_REMOVAL = RegisterWindowMessageA("WM_PST_DEVICE_REMOVAL")

        WM_GNPO_MDMDEVICE_ARRIVAL = RegisterWindowMessageA("WM_GNPO_MDMDEVICE_ARRIVAL")
        WM_GNPO_DEVICE_ARRIVAL = RegisterWindowMessageA("WM_GNPO_DEVICE_ARRIVAL")
        WM_GNPO_BLAN_DEVICE_CONNECT = RegisterWindowMessageA("WM_GNPO_BLAN_DEVICE_CONNECT")
        WM_PST_BLAN_DEVICE_ENUMERATION = RegisterWindowMessageA("WM_PST_BLAN_DEVICE_ENUMERATION")
        WM_GNPO_DEVICE_REMOVAL = RegisterWindowMessageA("WM_GNPO_DEVICE_REMOVAL")

        WM_MLINK_MDMDEVICE_ARRIVAL = RegisterWindowMessageA("WM_MLINK_MDMDEVICE_ARRIVAL")
        WM_MLINK_DEVICE_ARRIVAL = RegisterWindowMessageA("WM_MLINK_DEVICE_ARRIVAL")
        WM_MLINK_BLAN_DEVICE_CONNECT = RegisterWindowMessageA("WM_MLINK_BLAN_DEVICE_CONNECT")
        WM_MLINK_DEVICE_REMOVAL = RegisterWindowMessageA("WM_MLINK_DEVICE_REMOVAL")
    End Sub
End Module
