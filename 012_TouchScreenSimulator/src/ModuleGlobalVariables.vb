' Written for this build: the part shipped without this module. It holds the globals the part's
' files use, shaped like the sibling applets' modules of this name (this form has no WndProc, so
' no window message ids).
Module ModuleGlobalVariables

    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    Public Engine As Object
    Public Utilities As Object

    Public FormMainPtr As New FormMain
    Public TSSAppPath As String
    Public TSSVersion As String
    Public IntResponse As Integer
    Public RunAs As String
    Public CommP2KPtr As Object
    Public CommQCPtr As Object
    Public AnsP2K As Integer
    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    Public Found As Integer

    'Code for creating thumnail
    Public ImageRed As Drawing.Image
    Public ImageBlue As Drawing.Image
    Public ImageGreen As Drawing.Image
    Public ImagePink As Drawing.Image
    Public ImageYellow As Drawing.Image
    Public dummyCallBack As System.Drawing.Image.GetThumbnailImageAbort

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

End Module
