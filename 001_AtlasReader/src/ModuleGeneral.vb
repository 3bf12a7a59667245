Module ModuleGeneral

    'Function to strip AtlasReader version into the x.x.x format and
    'disable the last number (minor sub version)
    Function StripVersion() As String

        Dim VersionFile As FileVersionInfo
        Dim VersionFilePos1, VersionFilePos2, VersionFilePos3 As Integer
        Dim VersionStripped, VersionFull As String

        'Get version information
        If Profile._ATLAS Then
            VersionFile = FileVersionInfo.GetVersionInfo(AppPath _
                                     & "\Applications\AtlasReader.dll")
        ElseIf Profile._AUL Then
            VersionFile = FileVersionInfo.GetVersionInfo(AppPath _
                                     & "\Applications\AulReader.dll")
        ElseIf Profile._PCAP2 Then
            VersionFile = FileVersionInfo.GetVersionInfo(AppPath _
                                     & "\Applications\Pcap2Reader.dll")
        End If

        ' One profile flag must be set, and FileVersion needs at least three dots, because a third
        ' InStr of 0 makes Mid fail.
        VersionFull = VersionFile.FileVersion

        'Locate the first dot
        VersionFilePos1 = InStr(1, VersionFull, ".")

        'Locate the second dot
        VersionFilePos2 = InStr(VersionFilePos1 + 1, VersionFull, ".")

        'Locate the third dot
        VersionFilePos3 = InStr(VersionFilePos2 + 1, VersionFull, ".")

        'Strip the last part
        VersionStripped = Mid(VersionFull, 1, Len(VersionFull) - Len(Mid(VersionFull, VersionFilePos3)))

        'Return the version stripped
        StripVersion = VersionStripped

    End Function

    'This is where the calls to CommP2K occur depending on the acceptable arguments to CommP2K functions
    Public Sub CommP2K(ByRef Cmd As String _
                   , ByRef Ans As Integer _
                   , ByRef HexIn As String _
                   , ByRef HexOut As String)
        Dim RawStr As String = ""   'Not used here, but good to return it
        Dim AnsType As String = ""    'Meaning of return parameters

        Cursor.Current = Cursors.WaitCursor

        'Hexadecimal must be in uppercase
        HexIn = UCase(HexIn)

        'Phone must be connected
        If PhoneIsConnected Then
            ' HexIn is ByRef, so the caller's string is also uppercased.
            Ans = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, RawStr, AnsType, True)

        Else
            ' Ans and HexOut are not written on this path and keep the caller's values.
            MsgBox("Unable to send TCMD : no phone is connected!")
        End If

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Hexa(255, 4) = "00FF". Padding never shortens a longer result, and negative values give
    ''' eight digits, e.g. Hex(-1) = "FFFFFFFF".
    ''' </summary>
    Function Hexa(ByVal IntValue As Integer _
                , Optional ByVal DigitNumber As Integer = 0) As String
        Dim ByteNumber As Integer
        Dim CountLoop As Integer

        Hexa = Hex(IntValue)

        If DigitNumber <> 0 Then
            ByteNumber = DigitNumber - Hexa.Length
            For CountLoop = 0 To ByteNumber - 1
                Hexa = "0" & Hexa
            Next
        End If
    End Function

    Function HexToInt(ByVal HexValue As String) As Integer
        ' Val raises no error on text that is not hexadecimal.
        HexToInt = Val("&H" & HexValue)
    End Function

    'Function to convert a hexadecimal string to binary string
    Function HexToBin(ByVal HexValue As String) As String
        Dim intNum As UInteger
        Dim strBinNum As String
        Dim i As Integer

        intNum = CUInt(HexToInt(HexValue) And &HFFFFFFFFL)
        strBinNum = ""

        'Convert decimal to binary
        Do While intNum <> 0
            ' Remainders are prepended, so "A" (10) gives "1010". Zero skips the loop and ends as
            ' 32 zeros.
            strBinNum = CStr(intNum Mod 2) & strBinNum
            intNum = intNum \ 2
        Loop

        'Add heading 0 if necessary to have 32 digits
        For i = strBinNum.Length To 31
            strBinNum = "0" & strBinNum
        Next i

        Return strBinNum
    End Function

    'Function to convert a binary string to an integer
    Function BinToInt(ByVal BinValue As String) As Integer
        Dim i As Integer
        Dim intRes As Integer

        intRes = 0
        For i = 0 To BinValue.Length - 1
            intRes *= 2
            ' Any character other than "1" counts as a 0 bit. More than 31 significant bits
            ' overflow Integer.
            If BinValue.Chars(i) = "1" Then intRes += 1
        Next

        Return intRes
    End Function

    'Function to convert a binary string to an hexadecimal string
    Function BinToHex(ByVal BinValue As String) As String
        ' Length / 4 is a Double rounded to even when passed, so 8 bits give 2 digits and 10 bits
        ' (2.5) also give 2.
        Return Hexa(BinToInt(BinValue), BinValue.Length / 4)

    End Function

    'Function to return a mask depending on the number of bits
    Function Mask(ByVal NumOfBit As String) As Integer

        ' ^ works in Double: Mask("4") = 15. Up to 31 bits fits Integer, and 32 overflows on
        ' return.
        Return 2 ^ NumOfBit - 1

    End Function

End Module
