Module ModuleConversons

    ' Extract a named field from a delimited string. The tokens can be
    '    anywhere in the string, the isolated data is delimited by '=' and
    '    the field is delimited by the delimiter (typically an 'Or' = '|').
    '
    ' cString = input string
    ' field = character string with the data to be isolated (typically UCase'ed).
    ' Delimiter = overall data field delimiter (default = 'Or' = '|')
    ' Decimate = Remove the field after obtaining it
    '
    ' String cString is altered if field is decimated (Decimate = True)
    '
    Public Function GetTokenValue(ByRef cString As String, ByVal field As String, Optional ByVal Delimiter As String = "|", Optional ByVal Decimate As Boolean = False) As String
        Dim cTemp() As String = New String() {}
        Dim iii As Integer
        Dim TempTemp() As String

        Try
            ' Strip off leading Delimiters
            If Left(cString, 1) = Delimiter Then
                cString = Mid(cString, 2)
            End If

            cTemp = Strings.Split(cString, Delimiter)

            For iii = 0 To UBound(cTemp)
                TempTemp = Strings.Split(cTemp(iii), "=")
                ' Keys match without regard to case or surrounding spaces.
                If Trim(Strings.UCase(TempTemp(0))) = Trim(Strings.UCase(field)) Then
                    ' The value is the text between the first and second '=', so "K=a=b" yields
                    ' "a". Only the first matching token is returned and removed.
                    GetTokenValue = Trim(TempTemp(1))
                    If Decimate = True Then
                        cTemp(iii) = ""
                    End If
                    Exit Function
                End If
            Next
            GetTokenValue = ""
        Catch ex As Exception
            ErrorHandler(ex, False)

            GetTokenValue = ""
            Exit Function
        Finally
            ' Reset the string to original state (minus removed fields)
            If Decimate = True Then
                ' Finally runs even after Exit Function, so with Decimate the string is always
                ' rebuilt. Every kept token gets a delimiter before and after it, and empty tokens
                ' vanish: "|A=1|B=2" with field "a" returns "1" and leaves "|B=2|".
                cString = Delimiter
                For iii = 0 To cTemp.GetUpperBound(0)
                    If cTemp(iii) <> "" Then
                        cString = cString & cTemp(iii) & Delimiter
                    End If
                Next
            End If
        End Try


    End Function
    Public Function StripVersion() As String
        Try
            Dim reqVer As FileVersionInfo
            ' The version is this library's own, FileSystem.dll in the application folder.
            If RunAs = "RADIOCOMM" Then
                reqVer = FileVersionInfo.GetVersionInfo(FileSystem_Application_ToolAppPath & "\FileSystem.dll")
            Else
                reqVer = FileVersionInfo.GetVersionInfo(FileSystem_Application_ToolAppPath & "\FileSystem.dll")
            End If
            Dim Ver1 As String = reqVer.FileVersion
            Dim period1 As Integer = InStr(1, Ver1, ".")
            Dim period2 As Integer = InStr(period1 + 1, Ver1, ".")
            Dim period3 As Integer = InStr(period2 + 1, Ver1, ".")
            StripVersion = Mid(Ver1, 1, (Len(Ver1) - Len(Mid(Ver1, period3))))

        Catch ex As Exception

            ' No ErrorHandler here: ErrorHandler calls this function.
            StripVersion = ""
        End Try

    End Function
    Public Function Dec2Bin(ByRef DecNum As Long) As String
        Dim Remainder As Long, DecNum2 As Decimal
        Dim Str1 As String, BinNum As String, NumOfBits As Integer

        Try
            DecNum2 = DecNum
            ' Convert negative numbers to unsigned equivalents if necessary
            If DecNum < 0 Then
                Select Case DecNum
                    Case Is >= -32768    ' Sixteen-bit signed integer
                        DecNum2 = 65536# + DecNum
                    Case Is >= -2147483648 ' 32-bit signed integer
                        DecNum2 = (2 ^ 32) + DecNum
                    Case Is >= Long.MinValue ' 64-bit signed integer
                        DecNum2 = 18446744073709551616D + DecNum
                End Select
            End If

            ' Repeatedly divide DecNum by 2, filling BinNum with the remainder
            BinNum = ""
            Do
                ' An odd value halves to a number ending in ".5", which marks a 1 bit. For 5 the
                ' remainders are 1, 0, 1.
                Str1 = Str(DecNum2 / 2)
                Remainder = 0
                If InStr(Str1, ".5") <> 0 Then Remainder = 1
                BinNum = BinNum + Trim(Str(Remainder))
                DecNum2 = Int(DecNum2 / 2)
            Loop While DecNum2 > 0

            BinNum = StrReverse(BinNum)   ' Reverse the digit order

            NumOfBits = Len(BinNum)       ' Fill digit gaps with leading zeros
            ' Width follows the range of the original value, not the digits found. 5 gives 16
            ' digits, 40000 gives 32, and -1 gives sixteen 1s.
            Select Case DecNum
                Case -32768 To 32767
                    Dec2Bin = New String("0"c, 16 - NumOfBits) & BinNum
                Case -2147483648 To 2147483647
                    Dec2Bin = New String("0"c, 32 - NumOfBits) & BinNum
                Case Else
                    Dec2Bin = New String("0"c, 64 - NumOfBits) & BinNum
            End Select
        Catch ex As Exception

            ErrorHandler(ex)

            Dec2Bin = ""
        End Try
    End Function
    Public Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String
        Dim X As Short
        Dim Temp As String

        Try
            Try
                ' Insure that HexIn has an EVEN number of characters
                Dim OddNum As Short = CShort(Microsoft.VisualBasic.Len(HexIn) Mod 2)
                ' HexIn is ByRef, so the caller's string gains the leading zero too.
                If OddNum = 1 Then HexIn = "0" & HexIn

                Dim numchars As Short
                Dim iii1 As Integer

                ' Pair all bytes properly starting from the Left when using UNICODE
                If Microsoft.VisualBasic.Mid(HexIn, 1, 2) = "00" And Len(HexIn) Mod 4 = 0 Then
                    numchars = 4     ' 2 hex digits + 2 null hex digits = 4 Byte UNICODE Char w/ Big Endian Byte order
                    iii1 = 2
                Else
                    numchars = 2
                    iii1 = 1
                End If

                ' the Iteration variable goes 1,3,5,7,... if UNICODE
                ' and 1,2,3,4,5,... for single byte ASCII
                Temp = ""
                ' With UCS-2 the step is 2, so iii runs 1, 3, 5 and reads from hex digit 1, 5, 9.
                For iii As Integer = 1 To Len(HexIn) / 2 Step iii1
                    X = Hex2Dec(Mid(HexIn, (iii * 2) - 1, numchars))
                    ' Fill all '00' with Spaces unless ZeroasNull
                    If X = 0 Then
                        ' With ZeroasNull a zero byte is dropped instead of becoming a space.
                        If Not ZeroasNull Then
                            Temp = Temp & " "
                        Else
                            Temp = Temp & ""
                        End If

                    Else
                        Temp = Temp & (Microsoft.VisualBasic.Chr(X))
                    End If
                Next

            Catch
                ' Any failure in this block returns this message text as the result, not an empty
                ' string.
                Temp = "Error during Hex2Ascii conversion"
            End Try
            Hex2Ascii = Temp
        Catch ex As Exception
            ErrorHandler(ex)
            Hex2Ascii = ""
        End Try
    End Function
    ' ////////////////////////////////////////////////////////////////////////////////

    Public Function Ascii2Hex(ByRef AsciiIn As String) As String
        Dim Temp As String

        Try
            Dim X As Integer
            Dim Numchars As Integer = Len(AsciiIn)
            Dim Ascii As String

            Dim iii As Integer

            ' Takes one Ascii digit at a time and converts it
            ' to a 2 digit Hex string

            Temp = ""
            For iii = 1 To Numchars
                ' One byte per character, so 'A' gives "41" and any code above FF keeps only its
                ' last two digits.
                Ascii = Dec2Hex(Microsoft.VisualBasic.Asc(Mid(AsciiIn, iii, 1)), 1)
                Temp = Temp & Ascii
            Next
        Catch ex As Exception

            Dim TempString As String = ""
            ErrorHandler(ex, TempString)

            Temp = ""
        End Try

        Ascii2Hex = Temp

        Exit Function

    End Function
    Public Function Ascii2UnicodeHex(ByRef AsciiIn As String) As String
        ' Takes a string of Ascii digits and calls Dec2Hex
        ' to convert it to UNICODE (UCS2)
        Dim Temp As String

        Try
            Try

                Dim X As Integer
                Dim Numchars As Double = Len(AsciiIn)
                Dim Ascii As String

                Dim iii As Integer

                ' Takes one Ascii digit at a time, converts it to Unicode,
                ' and protects it as a 4 digit Hex string

                Temp = ""
                For iii = 1 To Numchars
                    X = Microsoft.VisualBasic.Asc(Mid(AsciiIn, iii, 1))
                    Ascii = Dec2Hex(X, 1)
                    ' The "00" prefix gives the 4-digit form that Hex2Ascii reads as UCS-2: "AB"
                    ' gives "00410042".
                    Temp = Temp & "00" & Ascii
                Next
            Catch
                Temp = "Error during Ascii2UnicodeHex conversion"
            End Try

            Ascii2UnicodeHex = Temp
        Catch ex As Exception
            ErrorHandler(ex)
            Ascii2UnicodeHex = ""
        End Try
        Exit Function

    End Function
    Public Function Hex2Dec(ByVal HexNumber As String) As Long
        Try
            Hex2Dec = System.Convert.ToInt64(HexNumber, 16)
        Catch ex As Exception
            ' -999 marks text that is not valid hex.
            Hex2Dec = -999
        End Try
    End Function
    Public Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Integer) As String
        Dim TempHex As String

        Try
            TempHex = Microsoft.VisualBasic.Hex(DecimalNumber)

            ' The result has exactly two digits per byte requested, while -1 keeps Hex's own
            ' length. Longer results keep the low-order digits and shorter ones are zero-padded:
            ' (300, 1) gives "2C", (10, 2) gives "000A".
            If Len(TempHex) = (NumberofBytesRequired * 2) Or NumberofBytesRequired = -1 Then
            ElseIf Len(TempHex) > (NumberofBytesRequired * 2) Then
                TempHex = Microsoft.VisualBasic.Right(TempHex, (NumberofBytesRequired * 2))
            Else
                TempHex = New String("0"c, NumberofBytesRequired * 2 - Len(TempHex)) & TempHex
            End If

            Return TempHex

        Catch ex As Exception
            ErrorHandler(ex)
            Return ""
        End Try
    End Function
    Public Sub Wait_Monitor(ByRef Seconds As Double)
        ' ///////////////////////////////////////////////////////////////////////
        ' // Wait Delay Routine
        ' //
        ' // Purpose: Does a WaitComplete Timer.
        ' //
        ' // Method: This procedure pings the system Timer,
        ' //         then enters a loop which checks the time
        ' //         against the starting time.
        ' //         It compares the current time to the starting time until the difference
        ' //         is great enough that the wait is satisfied, at which point
        ' //         the loop ends and the subroutine exits.
        ' //
        ' // Variables
        ' //             Seconds: Desired wait length, in seconds

        Dim Begin As Double
        Dim TempString As String

        Try
            ' // Get current system time
            Begin = Microsoft.VisualBasic.Timer
            ' // Enter loop which repeats until the appropriate
            ' // amount of time has passed
            Do
                ' DoEvents lets queued window messages, including user input, run during the wait,
                ' so their handlers can run in the middle of the caller's work. The loop body runs
                ' at least once, even for zero seconds.
                System.Windows.Forms.Application.DoEvents()
            Loop While (Microsoft.VisualBasic.Timer - Begin + 86400) Mod 86400 < Seconds
        Catch ex As Exception
            TempString = ""

            ErrorHandler(ex, TempString)

        End Try
        Exit Sub
        ' ///////////////////////////////////////////////////////////////////////
    End Sub
    Public Function Bin2Dec(ByRef BinNum As String) As Long
        Dim BinNumBitLen As Short

        Dim DecNum As Decimal

        Dim i As Integer
        Dim NegNum As Short
        Dim PowOf2 As Decimal

        Try
            BinNumBitLen = Len(BinNum)        ' Length of binary number
            NegNum = 0                        ' Assume it's not negative

            ' Unsigned number, adjust to largest value that can be displayed with
            ' given number of bits.
            Select Case BinNumBitLen
                Case Is <= 16
                    ' BinNum is ByRef, so the caller's string is left zero-padded to 16, 32 or 64
                    ' digits.
                    BinNum = New String("0"c, 16 - BinNumBitLen) & BinNum
                    PowOf2 = 65536
                Case Is <= 32
                    BinNum = New String("0"c, 32 - BinNumBitLen) & BinNum
                    PowOf2 = 4294967296L
                Case Else
                    BinNum = New String("0"c, 64 - BinNumBitLen) & BinNum
                    PowOf2 = 18446744073709551616D
            End Select

            BinNumBitLen = CShort(Len(BinNum)) ' Length of potentially changed value
            ' The leftmost digit of the padded string is the sign bit. So "1111111111111111" gives
            ' 65535 - 65536 = -1, while "101" gives 5.
            If CDbl(Mid(BinNum, 1, 1)) = 1 Then NegNum = 1

            DecNum = 0                        ' Initialize variable
            For i = 1 To BinNumBitLen
                DecNum = DecNum * 2 + CDec(Mid(BinNum, i, 1))
            Next i

            ' Convert unsigned number to signed number if necessary
            If NegNum = 1 Then
                Bin2Dec = DecNum - PowOf2
            Else
                Bin2Dec = DecNum
            End If

        Catch ex As Exception

            ' After an error the function returns 0.
            ErrorHandler(ex)

        End Try
    End Function
    Public Function ReverseString(ByVal Temp As String) As String
        Dim StrLen As Integer = Len(Temp)

        ReverseString = ""

        For iii As Integer = 1 To StrLen
            ReverseString = ReverseString & Microsoft.VisualBasic.Mid(Temp, StrLen - iii + 1, 1)
        Next

    End Function
    Public Function FileAttributes(ByVal DataIn As String) As String
        Dim DecNum As Integer
        Dim BinNum As String
        Dim TempString As String

        Try

            TempString = ""
            ' The trailing '&' makes Val read the hex as a Long, so "FFFF" becomes 65535 and not
            ' -1.
            DecNum = Val("&H" & DataIn & "&")
            BinNum = Dec2Bin(DecNum)
            If BinNum = "" Then
                ' Assigning -1 to this String function returns the text "-1" when Dec2Bin gave
                ' nothing.
                FileAttributes = -1
                Exit Function
            End If
            If Len(BinNum) < 16 Then
                BinNum = BinNum.PadLeft(16, CType("0", Char))
            End If
            If Len(BinNum) > 16 Then
                BinNum = Microsoft.VisualBasic.Right(BinNum, 16)
            End If

            ' In the 16-digit string, position 16 is bit 0 and position 10 is bit 6. For example
            ' "0011" sets bits 0 and 4 and gives "_R_D".
            If Mid(BinNum, 10, 7) = "0000000" Then
                TempString = "_U"               ' Reserved. No Attributes
            Else

                If Mid(BinNum, 16, 1) = "1" Then
                    TempString = TempString & "_R" ' Read. File can be read
                End If

                If Mid(BinNum, 15, 1) = "1" Then
                    TempString = TempString & "_H" ' Hidden. File is not listed
                End If

                If Mid(BinNum, 14, 1) = "1" Then
                    TempString = TempString & "_S" ' System. Reserved
                End If

                ' The Volume, Archive and unused bits are ignored when Model contains "LinuxJava"
                ' or is "Symbian".
                If Mid(BinNum, 13, 1) = "1" And (InStr(Model, "LinuxJava") = 0 And Model <> "Symbian") Then
                    TempString = TempString & "_V" '1 Volume Label. Displays name of volume on Disk Drive
                    '                                         and initialization date. Any subdirectories or files
                    '                                         in the Root Directory are ignored. Ignored on Execute
                End If
                If Mid(BinNum, 12, 1) = "1" Then
                    TempString = TempString & "_D" ' Directory. Always On
                End If

                If Mid(BinNum, 11, 1) = "1" And (InStr(Model, "LinuxJava") = 0 And Model <> "Symbian") Then
                    TempString = TempString & "_A" ' Archive. After 1.44f. New Files have By default
                End If                                  ' this bit on.

                If Mid(BinNum, 10, 1) = "1" And (InStr(Model, "LinuxJava") = 0 And Model <> "Symbian") Then
                    TempString = TempString & "_N" ' Not Used
                End If
            End If


            FileAttributes = TempString
        Catch ex As Exception

            Dim TempString1 As String = ""

            ErrorHandler(ex, TempString1)
            FileAttributes = ""
        End Try
    End Function
    Public Function FileOwnerIDs(ByVal DataIn As String) As String

        Try
            Select Case DataIn
                Case "0000", "00000000"
                    FileOwnerIDs = "RESERVED"
                Case "0001", "00000001"
                    FileOwnerIDs = "DMH"
                Case "0002", "00000002"
                    FileOwnerIDs = "BRW"
                Case "0003", "00000003"
                    FileOwnerIDs = "EMS"
                Case "0004", "00000004"
                    FileOwnerIDs = "CHAT"
                Case "0005", "00000005"
                    FileOwnerIDs = "PV"
                Case "0006", "00000006"
                    FileOwnerIDs = "SCNSVR"
                Case "0007", "00000007"
                    FileOwnerIDs = "TCMD"
                Case "0008", "00000008"
                    FileOwnerIDs = "WAP"
                Case "0009", "00000009"
                    FileOwnerIDs = "WS"
                Case "000A", "0000000A"
                    FileOwnerIDs = "DFM"
                Case "000B", "0000000B"
                    FileOwnerIDs = "WALLP"
                Case "000C", "0000000C"
                    FileOwnerIDs = "KJAVA"
                Case "000D", "0000000D"
                    FileOwnerIDs = "SYNCML"
                Case "000E", "0000000E"
                    FileOwnerIDs = "MME"
                Case "000F", "0000000F"
                    FileOwnerIDs = "MMS"
                Case "0010", "00000010"
                    FileOwnerIDs = "ATP"
                Case "0011", "00000011"
                    FileOwnerIDs = "AUDIO"
                Case "0012", "00000012"
                    FileOwnerIDs = "FSS"
                Case "0013", "00000013"
                    FileOwnerIDs = "AUDIO_PLAYER"
                Case "0014", "00000014"
                    FileOwnerIDs = "VIDEO_PLAYER"
                Case "0015", "00000015"
                    FileOwnerIDs = "EMAIL"
                Case "0016", "00000016"
                    FileOwnerIDs = "OBEX"
                Case "0017", "00000017"
                    FileOwnerIDs = "MYMIX"
                Case "0018", "00000018"
                    FileOwnerIDs = "ITAP"
                Case "0019", "00000019"
                    FileOwnerIDs = "THEME"
                Case "001A", "0000001A"
                    FileOwnerIDs = "ONTHEGO"
                Case "001B", "0000001B"
                    FileOwnerIDs = "SEEM"
                Case "001C", "0000001C"
                    FileOwnerIDs = "DRM"
                Case "001D", "0000001D"
                    FileOwnerIDs = "UIS"
                Case "001E", "0000001E"
                    FileOwnerIDs = "BUDDY_DB"
                Case "001F", "0000001F"
                    FileOwnerIDs = "GPS"
                Case "0020", "00000020"
                    FileOwnerIDs = "PICT_CALL_ID"
                Case "0021", "00000021"
                    FileOwnerIDs = "MENU_CCP"
                Case "0022", "00000022"
                    FileOwnerIDs = "MENU_DCP"
                Case "0023", "00000023"
                    FileOwnerIDs = "PUPD"
                Case "0024", "00000024"
                    FileOwnerIDs = "AIM"
                Case "0025", "00000025"
                    FileOwnerIDs = "SC"
                Case "0026", "00000026"
                    FileOwnerIDs = "SPLASH"
                Case "0027", "00000027"
                    FileOwnerIDs = "MAIN_MENU"
                Case "0028", "00000028"
                    FileOwnerIDs = "ALARM"
                Case "0029", "00000029"
                    FileOwnerIDs = "COPY"
                Case "002A", "0000002A"
                    FileOwnerIDs = "VAVR"
                Case Else
                    ' Only exact 4- or 8-digit upper-case codes match. Anything else, including
                    ' lower-case "000a", comes back as "0x" plus the input.
                    FileOwnerIDs = "0x" & DataIn
            End Select
        Catch ex As Exception

            Dim TempString As String = ""

            ErrorHandler(ex, TempString)
            FileOwnerIDs = ""
        End Try
    End Function
    Public Function ByteSwap(ByVal HexIn As String) As String
        Dim TempString As String
        Dim CharPos As Integer

        Try
            TempString = ""
            ' Pairs of hex digits are taken from the right, so "12345678" gives "78563412". With
            ' an odd length the first digit is dropped: "12345" gives "4523".
            CharPos = Len(HexIn) - 1
            For iii As Integer = 1 To Len(HexIn) \ 2
                TempString = TempString & Microsoft.VisualBasic.Mid(HexIn, CharPos, 2)
                CharPos = CharPos - 2
            Next
            Return TempString
        Catch ex As Exception

            Dim TempString1 As String = ""

            ErrorHandler(ex, TempString1)

            Return ""
        End Try
    End Function
End Module
