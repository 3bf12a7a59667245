Module ModuleGlobalVariables

    'Global Variable Declarations
    Public EMAILNOTIFIER
    ''' <summary>
    ''' Members declared without As are Object and used by late binding.
    ''' </summary>
    Public ERR_HANDLER
    Public Engine
    Public Utilities

    Public CPBAppPath As String
    Public CPBVersion As String
    Public Const TAB As Char = Chr(9)
    Public Const CRLF As String = vbCrLf
    Public Const SEPERATOR As Char = "Û"c
    ''' <summary>
    ''' PrintStatus reaches txtStatus through this late-bound object. Until it is set, those writes
    ''' fail and are swallowed.
    ''' </summary>
    Public StatusBoxPtr
    Public IntResponse As Integer

    Public CommP2KPtr
    Public FSACCmdTimeout As Single = 600
    Public OldTimeout As Single = 0


#Region "Global Command Variables"
    Public CmdTimeout As Single 'Global variable used for adjusting timeouts without having to send timeout in a call to sendcommand.
    Public AnsGeneral As Short
    Public CM As String
    Public CommPort As Short
    Public BaudRate As Integer
    Public RunAs As String
    Public CmdFormat As String
#End Region

    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    Public Poll_After_Command As Boolean = False
    Public PollingHexData As String = ""
    Public Serial_Polling_State As Boolean = False
    Public Comm_Port_In_Use As Boolean = False
    Public DisableResultsDisplay As Boolean = False

    ''' <summary>
    ''' These are initial sizes only. SendToBRPC ReDims both buffers, so they hold whatever the last
    ''' exchange left.
    ''' </summary>
    Public TxData(14) As Byte
    Public RxData(0) As Byte
#Region "Global SL2000 variables."

    'MULTI-PLATFORM CONSTS
    Public Enum CommModeType
        ''' <summary>
        ''' Numbering starts at 1, so an unassigned CommMode (0) matches no member.
        ''' </summary>
        RS232 = 1               'serial
        GNPOUSB = 2             'USB
        TCPIPUSB = 3            'Ethernet emulation over USB
        TCPIP = 4               'Ethernet
        PSTUSB = 5              'PST supplied device specific USB driver 
        PSTTCPIPUSB = 6         'PST supplied Ethernet over USB driver
        MLINKUSB = 7            'National supplied device specific USB driver
        MLINKTCPIPUSB = 8       'National supplied Ethernet over USB driver
    End Enum
    Public HexIn As String = ""
    Public HexOut As String = ""
    Public CommMode As CommModeType

    Public AnsP2K As Integer
    Public PreOption As String

    'P2K Defined Error Types 
    Public Enum TCStatusP2K
        'Below are global small char defines 
        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        Fail_NoOKResponse = -5
        Fail_NotEnoughReturnData = -6
        Fail_SequenceTagMismatch = -7
        UnknownErrorP2K = -999              'Bad Parameters being passed into a function most likely cause or a coding error
        ''' <summary>
        ''' Zero separates the negative failure codes from the positive pass and success codes.
        ''' </summary>
        NoErrorP2K = 0
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9
        TCSuccess_FailBitSet = 10
    End Enum

    Public FileVersion As Integer


#End Region

#Region "Constants for Find/findnext fns"
    Public Found As Integer

#End Region

    Public CurrentFileIndex As Integer


#Region "Menu Permissions"
    Public ShowUserFile As Boolean = False

#End Region
End Module
