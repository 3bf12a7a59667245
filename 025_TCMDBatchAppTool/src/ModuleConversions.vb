''' <summary>
''' Converts values between text, hexadecimal, binary and decimal strings, reads key=value tokens
''' from delimited strings, trims the program's file version, and waits while keeping the user
''' interface responsive. Most functions catch their own exceptions, pass them to ErrorHandler and
''' return an empty string or a default instead of throwing. Hex2Ascii, Ascii2Hex and
''' Ascii2UnicodeHex build on Hex2Dec and Dec2Hex. ConvertHexToBinary fills the shared
''' BinaryReadData array from a hex string, and ConvertBinaryToHex turns a byte array back into one,
''' with two hex digits per byte each way.
''' </summary>
Module ModuleConversions

    ''' <summary>
    ''' Returns the trimmed text after "=" in the first token whose name matches field, ignoring
    ''' case and surrounding spaces: "|A=1|B=2" with field "b" gives "2". With Decimate, the matched
    ''' token is blanked and the Finally block rewrites the caller's cString, which also runs after
    ''' Exit Function. A matching token with no "=" raises on temp(1) and yields "".
    ''' </summary>
    Public Function GetTokenValue(ByRef cString As String, ByVal field As String, Optional ByVal Delimiter As String = "|", Optional ByVal Decimate As Boolean = False) As String
        Dim tokens() As String = {}
        Dim i As Integer = 0
        Try
            Dim temp() As String
            ' Dropping a leading delimiter keeps Split from producing an empty first token.
            If Left(cString, 1) = Delimiter Then cString = Mid(cString, 2)
            tokens = Split(cString, Delimiter)
            For i = 0 To UBound(tokens)
                temp = Split(tokens(i), "=")
                If Trim(UCase(temp(0))) = Trim(UCase(field)) Then
                    GetTokenValue = Trim(temp(1))
                    If Decimate = True Then
                        tokens(i) = ""
                    End If
                    Exit Function
                End If
            Next i
            GetTokenValue = ""
        Catch ex As Exception
            ErrorHandler(ex, False)
            GetTokenValue = ""
        Finally
            'Strip out any empty tokens and rebuild the cString
            If Decimate = True Then
                ' The rebuilt string both starts and ends with the delimiter: removing B from
                ' "|A=1|B=2" leaves "|A=1|".
                cString = Delimiter
                For i = 0 To tokens.GetUpperBound(0)
                    If tokens(i) <> "" Then
                        cString += tokens(i) & Delimiter
                    End If
                Next
            End If
        End Try
    End Function
    Public Function StripVersion() As String
        Try
            Dim prog_rel As System.Diagnostics.FileVersionInfo
            If RunAs = "RADIOCOMM" Then
                prog_rel = System.Diagnostics.FileVersionInfo.GetVersionInfo(TCMD_Batch_Application_ToolAppPath & "\Applications\TCMD_Batch_App_Tool.dll")
            Else
                prog_rel = System.Diagnostics.FileVersionInfo.GetVersionInfo(TCMD_Batch_Application_ToolAppPath & "\TCMD_Batch_App_Tool.exe")
            End If
            Dim Dot1, Dot2, Dot3 As Integer
            Dim v As String = prog_rel.FileVersion
            Dot1 = InStr(1, v, ".")
            Dot2 = InStr(Dot1 + 1, v, ".")
            Dot3 = InStr(Dot2 + 1, v, ".")
            StripVersion = Mid(v, 1, Len(v) - Len(Mid(v, Dot3)))

        Catch ex As Exception
            ' No ErrorHandler here: ErrorHandler calls this function.
            StripVersion = ""
        End Try
    End Function
    ''' <summary>
    ''' Negative inputs are first mapped to their two's complement in 16, 32 or 64 bits, chosen by
    ''' range. The bits then come from repeated halving, lowest bit first. For 5: 2.5 gives 1, then
    ''' 1 gives 0, then 0.5 gives 1, reversed to "101". For -1: 65536 - 1 = 65535, which is sixteen
    ''' 1s.
    ''' </summary>
    Public Function Dec2Bin(ByRef DecNum As Long) As String
        Try
            Dim t As String
            Dim BinStr As String
            Dim b As Long
            Dim D As Decimal
            Dim i As Integer
            D = DecNum
            If DecNum < 0 Then
                Select Case DecNum
                    Case Is >= -32768
                        D = 2 ^ 16 + DecNum
                    Case Is >= -2147483648
                        D = 2 ^ 32 + DecNum
                    Case Is >= Long.MinValue
                        D = 18446744073709551616D + DecNum
                End Select
            End If
            BinStr = ""
            Do
                t = Str(D / 2)
                b = 0
                ' An odd D halves to a value ending in ".5", which marks a 1 bit. Int then drops
                ' the half before the next pass.
                If InStr(t, ".5") <> 0 Then
                    b = 1
                End If
                BinStr = BinStr & Trim(Str(b))
                D = Int(D / 2)
            Loop Until D <= 0
            BinStr = StrReverse(BinStr)
            i = Len(BinStr)
            ' The padding width comes from the original signed DecNum, not D, so -1 and 1 both
            ' give 16 digits.
            Select Case DecNum
                Case -32768 To 32767
                    Dec2Bin = New String("0", 16 - i) & BinStr
                Case -2147483648 To 2147483647
                    Dec2Bin = New String("0", 32 - i) & BinStr
                Case Else
                    Dec2Bin = New String("0", 64 - i) & BinStr
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "")
            Dec2Bin = ""
        End Try
    End Function
    ''' <summary>
    ''' An odd-length input gets a leading "0", and because HexIn is ByRef the caller's string
    ''' changes too. Input that starts "00" and has a length divisible by 4 is read as two-byte
    ''' characters: i steps by 2 and reads four digits, so "00410042" reads "0041" (65, "A") and
    ''' then "0042" ("B"). A zero code becomes a space unless ZeroasNull is set.
    ''' </summary>
    Public Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String
        Try
            Dim chars As Short
            Dim strChars As String
            Dim AsV As Integer
            Dim BV As Short
            Dim i As Integer 'ascii occurance counter
            Dim Rem2 As Short

            Try
                Rem2 = Len(HexIn) Mod 2
                If Rem2 = 1 Then
                    HexIn = "0" + HexIn
                End If
                If Mid(HexIn, 1, 2) = "00" And Len(HexIn) Mod 4 = 0 Then
                    BV = 4
                    AsV = 2
                Else
                    BV = 2
                    AsV = 1
                End If
                strChars = ""
                For i = 1 To Len(HexIn) / 2 Step AsV
                    chars = Hex2Dec(Mid((HexIn), (i * 2) - 1, BV))
                    If chars = 0 Then
                        If ZeroasNull = False Then
                            strChars = strChars + " "
                        Else
                            strChars = strChars + ""
                        End If
                    Else
                        strChars = strChars + Chr(chars)
                    End If
                Next
            Catch
                ' Any failure inside the loop returns this message text in place of the converted
                ' characters.
                strChars = "Error during Hex2Ascii conversion"
            End Try
            Hex2Ascii = strChars
        Catch ex As Exception
            ErrorHandler(ex, "")
            Hex2Ascii = ""
        End Try
    End Function
    ''' <summary>
    ''' Each character's Asc code becomes two hex digits through Dec2Hex, so "AB" gives "4142".
    ''' Codes above 255 keep only their last two digits.
    ''' </summary>
    Public Function Ascii2Hex(ByRef AsciiIn As String) As String
        Try
            Dim decASCII As Integer
            Dim decASCIItoHEX As String
            Dim i As Integer
            Dim sLen As Integer
            sLen = Len(AsciiIn)
            Ascii2Hex = ""
            For i = 1 To sLen
                ' Extract the next character from the string.
                decASCII = Asc(Mid(AsciiIn, i, 1))
                decASCIItoHEX = Dec2Hex(decASCII, 1)
                Ascii2Hex = Ascii2Hex & decASCIItoHEX
            Next
        Catch ex As Exception
            Dim identifier As String = ""
            ErrorHandler(ex, identifier)
            Ascii2Hex = ""
        End Try
    End Function
    ''' <summary>
    ''' Puts "00" before each two-digit code, so "A" gives "0041". Hex2Ascii reads that form back as
    ''' two-byte characters.
    ''' </summary>
    Public Function Ascii2UnicodeHex(ByRef AsciiIn As String) As String
        Try
            Dim decASCII As Integer
            Dim strHex As String
            Dim decASCIItoHEX As String
            Dim sLen As Double
            Dim i As Integer
            Try
                sLen = Len(AsciiIn)
                strHex = ""
                For i = 1 To sLen
                    ' Extract the next character from the string.
                    decASCII = Asc(Mid(AsciiIn, i, 1))
                    decASCIItoHEX = Dec2Hex(decASCII, 1)
                    strHex = (strHex & "00" & decASCIItoHEX)
                Next
            Catch
                strHex = "Error during Ascii2UnicodeHex conversion"
            End Try
            Ascii2UnicodeHex = strHex
        Catch ex As Exception
            ErrorHandler(ex, "")
            Ascii2UnicodeHex = ""
        End Try
    End Function
    ''' <summary>
    ''' Invalid hex returns -999 instead of going through ErrorHandler, so callers receive -999 as
    ''' an ordinary number.
    ''' </summary>
    Public Function Hex2Dec(ByVal HexNumber As String) As Long
        Try
            Hex2Dec = Convert.ToInt64(HexNumber, 16)
        Catch ex As Exception
            Hex2Dec = -999
        End Try
    End Function
    ''' <summary>
    ''' Pads with leading zeros or keeps the rightmost digits to give exactly two digits per byte:
    ''' 255 with 2 bytes gives "00FF", and 4660 (hex 1234) with 1 byte gives "34". A byte count of
    ''' -1 leaves Hex's output untouched.
    ''' </summary>
    Public Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Integer) As String
        Try
            Dim HexStr As String = Hex(DecimalNumber)
            If Len(HexStr) = NumberofBytesRequired * 2 Or NumberofBytesRequired = -1 Then
            Else
                If Len(HexStr) > NumberofBytesRequired * 2 Then
                    HexStr = Right(HexStr, NumberofBytesRequired * 2)
                Else
                    HexStr = New String("0", NumberofBytesRequired * 2 - Len(HexStr)) & HexStr
                End If
            End If
            Dec2Hex = HexStr
        Catch ex As Exception
            ErrorHandler(ex, "")
            Dec2Hex = ""
        End Try
    End Function
    ''' <summary>
    ''' DateAndTime.Timer counts seconds since midnight, so adding 86400 and taking Mod 86400 keeps
    ''' the elapsed time right across midnight. A start of 86399.5 and a current value of 0.5 give 1
    ''' second. DoEvents keeps the form responsive during the wait.
    ''' </summary>
    Public Sub Wait_Monitor(ByRef Seconds As Double)
        Try
            Dim u As Double
            u = DateAndTime.Timer
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While (DateAndTime.Timer - u + 86400) Mod 86400 < Seconds
        Catch ex As Exception
            Dim identifier As String = ""
            ErrorHandler(ex, identifier)
        End Try
    End Sub
    Public Function Bin2Dec(ByRef BinNum As String) As Long
        Try
            Dim i As Integer 'loop counter
            Dim RV As Long
            Dim BL As Short 'byte length
            Dim CV As Long
            Dim SC As Short
            BL = Len(BinNum)
            SC = 0
            ' Input is padded to 16, 32 or 64 digits, and a leading 1 means a negative two's
            ' complement value: sixteen 1s give 65535 - 65536 = -1. At 64 digits the top bit's shift
            ' gives the sign itself. BinNum is ByRef, so the caller's string is padded too. Errors
            ' return 0.
            Select Case BL
                Case Is <= 16
                    BinNum = New String("0", 16 - BL) & BinNum
                    CV = 65536
                Case Is <= 32
                    BinNum = New String("0", 32 - BL) & BinNum
                    CV = 4294967296
                Case Else
                    BinNum = New String("0", 64 - BL) & BinNum
            End Select
            BL = Len(BinNum)
            If Mid(BinNum, 1, 1) = 1 Then
                SC = 1
            End If
            RV = 0
            ' Each digit is shifted left by its place value, so "101" padded to 16 digits sums to
            ' 4 + 1 = 5.
            For i = 1 To BL
                RV = RV + (CLng(Mid(BinNum, i, 1)) << (BL - i))
            Next
            If SC = 1 Then
                Bin2Dec = RV - CV
            Else
                Bin2Dec = RV
            End If

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Function
    ''' <summary>
    ''' Builds the reversed string by appending characters from the last to the first.
    ''' </summary>
    Function ReverseString(ByVal Temp As String) As String
        Dim i As Integer
        Dim sLen As Short
        Dim strIn As String
        sLen = Len(Temp)
        strIn = ""
        For i = 1 To sLen
            strIn = strIn & (Mid(Temp, sLen - i + 1, 1))
        Next
        ReverseString = strIn
    End Function
    'Converts hex received back to the binary equivalent in numeric bytes and updates the BinaryReadData array.
    Public Function ConvertHexToBinary(ByVal Data As String) As Short
        Try
            Dim strTemp As String
            Dim BytesRead As Integer
            Dim i As Integer

            ' Every two hex characters make one element of BinaryReadData, which is resized here
            ' and replaces any earlier contents.
            BytesRead = Data.Length / 2
            ReDim BinaryReadData(BytesRead - 1)
            For i = 1 To BytesRead
                strTemp = Mid(Data, (i * 2) - 1, 2)
                BinaryReadData(i - 1) = Val("&H" & strTemp & "&")
            Next
            ' Returns 1 on success. After an exception the function falls through with its default
            ' value of 0.
            ConvertHexToBinary = 1

        Catch ex As Exception
            Dim identifier As String = ""
            ErrorHandler(ex, identifier)
        End Try
    End Function
    'Converts binary data to hex data and places it into a string.
    Public Function ConvertBinaryToHex(ByVal BinaryData() As Byte) As String
        Try
            Dim i As Integer
            Dim strTemp As String = ""
            For i = 0 To BinaryData.GetUpperBound(0)
                ' PadLeft keeps single-digit bytes at two characters (10 gives "0A"), so the
                ' output is twice the byte count and ConvertHexToBinary can read it back.
                strTemp &= Hex(BinaryData(i)).PadLeft(2, "0")
            Next i
            Return strTemp
        Catch ex As Exception
            Dim identifier As String = ""
            ErrorHandler(ex, identifier)
            Return ""
        End Try
    End Function

End Module
