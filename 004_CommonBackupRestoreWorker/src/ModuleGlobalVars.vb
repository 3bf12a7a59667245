Option Explicit On


'Global variables
Module ModuleGlobalVars

    'UPGRADE_NOTE: IntResponce was upgraded to IntResponse.
    Public IntResponse As Integer
    Public StatusBoxPtr As Object

    Public RunAs As String

    Public CommP2KPtr As Object
    Public AnsP2K As Integer

    ''' <summary>
    ''' Upper bound 14 gives fifteen bytes, indices 0 through 14.
    ''' </summary>
    Public TxData(14) As Byte
    ''' <summary>
    ''' Bound 0 gives a single byte at index 0.
    ''' </summary>
    Public RxData(0) As Byte
    Public HexIn As String = ""
    Public HexOut As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    Public CmdTimeout As Single = 30
    Public FSACCmdTimeout As Single = 600
    Public CmdFormat As String = ""
    Public Poll_After_Command As Boolean = False
    Public PollingHexData As String = ""
    Public Serial_Polling_State As Boolean = False
    Public Comm_Port_In_Use As Boolean = False
    Public OldTimeout As Single = 0.0F

    'Declare-able tele-communications’ status codes for Patriot2000
    '**** These should be used in the place of TCS_STATUS for all comm. to the Patriot2000 ****
    Public Enum TCStatusP2K
        'ERROR CODES
        SerialPortNotOpenP2K = -1
        ''' <summary>
        ''' Every failure code is negative, so any value below zero marks a failure; -999 stands
        ''' apart from the -1 to -7 run.
        ''' </summary>
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        Fail_NoOKResponse = -5
        Fail_NotEnoughReturnData = -6
        Fail_SequenceTagMismatch = -7
        UnknownErrorP2K = -999

        'WARNING CODES
        NoErrorP2K = 0
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3

        'SUCCESS CODES
        TCSuccess_NoDataP2K = 6
        ''' <summary>
        ''' Success codes start at 6; 4, 5 and 7 carry no name.
        ''' </summary>
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9
        TCSuccess_FailBitSet = 10
    End Enum

End Module
