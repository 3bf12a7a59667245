' Declares process-wide shared state for serial command exchange: a completion-status enum,
' transmit and receive byte buffers, send and return strings, two timeouts and polling flags.
Option Explicit On
Imports System
Module ModuleGlobalVars
Public RunAs As String

Public CommP2KPtr As Object

'Transaction Completion Status Codes for current command
Public Enum TCStatusP2K As Integer
    ''' <summary>
    ''' Every failure member is negative, with UnknownErrorP2K set far apart at -999.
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
    TCSuccess_DataPresentBitNotSet = 9
    TCSuccess_FailBitSet = 10
End Enum

Public StatusBoxPtr As Object

''' <summary>
''' A VB array bound is the upper index, so this holds 15 bytes, indices 0 to 14.
''' </summary>
Public TxData(14) As Byte
''' <summary>
''' Starts with a single element, index 0.
''' </summary>
Public RxData(0) As Byte

Public IntResponse As Integer

Public AnsP2K As Integer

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
Public OldTimeout As Single = 0

End Module
