''' <summary>
''' Converts numbers between hex strings, decimal values and binary digit strings, and turns raw hex
''' fields into readable text: language names, file owner names, file attribute flags, digit-shifted
''' MIN numbers, byte-swapped hex and characters. Each function stands alone and keeps no state of
''' its own; FileAttributes builds on Dec2Bin, Ascii2Hex builds on Dec2Hex, and FileAttributes also
''' reads Model. Most functions catch every exception, pass it to ErrorHandler with an empty source
''' string and return an empty string. Hex2Dec returns -999 instead, and mHex2Dec and Bin2Dec fall
''' back to their default of 0.
''' </summary>
Module ModuleConversions
	
	Public Function Hex2Dec(ByVal HexNumber As String) As Int64
		
		' HexNumber MUST be passed to rountine as a string value (e.g. "Hex2Dec("ff")
		'    VB will not accept the number as an Hex value - it will attempt to (and fail)
		'    type convert and produce invalid results.
        Try
            ' Convert.ToInt64 with base 16 reads the text as a 64-bit two's complement value, so
            ' "ff" gives 255 and "FFFFFFFFFFFFFFFF" gives -1. Non-hex characters or more than 16
            ' digits throw, and the function then returns -999.
            Hex2Dec = Convert.ToInt64(HexNumber, 16)
        Catch ex As Exception
            Hex2Dec = -999
        End Try
    End Function
	
    Public Function Chr2Num(ByVal DataIn As String) As String
        Try
            
            ' Only a single letter passes either pattern. Because .NET's $ also matches before a
            ' final newline, "A" followed by a newline passes too, and Asc then reads only the
            ' "A".
            If System.Text.RegularExpressions.Regex.IsMatch(DataIn, "^([A-Z])$") = True Then
                ' Asc of an upper-case letter minus 64 gives its position in the alphabet: "A"
                ' (65) gives "1" and "Z" (90) gives "26".
                Chr2Num = CStr(Asc(DataIn) - 64)
            ElseIf System.Text.RegularExpressions.Regex.IsMatch(DataIn, "^([a-z])$") = True Then
                ' Lower-case letters map to the same positions by subtracting 96, so "a" (97)
                ' gives "1" and "z" gives "26".
                Chr2Num = CStr(Asc(DataIn) - 96)
            Else
                ' Digits, symbols, empty text and anything longer than one letter all return an
                ' empty string, not a number.
                Chr2Num = ""
            End If
        
        Catch ex As Exception
            ' A Nothing input makes Regex.IsMatch throw, which lands here and also returns an
            ' empty string.
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            Chr2Num = ""
        End Try
    End Function
	
	Public Function Dec2Bin(ByVal DecIn As Long) As String
		
		' Converts 32bit dec value to 32bit binary string
		' function will break input down in 4 Bit chunks and
		' lookup the binary equivalent value for each HEX value -
		' this is the fastest method to convert from dec to bin (8bits) in vb6
		' The input value is broken down into chunks of 8 hex values and
		' binary value for the 8 values is appended to bin value
		' dec to bin lookup will produce 8 bit chunks in either input is <
		' or > 28 hex digits.
		' See Bin2Dec(string) function
		'
		' VB6 will implicitly convert hex digit to decimal before
		' processing string to binary equivalent.
		'
		' dec2bin(cint(8 bits decimal))=32 bits binary
		'
        Try
            Dim Byte8Dec As Integer
            Dim Bin32 As String
            Dim Hex8 As String
            Dim strHex As String()
            Dim index As Integer

            Bin32 = ""
            Hex8 = ""
            ' The table is indexed by nibble value, so entry 10 is "1010", the bits for hex digit
            ' A.
            strHex = {"0000", "0001", "0010", "0011", "0100", "0101", "0110", "0111", "1000", "1001", "1010", "1011", _
                 "1100", "1101", "1110", "1111"}

            ' Hex of a Long gives no leading zeros. A negative input comes back as 16 two's
            ' complement digits, so Dec2Bin(-1) is 64 ones.
            Hex8 = Hex(DecIn)
            For index = 1 To Len(Hex8)
                ' Each single hex digit is parsed by Val as a Long with the "&" suffix and stored
                ' as 0 to 15, which is the table index.
                Byte8Dec = Val("&H" & Mid(Hex8, index, 1) & "&")
                Bin32 = Bin32 + strHex(Byte8Dec)
            Next

            ' The length is four times the number of hex digits, so 5 gives "0101", 255 gives
            ' "11111111" and 256 (hex "100") gives "000100000000".
            Dec2Bin = Bin32

        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            Dec2Bin = ""
        End Try
    End Function

    Public Function mDec2Bin(ByVal DecIn As Long) As String
        Try
            Dim lngQuotient As Long
            Dim lngDivider As Long
            Dim strFullbinary As String = ""

            lngDivider = DecIn
            ' Dividing by 2 and prepending each remainder builds the bits most-significant first.
            ' The loop body runs at least once, so 0 yields "0".
            Do
                lngQuotient = lngDivider \ 2
                strFullbinary = CStr(lngDivider Mod 2) & strFullbinary
                lngDivider = lngQuotient
            Loop While lngQuotient <> 0

            ' Shorter results are padded to the next multiple of 8 bits: 5 gives "101", which
            ' becomes "00000101", and 300 gives nine bits, which become sixteen.
            If Len(strFullbinary) < 8 Then strFullbinary = strFullbinary.PadLeft(8, "0"c)
            If Len(strFullbinary) > 8 And Len(strFullbinary) < 16 Then strFullbinary = strFullbinary.PadLeft(16, "0"c)
            If Len(strFullbinary) > 16 And Len(strFullbinary) < 24 Then strFullbinary = strFullbinary.PadLeft(24, "0"c)
            ' Results of exactly 8, 16, 24 or 32 bits, or longer than 32, are left as they are.
            If Len(strFullbinary) > 24 And Len(strFullbinary) < 32 Then strFullbinary = strFullbinary.PadLeft(32, "0"c)

            mDec2Bin = strFullbinary
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            mDec2Bin = ""
        End Try
    End Function

    Public Function mHex2Dec(ByVal HexIn As String) As Integer
        Try
            ' Val reads the hex as a Long, and CInt then must fit it into Integer. "7FFFFFFF"
            ' gives 2147483647, while "80000000" overflows, is caught, and the function returns 0.
            mHex2Dec = CInt(Val("&H" & HexIn & "&"))
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
        End Try
    End Function
	
	
	' ------------------------------------------------------
	' Binary to Decimal Conversion Algorithm (Reversed)
	' ------------------------------------------------------

	' 100100000100011 = Binary Number to be converted
	'  14131211109 8 7 6 5 4 3 2 1 0 = the power index
	' 1x2^0 = 1
	' 1x2^1 = 2
	' 0x2^2 = 0
	' 0x2^3 = 0
	' 0x2^4 = 0
	' 1x2^5 = 32
	' 0x2^6 = 0
	' 0x2^7 = 0
	' 0x2^8 = 0
	' 0x2^9 = 0
	' 0x2^10 = 0
	' 1x2^11 = 2048
	' 0x2^12 = 0
	' 0x2^13 = 0
	' 1X2^14 = 16384
	' Sum these results to get the decimal value = 18467
	' ---------------------------------------------------
	
	Public Function Bin2Dec(ByVal DataIn As String) As Double
		
		' BIN2DEC takes a string that was a sequence of Ones and Zeros...
		' Call this function to convert it to a Decimal Number
        Try
            Dim DataBin As String
            Dim DataLength As Integer
            Dim PreFix As Double
            Dim ctr As Integer
            Dim LastCharacter As Integer
            Dim MsBit As Double

            DataBin = DataIn
            DataLength = Len(DataIn)
            LastCharacter = 0


            ' The input is zero-padded to 16, 32 or 64 digits. PreFix becomes 2^16 or 2^32 so that
            ' a leading 1 can later be read as a two's complement sign. Empty input pads to
            ' sixteen zeros and gives 0.
            Select Case DataLength

                Case Is <= 16
                    DataBin = DataBin.PadLeft(16, "0"c)
                    PreFix = 65536

                Case Is <= 32
                    DataBin = DataBin.PadLeft(32, "0"c)
                    PreFix = 4294967296.0#

                ' PreFix stays 0 here, so a 64-digit pattern with a leading 1 is returned as its
                ' plain unsigned sum.
                Case Else
                    DataBin = DataBin.PadLeft(64, "0"c)
            End Select


            DataLength = Len(DataBin)
            ' Comparing the first character with the number 1 converts that character numerically.
            If Mid(DataBin, 1, 1) = 1 Then
                LastCharacter = 1
            End If
            MsBit = 0
            For ctr = 1 To DataLength
                ' Each digit is weighted by 2 raised to its distance from the right end. A
                ' character that CDbl cannot convert throws, and since Bin2Dec was never assigned,
                ' the function returns 0.
                MsBit = MsBit + (CDbl(Mid(DataBin, ctr, 1)) * 2 ^ (DataLength - ctr))
            Next

            ' For example, sixteen ones sum to 65535, and 65535 - 65536 = -1. "0101" pads to a
            ' leading 0 and returns 5.
            If LastCharacter = 1 Then
                Bin2Dec = MsBit - PreFix
            Else
                Bin2Dec = MsBit
            End If

        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
        End Try

    End Function
	
	Public Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Double) As String
		
		' Converts Decimal value to Hex determined by number of nibbles parameter
		' See comments (below) to render hex values to comply w/MME spec.
		'
        Try
            Dim strHex As String


            ' Hex first turns the Double into a whole number. A negative value gives 16 two's
            ' complement digits, so Dec2Hex(-1, 2) ends up as "FFFF".
            strHex = Hex(DecimalNumber)
            ' The field width is twice the byte count. Dec2Hex(255, 1) gives "FF" unchanged,
            ' Dec2Hex(10, 2) pads "A" to "000A", and Dec2Hex(4660, 1) keeps only the low digits
            ' "34" of "1234".
            If Len(strHex) = NumberofBytesRequired * 2 Then
                ' NO ACTION - padded string is acceptable length
            ElseIf Len(strHex) > NumberofBytesRequired * 2 Then
                ' PARAMETERS EXCEED NUMBER BYTES ALLOCATED - TRIM LEADING CHARACTERS
                strHex = Right(strHex, CInt(NumberofBytesRequired * 2))
            Else
                ' PARAMETERS DON'T MEET FIELD SPECIFICATION - RENDER COMPATIBLE
                strHex = (New String("0"c, CInt(NumberofBytesRequired * 2 - Len(strHex)))) & strHex
            End If

            Dec2Hex = strHex
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            Dec2Hex = ""
        End Try
    End Function
	
	Public Function Language(ByVal HexByte As String) As String

        Try
            ' The code must match a listed two-character string exactly, and some names are
            ' shared: "04" and "05" both give Chinese, and "20" and "2A" both give Portuguese.
            Select Case HexByte
                Case "01"
                    Language = "English"
                Case "02"
                    Language = "Arabic"
                Case "03"
                    Language = "British"
                Case "04"
                    Language = "Chinese"
                Case "05"
                    Language = "Chinese"
                Case "06"
                    Language = "French"
                Case "07"
                    Language = "German"
                Case "08"
                    Language = "Hebrew"
                Case "09"
                    Language = "Italian"
                Case "0A"
                    Language = "Spanish"
                Case "0B"
                    Language = "Thai"
                Case "0C"
                    Language = "Vietnamese"
                Case "0D"
                    Language = "Francais"
                Case "0E"
                    Language = "Espanol"
                Case "0F"
                    Language = "Bahasa"
                Case "10"
                    Language = "Bulgarian"
                Case "11"
                    Language = "Croatian"
                Case "12"
                    Language = "Czech"
                Case "13"
                    Language = "Danish"
                Case "14"
                    Language = "Dutch"
                Case "15"
                    Language = "Estonian"
                Case "16"
                    Language = "Finnish"
                Case "17"
                    Language = "Greek"
                Case "18"
                    Language = "Hungarian"
                Case "19"
                    Language = "Japanese"
                Case "1A"
                    Language = "Korean"
                Case "1B"
                    Language = "Latvian"
                Case "1C"
                    Language = "Lithuanian"
                Case "1D"
                    Language = "Malay"
                Case "1E"
                    Language = "Norwegian"
                Case "1F"
                    Language = "Polish"
                Case "20"
                    Language = "Portuguese"
                Case "22"
                    Language = "Romainian"
                Case "23"
                    Language = "Russian"
                Case "24"
                    Language = "Serbian"
                Case "25"
                    Language = "Slovak"
                Case "26"
                    Language = "Slovenian"
                Case "27"
                    Language = "Tagalog"
                Case "28"
                    Language = "Turkish"
                Case "29"
                    Language = "Ukrainian"
                Case "2A"
                    Language = "Portuguese"
                Case "2B"
                    Language = "Swedish"
                Case Else
                    ' Any code not listed, such as "00" or "21", returns this text rather than an
                    ' empty string.
                    Language = "Undefined Parameter"
            End Select
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            Language = ""
        End Try
    End Function
	
	Public Function FileAttributes(ByVal DataIn As String) As String
		
        Try
            Dim strAttributes As String
            Dim intDecValue As Integer
            Dim binattribs As String

            strAttributes = ""
            ' Val parses the hex as a Long, and storing it in an Integer throws for values beyond
            ' Integer range, which returns an empty string.
            intDecValue = Val("&H" & DataIn & "&")
            binattribs = Dec2Bin(intDecValue)
            ' If Dec2Bin reports failure with an empty string, the numeric -1 is returned
            ' converted to the string "-1".
            If binattribs = "" Then
                FileAttributes = -1
                Exit Function
            End If
            ' After padding to 16 characters, position 16 holds bit 0 and position 10 holds bit 6.
            ' Bits above bit 6 are never examined.
            If Len(binattribs) < 16 Then binattribs = binattribs.PadLeft(16, "0"c)
            ' When bits 0 to 6 are all clear, the result is just "_U" and no other flag is tested.
            If Mid(binattribs, 10, 7) = "0000000" Then
                strAttributes = "_U"
            Else
                ' Flags are appended from bit 0 upward in the order R, H, S, V, D, A, N. For
                ' example, "21" is 33, which pads to "0000000000100001" and sets positions 16 and
                ' 11, giving "_R_A".
                If Mid(binattribs, 16, 1) = "1" Then strAttributes = strAttributes + "_R"
                If Mid(binattribs, 15, 1) = "1" Then strAttributes = strAttributes + "_H"
                If Mid(binattribs, 14, 1) = "1" Then strAttributes = strAttributes + "_S"
                ' The V, A and N flags are reported only when Model is neither "LinuxJava" nor
                ' "Symbian", so the same "21" input gives just "_R" on those models.
                If Mid(binattribs, 13, 1) = "1" And (Model <> "LinuxJava" And Model <> "Symbian") Then strAttributes = strAttributes + "_V"
                If Mid(binattribs, 12, 1) = "1" Then strAttributes = strAttributes + "_D"
                If Mid(binattribs, 11, 1) = "1" And (Model <> "LinuxJava" And Model <> "Symbian") Then strAttributes = strAttributes + "_A"
                If Mid(binattribs, 10, 1) = "1" And (Model <> "LinuxJava" And Model <> "Symbian") Then strAttributes = strAttributes + "_N"
            End If
            FileAttributes = strAttributes
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            FileAttributes = ""
        End Try
    End Function
	
	Public Function FileOwnerIDs(ByVal DataIn As String) As String
		
        ' Returns well-known File Owner ID
        ' See Integration and Porting for Mobile Phones: file system page 197
        ' Integration and Porting for Mobile Phones: telmtd page 4323
        Try
            ' Each ID is accepted in both its 4-digit and its 8-digit zero-padded form, and
            ' matching is on the exact string as given.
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
                    ' An unknown ID is echoed back with a "0x" prefix, for example "0030" gives
                    ' "0x0030".
                    FileOwnerIDs = "0x" + DataIn
            End Select
        
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            FileOwnerIDs = ""
        End Try

    End Function
	Public Function MINDecode(ByVal MIN2 As String, ByVal MIN1_1 As String, ByVal MIN1_2 As String, ByVal MIN1_3 As String) As String


        Try
            Dim index As Integer

            ' Each of the first three digits is rotated forward by one, so 0 to 8 become 1 to 9
            ' and 9 becomes 0.
            For index = 1 To 3
                ' Comparing with 9 and adding 1 convert the digit numerically, and the Mid
                ' statement writes the result back in place without changing the length. A missing
                ' or non-digit character fails conversion and returns an empty string. The
                ' parameters are ByVal, so the caller's strings keep their values.
                If Mid(MIN2, index, 1) <> 9 Then
                    Mid(MIN2, index, 1) = Mid(MIN2, index, 1) + 1
                Else
                    Mid(MIN2, index, 1) = "0"
                End If
            Next
            For index = 1 To 3
                If Mid(MIN1_1, index, 1) <> 9 Then
                    Mid(MIN1_1, index, 1) = Mid(MIN1_1, index, 1) + 1
                Else
                    Mid(MIN1_1, index, 1) = "0"
                End If
            Next

            ' MIN1_2 is compared as a number, so "10" becomes "0" and any other numeric value
            ' passes through unchanged.
            If MIN1_2 = 10 Then
                MIN1_2 = "0"
            End If
            For index = 1 To 3
                If Mid(MIN1_3, index, 1) <> 9 Then
                    Mid(MIN1_3, index, 1) = Mid(MIN1_3, index, 1) + 1
                Else
                    Mid(MIN1_3, index, 1) = "0"
                End If
            Next

            ' For example, "099", "123", "10" and "456" become "100", "234", "0" and "567", which
            ' join to "1002340567".
            MINDecode = MIN2 + MIN1_1 + MIN1_2 + MIN1_3


        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            MINDecode = ""
        End Try
    End Function
	
	
	Public Function ByteSwap(ByVal HexIn As String) As String
		
        Try
            Dim swappedbytes As String
            Dim byteindicies As Integer
            Dim ctr As Integer

            swappedbytes = ""
            ' Pairs are copied from the rightmost pair leftward, which reverses the byte order:
            ' "A1B2C3" gives "C3B2A1".
            byteindicies = Len(HexIn) - 1
            For ctr = 1 To Len(HexIn) \ 2
                ' With an odd length, the first character is dropped, so "ABC" gives "BC". Empty
                ' input skips the loop and returns an empty string.
                swappedbytes = swappedbytes & Mid(HexIn, byteindicies, 2)
                byteindicies = byteindicies - 2
            Next
            ByteSwap = swappedbytes
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            ByteSwap = ""
        End Try
    End Function
	
	Public Function Hex2ASCII(ByVal String1 As String) As String
        Try
            Dim char_hold As Short
            Dim finally_interger As Integer
            Dim div_counter As Integer
            Dim HexTransff() As String

            Hex2ASCII = ""
            finally_interger = Len(String1)
            ' The input is read two hex digits at a time, and each pair becomes one character.
            ' With an odd length, the last step reads a single digit.
            For div_counter = 1 To finally_interger Step 2
                char_hold = Val("&H" & Mid(String1, div_counter, 2))
                ' Chr maps codes 128 to 255 through the system's ANSI code page, and "00" appends
                ' a null character.
                Hex2ASCII = Hex2ASCII & Chr(char_hold)
                If char_hold >= 1 And char_hold <= 255 Then
                    ReDim Preserve HexTransff(div_counter)
                    HexTransff(div_counter) = Chr(char_hold)
                End If
            Next div_counter
        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            Hex2ASCII = ""
        End Try
    End Function
	
	Public Function Ascii2Hex(ByRef AsciiIn As String) As String

        Try
            Dim intDecChars As Integer
            Dim strHexChars As String
            Dim index As Integer
            Dim length As Integer

            length = Len(AsciiIn)
            Ascii2Hex = ""
            For index = 1 To length
                ' Each character's Asc code is written as exactly two hex digits by Dec2Hex with
                ' one byte. "AB" gives "4142", the reverse of Hex2ASCII. A code above 255 keeps
                ' only its low two digits.
                intDecChars = Asc(Mid(AsciiIn, index, 1))
                strHexChars = Dec2Hex(intDecChars, 1)
                Ascii2Hex &= strHexChars
            Next

        Catch ex As Exception
            Dim ErrSource As String = ""
            ErrorHandler(ex, ErrSource)
            Ascii2Hex = ""
        End Try
    End Function
	
End Module
