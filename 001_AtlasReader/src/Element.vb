''' <summary>
''' Class Element : an element is a bit field of a register, described by
''' a name, a label, its size and its position in the register
'''</summary>
''' --------------------------------------------------------------------------------
Friend Class Element
    Private _Name As String
    Private _Label As String
    ''' <summary>
    ''' When True, ElemSync and RegSync take the value through HexToBin and BinToInt instead of
    ''' plain hex.
    ''' </summary>
    Private _NumberInBits As Boolean
    Private _NumberOfBits As Integer
    Private _RecordNumber As Integer
    Private _ByteOffset As Integer
    Private _BitOffset As Integer
    Private _PossibleValues As PossibleValueArray
    Private _ValueHasBeenChanged As Boolean = False
    Private _ValueHasBeenWritten As Boolean = False
    Private _Value As String
    Private _ValueInPhone As String = ""
    Private _Description As String
    ''' <summary>
    ''' Constructor : Initialize an element
    ''' </summary>
    ''' <param name="Name"></param>
    ''' <param name="Label"></param>
    ''' <param name="NumberInBits"></param>
    ''' <param name="NumberOfBits"></param>
    ''' <param name="RegNumber"></param>
    ''' <param name="ByteOffset"></param>
    ''' <param name="BitOffset"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub New(ByVal Name As String, ByVal Label As String, ByVal NumberInBits As Boolean, ByVal NumberOfBits As Integer, ByVal RegNumber As Integer, ByVal ByteOffset As Integer, ByVal BitOffset As Integer)
        _Name = Name
        _Label = Label
        _NumberInBits = NumberInBits
        _NumberOfBits = NumberOfBits
        _RecordNumber = RegNumber
        _ByteOffset = ByteOffset
        _BitOffset = BitOffset
        _PossibleValues = New PossibleValueArray
    End Sub
    ''' <summary>
    ''' Public read only accessors
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Friend ReadOnly Property Name() As String
        Get
            Return _Name
        End Get
    End Property
    Friend ReadOnly Property Label() As String
        Get
            Return _Label
        End Get
    End Property
    Friend ReadOnly Property RecordNumber() As Integer
        Get
            Return _RecordNumber
        End Get
    End Property
    Friend ReadOnly Property ByteOffset() As Integer
        Get
            Return _ByteOffset
        End Get
    End Property
    Friend ReadOnly Property BitOffset() As Integer
        Get
            Return _BitOffset
        End Get
    End Property
    Friend ReadOnly Property NumberOfBits() As Integer
        Get
            Return _NumberOfBits
        End Get
    End Property
    Friend ReadOnly Property NumberInBits() As Boolean
        Get
            Return _NumberInBits
        End Get
    End Property
    Friend ReadOnly Property Description() As String
        Get
            Return _Description
        End Get
    End Property
    Friend ReadOnly Property ValueHasBeenChanged() As Boolean
        Get
            Return _ValueHasBeenChanged
        End Get
    End Property
    Friend ReadOnly Property ValueHasBeenWritten() As Boolean
        Get
            Return _ValueHasBeenWritten
        End Get
    End Property
    Friend ReadOnly Property PossibleValues() As PossibleValueArray
        Get
            Return _PossibleValues
        End Get
    End Property
    Friend ReadOnly Property ValueInPhone() As String
        Get
            Return _ValueInPhone
        End Get
    End Property
    ''' <summary>
    ''' Value of the element - the description and the changed flag are updated
    ''' </summary>
    ''' <value></value>
    ''' --------------------------------------------------------------------------------
    Friend Property Value() As String
        Get
            Return _Value
        End Get
        Set(ByVal Value As String)
            _Value = Value
            _Description = GetDescription(_Value)
            ' Compared against the last value read. Before any read _ValueInPhone is "", so any
            ' non-empty value is flagged as changed.
            If _Value <> _ValueInPhone Then
                _ValueHasBeenChanged = True
            Else
                _ValueHasBeenChanged = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' Method used to extract the element value from the register value
    ''' </summary>
    ''' <param name="Value"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub ElemSync(ByVal Value As String)
        Dim RegValue, Shift As Integer
        If _NumberInBits Then
            ' Bit position counted from bit 0 of the register: byte 1, bit 3 gives a shift of 11.
            Shift = _ByteOffset * 8 + _BitOffset
            RegValue = CInt("&H" & Value)
            RegValue = (RegValue >> Shift) And Mask(CStr(_NumberOfBits))
            _Value = HexToBin(Hex(RegValue))
            ' Keeps the last NumberOfBits characters. The converted string must hold at least 32 -
            ' NumberOfBits characters, and NumberOfBits must not exceed 32, or Remove throws.
            _Value = _Value.Remove(0, 32 - _NumberOfBits)
        Else
            Shift = _ByteOffset * 8 + _BitOffset
            RegValue = CInt("&H" & Value)
            RegValue = (RegValue >> Shift) And Mask(CStr(_NumberOfBits))
            ' Hex gives uppercase digits with no leading zeros, so 10 becomes "A", and possible
            ' values must be written the same way to be found.
            _Value = Hex(RegValue)
        End If
        ' Flags a phone value that differs from the previous read. The first read never sets it,
        ' and nothing here clears it.
        If Not (_ValueInPhone = "") And Not (_ValueInPhone = _Value) Then
            _ValueHasBeenWritten = True
        End If
        ' _Value is set directly, not through Value, so ValueHasBeenChanged keeps whatever it was.
        _ValueInPhone = _Value
        _Description = GetDescription(_Value)
    End Sub
    ''' <summary>
    ''' Method used to compute the new register value from the element value
    ''' </summary>
    ''' <param name="OldRegValue"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function RegSync(ByVal OldRegValue As String) As String
        ' Pads _Value directly, so the description and changed flag stay as the Value setter left
        ' them.
        CompleteElementValue()
        Dim NewRegValue As String
        Dim ElemValue, RegValue As Integer
        Dim Offset As String = CStr(_ByteOffset * 8 + _BitOffset)
        If _NumberInBits Then
            RegValue = CInt("&H" & OldRegValue)
            ElemValue = BinToInt(_Value)
        Else
            RegValue = CInt("&H" & OldRegValue)
            ElemValue = CInt("&H" & _Value)
        End If
        ' The field's bits are cleared, then the new value is ORed in. ElemValue is not masked, so
        ' it must fit in NumberOfBits or it overwrites neighbouring fields.
        RegValue = (RegValue And Not (Mask(CStr(_NumberOfBits)) << CInt(Offset))) Or (ElemValue << CInt(Offset))
        NewRegValue = Hex(RegValue)
        ' ATLAS and AUL are checked first and pad to 6 hex digits, and PCAP2 pads to 7. For ATLAS,
        ' "1A3" becomes "0001A3". Other profiles get no padding.
        If Profile._ATLAS Or Profile._AUL Then
            While NewRegValue.Length < 6
                NewRegValue = "0" & NewRegValue
            End While
        ElseIf Profile._PCAP2 Then
            While NewRegValue.Length < 7
                NewRegValue = "0" & NewRegValue
            End While
        End If
        Return NewRegValue
    End Function
    ''' <summary>
    ''' Method used to add a possible value to the element
    ''' </summary>
    ''' <param name="Value"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub AddPossibleValue(ByVal Value As Values)
        _PossibleValues.add(Value)
    End Sub
    ''' <summary>
    ''' Method used to get the description of a value
    ''' </summary>
    ''' <param name="Value"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetDescription(ByVal Value As String) As String
        Dim i As Integer
        For i = 0 To _PossibleValues.Count - 1
            ' Exact string match, so "03" does not find "3"; the first matching entry wins.
            If Value = _PossibleValues(i).Value Then
                Return _PossibleValues(i).Description
            End If
        Next
        Return "Description Not Found"
    End Function
    ''' <summary>
    ''' Method used to get the value of a description
    ''' </summary>
    ''' <param name="Description"></param>
    ''' --------------------------------------------------------------------------------
    Friend Function GetValue(ByVal Description As String) As String
        Dim i As Integer
        For i = 0 To _PossibleValues.Count - 1
            If Description = _PossibleValues(i).Description Then
                Return _PossibleValues(i).Value
            End If
        Next
        ' "." is returned when no description matches.
        Return "."
    End Function
    ''' <summary>
    ''' Method used to pad the element value with leading zeros
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub CompleteElementValue()
        If _NumberInBits Then
            While _Value.Length < _NumberOfBits
                _Value = "0" & _Value
            End While
        Else
            While _Value.Length < (_NumberOfBits >> 3)
                _Value = "0" & _Value
            End While
        End If
    End Sub
End Class
