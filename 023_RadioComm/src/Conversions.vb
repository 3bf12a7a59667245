' Converts between number forms used in radio test data: binary and hex strings, text and hex,
' byte-swapped hex, fixed-point hex values, and cellular channel numbers and frequencies in MHz
' for several bands. Hex work goes through Dec2Hex and Hex2Dec, and the text routines build on
' them. Most routines catch their own exceptions, pass them to ErrorHandler and return an empty
' string or the type's default; Hex2Dec returns -999 instead. Several parameters are ByRef and are
' rewritten in place, so a caller's variable can change. The channel routines report a bad channel
' or frequency in a message box, and most of them also set -1.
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
        Dim BinNum As ULong

        Try
            ' Starts from the value with its sign bit masked off, then restores the sign in two's
            ' complement at the narrowest width the value fits. -1 becomes 65536 - 1 = 65535
            ' (sixteen 1s), and -40000 becomes 4294967296 - 40000. Anything below the 32-bit range
            ' gets bit 63 set again on top of its masked bits.
            BinNum = DecNum And Long.MaxValue
            If DecNum < 0 Then
                Select Case DecNum
                    Case Is >= -32768
                        BinNum = 65536.0# + DecNum
                    Case Is >= -2147483648
                        BinNum = 4294967296.0# + DecNum
                    Case Is >= Long.MinValue
                        BinNum = BinNum Or &H8000000000000000UL
                End Select

            End If

            Answer = ""
            Do
                temp = Str(BinNum Mod 2)
                left_chunk = 0
                ' The remainder of halving gives the next low bit. Bits are
                ' gathered lowest first and reversed afterwards.
                If Val(temp) = 1 Then left_chunk = 1
                Answer = Answer & Trim(Str(left_chunk))
                BinNum = BinNum \ 2
            Loop While BinNum > 0
            ' The bits were gathered lowest first, so they are reversed here; 6 is collected as
            ' "011" and becomes "110".
            Answer = StrReverse(Answer)

            length = Len(Answer)
            ' Padding width follows the same ranges as the sign step. So 5 comes out as thirteen
            ' 0s followed by 101, and 70000 comes out 32 digits long.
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
            ' Any failure is reported and the result is an empty string.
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
                ' HexIn is ByRef, so the leading 0 added to an odd-length input also lands in the
                ' caller's variable: "123" becomes "0123" and decodes as the bytes 01 and 23.
                If length = 1 Then HexIn = "0" & HexIn
                working = ""
                For x = 1 To Len(HexIn) / 2
                    ' Each two-digit pair is turned into a character code through Hex2Dec; for
                    ' example "48" gives 72, which is H.
                    Asciidigit = Hex2Dec(Mid(HexIn, x * 2 - 1, 2))
                    ' A zero byte becomes a space by default and is dropped when ZeroasNull is
                    ' True, so "4100" gives "A " or "A".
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
                ' A failure inside the loop returns this message as the result text instead of
                ' raising, so callers get text rather than an empty string.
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
                    ' Dec2Hex with one byte keeps only the low two hex digits. So "A" gives "41",
                    ' and any code above 255 loses its upper digits.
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
                    ' Each character takes four hex digits with a 00 high byte, so "AB" gives
                    ' "00410042"; codes above 255 are cut to their low byte first by Dec2Hex.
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
            ' 1s give 65535 - 65536 = -1, and empty input gives 0. At 64 bits the top bit's shift
            ' gives the sign itself; a value beyond the Integer result gives 0.
            Select Case BinLength
                Case Is <= 16
                    ' BinNum is ByRef, so the zero padding also changes the caller's string.
                    BinNum = New String("0", 16 - BinLength) & BinNum
                    Subtract = 65536
                Case Is <= 32
                    BinNum = New String("0", 32 - BinLength) & BinNum
                    Subtract = 4294967296.0#
                Case Else
                    BinNum = New String("0", 64 - BinLength) & BinNum
            End Select

            BinLength = Len(BinNum)
            ' Decides the sign from the first digit after padding, so an input shorter than its
            ' width is always positive.
            If Mid(BinNum, 1, 1) = 1 Then Signed = 1

            DecNum = 0
            For x = 1 To BinLength
                ' Each digit is shifted to its place and added: padded "101" gives 4 + 0 + 1 = 5.
                DecNum = DecNum + (CLng(Mid(BinNum, x, 1)) << (BinLength - x))
            Next

            If Signed = 1 Then
                Bin2Dec = DecNum - Subtract
            Else
                Bin2Dec = DecNum
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Function

    '=============================================================================
    Public Function ByteSwap(ByVal StringIn As String) As String
    '=============================================================================
        Dim StringOut As String

        Try
            StringOut = ""

            ' Nothing or an empty string gives an empty result straight away.
            If (StringIn Is Nothing Or StringIn = "") Then
                ByteSwap = "" : Exit Function
            End If

            ' An odd-length input gets a leading 0 so every chunk is two characters; ByVal keeps
            ' this change local.
            If Len(StringIn) Mod 2 Then StringIn = "0" & StringIn
            StringOut = ""

            Do
                ' Takes the last two characters on each pass and appends them, so byte order
                ' reverses: "123456" gives "563412", and "123" becomes "0123" and then "2301".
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
            ' Hex$ turns the number into hex digits; a negative number comes out as a 16-digit
            ' two's-complement string, so -1 with one byte ends as "FF".
            TempString = Hex$(DecimalNumber)
            ' NumberofBytesRequired of -1 keeps the digits untouched; otherwise the result is
            ' exactly two digits per byte.
            If Len(TempString) = NumberofBytesRequired * 2 Or NumberofBytesRequired = -1 Then
            ElseIf Len(TempString) > NumberofBytesRequired * 2 Then
                ' Too many digits keeps the low-order end: 300 is "12C", which with one byte
                ' becomes "2C".
                TempString = Right(TempString, NumberofBytesRequired * 2)
            Else
                ' Too few digits are zero-padded on the left: 10 with two bytes becomes "000A".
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
            ' Length of -1 sizes the result as two characters per byte; any other Length is a
            ' direct character count. Either way, longer input keeps its rightmost characters and
            ' shorter input is zero-padded on the left, so "ABC" with Length 5 gives "00ABC".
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
            ' Parses the whole string as base-16 into a 64-bit value; the sign adjustment below
            ' applies only to even lengths of 2, 4, 6 or 8 digits.
            Hex2Dec = Convert.ToInt64(HexNumber, 16)
            ' Reinterprets the top bit of a 1- to 4-byte value as a sign. "FF" gives 255 - 256 =
            ' -1, and "8000" gives 32768 - 65536 = -32768. Odd lengths give a fractional byte
            ' count, match no branch and stay unsigned.
            If i2scompliment Then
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
            ' Bad hex is not sent to ErrorHandler; the caller sees -1 0 subtracted to -999 only as
            ' this value.
            Hex2Dec = -999
        End Try

    End Function

    'Channel/frequency and fixed-point conversions, as in 005_ConversionTool's ModuleGeneral
    Public Function ConvertFrom11_4(ByRef HexNum As String) As Integer
        '   Converts a 16 bit value into a decimal equivalent
        Dim Temp As Integer

        Try


            ' Reads the hex text as a number and divides by 16 to drop four fraction bits. The
            ' Double result is rounded into an Integer with halves going to even: "00A0" gives 160
            ' / 16 = 10, and "00A8" gives 10.5, which rounds to 10.
            Temp = Val("&H" + HexNum)
            ConvertFrom11_4 = Temp / 16
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("HexNum= {1}{0}", "Û"c, HexNum)

            ' On failure the input is passed to ErrorHandler and the function returns its default
            ' of 0.
            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    'Performs 5_2 Signed Fixed decimal conversion to DB format 1
    Public Function ConvertFrom5_2(ByRef HexNum As String) As Integer
        '   Converts an 8 bit value into a signed decimal equivalent
        Dim Temp As Integer

        Try


            Temp = Val("&H" + HexNum)
            ' Treats the byte as signed before scaling. "FC" is 252, which becomes -4, and -4 / 4
            ' = -1.
            If Temp > 127 Then Temp = 0 - (256 - Temp)
            ' Two fraction bits, so the division is by 4; the result is rounded into an Integer
            ' the same way as the other From routines.
            ConvertFrom5_2 = Temp / 4
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("HexNum= {1}{0}", "Û"c, HexNum)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    'Performs 6_9 Fixed decimal conversion to DB format 1
    Public Function ConvertFrom6_9(ByRef HexNum As String) As Integer
        '   Converts a 16 bit value into a decimal equivalent

        Try


            Dim Temp As Integer
            Temp = Val("&H" + HexNum)
            ' Nine fraction bits, so the division is by 512: "0400" is 1024, which gives 2.
            ConvertFrom6_9 = Temp / 512
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("HexNum= {1}{0}", "Û"c, HexNum)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' DecimalNum is ByRef and is left holding the scaled, clamped value rather than the caller's
    ''' input. The result is the low four hex digits of the value times 16, held to the signed
    ''' 16-bit range. So 10 gives 160 and "00A0", -1 gives -16 and "FFF0", and 2048 reaches 32768
    ''' and is held to "7FFF".
    ''' </summary>
    Public Function ConvertTo11_4(ByRef DecimalNum As Integer) As String
        '   Take integer value Decimal and convert to a 16 bit Hex Value
        Try


            DecimalNum = DecimalNum * 16
            If DecimalNum > 32767 Then DecimalNum = 32767
            If DecimalNum < -32768 Then DecimalNum = -32768
            Dim DummyStr As String
            DummyStr = Hex(DecimalNum)
            If Len(DummyStr) < 4 Then DummyStr = New String("0", 4 - Len(DummyStr)) + DummyStr
            ' Hex of a negative Integer gives eight digits, so only the last four are kept; this
            ' is the 16-bit two's-complement form.
            If Len(DummyStr) > 4 Then DummyStr = Mid(DummyStr, Len(DummyStr) - 3, 4)
            ConvertTo11_4 = DummyStr
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("DecimalNum= {1}{0}", "Û"c, DecimalNum)

            ErrorHandler(ex, strErrorString)
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Scales by 4 and holds the value to the signed 8-bit range; DecimalNum is ByRef and keeps the
    ''' scaled value. So 31 gives 124 and "7C", 32 reaches 128 and is held to "7F", and -1 gives -4
    ''' and "FC".
    ''' </summary>
    Public Function ConvertTo5_2(ByRef DecimalNum As Integer) As String
        '   Take integer value Decimal and convert to an 8 bit Hex Value


        Try


            DecimalNum = DecimalNum * 4
            If DecimalNum > 127 Then DecimalNum = 127
            If DecimalNum < -128 Then DecimalNum = -128
            Dim DummyStr As String
            DummyStr = Hex(DecimalNum)
            If Len(DummyStr) < 2 Then DummyStr = New String("0", 2 - Len(DummyStr)) + DummyStr
            ' Always keeps the last two digits, which cuts a negative's eight-digit hex down to
            ' its low byte.
            DummyStr = Mid(DummyStr, Len(DummyStr) - 1, 2)
            ConvertTo5_2 = DummyStr
        Catch ex As Exception

            Dim strErrorString As String = ""

            strErrorString = String.Format("DecimalNum= {1}{0}", "Û"c, DecimalNum)

            ErrorHandler(ex, strErrorString)
            Return ""

        End Try

    End Function

    ''' <summary>
    ''' Scales by 512 and holds the value to the signed 16-bit range, rewriting the ByRef argument.
    ''' So 63 gives 32256 and "7E00", 64 is held to "7FFF", and -1 gives -512 and "FE00".
    ''' </summary>
    Public Function ConvertTo6_9(ByRef DecimalNum As Integer) As String
        '   Take integer value Decimal and convert to a 16 bit Hex Value


        Try


            DecimalNum = DecimalNum * 512
            If DecimalNum > 32767 Then DecimalNum = 32767
            If DecimalNum < -32768 Then DecimalNum = -32768
            Dim DummyStr As String
            DummyStr = Hex(DecimalNum)
            If Len(DummyStr) < 4 Then DummyStr = New String("0", 4 - Len(DummyStr)) + DummyStr
            If Len(DummyStr) > 4 Then DummyStr = Mid(DummyStr, Len(DummyStr) - 3, 4)
            ConvertTo6_9 = DummyStr
        Catch ex As Exception

            Dim strErrorString As String = ""

            strErrorString = String.Format("DecimalNum= {1}{0}", "Û"c, DecimalNum)

            ErrorHandler(ex, strErrorString)
            Return ""

        End Try

    End Function

    ''' <summary>
    ''' Scales by 2048 and holds the value to the signed 16-bit range, rewriting the ByRef argument.
    ''' So 15 gives 30720 and "7800", 16 is held to "7FFF", and -16 gives -32768 and "8000".
    ''' </summary>
    Public Function ConvertTo4_11(ByRef DecimalNum As Integer) As String
        '   Take integer value Decimal and convert to a 16 bit Hex Value

        Try


            DecimalNum = DecimalNum * 2048
            If DecimalNum > 32767 Then DecimalNum = 32767
            If DecimalNum < -32768 Then DecimalNum = -32768
            Dim DummyStr As String
            DummyStr = Hex(DecimalNum)
            If Len(DummyStr) < 4 Then DummyStr = New String("0", 4 - Len(DummyStr)) + DummyStr
            If Len(DummyStr) > 4 Then DummyStr = Mid(DummyStr, Len(DummyStr) - 3, 4)
            ConvertTo4_11 = DummyStr
        Catch ex As Exception

            Dim strErrorString As String = ""

            strErrorString = String.Format("DecimalNum= {1}{0}", "Û"c, DecimalNum)

            ErrorHandler(ex, strErrorString)
            Return ""

        End Try

    End Function

    'Convert 4_11 Fixed decimal to DB format 1
    Public Function ConvertFrom4_11(ByRef HexNum As String) As Integer
        '   Converts a 16 bit value into a decimal equivalent
        Dim Temp As Integer

        Try


            ' Eleven fraction bits, so the division is by 2048: "7800" gives 15.
            Temp = Val("&H" + HexNum)
            ConvertFrom4_11 = Temp / 2048
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("HexNum= {1}{0}", "Û"c, HexNum)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Uses 0.2 MHz channel steps per band, with downlink and uplink at fixed offsets. For example,
    ''' GSM 850 channel 128 gives RX 869.2 and TX 824.2. A channel outside its band's range sets
    ''' both outputs to -1, with a message unless NoError is nonzero. A band name not listed leaves
    ''' both outputs unchanged.
    ''' </summary>
    Public Sub GSMChan2Freq(ByRef Band As String, ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)

        Try

            If IsNothing(NoError) Then NoError = 0

            Select Case Band

                Case "GSM 850"

                    Select Case Channel
                        Case 128 To 251
                            FreqRX = 0.2 * (Channel - 128) + 869.2
                            FreqTX = 0.2 * (Channel - 128) + 824.2
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "GSM 900"
                    Select Case Channel
                        Case 0 To 124
                            FreqRX = (0.2 * Channel) + 935
                            FreqTX = (0.2 * Channel) + 890
                        Case 975 To 1023
                            ' Channels 975 to 1023 sit below channel 0, so 1024 is taken off
                            ' first: channel 1000 gives RX 935 - 4.8 = 930.2.
                            FreqRX = (0.2 * (Channel - 1024)) + 935
                            FreqTX = (0.2 * (Channel - 1024)) + 890
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "GSM 1800"

                    Select Case Channel
                        Case 512 To 885
                            FreqRX = 0.2 * (Channel - 512) + 1805.2
                            FreqTX = 0.2 * (Channel - 512) + 1710.2
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "GSM 1900"

                    Select Case Channel
                        Case 512 To 810
                            FreqRX = 0.2 * (Channel - 512) + 1930.2
                            FreqTX = 0.2 * (Channel - 512) + 1850.2
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

            End Select

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Reverses GSMChan2Freq. Storing into the Short channel rounds the step count to a whole
    ''' number. TxRx must be "RX" or "TX"; any other value leaves the offset at 0, and the channel
    ''' then falls outside every valid range. A frequency that maps outside the band's channels sets
    ''' Channel to -1 after the message.
    ''' </summary>
    Public Sub GSMFreq2Chan(ByRef Band As String, ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)

        Try
            Dim FreqOffset As Single


            Select Case Band
                Case "GSM 850"
                    If TxRx = "RX" Then FreqOffset = 869.2
                    If TxRx = "TX" Then FreqOffset = 824.2
                    Channel = ((Freq - FreqOffset) / 0.2) + 128
                    Select Case Channel
                        Case 128 To 251
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "GSM 900"
                    If TxRx = "RX" Then FreqOffset = 935
                    If TxRx = "TX" Then FreqOffset = 890
                    Channel = ((Freq - FreqOffset) / 0.2)
                    ' A negative step count wraps into 975 to 1023: RX 930.2 gives -24, which
                    ' becomes 1000.
                    If Channel < 0 Then Channel = Channel + 1024
                    Select Case Channel
                        Case 0 To 124
                        Case 975 To 1023
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "GSM 1800"
                    If TxRx = "RX" Then FreqOffset = 1805
                    If TxRx = "TX" Then FreqOffset = 1710
                    Channel = ((Freq - FreqOffset) / 0.2) + 512
                    Select Case Channel
                        Case 512 To 885
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "GSM 1900"
                    If TxRx = "RX" Then FreqOffset = 1930.2
                    If TxRx = "TX" Then FreqOffset = 1850.2
                    Channel = ((Freq - FreqOffset) / 0.2) + 512
                    Select Case Channel
                        Case 512 To 810
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

            End Select

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("Band= {1}{0}Channel= {2}", "Û"c, Band, Channel)

            ErrorHandler(ex, strErrorString)
        End Try
    End Sub


    ''' <summary>
    ''' Uses 0.03 MHz steps for the 800 band and 0.05 MHz steps for the others. For example, CDMA
    ''' 1900 channel 25 gives RX 1931.25, and CDMA AWS channel 0 gives RX 2110. An out-of-range
    ''' channel sets both outputs to -1, with a message unless NoError is nonzero.
    ''' </summary>
    Public Sub CDMAChan2Freq(ByRef Band As String, ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)

        Try

            If IsNothing(NoError) Then NoError = 0

            Select Case Band

                Case "CDMA 800", "AMPS"

                    Select Case Channel
                        Case 1 To 799
                            FreqRX = (0.03 * Channel) + 870
                            FreqTX = (0.03 * Channel) + 825
                        Case 991 To 1023
                            ' For channels 991 to 1023, 1023 is taken off first, so channel 1000
                            ' lands just below the base: RX 870 - 0.69 = 869.31.
                            FreqRX = (0.03 * (Channel - 1023)) + 870
                            FreqTX = (0.03 * (Channel - 1023)) + 825
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "CDMA 1800"

                    Select Case Channel
                        Case 25 To 575
                            FreqRX = 0.05 * Channel + 1840
                            FreqTX = 0.05 * Channel + 1750
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "CDMA 1900"

                    Select Case Channel
                        Case 25 To 1175
                            FreqRX = (0.05 * Channel) + 1930
                            FreqTX = (0.05 * Channel) + 1850
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select
                Case "CDMA GBAND"

                    Select Case Channel
                        Case 25 To 1275
                            FreqRX = (0.05 * Channel) + 1930
                            FreqTX = (0.05 * Channel) + 1850
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "CDMA AWS"

                    Select Case Channel
                        Case 0 To 899
                            FreqRX = 0.05 * Channel + 2110
                            FreqTX = 0.05 * Channel + 1710
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub
    ''' <summary>
    ''' Reverses CDMAChan2Freq. The offsets are whole MHz, which fit the Short FreqOffset, and the
    ''' step count is rounded into the Short channel. Anything outside the band's range sets Channel
    ''' to -1 after the message.
    ''' </summary>
    Public Sub CDMAFreq2Chan(ByRef Band As String, ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)

        Try
            Dim FreqOffset As Short
            Select Case Band
                Case "CDMA 800", "AMPS"
                    If TxRx = "RX" Then FreqOffset = 870
                    If TxRx = "TX" Then FreqOffset = 825
                    Channel = ((Freq - FreqOffset) / 0.03)
                    ' Below channel 1 the count wraps up by 1023: RX 869.31 gives -23, which
                    ' becomes 1000.
                    If Channel < 1 Then Channel = Channel + 1023
                    Select Case Channel
                        Case 991 To 1023
                        Case 1 To 799
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "CDMA 1800"
                    If TxRx = "RX" Then FreqOffset = 1840
                    If TxRx = "TX" Then FreqOffset = 1750
                    Channel = ((Freq - FreqOffset) / 0.05)
                    Select Case Channel
                        Case 25 To 575
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "CDMA 1900"
                    If TxRx = "RX" Then FreqOffset = 1930
                    If TxRx = "TX" Then FreqOffset = 1850
                    Channel = ((Freq - FreqOffset) / 0.05)
                    Select Case Channel
                        Case 25 To 1175
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "CDMA GBAND"
                    If TxRx = "RX" Then FreqOffset = 1930
                    If TxRx = "TX" Then FreqOffset = 1850
                    Channel = ((Freq - FreqOffset) / 0.05)
                    Select Case Channel
                        Case 25 To 1275
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "CDMA AWS"
                    If TxRx = "RX" Then FreqOffset = 2110
                    If TxRx = "TX" Then FreqOffset = 1710
                    Channel = ((Freq - FreqOffset) / 0.05)
                    Select Case Channel
                        Case 0 To 899
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select
            End Select

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("Band= {1}{0}Channel= {2}", "Û"c, Band, Channel)

            ErrorHandler(ex, strErrorString)
        End Try

    End Sub

    ''' <summary>
    ''' Valid channels are the even numbers from 2 to 1198, in 0.0125 MHz steps. So channel 2 gives
    ''' RX 851.025 and TX 806.025. An odd or out-of-range channel sets both outputs to -1, with a
    ''' message unless NoError is nonzero.
    ''' </summary>
    Public Sub iDENChan2Freq(ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)
        Dim Modulus As Integer
        Try

            If IsNothing(NoError) Then NoError = 0

            Modulus = Channel Mod 2
            If Modulus = 0 And Channel >= 2 And Channel <= 1198 Then
                FreqRX = (0.0125 * Channel) + 851
                FreqTX = (0.0125 * Channel) + 806
            Else
                If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                FreqRX = -1
                FreqTX = -1
                Exit Sub
            End If

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Reverses iDENChan2Freq. A frequency whose rounded channel is odd or outside 2 to 1198 is
    ''' rejected, and Channel is set to -1. For example, RX 851.025 gives 2.
    ''' </summary>
    Public Sub iDENfreq2Chan(ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)

        Try
            Dim FreqOffset As Short
            Dim Modulus As Integer
            If TxRx = "RX" Then FreqOffset = 851
            If TxRx = "TX" Then FreqOffset = 806
            Channel = ((Freq - FreqOffset) / 0.0125)
            Modulus = Channel Mod 2
            If Modulus = 0 And Channel >= 2 And Channel <= 1198 Then
            Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
            End If

        Catch ex As Exception

            Dim strErrorString As String = ""

            strErrorString = String.Format("TxRx= {1}{0}Channel= {2}", "Û"c, TxRx, Channel)

            ErrorHandler(ex, strErrorString)

        End Try
    End Sub
    ''' <summary>
    ''' Uses 0.03 MHz steps. TDMA 800 shares the CDMA 800 layout, and TDMA 1900 runs from channel 2
    ''' to 1998, so channel 2 gives RX 1930.08. An invalid channel only shows the message unless
    ''' NoError is nonzero; the outputs keep whatever they held before.
    ''' </summary>
    Public Sub TDMAChan2Freq(ByRef Band As String, ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)

        Try

            If IsNothing(NoError) Then NoError = 0

            Select Case Band

                Case "TDMA 800"
                    Select Case Channel
                        Case 1 To 799
                            FreqRX = (0.03 * Channel) + 870
                            FreqTX = (0.03 * Channel) + 825
                        Case 991 To 1023
                            FreqRX = (0.03 * (Channel - 1023)) + 870
                            FreqTX = (0.03 * (Channel - 1023)) + 825
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            Exit Sub
                    End Select

                Case "TDMA 1900"
                    Select Case Channel
                        Case 2 To 1998
                            FreqRX = (0.03 * Channel) + 1930.02
                            FreqTX = (0.03 * Channel) + 1849.98
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            Exit Sub
                    End Select

            End Select

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("Band= {1}{0}Channel= {2}", "Û"c, Band, Channel)

            ErrorHandler(ex, strErrorString)
        End Try

    End Sub
    ''' <summary>
    ''' Reverses TDMAChan2Freq.
    ''' </summary>
    Public Sub TDMAFreq2Chan(ByRef Band As String, ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)
        Dim FreqOffset As Single
        Dim T As Integer

        Try

            Select Case Band
                Case "TDMA 800"
                    If TxRx = "RX" Then FreqOffset = 870
                    If TxRx = "TX" Then FreqOffset = 825
                    Channel = ((Freq - FreqOffset) / 0.03)
                    ' For TDMA 800, a frequency outside the band still leaves the computed count
                    ' in Channel after the message, and it is not replaced with -1.
                    If Channel < 1 Then Channel = Channel + 1023
                    Select Case Channel
                        Case 991 To 1023
                        Case 1 To 799
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency")
                    End Select

                Case "TDMA 1900"

                    If TxRx = "RX" Then FreqOffset = 1930.02
                    If TxRx = "TX" Then FreqOffset = 1849.98
                    ' TDMA 1900 works in the Integer T and copies it into Channel only when it
                    ' lies in 2 to 1998. For example, RX 1930.08 gives 2. Any other value leaves
                    ' Channel as it was.
                    T = (Freq - FreqOffset) / 0.03
                    Select Case T
                        Case 2 To 1998
                            Channel = T
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency")
                    End Select

            End Select

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("Band= {1}{0}Channel= {2}", "Û"c, Band, Channel)

            ErrorHandler(ex, strErrorString)
        End Try

    End Sub

End Module
