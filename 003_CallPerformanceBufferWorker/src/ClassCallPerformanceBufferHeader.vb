''' <summary>
''' Five header layouts describe a call performance buffer, each numbered to match a buffer class.
''' Version 2 adds MO and MT attempt and connect counters to version 1. Version 3 adds HWVersion,
''' SerialNumber and lifetime start and end strings, and widens TotalDroppedCalls from Short to
''' Long. Version 4 adds drop counts, in-service and out-of-service counts, time and uptime strings,
''' and RecordMax. Version 5 declares the same fields as version 4.
''' </summary>
Public Class ClassCallPerformanceBufferHeaderV1
    Public MagicHeader As String
    Public SoftwareVersion As String
    ''' <summary>
    ''' Short limits this index and the counters beside it to -32768 through 32767.
    ''' </summary>
    Public CurrentIndex As Short
    Public TotalDroppedCalls As Short
    ''' <summary>
    ''' Built with the header, so LoggedEventCounts is an empty Collection rather than Nothing.
    ''' </summary>
    Public LoggedEventCounts As New Collection
End Class
Public Class ClassCallPerformanceBufferHeaderV2
    Public MagicHeader As String
    Public SoftwareVersion As String
    Public CurrentIndex As Short
    Public TotalDroppedCalls As Short
    Public MOAttempts As Short
    Public MTAttempts As Short
    Public MOConnects As Short
    Public MTConnects As Short
    Public LoggedEventCounts As New Collection
End Class
Public Class ClassCallPerformanceBufferHeaderV3
    Public MagicHeader As String
    Public SoftwareVersion As String
    Public HWVersion As String
    Public SerialNumber As String
    Public LifetimeDurationStart As String
    Public LifetimeDurationEnd As String
    Public CurrentIndex As Short
    ''' <summary>
    ''' This is a Long here but a Short in versions 1 and 2, so a value above 32767 copied into an
    ''' older header overflows.
    ''' </summary>
    Public TotalDroppedCalls As Long
    Public MOAttempts As Short
    Public MTAttempts As Short
    Public MOConnects As Short
    Public MTConnects As Short
    Public LoggedEventCounts As New Collection
End Class
Public Class ClassCallPerformanceBufferHeaderV4
    Public MagicHeader As String
    Public SoftwareVersion As String
    Public HWVersion As String
    Public SerialNumber As String
    Public LifetimeDurationStart As String
    Public LifetimeDurationEnd As String
    Public CurrentIndex As Short
    Public TotalDroppedCalls As Long
    Public MOAttempts As Short
    Public MTAttempts As Short
    Public MOConnects As Short
    Public MTConnects As Short
    Public MTAttemptDropCount As Short
    Public MTConnectDropCount As Short
    Public MOAttemptDropCount As Short
    Public MOConnectDropCount As Short
    Public MOAttemptInserviceCount As Short
    Public MOAttemptOutserviceCount As Short
    ''' <summary>
    ''' Times are kept as strings, and this class does no parsing or checking of them.
    ''' </summary>
    Public CallDropInServiceTime As String
    Public CallDropOutServiceTime As String
    Public InitialUptime As String
    Public LatestUptime As String
    Public CallDropCallType As String
    ''' <summary>
    ''' RecordMax is a String, so numeric use needs an explicit conversion.
    ''' </summary>
    Public RecordMax As String
    Public LoggedEventCounts As New Collection
End Class
Public Class ClassCallPerformanceBufferHeaderV5
    Public MagicHeader As String
    Public SoftwareVersion As String
    Public HWVersion As String
    Public SerialNumber As String
    Public LifetimeDurationStart As String
    Public LifetimeDurationEnd As String
    Public CurrentIndex As Short
    Public TotalDroppedCalls As Long
    Public MOAttempts As Short
    Public MTAttempts As Short
    Public MOConnects As Short
    Public MTConnects As Short
    Public MTAttemptDropCount As Short
    Public MTConnectDropCount As Short
    Public MOAttemptDropCount As Short
    Public MOConnectDropCount As Short
    Public MOAttemptInserviceCount As Short
    Public MOAttemptOutserviceCount As Short
    Public CallDropInServiceTime As String
    Public CallDropOutServiceTime As String
    Public InitialUptime As String
    Public LatestUptime As String
    Public CallDropCallType As String
    Public RecordMax As String
    Public LoggedEventCounts As New Collection
End Class
