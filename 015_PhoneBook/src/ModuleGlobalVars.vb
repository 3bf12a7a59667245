Module ModuleGlobalVars

#Region "DataStructures and Variables"

    Public FormMainPtr As New FormMain

    ''' <summary>
    ''' Late-bound, so member calls are resolved only at run time.
    ''' </summary>
    Public Engine As Object        ' DLL pointer
    Public PBAppPath As String ' location of calling console app
    Public PBVersion As String

#End Region

#Region "Global Enums"

    ''' <summary>
    ''' Negative codes are failures and zero or positive codes report success; 4, 5 and 7 are not
    ''' defined.
    ''' </summary>
    Enum TCStatusP2K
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

    Enum CommModeType
        ''' <summary>
        ''' Later members count up from here: USB is 2, TCPIPUSB 3, TCPIP 4, PSTUSB 5, so reordering
        ''' changes their values.
        ''' </summary>
        RS232 = 1
        USB
        TCPIPUSB
        TCPIP
        PSTUSB
    End Enum

#End Region

    'Used to return responses tolast comm operation
    Public IntResponse As Integer

    'Flag used to turn off row/col checking when in debug mode
    Public StopRowColChecking As Boolean

    'For calibration run time
    Public RunAs As String

    'Pointer to 923 COMM VB DLL
    Public CommP2KPtr As Object

    'Timeout specified in comm cmd (specified in seconds)
    Public CmdTimeout As Single

    'For receiving SA and DA data
    Public AnsGeneral, AnsP2K As Short
    Public AnsQC As Boolean

    'Calibration message passed in
    Public CM As String

    'For DLL calls
    Public HexIn As String = ""    'Hexadecimal values (entered by operator)
    Public HexOut As String = "" 'Hexadecimal values (output generated from command)
    Public FullSendData As String = ""
    Public FullReturnData As String = ""

    'Phone Ports info
    Public CommPort As Short
    Public BaudRate As Integer
    Public CommMode As CommModeType

    'For phonebook feature
    Public Structure PhoneBookItem
        Dim Location As String
        Dim Name As String
        Dim Number As String
        Dim Type As String
    End Structure
    ''' <summary>
    ''' Bounds are inclusive upper indices, so this holds 5 rows by 2 columns (0 to 4, 0 to 1).
    ''' </summary>
    Public PhoneBookArray(4, 1) As String
    Public WriteToWindow As Boolean = True
    Public DisableResultsDisplay As Boolean = False
    Public Found As Integer

End Module
