Option Strict Off
Option Explicit On

''' <summary>
''' Layout of the first header version. Several fields described as "Number of" are held as
''' String, not numbers, so they keep the text as read and must be converted before any
''' arithmetic.
''' </summary>
Public Class ClassLJ_CallPerformanceBufferHeaderV1
    Public MagicHeader As String 'Magic number must read 0x98CC384C
    Public SoftwareVersion As String 'The version of the Call performance software
    Public HWVersion As String 'GSM cellphone hardware version
    Public SerialNumber As String 'Serial number of GSM cellphone
    Public LifetimeDurationStart As String 'Timestamp of when the phone was first turned AirplaneModeStart
    Public LifetimeDurationEnd As String 'The number of milliseconds the phone has been taking calls in its lifetime.
    Public CurrentIndex As Short 'Circular buffer index
    Public TotalDroppedCalls As Long 'Number of dropped calls since loaded on phone
    ''' <summary>
    ''' These counters are Short, so each tops out at 32767; TotalDroppedCalls above is the only
    ''' Long count.
    ''' </summary>
    Public MOInserviceAttempts As Short 'Number of Mobile Originated In service Atempts
    Public MOOutserviceAttempts As Short 'Number of Mobile originated Outof service attempts
    Public MOConnects As Short 'Number of Mobile originated Connnected calls
    Public MTAttempts As Short 'Number of Mobile Terminated Attempts
    Public MTConnects As Short 'Number of Mobile Terminated Connnected calls
    Public MOAttemptDropCount As Short 'Number of Dropped Mobile Originated Attempts
    Public MTAttemptDropCount As Short 'Number of Dropped Mobile Terminated Attempts
    Public MOConnectDropCount As Short 'Number of Dropped Mobile Originated Connected Calls
    Public MTConnectDropCount As Short 'Number of Dropped Mobile Terminated Connected Calls
    ''' <summary>
    ''' The call type tallies from here on are Strings, unlike the Short counters above.
    ''' </summary>
    Public CallTypeVoice As String 'Number of Voice Calls
    Public CallTypeCircuitData As String 'Number of Circuit Data Calls
    Public CallTypeFax As String 'Number of Fax Calls
    Public CallTypeMultimedia As String 'Number of Multimedia Calls
    Public CallTypePacketData As String 'Number of Packet Data Calls
    Public CallTypeGPRS As String 'Number of GPRS Calls
    Public MOAttemptInserviceCount As Short 'Number of Mobile Originated In service Attempts Ending in Service
    Public MOAttemptOutserviceCount As Short 'Number of Mobile Originated out of service Attempts Ending outof Service
    Public CallDropInServiceTime As String 'Total Time on calls that Ended in Service
    Public CallDropOutServiceTime As String 'Total Time on calls that Ended outof Service
    Public InitialUptime As String 'Time for first inservice power-up event since running the test case
    Public LatestUptime As String 'Time for latest inservice power-up event since running the test case
    Public CallDropCallType As String 'Type of call which dropped most recently
    Public RecordMax As String ' Max size of record, including header
    Public FileVersion As String ' Record version
    Public CreationDate As String 'Creation date in MSDOS format
    Public GenericVersion As String ' Version
    Public NumMazRecords As String
    Public SizeEachRecord As String ' Size of one record
    ''' <summary>
    ''' Created in the constructor, so it is never Nothing on a new header.
    ''' </summary>
    Public LoggedEventCounts As Collection  'a collection containing the failure codes and the number of each type of failure
    Public Sub New()
        MyBase.New()
        LoggedEventCounts = New Collection
    End Sub
End Class

''' <summary>
''' Second header version. It has every V1 field plus Prefix, the AP, BP and BP flex versions
''' and CumulativeUptime. The two classes share no base type, so a change to a common field must
''' be made in both.
''' </summary>
Public Class ClassLJ_CallPerformanceBufferHeaderV2
    Public Prefix As String ' prefix for the file
    Public MagicHeader As String 'Magic number must read 0x98CC384C
    Public SoftwareVersion As String 'The version of the Call performance software
    Public AP_SoftwareVersion As String 'AP Software  version
    Public BP_SoftwareVersion As String 'BP Software  version
    Public BP_FlexVersion As String 'BP Flex version
    Public HWVersion As String 'GSM cellphone hardware version
    Public SerialNumber As String 'Serial number of GSM cellphone
    Public LifetimeDurationStart As String 'Timestamp of when the phone was first turned AirplaneModeStart
    Public LifetimeDurationEnd As String 'The number of milliseconds the phone has been taking calls in its lifetime.
    Public CurrentIndex As Short 'Circular buffer index
    Public TotalDroppedCalls As Long 'Number of dropped calls since loaded on phone
    Public MOInserviceAttempts As Short 'Number of Mobile Originated In service Atempts
    Public MOOutserviceAttempts As Short 'Number of Mobile originated Outof service attempts
    Public MOConnects As Short 'Number of Mobile originated Connnected calls
    Public MTAttempts As Short 'Number of Mobile Terminated Attempts
    Public MTConnects As Short 'Number of Mobile Terminated Connnected calls
    Public MOAttemptDropCount As Short 'Number of Dropped Mobile Originated Attempts
    Public MTAttemptDropCount As Short 'Number of Dropped Mobile Terminated Attempts
    Public MOConnectDropCount As Short 'Number of Dropped Mobile Originated Connected Calls
    Public MTConnectDropCount As Short 'Number of Dropped Mobile Terminated Connected Calls
    Public CallTypeVoice As String 'Number of Voice Calls
    Public CallTypeCircuitData As String 'Number of Circuit Data Calls
    Public CallTypeFax As String 'Number of Fax Calls
    Public CallTypeMultimedia As String 'Number of Multimedia Calls
    Public CallTypePacketData As String 'Number of Packet Data Calls
    Public CallTypeGPRS As String 'Number of GPRS Calls
    Public MOAttemptInserviceCount As Short 'Number of Mobile Originated In service Attempts Ending in Service
    Public MOAttemptOutserviceCount As Short 'Number of Mobile Originated out of service Attempts Ending outof Service
    Public CallDropInServiceTime As String 'Total Time on calls that Ended in Service
    Public CallDropOutServiceTime As String 'Total Time on calls that Ended outof Service
    Public InitialUptime As String 'Time for first inservice power-up event since running the test case
    Public LatestUptime As String 'Time for latest inservice power-up event since running the test case
    Public CallDropCallType As String 'Type of call which dropped most recently
    Public RecordMax As String ' Max size of record, including header
    Public FileVersion As String ' Record version
    Public CreationDate As String 'Creation date in MSDOS format
    Public CumulativeUptime As String 'Cumulative system uptime
    Public GenericVersion As String ' Version
    Public NumMazRecords As String
    Public SizeEachRecord As String ' Size of one record
    Public LoggedEventCounts As Collection  'a collection containing the failure codes and the number of each type of failure
    Public Sub New()
        MyBase.New()
        LoggedEventCounts = New Collection
    End Sub
