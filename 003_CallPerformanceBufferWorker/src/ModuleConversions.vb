Module ModuleConversions
    ''' <summary>
    ''' Each character becomes four hex digits because Dec2Hex is asked for two bytes, so "AB" gives
    ''' "00410042". This leading "00" shape is what Hex2Ascii reads back in four-digit groups. Empty
    ''' input gives an empty string.
    ''' </summary>
    Function Ascii2Hex(ByRef AsciiIn As String) As String

        Try
            Dim HexString As String
            Dim Hex As String
            Try
                'converts an ascii string to a hex#
                Dim Dec2 As Integer
                Dim AsciiLength As Double

                AsciiLength = Len(AsciiIn)

                HexString = ""
                For i As Integer = 1 To AsciiLength
                    Dec2 = Asc(Mid(AsciiIn, i, 1))
                    Hex = Dec2Hex(Dec2, 2)
                    HexString = HexString & Hex
                Next i
            Catch
                ' A failure returns this message instead of an empty string, so the result is not
                ' always hex.
                HexString = "Error during Ascii2Hex conversion"
            End Try
            Return HexString
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Reads two hex digits per character, or four when the input starts with "00" and its length
    ''' is a multiple of four. "4142" and "00410042" both give "AB". A zero value becomes a space,
    ''' or nothing when ZeroasNull is True.
    ''' </summary>
    Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String
        Try
            Dim AsciiString As String
            Dim DecimalNumberShort As Short
            Dim r As Short
            Dim offset As Integer
            Dim StringLength As Short
            Dim i As Integer
            Try

                ' An odd-length input gets a leading zero. HexIn is ByRef, so the caller's
                ' variable is changed too.
                r = Len(HexIn) Mod 2
                If r = 1 Then
                    HexIn = "0" & HexIn
                End If

                'handle 4-byte Modem-Outside results
                If Mid(HexIn, 1, 2) = "00" And Len(HexIn) Mod 4 = 0 Then
                    StringLength = 4
                    offset = 2 'first two bits are 00's
                Else
                    StringLength = 2
                    offset = 1
                End If

                AsciiString = ""
                ' In four-digit mode i runs 1, 3, 5 and so on, so i * 2 - 1 lands on positions 1,
                ' 5, 9.
                For i = 1 To Len(HexIn) / 2 Step offset
                    ' A group above 7FFF overflows the Short, and the inner Catch then returns the
                    ' error text.
                    DecimalNumberShort = Hex2Dec(Mid(HexIn, i * 2 - 1, StringLength))
                    If DecimalNumberShort = 0 Then
                        If Not ZeroasNull Then
                            AsciiString = AsciiString & " "
                        Else
                            'requirement to convert 0 to "" NOT " "
                            AsciiString = AsciiString & ""
                        End If
                    Else
                        AsciiString = AsciiString & Chr(DecimalNumberShort)
                    End If
                Next i
            Catch
                AsciiString = "Error during Hex2Ascii conversion"
            End Try
            Return AsciiString
        Catch ex As Exception
            Return ""
        End Try


    End Function
    ''' <summary>
    ''' Pads to 16, 32 or 64 digits and treats a leading 1 as the sign. "1111111111111111" gives
    ''' 65535 - 65536 = -1, while "1" is padded to 16 digits and gives 1. At 64 digits nothing is
    ''' subtracted: the top bit's shift gives the sign itself. BinNum is ByRef, so the caller's
    ''' string is padded too. Any exception, including input longer than 64 digits, returns 0.
    ''' </summary>
    Function Bin2Dec(ByRef BinNum As String) As Long
        'CONVERT A BINARY NUMBER to a dec
        Try
            Dim j As Integer
            Dim num As Long
            Dim length As Short
            Dim negadjust As Long
            Dim negative As Short

            length = Len(BinNum)
            negative = 0
            Select Case length
                Case Is <= 16
                    BinNum = New String("0", 16 - length) & BinNum
                    negadjust = 65536
                Case Is <= 32
                    BinNum = New String("0", 32 - length) & BinNum
                    negadjust = 4294967296
                Case Else
                    BinNum = New String("0", 64 - length) & BinNum
            End Select
            length = Len(BinNum)

            If Mid(BinNum, 1, 1) = 1 Then negative = 1


            num = 0
            For j = 1 To length
                num = num + (CLng(Mid(BinNum, j, 1)) << (length - j))
            Next j
            If negative = 1 Then
                'This handling of negative numbers is not yet verified
                Bin2Dec = num - negadjust
            Else
                Bin2Dec = num
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' When Length is given it counts characters and NumberofBytesRequired is ignored. ("12345", 0,
    ''' 3) gives "345" and ("AB", 0, 4) gives "00AB".
    ''' </summary>
    Function EnsureStringLength(ByVal InputString As String, ByVal NumberofBytesRequired As Integer, Optional ByVal Length As Integer = -1) As String
        '*********************************************************************************************************
        'Purpose: This Function will ensure that 
        '1. If InputString's Length < Required String Length, it  
        '   will add Leading Zeros to it so as to meet the Required Length
        '2. If InputString's Length = Required String Length, it will return InputString Unchanged
        '3. If InputString's Length > Required String Length, it will truncate Required number of chars starting
        '   from Right. e.g. "12345678" when trunctated to 4 bytes would be "5678"
        'Parameters:
        '   1. InputString: The string to which specific length needs to be assured
        '   2. NumberofBytesRequired: Number of Bytes ( 2 hex character = 1 byte ) 
        '   3. Length: Optional, specifies Actual Length Explic
        'Calling Parameters:
        '   InputString: String
        '   NumberofBytesRequired: Integer
        '*********************************************************************************************************
        Try
            Select Case Length
                Case -1
                    If Len(InputString) = NumberofBytesRequired * 2 Then
                        EnsureStringLength = InputString
                    ElseIf Len(InputString) > NumberofBytesRequired * 2 Then
                        EnsureStringLength = Right(InputString, NumberofBytesRequired * 2)
                    Else
                        EnsureStringLength = New String("0", NumberofBytesRequired * 2 - Len(InputString)) & InputString
                    End If
                Case Else
                    If Len(InputString) = Length Then
                        EnsureStringLength = InputString
                    ElseIf Len(InputString) > Length Then
                        EnsureStringLength = Right(InputString, Length)
                    Else
                        EnsureStringLength = New String("0", Length - Len(InputString)) & InputString
                    End If
            End Select
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Works through Hex, so the output has four bits per hex digit and keeps the leading zeros of
    ''' the first digit. 5 gives "0101", 18 gives "00010010" and 0 gives "0000".
    ''' </summary>
    Function Dec2Bin(ByVal DecIn As Long) As String
        'This function will work only for a positive number
        Try
            Dim bin As String
            Dim i As Integer
            Dim myList(15) As String
            Dim strInput As String
            Dim myLongValue As Integer

            bin = ""
            strInput = ""
            myList(0) = "0000"
            myList(1) = "0001"
            myList(2) = "0010"
            myList(3) = "0011"
            myList(4) = "0100"
            myList(5) = "0101"
            myList(6) = "0110"
            myList(7) = "0111"
            myList(8) = "1000"
            myList(9) = "1001"
            myList(10) = "1010"
            myList(11) = "1011"
            myList(12) = "1100"
            myList(13) = "1101"
            myList(14) = "1110"
            myList(15) = "1111"
            'convert hex to bin
            strInput = Hex(DecIn)
            For i = 1 To Len(strInput)
                ' Each hex digit parses to 0..15, which indexes the table above.
                myLongValue = Val("&H" & Mid(strInput, i, 1) & "&")
                bin = bin & myList(myLongValue)
            Next i
            Dec2Bin = bin

        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' The output is always NumberofBytesRequired * 2 digits, and a longer result keeps its
    ''' rightmost digits. Dec2Hex(10, 2) gives "000A" and Dec2Hex(300, 1) gives "2C".
    ''' </summary>
    Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Double) As String
        'converts number to Hexadecimal with Leading Zeros
        'EnsureStringLength does the same as what is done here
        Dim HexNumber As String
        Try

            HexNumber = Hex(DecimalNumber)

            If Len(HexNumber) = NumberofBytesRequired * 2 Then
            ElseIf Len(HexNumber) > NumberofBytesRequired * 2 Then
                HexNumber = Right(HexNumber, NumberofBytesRequired * 2)
            Else
                HexNumber = New String("0", NumberofBytesRequired * 2 - Len(HexNumber)) & HexNumber
            End If

            Dec2Hex = HexNumber
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Adds each digit times a power of 16, counting from the right, so "1F" is 15 + 1 * 16 = 31.
    ''' HexNum is ByRef and is upper-cased in the caller's variable. Empty input gives 0, and so
    ''' does any exception.
    ''' </summary>
    Function Hex2Dec(ByRef HexNum As String) As Decimal
        'CONVERT A HEX NUMBER to a decimal or integer (decimal assumes it is too larg
        Try
            Dim Result As Decimal
            Dim Hex As String
            Dim power As String
            Dim char1 As Integer
            Dim counter As Integer
            Result = 0
            HexNum = UCase(HexNum)
            Hex = "0123456789ABCDEF"
            char1 = Len(HexNum)
            For counter = 0 To char1 - 1
                power = Mid(HexNum, char1 - counter, 1)
                Result = Result + (16 ^ (counter)) * (InStr(Hex, power) - 1)
            Next
            Hex2Dec = Result
        Catch ex As Exception
            Dim strMethodName As String = ""
        End Try
    End Function
    ''' <summary>
    ''' temp holds hours in its first four hex digits, then minutes and seconds in two digits each.
    ''' "00170A05" gives 23 hours, 10 minutes and 5 seconds. The values are not range-checked.
    ''' </summary>
    Sub TimeExtraction(ByRef secs As Integer, ByRef mins As Integer, ByRef hours As Integer, ByVal temp As String)
        hours = Val("&H" & Mid(temp, 1, 4))
        mins = Val("&H" & Mid(temp, 5, 2))
        secs = Val("&H" & Mid(temp, 7, 2))
    End Sub
End Module
