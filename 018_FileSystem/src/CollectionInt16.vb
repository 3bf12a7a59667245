''' <summary>
''' Typed list of Int16 values. Each member catches its own exceptions and passes them to
''' ErrorHandler; only OnValidate then rethrows, so a value of another type is not stored.
''' </summary>
Public Class CollectionInt16
    Inherits System.Collections.CollectionBase

    ''' <summary>
    ''' Both accessors go through List, so a set runs OnValidate and then OnSet before storing. An
    ''' index below 0 or not below Count raises ArgumentOutOfRangeException, which goes to
    ''' ErrorHandler, and a failed get then returns the Int16 default 0.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As Int16
        Get
            Try
                Return CType(List(index), System.Int16)
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Get
        Set(ByVal Value As System.Int16)
            Try
                List(index) = Value

            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Set
    End Property
    Public Function Add(ByVal value As System.Int16) As Integer
        Try
            ' CollectionBase runs OnValidate and OnInsert before storing and returns the new
            ' position, which is the old Count, e.g. 2 when two values were held; a caught
            ' exception leaves the result at 0.
            Return List.Add(value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Public Function IndexOf(ByVal value As System.Int16) As Integer
        Try
            Return List.IndexOf(value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As System.Int16)
        Try
            ' Index may run from 0 to Count, where Count appends; any other index throws before
            ' anything is stored.
            List.Insert(index, value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub Remove(ByVal value As System.Int16)
        Try
            ' Only the first equal value is removed; an absent value makes CollectionBase throw
            ' ArgumentException, which ErrorHandler receives.
            List.Remove(value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Public Function Contains(ByVal value As System.Int16) As Boolean
        Try
            ' If value is not of type System.Int16, this will return false.
            Return (List.Contains(value))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        Try
            If value.GetType() IsNot System.Type.GetType("System.Int16") Then
                Throw New ArgumentException("value must be of type Int16.", "value")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        Try
            If value.GetType() IsNot System.Type.GetType("System.Int16") Then
                Throw New ArgumentException("value must be of type Int16.", "value")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        Try
            If newValue.GetType() IsNot System.Type.GetType("System.Int16") Then
                Throw New ArgumentException("newValue must be of type Int16.", "newValue")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        Try
            ' The check wants exactly Int16, so a boxed Int32 is refused even when it is small
            ' enough to convert; Nothing fails on GetType with NullReferenceException and is
            ' rethrown the same way.
            If value.GetType() IsNot System.Type.GetType("System.Int16") Then
                Throw New ArgumentException("value must be of type Int16.")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            ' Rethrowing aborts the CollectionBase operation before OnInsert, OnSet or OnRemove
            ' runs, so the list is unchanged; a member of this class that started the change then
            ' catches it again, so ErrorHandler gets the error twice.
            Throw
        End Try
    End Sub
End Class
