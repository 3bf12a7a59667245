''' <summary>
''' Class ElementArray is an ArrayList
'''</summary>
''' --------------------------------------------------------------------------------
Friend Class ElementArray
    Inherits ArrayList
    ''' <summary>
    ''' Method Add an Element to the array
    ''' </summary>
    ''' <param name="Elem"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub add(ByVal Elem As Element)
        MyBase.Add(Elem)
    End Sub
    ''' <summary>
    ''' Accessor to get an element according to its index into the ArrayList
    ''' </summary>
    ''' <value></value>
    ''' --------------------------------------------------------------------------------
    Default Public Shadows Property Item(ByVal i As Integer) As Element
        Get
            ' The base ArrayList Add still takes any object; an item that is not an Element fails
            ' here with InvalidCastException, and an index out of range throws.
            Return CType(MyBase.Item(i), Element)
        End Get
        Set(ByVal Value As Element)
            MyBase.Item(i) = Value
        End Set
    End Property
End Class