End Class

''' <summary>
''' Pairs a V1 header with its event list. Both are created in the constructor, so neither is
''' Nothing on a new buffer.
''' </summary>
Public Class ClassLJ_CallPerformanceBufferV1
    ' holds the entire call performance buffer
    Public LoggedEvents As Collection
    Public Header As ClassLJ_CallPerformanceBufferHeaderV1
    Public fileName As String
    Public Sub New()
        MyBase.New()
        LoggedEvents = New Collection
        Header = New ClassLJ_CallPerformanceBufferHeaderV1 ' the entire call performance buffer includes the header and the log
    End Sub
    ''' <summary>
    ''' Always returns "1", matching the V1 header type this buffer holds.
    ''' </summary>
    Public Function getVersion() As String
        Try
            getVersion = "1"
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            getVersion = ""
        End Try
    End Function
End Class

''' <summary>
''' Same shape as the V1 buffer but typed to the V2 header, so one cannot be assigned where the
''' other is expected.
''' </summary>
Public Class ClassLJ_CallPerformanceBufferV2
    ' holds the entire call performance buffer
    Public LoggedEvents As Collection
    Public Header As ClassLJ_CallPerformanceBufferHeaderV2
    Public fileName As String
    Public Sub New()
        MyBase.New()
        LoggedEvents = New Collection
        Header = New ClassLJ_CallPerformanceBufferHeaderV2 ' the entire call performance buffer includes the header and the log
    End Sub
    ''' <summary>
    ''' Always returns "2", matching the V2 header type this buffer holds.
    ''' </summary>
    Public Function getVersion() As String
        Try
            getVersion = "2"
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            getVersion = ""
        End Try
    End Function
End Class

''' <summary>
''' Holds only a seconds-since-1970 value, kept as String. The constructor sets nothing, so the
''' field stays Nothing until assigned.
''' </summary>
Public Class ClassLJ_CommEventHeaderV1
    Public SecsSince1970 As String
    Public Sub New()
        MyBase.New()
    End Sub
End Class
