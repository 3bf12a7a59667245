''' <summary>
''' Holds a device's description as public strings, with no methods or checks.
''' </summary>
Public Class ClassDeviceInfo
    Public DevBootLoader, DevBPSwVers, DevAPSwVers As String
    Public DevFlex, DevHwVers, DevStrDesc, DevSerNum, DevDevType As String

End Class
