' The globals that FormMain uses, taken from
' 014_CommonBackupRestoreGUI's ModuleGlobalVariables under this applet's names.
Module ModuleGlobalVariables

    Public FormMainPtr As New FormMain
    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    Public Engine As Object

    Public PGUIAppPath As String
    Public PGUIVersion As String

    Public Found As Integer
    Public VBNetDll As Boolean
    Public NewInstance As Boolean
    Public IntResponse As Integer
    Public PanicWorkerPtr As Object

    '--Radio communication parameters
    Public RunAs As String
    Public CommP2KPtr As Object

    '--Enumerations
    Enum MAType
        ''' <summary>
        ''' Numbering starts at 1, so MA and SubMA default to 0, which matches no member until
        ''' assigned.
        ''' </summary>
        CDMA = 1
        GSM = 2
        TDMA = 3
        CDMA1X = 4
        i3G = 5
        i3GSM = 6
    End Enum
    Enum SubMAType
        i510x = 1
        i510x_iden = 2
        i6050 = 3
        i6100 = 4
        i6300 = 5
        i6500 = 6
        i6x50 = 7
        i60xx = 8
        i6800 = 9
        i4G = 10
    End Enum

    Public MA As MAType
    Public SubMA As SubMAType
End Module
