''' <summary>
''' Keeps an ordered list of strings on top of CollectionBase, with each member catching its own
''' exceptions and handing them to ErrorHandler instead of the caller. Add and Insert turn Nothing
''' into an empty string before storing, so those paths never store Nothing. Each add, insert, set
''' or remove through the list view calls OnValidate first; OnValidate alone rethrows, so a
''' non-String or Nothing value aborts the change and the public member then reports it again.
''' Failed reads return an empty string, and failed Add and IndexOf calls return 0.
''' </summary>
Public Class CollectionString
    Inherits System.Collections.CollectionBase

    Default Public Property Item(ByVal index As Integer) As String
        Get
            Try
                Return CType(List(index), System.String)
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
                ' An out-of-range index ends here, giving the same empty string that Add stores
                ' for Nothing.
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                ' Unlike Add and Insert, this does not replace Nothing, so OnValidate throws on
                ' GetType, the set is aborted and ErrorHandler is called.
                List(index) = Value
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Set
    End Property
    Public Function Add(ByVal value As String) As Integer
        Try
            If value Is Nothing Then
                value = ""
            End If
            Return List.Add(value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Public Function IndexOf(ByVal value As String) As Integer
        Try
            ' Matching uses String.Equals, which is ordinal and case-sensitive, so "Abc" is not
            ' found where "abc" is stored; -1 means absent.
            Return List.IndexOf(value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As String)
        Try
            If value Is Nothing Then
                value = ""
            End If
            List.Insert(index, value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub Remove(ByVal value As String)
        Try
            ' Only the first equal string is removed; an absent one makes CollectionBase throw
            ' ArgumentException, which ends in ErrorHandler.
            List.Remove(value)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Function Contains(ByVal value As String) As Boolean
        Try
            ' If value is not of type System.String, this will return false.
            Return (List.Contains(value))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        Try
            If value.GetType() IsNot System.Type.GetType("System.String") Then
                Throw New ArgumentException("value must be of type String.", "value")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        Try
            If value.GetType() IsNot System.Type.GetType("System.String") Then
                Throw New ArgumentException("value must be of type String.", "value")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        Try
            If newValue.GetType() IsNot System.Type.GetType("System.String") Then
                Throw New ArgumentException("newValue must be of type String.", "newValue")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        Try
            ' Among this class's members, only the Item setter and Remove can bring Nothing here,
            ' since Add and Insert have already replaced it.
            If value.GetType() IsNot System.Type.GetType("System.String") Then
                Throw New ArgumentException("value must be of type String.")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Throw
        End Try
    End Sub
End Class
