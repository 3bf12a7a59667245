''' <summary>
''' Class PossibleValueArray stores the list of possible values for an element
'''</summary>
''' --------------------------------------------------------------------------------
Friend Class PossibleValueArray
    Inherits ArrayList
    ''' <summary>
    ''' Method Add a value to the array
    ''' </summary>
    ''' <param name="Value"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub add(ByVal Value As Values)
        MyBase.Add(Value)
    End Sub
    ''' <summary>
    ''' Accessor to get a value according to its index into the ArrayList
    ''' </summary>
    ''' <value></value>
    ''' --------------------------------------------------------------------------------
    Default Public Shadows Property Item(ByVal i As Integer) As Values
        Get
            ' Insertion order matters because GetDescription and GetValue return the first
            ' matching entry. A non-Values item added through the base ArrayList fails this cast.
            Return CType(MyBase.Item(i), Values)
        End Get
        Set(ByVal Value As Values)
            MyBase.Item(i) = Value
        End Set
    End Property
End Class
