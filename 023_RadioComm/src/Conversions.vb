Option Strict Off
Option Explicit On

Module Conversions

    '=============================================================================
    Public Function Dec2Bin(ByRef DecNum As Long) As String
    '=============================================================================
        Dim left_chunk As Long
        Dim temp As String
        Dim Answer As String
        Dim length As Integer
        Dim BinNum As Long

        Try
            ' Negative inputs become their two's-complement value in 16, 32 or 64 bits by adding
            ' 2^n, so -1 becomes 65535.
            BinNum = DecNum
            If DecNum < 0 Then
                Select Case DecNum
                    Case Is >= -32768
                        BinNum = 65536.0# + DecNum
                    Case Is >= -2147483648
                        BinNum = 4294967296.0# + DecNum
                    Case Is >= Long.MinValue
                        BinNum = 1.8446744073709552E+19 + DecNum
                End Select

            End If

            Answer = ""
            Do
                temp = Str(BinNum / 2)
                left_chunk = 0
                ' Halving an odd number leaves ".5", which gives the next low bit. Bits are
                ' gathered lowest first and reversed afterwards.
                If InStr(temp, ".5") Then left_chunk = 1
                Answer = Answer & Trim(Str(left_chunk))
                BinNum = Int(BinNum / 2)
            Loop While BinNum > 0
            Answer = StrReverse(Answer)

            length = Len(Answer)
            ' The width follows the signed range of the original value. -1 gives sixteen 1s, 40000
            ' gives 32 bits, and 0 gives sixteen 0s.
            Select Case DecNum
                Case -32768 To 32767
                    Answer = New String("0", 16 - length) & Answer
                Case -2147483648 To 2147483647
                    Answer = New String("0", 32 - length) & Answer
                Case Else
                    Answer = New String("0", 64 - length) & Answer
            End Select

            Dec2Bin = Answer
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Dec2Bin = ""
        End Try

    End Function

    '=============================================================================
    Public Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String
    '=============================================================================

        Dim x As Integer
        Dim length As Short
        Dim Asciidigit As Short
        Dim working As String

        Try
            Try
                length = Len(HexIn) Mod 2
                ' HexIn is ByRef, so an odd-length string from the caller is left-padded with "0"
                ' in place.
                If length = 1 Then HexIn = "0" & HexIn
                working = ""
                For x = 1 To Len(HexIn) / 2
                    Asciidigit = Hex2Dec(Mid(HexIn, x * 2 - 1, 2))
                    ' Byte 00 becomes a space, or is dropped when ZeroasNull is True, so "410042"
                    ' gives "A B" or "AB".
                    If Asciidigit = 0 Then
                        If ZeroasNull = False Then
                            working = working & " "
                        Else
                            working = working & ""
                        End If
                    Else
                        working = working & Chr(Asciidigit)
                    End If
                Next

            Catch
                ' A failure returns this message as the text rather than an empty string.
                working = "Error during Hex2Ascii conversion"
            End Try

            Hex2Ascii = working

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Hex2Ascii = ""
        End Try

    End Function

    '=============================================================================
    Public Function Ascii2Hex(ByRef AsciiIn As String) As String
    '=============================================================================

        Dim x As Integer
        Dim y As Integer
        Dim working As String
        Dim hexdigit As String
        Dim Dbl_Number As Double

        Try
            Try
                Dbl_Number = Len(AsciiIn)
                working = ""
                For x = 1 To Dbl_Number
                    y = Asc(Mid(AsciiIn, x, 1))
                    ' Each character yields exactly two hex digits, and codes above FF keep only
                    ' their low byte. For example, "A" gives "41".
                    hexdigit = Dec2Hex(y, 1)
                    working = working & hexdigit
                Next
            Catch
                working = "Error during Ascii2Hex conversion"
            End Try

            Ascii2Hex = working

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Ascii2Hex = ""
        End Try
    End Function

    '=============================================================================
    Public Function Ascii2UnicodeHex(ByRef AsciiIn As String) As String
        '=============================================================================

        Dim x As Integer
        Dim y As Integer
        Dim working As String
        Dim hexdigit As String
        Dim Dbl_Number As Double

        Try
            Try
                Dbl_Number = Len(AsciiIn)
                working = ""
                For x = 1 To Dbl_Number
                    y = Asc(Mid(AsciiIn, x, 1))
                    hexdigit = Dec2Hex(y, 1)
                    ' Each character becomes four hex digits with a fixed 00 high byte, so "A"
                    ' gives "0041".
                    working = working & "00" & hexdigit
                Next
            Catch
                working = "Error during Ascii2UnicodeHex conversion"
            End Try

            Ascii2UnicodeHex = working

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Ascii2UnicodeHex = ""
        End Try
    End Function

    '=============================================================================
    Public Function Bin2Dec(ByRef BinNum As String) As Integer
    '=============================================================================
        Dim BinLength As Short
        Dim x As Integer
        Dim DecNum As Long
        Dim Subtract As Long
        Dim Signed As Short

        Try
            BinLength = Len(BinNum)

            Signed = 0
            ' Input is zero-padded to 16, 32 or 64 bits, and a leading 1 means negative. Sixteen
            ' 1s give 65535 - 65536 = -1, and empty input gives 0.
            Select Case BinLength
                Case Is <= 16
                    BinNum = New String("0", 16 - BinLength) & BinNum
                    Subtract = 65536
                Case Is <= 32
                    BinNum = New String("0", 32 - BinLength) & BinNum
                    Subtract = 4294967296.0#
                Case Else
                    BinNum = New String("0", 64 - BinLength) & BinNum
            End Select

            BinLength = Len(BinNum)
            If Mid(BinNum, 1, 1) = 1 Then Signed = 1

            DecNum = 0
            For x = 1 To BinLength
                DecNum = DecNum + (CDbl(Mid(BinNum, x, 1)) * 2 ^ (BinLength - x))
            Next

            If Signed = 1 Then
                Bin2Dec = DecNum - Subtract
            Else
                Bin2Dec = DecNum
            End If

        Catch ex As Exception
            ' On error the function returns 0.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Function

    '=============================================================================
    Public Function ByteSwap(ByVal StringIn As String) As String
    '=============================================================================
        Dim StringOut As String

        Try
            StringOut = ""

            If (StringIn Is Nothing Or StringIn = "") Then
                ByteSwap = "" : Exit Function
            End If

            ' An odd length is padded on the left first, then bytes are taken from the end. "123"
            ' becomes "0123" and returns "2301".
            If Len(StringIn) Mod 2 Then StringIn = "0" & StringIn
            StringOut = ""

            Do
                StringOut = StringOut & Mid(StringIn, Len(StringIn) - 1, 2)
                StringIn = Mid(StringIn, 1, Len(StringIn) - 2)
                If StringIn = "" Then Exit Do
            Loop

            ByteSwap = StringOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            ByteSwap = ""
        End Try

    End Function

    '=============================================================================
    Public Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Integer) As String
        '=============================================================================
        Dim TempString As String

        Try
            TempString = Hex$(DecimalNumber)
            ' A byte count of -1 means no padding or truncation. Longer results keep the rightmost
            ' digits, so Dec2Hex(300, 1) turns "12C" into "2C", and Dec2Hex(10, 2) gives "000A".
            If Len(TempString) = NumberofBytesRequired * 2 Or NumberofBytesRequired = -1 Then
            ElseIf Len(TempString) > NumberofBytesRequired * 2 Then
                TempString = Right(TempString, NumberofBytesRequired * 2)
            Else
                TempString = New String("0", NumberofBytesRequired * 2 - Len(TempString)) & TempString
            End If
            Dec2Hex = TempString

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Dec2Hex = ""
        End Try

    End Function

    '=============================================================================
    Public Function EnsureStringLength(ByVal InputString As String, ByVal NumberofBytesRequired As Integer, Optional ByVal Length As Integer = -1) As String
        '=============================================================================
        Try
            ' With Length -1 the target is two characters per byte; otherwise Length alone sets
            ' it. Extra characters are cut from the left, and short strings are left-padded with
            ' "0".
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
            ErrorHandler(ex, "", Nothing, Nothing)
            EnsureStringLength = ""
        End Try

    End Function

    '=============================================================================
    Public Function Hex2Dec(ByVal HexNumber As String, Optional ByVal i2scompliment As Boolean = False) As Long
        '=============================================================================
        Dim byteLen As Double

        Try
            ' Sixteen digits with the top bit set come back negative from Convert.ToInt64. Any
            ' parse failure, including an empty string, returns -999.
            Hex2Dec = Convert.ToInt64(HexNumber, 16)
            If i2scompliment Then
                ' Sign folding applies only to 2, 4, 6 or 8 digits; odd lengths give a fractional
                ' byteLen and stay unsigned. "FF" gives -1 and "80" gives -128, while "FC19" gives
                ' -999, the same as the error value.
                byteLen = Len(HexNumber) / 2
                If byteLen = 1 Then
                    If Hex2Dec > 127 Then Hex2Dec = Hex2Dec - 256
                ElseIf byteLen = 2 Then
                    If Hex2Dec > 32767 Then Hex2Dec = Hex2Dec - 65536
                ElseIf byteLen = 3 Then
                    If Hex2Dec > 8388607 Then Hex2Dec = Hex2Dec - 16777216
                ElseIf byteLen = 4 Then
                    If Hex2Dec > 2147483647 Then Hex2Dec = Hex2Dec - 4294967296
                End If
            End If
        Catch ex As Exception
            Hex2Dec = -999
        End Try

    End Function
End Module
