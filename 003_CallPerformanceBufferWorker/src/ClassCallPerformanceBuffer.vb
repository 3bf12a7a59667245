''' <summary>
''' Five parallel containers each hold one call performance buffer, numbered 1 to 5. Each pairs a
''' header object of the same number with a Collection of events and a file name. getVersion returns
''' that number as a string, so a caller can tell which layout an instance carries.
''' </summary>
Public Class ClassCallPerformanceBufferV1
    ''' <summary>
    ''' This Microsoft.VisualBasic Collection holds untyped items and is indexed from 1, not 0.
    ''' </summary>
    Public LoggedEvents As New Collection 'collection to store each event
    ''' <summary>
    ''' The header is created with the instance, so Header is never Nothing on a freshly built
    ''' buffer.
    ''' </summary>
    Public Header As New ClassCallPerformanceBufferHeaderV1
    ''' <summary>
    ''' Starts as Nothing until a caller assigns it.
    ''' </summary>
    Public fileName As String

    ''' <summary>
    ''' Returns "1"; on any exception the result becomes an empty string instead of the exception
    ''' propagating.
    ''' </summary>
    Public Function getVersion() As String

        Try

            getVersion = "1"

        Catch ex As Exception
            Dim exceptionString As String = ""
            getVersion = ""
        End Try
    End Function

End Class
Public Class ClassCallPerformanceBufferV2
    Public LoggedEvents As New Collection 'collection to store each event
    Public Header As New ClassCallPerformanceBufferHeaderV2
    Public fileName As String

    Public Function getVersion() As String

        Try

            getVersion = "2"

        Catch ex As Exception
            Dim exceptionString As String = ""
            getVersion = ""
        End Try
    End Function

End Class
Public Class ClassCallPerformanceBufferV3
    Public LoggedEvents As New Collection 'collection to store each event
    Public Header As New ClassCallPerformanceBufferHeaderV3
    Public fileName As String

    Public Function getVersion() As String
        Try
            getVersion = "3"
        Catch ex As Exception
            Dim exceptionString As String = ""
            getVersion = ""
        End Try
    End Function
End Class
Public Class ClassCallPerformanceBufferV4
    Public LoggedEvents As New Collection 'collection to store each event
    Public Header As New ClassCallPerformanceBufferHeaderV4
    Public fileName As String

    Public Function getVersion() As String
        Try
            getVersion = "4"
        Catch ex As Exception
            Dim exceptionString As String = ""
            getVersion = ""
        End Try
    End Function
End Class
Public Class ClassCallPerformanceBufferV5
    Public LoggedEvents As New Collection 'collection to store each event
    Public Header As New ClassCallPerformanceBufferHeaderV5
    Public fileName As String

    Public Function getVersion() As String
        Try
            getVersion = "5"
        Catch ex As Exception
            Dim exceptionString As String = ""
            getVersion = ""
        End Try
    End Function
End Class
