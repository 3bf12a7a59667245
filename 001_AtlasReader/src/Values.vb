''' <summary>
''' Class Values is a couple of (value, description)
'''</summary>
''' --------------------------------------------------------------------------------
Friend Class Values
    Private _Value As String
    Private _Description As String
    ''' <summary>
    ''' Constructor of the values class
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <param name="Description"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub New(ByVal Value As String, ByVal Description As String)
        'update the variable
        _Value = Value
        ' Value must be written in the exact form the element value takes, since lookups compare
        ' the strings as they are and "03" never matches "3".
        _Description = Description
    End Sub
    ''' <summary>
    ''' Accessors to the value and description
    ''' </summary>
    ''' <value></value>
    ''' --------------------------------------------------------------------------------
    Friend ReadOnly Property Value() As String
        Get
            Return _Value
        End Get
    End Property
    Friend ReadOnly Property Description() As String
        Get
            Return _Description
        End Get
    End Property
End Class
