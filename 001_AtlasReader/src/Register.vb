Imports System.Math

''' <summary>
''' Class Register : Register is an entity of the chipset composed by
''' a name 
''' a value
''' an address
''' Devloper notes : The register is an atomic entity of the chipset.
'''</summary>
''' --------------------------------------------------------------------------------
Friend Class Register

    Private _Name As String

    ''' <summary>
    ''' Name of the register
    ''' </summary>
    ''' <remarks></remarks>
    Friend ReadOnly Property Name() As String
        Get
            Return _Name
        End Get
    End Property

    Private _RegAdr As Integer

    Private _RegNumber As Integer

    ''' <summary>
    ''' register number
    ''' </summary>
    ''' <remarks></remarks>
    Friend ReadOnly Property RegNumber() As Integer
        Get
            Return _RegNumber
        End Get
    End Property

    ''' <summary>
    ''' Stays "" until a successful read or an assignment; WriteReg sends nothing while it is "".
    ''' </summary>
    Private _Value As String = ""

    ''' <summary>
    ''' Last value read from the phone; WriteReg does not update it.
    ''' </summary>
    Private _ValueInPhone As String = ""

    ''' <summary>
    ''' Value of the register
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property Value() As String
        Get
            Return _Value
        End Get
        Set(ByVal Value As String)
            _Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Constructor parameter Register Name, register address and register number
    ''' </summary>
    ''' <param name="Name"></param>
    ''' <param name="RegAdr"></param>
    ''' <param name="RegNbr"></param>
    ''' <remarks></remarks>
    Friend Sub New(ByVal Name As String, ByVal RegAdr As Integer, ByVal RegNbr As Integer)
        _Name = Name
        _RegAdr = RegAdr
        _RegNumber = RegNbr
    End Sub

    ' Function used to read the ASIC content

    ''' <summary>
    ''' Function used to read the chipset content
    ''' </summary>
    ''' <remarks>
    ''' Return values
    ''' <list type="bullet">
    ''' <item>0 the register is sucessfully read</item>
    ''' <item>-1 an error occured durig the read operation</item>
    ''' </list>
    ''' </remarks>
    Friend Function ReadReg() As Short

        Dim PHZero As String

        If Profile._P2K Then
            PHZero = Hexa(&H20, 4) 'Computing the hexadecimal part of the sent order for spi read in 32bits
            PHZero = PHZero & Hexa(&H10, 2) 'Command number
            ' The address sits from bit 25 up, so only 0 to 63 fit in the 32-bit Integer; address
            ' 3 gives &H06000000.
            PHZero = PHZero & Hexa(_RegAdr << 25, 8) 'Address bit fieled
        ElseIf Profile._P2K05 Then
            PHZero = Hexa(0, 2) 'header byte
            PHZero = PHZero & Hexa(_RegAdr, 2) 'register number
            PHZero = PHZero & Hexa(255, 2) 'mask value first byte
            PHZero = PHZero & Hexa(0, 2) 'mask value second byte
        End If

        CommP2K("RDWR_SPI", AnsP2K, PHZero, HexOut)

        ' Reads accept 8 or 6, while WriteReg accepts only 6.
        If AnsP2K = TCStatusP2K.TCSuccess_DataP2K Or AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then ' No preesure
            If Profile._P2K And HexOut.StartsWith("0020") Then 'check if result is good
                ' The first four characters of the answer are dropped and the rest is kept as the
                ' hex register value.
                _ValueInPhone = HexOut.Remove(0, 4)
                _Value = _ValueInPhone
                ReadReg = CShort(0)
            ElseIf Profile._P2K05 Then 'check if result is good
                If Profile._ATLAS Then
                    _ValueInPhone = HexOut.Remove(0, 4)
                ElseIf Profile._PCAP2 Then
                    ' PCAP2 answers drop three leading characters instead of four.
                    _ValueInPhone = HexOut.Remove(0, 3)
                Else
                    ReadReg = CShort(-1)
                    Exit Function
                End If
                _Value = _ValueInPhone
                ReadReg = CShort(0)
            Else
                ReadReg = CShort(-1)
            End If
        Else
            ReadReg = CShort(-1)
        End If
    End Function
    ' Function used to access the ASIC for write
    ' Return values 
    ' 0 the register is sucessfully writen
    ' -1 an error occured durig the write operation
    ''' <summary>
    ''' Function used to write a given value in the register
    ''' </summary>
    ''' <remarks>
    ''' Return values
    ''' <list type="bullet">
    ''' <item>0 the register is sucessfully written</item>
    ''' <item>-1 an error occured durig the write operation</item>
    ''' </list>
    ''' </remarks>
    Friend Function WriteReg()
        ' An empty value shows a message and returns 0 without sending anything.
        If _Value = "" Then
            MsgBox("No value to write =" & _Value)
            WriteReg = 0
            Exit Function
        End If

        Dim PHZero As String

        'Computing the hexadecimal part of the sent order for spi write in
        '32 bits required (8 for rectype/number of word 24 of data content)
        If Profile._P2K Then
            PHZero = Hexa(&H20, 4)
            PHZero = PHZero & Hexa(&H10, 2)
            ' The top bit is the only difference from the read word. _Value must be hex digits or
            ' CInt throws, and value bits from 25 up would land in the address field.
            PHZero = PHZero & Hexa(&H80000000 Or (_RegAdr << 25) Or CInt("&H" & _Value), 8)
        ElseIf Profile._P2K05 Then
            PHZero = Hexa(&H1, 2)
            PHZero = PHZero & Hexa(_RegAdr, 2)
            PHZero = PHZero & Hexa(&HFF, 2)
            PHZero = PHZero & Hexa(&H0, 2)
            PHZero = PHZero & Hexa(CInt("&H" & _Value), 8)
        End If

        CommP2K("RDWR_SPI", AnsP2K, PHZero, HexOut)

        ' A successful write leaves _ValueInPhone unchanged; only a later read refreshes it.
        If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
            WriteReg = 0
        Else
            WriteReg = -1
        End If
    End Function
End Class
