Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Module ModuleGlobalVariables

    'SEE P2K COMMAND LINE INTERFACE.PPT FOR ALL ENUMERATIONS
    Public Enum CommModeType As Integer
        RS232 = 1 ' use for either RS232 or simulator 
        GNPOUSB = 2 ' use for data ports on phone
        TCPIPUSB = 3 ' use for Torisan card or Nextel tcpip data card
        TCPIP = 4 ' use for TCPIP if ever needed
        PSTUSB = 5 ' use for pst support
        PSTTCPIPUSB = 6 ' use for pst tcpip support
        MLINKUSB = 7 ' use for pst support
        MLINKTCPIPUSB = 8 ' use for pst tcpip support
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
    ''' Failures are negative. CommP2K treats only TCSuccess_NoDataP2K and TCSuccess_DataP2K as a
    ''' pass.
    ''' </summary>
    Public Enum TCStatusP2K As Integer

        'ERRORS
        'this enumerator must match the ENUMERATION FILE in Dordario\Utilities
        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4 'A COMMAND HAS FAILED VALIDATION
        UnknownErrorP2K = -999 ' always last error check

        'SUCCESS
        NoErrorP2K = 0
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3
        TCSuccess_NoDataP2K = 6 ' command succeeded and no return data to parse is expected
        TCSuccess_DataP2K = 8 ' command succeeded and return data is expected

    End Enum

    Public Const CRLF = ChrW(13) & ChrW(10)
    Public Const TAB As Char = ChrW(9)
    Public Const SEPERATOR As Char = "Û"

    '****************************************************************
    '* Global variables used by CallBack function in Frm           *
    '* and ClassC64                                     *
    '****************************************************************
    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    Public Engine As Object
    Public Utilities As Object
    ''' <summary>
    ''' Created when the module is first used. All local status text goes to its txtStatus box.
    ''' </summary>
    Public FormMainPtr As New FormMain
    Public AppPath As String
    Public Version As String
    Public MaskLookupCollection As Collection
    Public IntResponse As Integer


    ''' <summary>
    ''' Late bound under Option Strict Off, so a wrong member name or argument only fails at run
    ''' time.
    ''' </summary>
    Public CommP2KPtr As Object

    ''' <summary>
    ''' The default timeout that CommP2K restores after the 1200-second FSAC case.
    ''' </summary>
    Public CmdTimeout As Single = 30 '30 seconds for normal command to finish
    Public Found As Integer

    Public ButtonColorOrig As Color = System.Drawing.SystemColors.Control
    Public ButtonColorGreen As Color = Color.LawnGreen

    ''' <summary>
    ''' "RADIOCOMM" sends status to the engine and prints the sent and returned data. Any other
    ''' value uses the local status box.
    ''' </summary>
    Public RunAs As String

    Public MA As MAType

    Public CommMode As CommModeType

    Public AnsP2K As Integer
    ''' <summary>
    ''' Holds the results of USB_Shutdown and SetCommMode in SetupUSBMode.
    ''' </summary>
    Public AnsGeneral As Short

    ''' <summary>
    ''' Inside CommP2K, the ByRef parameters named HexIn and HexOut hide these two. FullSendData and
    ''' FullReturnData below are the globals that CommP2K clears and fills.
    ''' </summary>
    Public HexIn As String = ""
    Public HexOut As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    '****************************************************************
    '* Start codes for Super Winplex Monitor callback functions     *
    '****************************************************************
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer = CInt(RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL"))
    Public WM_PST_DEVICE_ARRIVAL As Integer = CInt(RegisterWindowMessageA("WM_PST_DEVICE_ARRIVAL"))
    Public WM_PST_DEVICE_REMOVAL As Integer = CInt(RegisterWindowMessageA("WM_PST_DEVICE_REMOVAL"))

    Public WM_GNPO_MDMDEVICE_ARRIVAL As Integer = CInt(RegisterWindowMessageA("WM_GNPO_MDMDEVICE_ARRIVAL"))
    Public WM_GNPO_DEVICE_ARRIVAL As Integer = CInt(RegisterWindowMessageA("WM_GNPO_DEVICE_ARRIVAL"))
    Public WM_GNPO_BLAN_DEVICE_CONNECT As Integer = CInt(RegisterWindowMessageA("WM_GNPO_BLAN_DEVICE_CONNECT"))
    Public WM_PST_BLAN_DEVICE_ENUMERATION As Integer = CInt(RegisterWindowMessageA("WM_PST_BLAN_DEVICE_ENUMERATION"))
    Public WM_GNPO_DEVICE_REMOVAL As Integer = CInt(RegisterWindowMessageA("WM_GNPO_DEVICE_REMOVAL"))

    Public WM_MLINK_MDMDEVICE_ARRIVAL As Integer = CInt(RegisterWindowMessageA("WM_MLINK_MDMDEVICE_ARRIVAL"))
    Public WM_MLINK_DEVICE_ARRIVAL As Integer = CInt(RegisterWindowMessageA("WM_MLINK_DEVICE_ARRIVAL"))
    Public WM_MLINK_BLAN_DEVICE_CONNECT As Integer = CInt(RegisterWindowMessageA("WM_MLINK_BLAN_DEVICE_CONNECT"))
    Public WM_MLINK_DEVICE_REMOVAL As Integer = CInt(RegisterWindowMessageA("WM_MLINK_DEVICE_REMOVAL"))


    Public Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Int32

    '****************************************************************
    '* Variables used by SCREEN FORMS                               *
    '****************************************************************

    'ASSUMPTION - IF THE BITMAPS DONT CHANGE DURING RUN TIME, THEN
    'USE GLOBAL VARIABLES TO HOLD THEM

    Public ImageRed As Image
    Public ImageBlue As Image
    Public ImageGreen As Image
    Public ImagePink As Image
    Public ImageYellow As Image

    Public dummyCallBack As System.Drawing.Image.GetThumbnailImageAbort

    Public Listener As TcpListener
    Public CliConnect As TcpClient
    Public CliStream As NetworkStream

    Public SocketThreadClassPointer As ClassTorlalioInterface
    Public SocketThread As System.Threading.Thread


End Module
