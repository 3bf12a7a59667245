Imports System.Windows.Forms

''' <summary>
''' Class Chipset
''' The aim is to define a software structure that is similar to an HW structure, in order to
''' model an ASIC based on its datasheet. In that manner, we can benefit of associated structures
''' like class and object, to directly describe a set of equivalent objects to what exists in the
''' Hw structure (Register, Elements, ...)
''' Developper notes : The chipset is the main object. 
'''</summary>
''' --------------------------------------------------------------------------------
Friend Class Chipset
    ''' <summary>
    ''' Chipsets are composed by a name, a set of registers and a set of elements
    ''' </summary>
    Private _Name As String
    Private _NumberOfRegister As Integer
    ''' <summary>
    ''' Fixed at NumberOfRegister slots; a slot holds Nothing until AddRegister fills it, and again
    ''' after RemoveRegister.
    ''' </summary>
    Private _RegisterTbl() As Register
    ''' <summary>
    ''' Elements keep the order they were added in, and every lookup by name below returns the first
    ''' match.
    ''' </summary>
    Private _ElementsTbl As ElementArray
    ''' <summary>
    ''' Constructor : Initialize a chipset
    ''' </summary>
    ''' <param name="Name"></param>
    ''' <param name="NumberOfRegister"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub New(ByVal Name As String, ByVal NumberOfRegister As Integer)
        'we update the chipset variables 
        _Name = Name
        _NumberOfRegister = NumberOfRegister
        ' The upper bound is count - 1, so a count of 0 gives an empty table.
        ReDim _RegisterTbl(_NumberOfRegister - 1)
        _ElementsTbl = New ElementArray
    End Sub
    ''' <summary>
    ''' Public read only accessors
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Friend ReadOnly Property ElementsTbl() As ElementArray
        Get
            Return _ElementsTbl
        End Get
    End Property
    Friend ReadOnly Property NumberOfRegister() As Integer
        Get
            Return _NumberOfRegister
        End Get
    End Property
    ''' <summary>
    ''' An index outside 0 to NumberOfRegister - 1 throws, and an unfilled slot returns Nothing.
    ''' </summary>
    Default Friend ReadOnly Property RegisterTbl(ByVal index As Integer) As Register
        Get
            Return _RegisterTbl(index)
        End Get
    End Property
    ''' <summary>
    ''' Method to add a register at the given index 
    ''' in the _RegisterTbl
    ''' </summary>
    ''' <param name="RegAdr"></param>
    ''' <param name="RegIndex"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub AddRegister(ByVal Name As String, ByVal RegAdr As Integer, ByVal RegIndex As Integer)
        ' RegIndex must be below NumberOfRegister and also becomes the register's RegNumber, which
        ' elements refer to as RecordNumber. RegAdr is only sent to the phone. Adding at a used
        ' index replaces that register.
        _RegisterTbl(RegIndex) = New Register(Name, RegAdr, RegIndex)
    End Sub
    '---------------------------------------------------------------------------- 
    'Function used to read a register and synchronise elements
    'Function return the error value
    '-1 if an error occure
    '0 if the read is successfull
    '----------------------------------------------------------------------------    
    ''' <summary>
    '''  method to request a register read and element synchronisation if applicable 
    ''' </summary>
    ''' <param name="Index"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function ReadRegister(ByVal Index As Integer) As Short
        Dim AnsR As Short

        ' ReadReg returns 0 on success and -1 on failure.
        AnsR = _RegisterTbl(Index).ReadReg

        If AnsR = 0 Then 'register read sucessfull
            'element synchronisation
            Dim i As Integer
            ' A failed read leaves every element value and flag as it was. After a good read, each
            ' element of this register re-extracts its field from the new value.
            For i = 0 To _ElementsTbl.Count - 1
                If _ElementsTbl(i).RecordNumber = Index Then
                    _ElementsTbl(i).ElemSync(_RegisterTbl(Index).Value)
                End If
            Next
        End If
        ReadRegister = AnsR
    End Function
    ''' <summary>
    ''' Function used to write a register into the chipset
    ''' </summary>
    ''' <param name="Index"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function WriteRegister(ByVal Index As Integer) As Short
        ' WriteReg declares no return type and so returns Object, hence the conversion. A write
        ' touches no element; ValueHasBeenWritten only changes on a later ReadRegister.
        Return CShort(_RegisterTbl(Index).WriteReg)
    End Function
    ''' <summary>
    ''' Method used to remove a register, according to its index in the colletection
    ''' </summary>
    ''' <param name="Index"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub RemoveRegister(ByVal Index As Integer)
        ' The slot becomes Nothing but NumberOfRegister stays the same, so reading, writing or
        ' displaying this index afterwards throws.
        _RegisterTbl(Index) = Nothing
    End Sub
    ''' <summary>
    ''' Method used to add a new element to the chipset
    ''' </summary>
    ''' <param name="Elem"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub AddElement(ByVal Elem As Element)
        _ElementsTbl.add(Elem)
    End Sub

    ''' <summary>
    ''' Method which is used to clear all elements
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Friend Sub RemoveAllElements()
        ' Registers are kept; only element definitions go.
        _ElementsTbl.Clear()
    End Sub
    ''' <summary>
    ''' Method used to get the element value according to its name
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetElementValue(ByVal ElemName As String) As String
        Dim i As Integer
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                Return _ElementsTbl(i).Value
            End If
        Next
        ' A name with no element gives "".
        Return ""
    End Function
    ''' <summary>
    ''' Method used to set the element value - Upadte the associated RegSync if applicable
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' <param name="Value"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub SetElementValue(ByVal ElemName As String, ByVal Value As String)
        Dim i As Integer
        ' The loop does not stop at the first match, so every element with this name is set,
        ' unlike the getters.
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                _ElementsTbl(i).Value = Value
                ' A register value stays "" until it is read or assigned, and until then only the
                ' element changes. The merge updates the cached register value only; nothing
                ' reaches the phone before WriteRegister.
                If _RegisterTbl(_ElementsTbl(i).RecordNumber).Value <> "" Then
                    _RegisterTbl(_ElementsTbl(i).RecordNumber).Value = _ElementsTbl(i).RegSync(_RegisterTbl(_ElementsTbl(i).RecordNumber).Value)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' method used to get the element regitser number from the element name
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetElementRegister(ByVal ElemName As String) As Integer
        Dim i As Integer
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                Return _ElementsTbl(i).RecordNumber
            End If
        Next
        ' A missing name also returns 0, the same as an element of register 0.
        Return 0
    End Function
    ''' <summary>
    ''' Method used to get the element number of bits form the element name
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetElementNumberOfBits(ByVal ElemName As String) As Integer
        Dim i As Integer
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                Return _ElementsTbl(i).NumberOfBits
            End If
        Next
        ' A missing name gives 0.
        Return 0
    End Function
    ''' <summary>
    ''' Method used to retrieve the boolean value which is used as flag
    ''' for the number in bit parameter
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetElementNumberInBits(ByVal ElemName As String) As Boolean
        Dim i As Integer
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                Return _ElementsTbl(i).NumberInBits
            End If
        Next
        ' A missing name gives True.
        Return True
    End Function
    ''' <summary>
    ''' Method used to get the possible values of an element
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetElementPossibleValues(ByVal ElemName As String) As PossibleValueArray
        ' With no match the function ends without Return and yields Nothing.
        Dim i As Integer
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                Return _ElementsTbl(i).PossibleValues
            End If
        Next
    End Function
    ''' <summary>
    ''' Method used to check if an element value has been changed
    ''' It is used to display the register in red color if changed
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetElementChanged(ByVal ElemName As String) As Boolean
        ' With no match the function yields False.
        Dim i As Integer
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                Return _ElementsTbl(i).ValueHasBeenChanged
            End If
        Next
    End Function
    ''' <summary>
    ''' Method used to check if an element value has been written in the chipset
    ''' It is used to dispay the writen value in dark background
    ''' </summary>
    ''' <param name="ElemName"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetElementWritten(ByVal ElemName As String) As Boolean
        ' With no match the function yields False.
        Dim i As Integer
        For i = 0 To _ElementsTbl.Count - 1
            If _ElementsTbl(i).Name = ElemName Then
                Return _ElementsTbl(i).ValueHasBeenWritten
            End If
        Next
    End Function
End Class
