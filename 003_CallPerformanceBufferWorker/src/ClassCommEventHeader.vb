''' <summary>
''' Five per-event header layouts for call drop records carry network codes and a timestamp. Version
''' 1 types SecsSince1970 as DateTime and has no CallDuration. Versions 2 to 5 declare identical
''' string fields.
''' </summary>
Public Class ClassCommEventHeaderV1
    ''' <summary>
    ''' The name is spelled CallDropEventId here and CallDropEventID later. Visual Basic names are
    ''' case-insensitive, so late-bound access by name reaches both.
    ''' </summary>
    Public CallDropEventId As String
    Public MCC As String
    Public MNC As String
    Public LAC As String
    Public SecsSince1970 As DateTime
End Class

Public Class ClassCommEventHeaderV2
    Public CallDropEventID As String
    Public MCC As String
    Public MNC As String
    Public LAC As String
    Public SecsSince1970 As String
    Public CallDuration As String
End Class
Public Class ClassCommEventHeaderV3
    Public CallDropEventID As String
    Public MCC As String
    Public MNC As String
    Public LAC As String
    Public SecsSince1970 As String
    Public CallDuration As String
End Class
Public Class ClassCommEventHeaderV4
    Public CallDropEventID As String
    Public MCC As String
    Public MNC As String
    Public LAC As String
    Public SecsSince1970 As String
    Public CallDuration As String
End Class
Public Class ClassCommEventHeaderV5
    Public CallDropEventID As String
    Public MCC As String
    Public MNC As String
    Public LAC As String
    Public SecsSince1970 As String
    Public CallDuration As String
End Class
