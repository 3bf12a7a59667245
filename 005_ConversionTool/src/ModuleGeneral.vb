' Converts values between hex, decimal, binary and character forms, encodes and decodes
' fixed-point hex words, and maps radio channel numbers to and from RX/TX frequencies for several
' air interfaces. The form-driven routines read FormMainPtr.txtString1 (and sometimes txtString2),
' build their result with the low-level helpers Dec2Hex, Hex2Dec, Dec2Bin and Bin2Dec, and write
' it to txtDisplay or txtString2. ConvertString1ToSeemGlobalFlexTable and
' ConvertSeemGlobalFlexTableToString2 form a pair: the second parses the display text and the
' length box that the first fills, so it has to run after it. The channel routines return their
' results through ByRef arguments and use -1 as the invalid marker. Each routine's Catch hands the
' exception and its inputs to ErrorHandler, which fetches the shared handler object on first use
' and stamps the application name and version before delegating.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Text.RegularExpressions

''' <summary>
''' The members here keep no state of their own; each call reads the current text boxes through
''' FormMainPtr and, for errors, the ERR_HANDLER and EMAILNOTIFIER references, so results depend
''' only on what those hold at the moment of the call.
''' </summary>
Module ModuleGeneral
    ''' <summary>
    ''' Central error sink for every routine in the module. It returns whatever the shared handler's
    ''' ErrorHandler returns. It returns 0 when the handler reference can't be obtained, and also
    ''' when this wrapper itself throws, because the Catch branch never sets a return value. DataIn
    ''' and the two optional values are passed through untouched; the callers here pass a single
    ''' formatted string that records the inputs that were being processed.
    ''' </summary>
    Public Function ErrorHandler(ByVal ex As Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer

        Dim intResponse As DialogResult

        Try

            ' The handler reference is fetched lazily. The first error after startup triggers
            ' InitializeObjects, and the second Nothing check decides whether to fall back to a
            ' message box because no handler is available.
            If ERR_HANDLER Is Nothing Then
                InitializeObjects()
                If ERR_HANDLER Is Nothing Then
                    ' Shows the inner exception's message when there is one, otherwise the
                    ' exception's own message, so the most specific cause reaches the user even
                    ' without the handler.
                    intResponse = MsgBox("Missing pointer to ERRORHANDLER object" & vbCrLf & " in ModuleGeneral.ErrorHandler function" & vbCrLf & vbCrLf & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
                    Return 0
                End If
            End If

            ' The version is read again on every error, so each report carries the version of the
            ' DLL currently on disk; StripVersion yields an empty string if it can't read one.
            Dim strAppVersion As String = StripVersion()

            Dim intDummy As Integer

            ' App details go out as pipe-separated key=value pairs, for example
            ' AppName=<RunAs>:ConversionTool|AppVersion=2.3.14. The integer result is kept in
            ' intDummy and not used.
            intDummy = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":ConversionTool" & "|" & _
                            "AppVersion=" & strAppVersion, "")

            ' Email notification is switched on before every delegated report, not once at
            ' startup, so each report is sent with notification on.
            intDummy = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")

            Return ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)

        Catch ex_2 As Exception

            ' A failure inside this wrapper is only shown, never re-raised. The caller's Catch
            ' block therefore still reaches its own fallback value, such as an empty string or
            ' -999.
            intResponse = MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbCrLf & vbCrLf & If(ex_2.InnerException IsNot Nothing, ex_2.InnerException.Message, ex_2.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")


        End Try

    End Function

    ''' <summary>
    ''' Looks up the error-handler and email-notifier objects by name from ENGINE and stores them in
    ''' the module-wide references that ErrorHandler uses.
    ''' </summary>
    Public Sub InitializeObjects()

        Try
            ERR_HANDLER = ENGINE.GetObjectReference("ERRORHANDLER")
            EMAILNOTIFIER = ENGINE.GetObjectReference("EMAILNOTIFIER")
        Catch ex As Exception
            ' Errors are reported only if the handler reference was already obtained. When it is
            ' still Nothing, calling ErrorHandler would just call back into this routine, so the
            ' exception is dropped instead.
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Returns the first three dot-separated parts of ConversionTool.dll's file version, found
    ''' under CTAppPath\Applications. Any failure, such as a missing file, yields an empty string.
    ''' </summary>
    Public Function StripVersion() As String
        Try
            Dim strVersion As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(CTAppPath & "\Applications\ConversionTool.dll")

            Dim strTempVersion As String = strVersion.FileVersion
            ' Each InStr starts one character past the previous dot, so the three positions are
            ' the first, second and third dots in order.
            Dim intPosition1 As Integer = InStr(1, strTempVersion, ".")
            Dim intPosition2 As Integer = InStr(intPosition1 + 1, strTempVersion, ".")
            Dim intPosition3 As Integer = InStr(intPosition2 + 1, strTempVersion, ".")

            StripVersion = Mid(strTempVersion, 1, Len(strTempVersion) - Len(Mid(strTempVersion, intPosition3)))

        Catch ex As Exception
            ' No ErrorHandler here: ErrorHandler calls this function.
            StripVersion = ""
        End Try

    End Function

    ''' <summary>
    ''' Forces a digit string to a fixed width by cutting or padding on the left. The low-order
    ''' (rightmost) characters are always kept, and short input gains leading "0" characters. Any
    ''' failure returns an empty string after reporting.
    ''' </summary>
    Public Function EnsureStringLength(ByVal InputString As String, ByVal NumberofBytesRequired As Integer, Optional ByVal Length As Integer = -1) As String
        Try

            Select Case Length
                ' The default of -1 means the width is counted in bytes, at two hex digits per
                ' byte. Example: "ABC" with 2 bytes becomes "0ABC", and "12345" with 2 bytes
                ' becomes "2345".
                Case -1
                    If Len(InputString) = (NumberofBytesRequired * 2) Then
                        EnsureStringLength = InputString
                    ElseIf Len(InputString) > (NumberofBytesRequired * 2) Then
                        EnsureStringLength = Right(InputString, (NumberofBytesRequired * 2))
                    Else
                        EnsureStringLength = New String("0", (NumberofBytesRequired * 2) - Len(InputString)) + InputString
                    End If
                ' An explicit Length overrides the byte count and is a character count, e.g.
                ' Length 6 turns "7F" into "00007F".
                Case Else
                    If Len(InputString) = Length Then
                        EnsureStringLength = InputString
                    ElseIf Len(InputString) > Length Then
                        EnsureStringLength = Right(InputString, Length)
                    Else
                        EnsureStringLength = New String("0", Length - Len(InputString)) + InputString
                    End If
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "")
            EnsureStringLength = ""
        End Try

    End Function

    ''' <summary>
    ''' Treats txtString1 as space-separated decimal character codes and writes one "Decimal value n
    ''' = c" line per code to txtDisplay. Only a value that has a space after it is converted; for
    ''' "72 105 " the output is H and then i.
    ''' </summary>
    Public Function ConvertString1DecimalToASCII() As Integer
        ' Converts decimal to Ascii where all values are represented as decimal
        Dim Currentline As String
        Dim CharValue As Short
        Dim DecValue As String
        Dim LineLength As Integer
        Dim i As Short
        Dim j As Integer
        Dim TempStr As String = ""

        Try
            FormMainPtr.txtDisplay.Text = "" 'Clear the display box
            TempStr = FormMainPtr.txtString1.Text 'Read in the Line of Data
            LineLength = Len(TempStr) 'Get length of Line
            i = 1 ' Counter for how many times we loop

            'Search for the next available Space and convert the Data inbetween Spaces to Hex
            For j = 1 To LineLength
                ' The token is everything from the start of the remaining text up to this space,
                ' because earlier tokens have already been cut off the front.
                If Mid(TempStr, j, 1) = " " Then 'Find next Space
                    i = j

                    DecValue = Mid(TempStr, 1, i - 1) 'Get Data inbetween Spaces

                    ' Val reads leading digits and ignores the rest of the token, and the result
                    ' is stored as a Short before Chr turns it into a character.
                    CharValue = Val(DecValue) 'Convert Data to Decimal
                    Currentline = Chr(CharValue) 'Convert to the Char value

                    FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "Decimal value   " + CStr(CharValue) + " = " + Currentline + " Character value" & vbCrLf

                    'Truncate the string to allow for the next search.
                    TempStr = Mid(TempStr, i + 1) ';Truncate the string
                    j = 1 'reset counter 
                End If
            Next j

        Catch ex As Exception
            Dim strErrorString As String = ""

            ' Each Catch in this module hands ErrorHandler a String.Format result that labels the
            ' inputs, with the separator character following each labelled field.
            strErrorString = String.Format("String1= {1}{0}", "Û"c, TempStr)

            ErrorHandler(ex, strErrorString)
        End Try
    End Function

    ''' <summary>
    ''' Treats txtString1 as a run of two-digit hex codes. It writes their characters as one string
    ''' to txtDisplay, then lists each character whose code is 1 to 255 together with the string
    ''' position where its pair starts.
    ''' </summary>
    Public Function ConvertString1HexToASCII() As Integer
        ' Converts Hex to Ascii
        Dim TempStr As String = "" 'Temporary String Variable for reading the text box data
        Dim Onebyte As String 'Temporary variable to hold the individual Hex characters to be converted
        Dim Temp() As String 'temporary string array to verify that values are in allowed ASCII Range
        Dim CharValue As Short 'Temporary storage for the value of each character
        Dim LineLength As Integer
        Dim i As Integer
        Erase Temp

        Try
            FormMainPtr.txtDisplay.Text = "" 'Clear the Display Box
            TempStr = FormMainPtr.txtString1.Text 'Read the Hexvalue to be converted
            LineLength = Len(TempStr)

            'Take actual values in the ascii range and add them to a temporary array 
            '- This will help in determining the length of characters in a string (i.e. it allows for values that will display as a blank in the ascii table like - star and 2 circles, single note, female, etc -  )
            For i = 1 To LineLength Step 2
                ' Pairs start at odd positions 1, 3, 5 and so on. An odd-length input leaves a
                ' one-digit final pair, e.g. "414" gives "41" and then "4".
                Onebyte = Mid(TempStr, i, 2)
                CharValue = Val("&H" + Onebyte)

                ' Every pair is appended, including code 0, so the first line shows the raw
                ' conversion before any filtering.
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + Chr(CharValue)
                ' Only codes 1 to 255 are recorded, indexed by the pair's starting position. For
                ' "41420043" the array gets A at 1, B at 3 and C at 7; position 5 holds 00 and
                ' stays empty.
                If CharValue >= 1 And CharValue <= 255 Then
                    ' ReDim Preserve grows the array to the current position while keeping the
                    ' earlier entries. Slots for skipped positions stay Nothing, and Nothing
                    ' compares equal to "" in the listing loop below.
                    ReDim Preserve Temp(i)
                    Temp(i) = Chr(CharValue)
                End If
            Next i
            ' Verify that there is atleast one character in the string to be converted 
            If Not Temp Is Nothing Then
                'Show the displayed data and its length
                For i = 1 To UBound(Temp)
                    ' Empty slots are the even positions and the filtered-out pairs; the "" test
                    ' leaves them out of the listing.
                    If Temp(i) <> "" Then
                        FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + vbCrLf + Temp(i) + " starts at string position " + CStr(i) + " " + vbCrLf
                    End If
                Next i
            End If
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("String1= {1}{0}", "Û"c, TempStr)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Decodes text written as 0x-prefixed hex bytes, such as "0x48,0x69", into characters ("Hi")
    ''' in txtDisplay. Anything between the prefixed pairs is ignored.
    ''' </summary>
    Public Function ConvertString1FlexToASCII() As Integer
        'Convert Flex to Ascii
        Dim TempStr As String = "" 'Temporary String Variable for reading the text box data
        Dim HexValue As String 'Temporary variable to hold the individual Hex characters to be converted

        Try
            FormMainPtr.txtDisplay.Text = "" 'Clear the Display Box
            TempStr = FormMainPtr.txtString1.Text 'Read the Hexvalue to be converted
            Dim LineLength As Integer = Len(TempStr)
            Dim i As Integer
            ' CompareMethod.Binary makes the search case-sensitive, so only a lowercase "0x"
            ' prefix is recognised.
            i = InStr(1, TempStr, "0x", CompareMethod.Binary) 'Find next 0x prefix
            Do While i
                ' Exactly two digits after the prefix are read. Hex2Dec returns -999 for digits it
                ' can't parse, and that value is what reaches Chr.
                HexValue = Mid(TempStr, i + 2, 2) 'Read the 2 characters after the prefix

                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + Chr(Hex2Dec(HexValue)) 'Display the converted value

                ' Drops the text up to and including the two digits (prefix + 2 + 2 characters),
                ' so the next InStr finds the following prefix. The loop ends when InStr returns
                ' 0.
                TempStr = Mid(TempStr, i + 4) 'Truncate the string
                i = InStr(1, TempStr, "0x", CompareMethod.Binary) 'Find next 0x prefix in truncated string
            Loop

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("String1= {1}{0}", "Û"c, TempStr)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Writes the character code of each character in txtString1 to txtDisplay, each followed by
    ''' two spaces, so "AB" gives "65  66  ".
    ''' </summary>
    Public Function ConvertString1ASCIIToDecimal() As Integer
        'Converts the Data to Decimal values and displays all values as decimal 
        Dim TempStr As String = ""
        Dim Line As String = ""
        Dim LineLength As Integer

        Try
            FormMainPtr.txtDisplay.Text = "" ' clear the display box
            Line = ""
            TempStr = FormMainPtr.txtString1.Text 'Get the line of data to be converted
            LineLength = Len(TempStr)
            'Loop through the line of data
            For i As Integer = 1 To LineLength
                Line = Line + CStr(Asc(Mid(TempStr, i, 1))) + "  "

            Next i

            FormMainPtr.txtDisplay.Text = Line
        Catch ex As Exception
            Dim strErrorString As String = ""

            ' Both the input and the partial output built so far are recorded, so the report shows
            ' how far the conversion got.
            strErrorString = String.Format("String1= {1}{0}Y= {2}", "Û"c, TempStr, Line)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Writes each character of txtString1 as two hex digits with no separators, e.g. "Hi" gives
    ''' "4869". With UnicodeOption 1 each pair gets a leading "00" ("00480069"). Any other option
    ''' value appends nothing.
    ''' </summary>
    Public Function ConvertString1ASCIIToHex(Optional ByVal UnicodeOption As Integer = 0) As Integer
        'Convert String to Hex
        'TempStr holds all of the hex characters with out the space between the hex characters
        Dim TempStr As String = ""

        Try
            FormMainPtr.txtDisplay.Text = "" 'Clear the Display
            TempStr = FormMainPtr.txtString1.Text 'Get the Value from the Text Box
            Dim LineLength As Integer = Len(TempStr) 'Get the length of the String 

            'Loop through each character of the string
            For i As Integer = 1 To LineLength
                'Determine the hex value of each character of the string 
                'and write back to the display box all of the resulting hex characters
                Dim T As Integer = Asc(Mid(TempStr, i, 1))
                ' Dec2Hex with one byte always yields exactly two digits: small codes are
                ' zero-padded ("0A"), and longer results keep only their rightmost two digits.
                Dim S As String = Dec2Hex(T, 1)
                Select Case UnicodeOption
                    Case 0
                        FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + S
                    Case 1
                        FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "00" + S
                End Select
            Next i

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("String1= {1}{0}", "Û"c, TempStr)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Formats a number as hex, padded or cut on the left to NumberofBytesRequired * 2 digits. -1
    ''' means keep Hex's natural width. Examples: 10 with 1 byte gives "0A", 300 with 1 byte gives
    ''' "2C" (from "12C"), and 255 with 2 bytes gives "00FF".
    ''' </summary>
    Public Function Dec2Hex(ByVal DecimalNumber As Double, ByVal NumberofBytesRequired As Integer) As String
        Try
            Dim TempString As String = Hex(DecimalNumber)
            ' The empty branch is the keep-as-is case: the width already matches, or no fixed
            ' width was asked for.
            If Len(TempString) = (NumberofBytesRequired * 2) Or NumberofBytesRequired = -1 Then
            ElseIf Len(TempString) > (NumberofBytesRequired * 2) Then
                ' Cutting keeps the low-order digits, so the high bytes of a value too large for
                ' the width are dropped.
                TempString = Right(TempString, NumberofBytesRequired * 2)
            Else
                TempString = New String("0", (NumberofBytesRequired * 2) - Len(TempString)) + TempString
            End If
            Dec2Hex = TempString
        Catch ex As Exception
            ErrorHandler(ex, "")
            Dec2Hex = ""
        End Try

    End Function

    ''' <summary>
    ''' Parses a hex string into a Long. If i2scompliment is True, the value is read as signed at a
    ''' width of half the string length in bytes, from 1 to 4 bytes. Any parse failure, including
    ''' empty or non-hex text, returns -999.
    ''' </summary>
    Public Function Hex2Dec(ByVal HexNumber As String, Optional ByVal i2scompliment As Boolean = False) As Long
        Try
            ' Convert.ToInt64 with base 16 accepts upper- or lower-case digits.
            Hex2Dec = Convert.ToInt64(HexNumber, 16)
            If i2scompliment = True Then
                ' Len / 2 is a Double, so an odd-length string such as "FFF" gives 1.5, matches no
                ' Case, and stays unsigned. Strings longer than 8 digits are also left unchanged.
                Select Case Len(HexNumber) / 2
                    Case 1
                        ' The value is above the largest positive value for the width, so the full
                        ' range is subtracted. Example: "FF" gives 255 - 256 = -1, and "8000"
                        ' gives 32768 - 65536 = -32768.
                        If Hex2Dec > 127 Then
                            Hex2Dec = Hex2Dec - 256
                        End If
                    Case 2
                        If Hex2Dec > 32767 Then
                            Hex2Dec = Hex2Dec - 65536
                        End If
                    Case 3
                        If Hex2Dec > 8388607 Then
                            Hex2Dec = Hex2Dec - 16777216
                        End If
                    Case 4
                        If Hex2Dec > 2147483647 Then
                            Hex2Dec = Hex2Dec - 4294967296
                        End If
                End Select
            End If
        Catch ex As Exception
            ' -999 is the failure marker. Callers that pass it on, such as Hex2Ascii and
            ' ConvertString1FlexToASCII, don't check for it.
            Hex2Dec = -999
        End Try
    End Function

    '***************************************************
    'Phone's hardware records keep their references by channel number, but the RF/Frequency enggineers give us frequencies.  This routine provides the mapping from channel #
    'to frequency.

    Public Sub WCDMAChan2Freq(ByRef Band As String, ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)

        ' Outputs come back through ByRef FreqRX and FreqTX in MHz. An unrecognised Band string
        ' matches no Case and leaves both outputs exactly as the caller passed them.
        Try

            If IsNothing(NoError) Then NoError = 0

            ' Band names must match exactly, including spacing and case.
            Select Case Band

                Case "W800 Band 6"

                    Select Case Channel
                        ' In these main ranges, channel / 5 is the frequency in MHz (200 kHz
                        ' steps). Here the channel is the receive one: 4400 gives RX 880 and TX
                        ' 880 - 45 = 835.
                        Case 4387 To 4413
                            FreqRX = (Channel / 5)
                            FreqTX = ((Channel / 5) - 45)
                        ' Additional channels in this band use a 670.1 MHz offset: 1037 gives
                        ' 207.4 + 670.1 = 877.5 RX and 832.5 TX.
                        Case 1037, 1062
                            FreqRX = ((Channel / 5) + 670.1)
                            FreqTX = ((Channel / 5) + 670.1) - 45
                        ' This range numbers the transmit frequency, so channel / 5 is TX and RX
                        ' is 45 MHz above it: 4175 gives TX 835 and RX 880.
                        Case 4162 To 4188
                            FreqRX = ((Channel / 5)) + 45
                            FreqTX = (Channel / 5)
                        Case 812, 837
                            FreqRX = ((Channel / 5) + 670.1) + 45
                            FreqTX = ((Channel / 5) + 670.1)
                        ' An invalid channel sets both outputs to -1. The message box appears only
                        ' when NoError is 0, so batch callers can pass a non-zero NoError to
                        ' suppress it.
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "W850 Band 5"
                    Select Case Channel
                        ' Band 5 uses the same 45 MHz duplex gap over a wider range: 4357 gives RX
                        ' 871.4 and TX 826.4.
                        Case 4357 To 4458
                            FreqRX = (Channel / 5)
                            FreqTX = ((Channel / 5) - 45)
                        ' Additional channels again add 670.1: 1007 gives 201.4 + 670.1 = 871.5
                        ' RX, and 1087 gives 887.5 RX.
                        Case 1007, 1012, 1032, 1037, 1062, 1087
                            FreqRX = ((Channel / 5) + 670.1)
                            FreqTX = ((Channel / 5) + 670.1) - 45
                        Case 4132 To 4233
                            FreqRX = ((Channel / 5)) + 45
                            FreqTX = (Channel / 5)
                        ' The transmit-side additional channels: 782 gives TX 156.4 + 670.1 =
                        ' 826.5 and RX 871.5.
                        Case 782, 787, 807, 812, 837, 862
                            FreqRX = ((Channel / 5) + 670.1) + 45
                            FreqTX = ((Channel / 5) + 670.1)
                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "W900 Band 8"
                    Select Case Channel
                        ' Band 8 adds 340 MHz: 2937 gives RX 587.4 + 340 = 927.4 and TX 882.4. The
                        ' transmit range 2712 to 2863 starts at TX 882.4, RX 927.4.
                        Case 2937 To 3088
                            FreqRX = (Channel / 5) + 340
                            FreqTX = (Channel / 5) + 340 - 45
                        Case 2712 To 2863
                            FreqRX = ((Channel / 5) + 340) + 45
                            FreqTX = (Channel / 5) + 340

                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "W1700 Band 4"

                    Select Case Channel
                        ' Band 4 receive channels add 1805 MHz and use a 400 MHz duplex gap: 1537
                        ' gives RX 307.4 + 1805 = 2112.4 and TX 1712.4.
                        Case 1537 To 1738
                            FreqRX = ((Channel / 5) + 1805)
                            FreqTX = ((Channel / 5) + 1805) - 400

                        ' Additional receive channels use 1735.1: 1887 gives 377.4 + 1735.1 =
                        ' 2112.5 RX and 1712.5 TX.
                        Case 1887, 1912, 1937, 1962, 1987, 2012, 2037, 2062, 2087
                            FreqRX = (Channel / 5) + 1735.1
                            FreqTX = ((Channel / 5) + 1735.1) - 400

                        ' Transmit channels add 1450: 1312 gives TX 262.4 + 1450 = 1712.4 and RX
                        ' 2112.4.
                        Case 1312 To 1513
                            FreqRX = ((Channel / 5) + 1450) + 400
                            FreqTX = (Channel / 5) + 1450
                        ' Additional transmit channels use 1380.1: 1662 gives TX 332.4 + 1380.1 =
                        ' 1712.5 and RX 2112.5.
                        Case 1662, 1687, 1712, 1737, 1762, 1787, 1812, 1837, 1862
                            FreqRX = (Channel / 5) + 1380.1 + 400
                            FreqTX = ((Channel / 5) + 1380.1)


                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select
                Case "W1900 Band 2"

                    Select Case Channel
                        ' Band 2 uses an 80 MHz gap: 9662 gives RX 1932.4 and TX 1852.4.
                        Case 9662 To 9938
                            FreqRX = ((Channel / 5))
                            FreqTX = ((Channel / 5)) - 80

                        ' Additional receive channels add 1850.1: 412 gives 82.4 + 1850.1 = 1932.5
                        ' RX. The list steps by 25 channels, which is 5 MHz.
                        Case 412, 437, 462, 487, 512, 537, 562, 587, 612, 637, 662, 687
                            FreqRX = ((Channel / 5)) + 1850.1
                            FreqTX = (((Channel / 5)) + 1850.1) - 80

                        ' Transmit channels: 9262 gives TX 1852.4 and RX 1932.4.
                        Case 9262 To 9538
                            FreqRX = (Channel / 5) + 80
                            FreqTX = ((Channel / 5))

                        ' Additional transmit channels: 12 gives TX 2.4 + 1850.1 = 1852.5 and RX
                        ' 1932.5.
                        Case 12, 37, 62, 87, 112, 137, 162, 187, 212, 237, 262, 287
                            FreqRX = (((Channel / 5)) + 1850.1) + 80
                            FreqTX = (((Channel / 5)) + 1850.1)


                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

                Case "W2100 Band 1"

                    Select Case Channel
                        ' Band 1 uses a 190 MHz gap with plain channel / 5: 10700 gives RX 2140
                        ' and TX 1950.
                        Case 10562 To 10838
                            FreqRX = (Channel / 5)
                            FreqTX = ((Channel / 5)) - 190

                        ' Transmit channels: 9750 gives TX 1950 and RX 2140.
                        Case 9612 To 9888
                            FreqRX = ((Channel / 5) + 190)
                            FreqTX = (Channel / 5)


                        Case Else
                            If NoError = 0 Then IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical, "Invalid Channel")
                            FreqRX = -1
                            FreqTX = -1
                            Exit Sub
                    End Select

            End Select

        Catch ex As Exception
            ' Only unexpected exceptions reach this point. Invalid channels leave the routine
            ' earlier through Exit Sub.
            ErrorHandler(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Turns a hex string into text, two digits per character. Code 0 becomes a space, or is
    ''' dropped when ZeroasNull is True. Example: "414200" gives "AB " or "AB".
    ''' </summary>
    Public Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String
        Try


            Dim LineLength As Double

            ' An odd length gets a leading "0" so the digits pair up ("141" becomes "0141"). HexIn
            ' is ByRef, so the caller's variable keeps the padded value.
            LineLength = Len(HexIn) Mod 2
            If LineLength = 1 Then
                HexIn = "0" + HexIn
            End If

            Dim AsciiChar As Short
            Dim i As Integer

            Try
                Hex2Ascii = ""
                For i = 1 To (Len(HexIn) / 2)
                    ' Hex2Dec parses each pair without two's complement, so codes run from 0 to
                    ' 255 when the pair is valid hex.
                    AsciiChar = Hex2Dec(Mid(HexIn, (i * 2) - 1, 2))
                    If AsciiChar = 0 Then
                        If ZeroasNull = False Then
                            Hex2Ascii = Hex2Ascii & " "
                        Else
                            Hex2Ascii = Hex2Ascii & ""
                        End If
                    Else
                        Hex2Ascii = Hex2Ascii & Chr(AsciiChar)
                    End If
                Next i
            Catch
                ' A failure in the conversion loop returns this fixed message as the result
                ' instead of reporting it. Only setup failures reach the outer handler.
                Hex2Ascii = "Error during Hex2Ascii conversion"
            End Try
        Catch ex As Exception
            ErrorHandler(ex, "")
            Hex2Ascii = ""
        End Try

    End Function

    ''' <summary>
    ''' Returns the binary digits of DecNum zero-padded to 16, 32 or 64 characters, depending on the
    ''' smallest signed range that holds the value. Negative values come out as two's complement at
    ''' that width. Examples: 5 gives "0000000000000101", and -1 gives sixteen 1s.
    ''' </summary>
    Public Function Dec2Bin(ByRef DecNum As Long) As String
        ' Send Long cast DecNum to string in an error handled way
        Try


            Dim J As Integer
            Dim i, NegMask As Long, Temp As Decimal
            Dim Tempstr, Ostr As String

            ' Get rid of negative numbers temporarily
            Temp = DecNum
            If DecNum < 0 Then
                ' The Cases are tried in order, so the second one only sees -2147483648 to -32769.
                ' Adding 2^16, 2^32 or 2^64 gives the unsigned two's-complement value: -1 becomes
                ' 65535. Temp is a Decimal so that 2^64 plus a negative Long still fits.
                Select Case DecNum
                    Case -32768 To -1
                        Temp = 65536# + DecNum
                    Case -2147483648 To -1
                        Temp = 4294967296# + DecNum
                    Case Is < -2147483648
                        Temp = 18446744073709551616D + DecNum
                End Select
            End If

            Ostr = ""

            ' Repeated halving: Temp / 2 ends in .5 exactly when Temp is odd, so the text of the
            ' quotient gives the low bit. Example for 5: 2.5 gives 1, 1 gives 0, .5 gives 1, so
            ' the digits come out "101", low bit first.
            Do
                Tempstr = Str(Temp / 2)
                i = 0
                If InStr(Tempstr, ".5") <> 0 Then
                    i = 1
                End If
                Ostr = Ostr & Trim(Str(i))
                ' Int drops the half, and the loop stops once Temp reaches 0. Zero still runs once
                ' and produces "0".
                Temp = Int(Temp / 2)
            Loop While Temp > 0
            ' The digits were collected low bit first, so they are reversed into normal order
            ' before padding.
            Ostr = StrReverse(Ostr)
            J = Len(Ostr)
            ' The width is chosen from the original signed value, which matches the offset used
            ' above: a 16-bit negative was offset by 2^16 and fills exactly 16 digits.
            Select Case DecNum
                Case -32768 To 32767
                    Dec2Bin = New String("0", 16 - J) + Ostr
                Case -2147483648 To 2147483647
                    Dec2Bin = New String("0", 32 - J) + Ostr
                Case Else
                    Dec2Bin = New String("0", 64 - J) + Ostr
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "")
            Dec2Bin = ""
        End Try

    End Function

    ''' <summary>
    ''' Returns each character of AsciiIn as two hex digits with no separator, e.g. "OK" gives
    ''' "4F4B". Loop failures return a fixed message instead of being reported.
    ''' </summary>
    Public Function Ascii2Hex(ByRef AsciiIn As String) As String
        Try

            Dim AsciiChar As Integer
            Dim HexChar As String
            Dim LineLength As Double
            Dim i As Integer

            Try
                LineLength = Len(AsciiIn)
                Ascii2Hex = ""
                For i = 1 To LineLength
                    AsciiChar = Asc(Mid(AsciiIn, i, 1))
                    HexChar = Dec2Hex(AsciiChar, 1)
                    Ascii2Hex = Ascii2Hex + HexChar
                Next i
            Catch
                Ascii2Hex = "Error during Ascii2Hex conversion"
            End Try
        Catch ex As Exception
            ErrorHandler(ex, "")
            Ascii2Hex = ""
        End Try

    End Function

    ''' <summary>
    ''' Like Ascii2Hex, but each two-digit code gets a leading "00", giving four digits per
    ''' character: "OK" gives "004F004B".
    ''' </summary>
    Public Function Ascii2UnicodeHex(ByRef AsciiIn As String) As String
        Try

            Dim AsciiChar As Integer
            Dim HexChar As String
            Dim LineLength As Double
            Dim i As Integer

            Try
                LineLength = Len(AsciiIn)
                Ascii2UnicodeHex = ""
                For i = 1 To LineLength
                    AsciiChar = Asc(Mid(AsciiIn, i, 1))
                    HexChar = Dec2Hex(AsciiChar, 1)
                    Ascii2UnicodeHex = Ascii2UnicodeHex + "00" + HexChar
                Next i
            Catch
                Ascii2UnicodeHex = "Error during Ascii2UnicodeHex conversion"
            End Try
        Catch ex As Exception
            ErrorHandler(ex, "")
            Ascii2UnicodeHex = ""
        End Try

    End Function

    ''' <summary>
    ''' Reads a string of 0s and 1s as a signed two's-complement number. Its width is 16 bits up to
    ''' 16 digits, 32 up to 32, and 64 beyond that, so "1111111111111111" gives -1 while "101" gives
    ''' 5. BinNum is ByRef and is left padded to the chosen width.
    ''' </summary>
    Public Function Bin2Dec(ByRef BinNum As String) As Long
        ' Takes String BinNum and converts it into an integer
        Try


            Dim TempVal, MaxInt As Long
            Dim LenVal, Offset, NegFlag As Short
            Dim i As Integer
            LenVal = Len(BinNum)
            NegFlag = 0
            ' Pad the Bit Sequence so it is an even 8, 16, 32 or 64 digits long
            ' Also find the maximum integer value possible
            Select Case LenVal
                ' Left padding with zeros keeps the value and moves the sign bit to the start. A
                ' string longer than 64 digits would need a negative pad count, which raises and
                ' ends in the Catch with a result of 0.
                Case Is <= 16
                    BinNum = New String("0", 16 - LenVal) + BinNum
                    ' MaxInt is 2^width; subtracting it from a value whose top bit is set turns
                    ' the unsigned reading into the signed one: 65535 - 65536 = -1.
                    MaxInt = 2 ^ 16
                Case Is <= 32
                    BinNum = New String("0", 32 - LenVal) + BinNum
                    MaxInt = 2 ^ 32
                Case Else
                    BinNum = New String("0", 64 - LenVal) + BinNum
            End Select
            LenVal = Len(BinNum)
            ' The first digit after padding is the sign bit. Inputs of 8 digits, such as those
            ' from ConvertSeemGlobalFlexTableToString2, always pad with zeros, so they come out
            ' from 0 to 255.
            If CDbl(Mid(BinNum, 1, 1)) = 1 Then NegFlag = 1

            TempVal = 0

            ' Do the binary to decimal conversion; at 64 digits the top bit's shift gives the sign
            For i = 1 To LenVal
                ' Each digit is shifted into place by its distance from the right end, so digit i
                ' is worth 2^(LenVal - i).
                TempVal = TempVal + (CLng(Mid(BinNum, i, 1)) << (LenVal - i))
            Next

            'Output data
            If NegFlag = 1 Then
                Bin2Dec = TempVal - MaxInt
            Else
                Bin2Dec = TempVal
            End If
        Catch ex As Exception
            ' After a reported failure the function returns 0, the Long default.
            ErrorHandler(ex, "")
        End Try

    End Function

    ''' <summary>
    ''' Empties both input boxes, both length boxes and the display, then puts the cursor back in
    ''' the first input box.
    ''' </summary>
    Public Function ClearFields() As Integer
        ' Clear All display boxes in FormMain for an error free environment

        Try


            FormMainPtr.txtString1.Text = ""
            FormMainPtr.txtString2.Text = ""
            FormMainPtr.txtString1Length.Text = ""
            FormMainPtr.txtString2Length.Text = ""

            FormMainPtr.txtDisplay.Text = ""

            FormMainPtr.txtString1.Focus()

        Catch ex As Exception
            Dim strErrorString As String = ""

            ErrorHandler(ex, strErrorString)
        End Try
    End Function

    ''' <summary>
    ''' Fills txtDisplay with codes 1 to 255, one tab-separated line each showing the decimal value,
    ''' the two-digit hex from Dec2Hex and the character from Chr. Code 0 is not listed.
    ''' </summary>
    Public Function DisplayASCIITable() As Integer
        ' Simply displays an ascii table 
        ' USES: Dec2Hex

        Dim IntChar As Integer
        Dim StrLine As String

        Try
            FormMainPtr.txtDisplay.Text = ""

            For IntChar = 1 To 255
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "Dec" + vbTab + CStr(IntChar) + vbTab + "Hex" + vbTab + Dec2Hex(IntChar, 1) + vbTab + "ASCII Character" + vbTab + Chr(IntChar) + vbCrLf
            Next
        Catch ex As Exception
            StrLine = ""

            ErrorHandler(ex, StrLine)
        End Try

    End Function

    ''' <summary>
    ''' Compares txtString1 and txtString2 as hex text, two characters per byte. It lists each
    ''' differing byte with its zero-based byte number and its 1-based character start position, and
    ''' shows both lengths in the length boxes.
    ''' </summary>
    Public Function CompareStringsByByte() As Integer
        ' Byte compares 2 input strings

        Dim TempStr1, TempStr2 As String
        TempStr1 = "" 'temporary String used to read the text box data
        TempStr2 = "" 'temporary String used to read the text box data

        Dim MisMatchCount, CharComparisonCount As Integer
        Dim LineLength1, LineLength2, LineLength, i As Integer

        Try
            FormMainPtr.txtDisplay.Text = ""

            TempStr1 = FormMainPtr.txtString1.Text 'Get data from text box 1
            TempStr2 = FormMainPtr.txtString2.Text  'Get data from text box 2
            LineLength1 = Len(TempStr1) 'Get the length of the data
            LineLength2 = Len(TempStr2) 'Get the length of the data
            FormMainPtr.txtString1Length.Text = CStr(LineLength1) 'Display the size of String 1 in the text box
            FormMainPtr.txtString2Length.Text = CStr(LineLength2) 'Display the size of String 2 in the text box

            ' These three tests together select the longer length, so bytes present in only one
            ' string are still visited.
            If LineLength1 > LineLength2 Then LineLength = LineLength1
            If LineLength1 < LineLength2 Then LineLength = LineLength2
            If LineLength1 = LineLength2 Then LineLength = LineLength1

            MisMatchCount = 0
            CharComparisonCount = 0
            'Compare text box 1 data to text box 2
            For i = 1 To LineLength Step 2
                ' Mid past the end of the shorter string returns "", so every extra byte in the
                ' longer string is reported as different. Example: "A1B2" against "A1C2" reports
                ' byte 1 at start position 1 * 2 + 1 = 3.
                If (Mid(TempStr1, i, 2) = Mid(TempStr2, i, 2)) Then
                    'If the text compares IDENTICALLY, don't display the values in the comparison
                Else
                    'display the values for the comparison
                    FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "String 1 - Byte " + CStr(CharComparisonCount) + " = [ " + Mid(TempStr1, i, 2) + " ]   <>   String 2 - Byte " + CStr(CharComparisonCount) + " = [ " + Mid(TempStr2, i, 2) + " ]   Start Position = " + CStr(CharComparisonCount * 2 + 1) + vbCrLf
                    FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + vbCrLf
                    MisMatchCount = MisMatchCount + 1
                End If
                CharComparisonCount = CharComparisonCount + 1
            Next i
            If MisMatchCount = 0 Then
                ' When nothing differs, the whole display is replaced by this message, padded down
                ' with blank lines.
                FormMainPtr.txtDisplay.Text = vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + "                                           No Differences Found"
            End If

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("String1= {1}{0}String2= {2}", "Û"c, TempStr1, TempStr2)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Compares the two inputs one character at a time, treating each character as one bit.
    ''' Differences are numbered from 1, and characters past the end of the shorter input count as
    ''' differences.
    ''' </summary>
    Public Function CompareStringsByBit() As Integer
        '  Bit compares 2 input strings
        Dim TempStr1, TempStr2 As String
        TempStr1 = "" 'temporary String used to read the text box data
        TempStr2 = "" 'temporary String used to read the text box data

        Dim MisMatchCount, CharComparisonCount As Integer
        Dim LineLength1, LineLength2, LineLength, i As Integer

        Try
            FormMainPtr.txtDisplay.Text = ""

            TempStr1 = FormMainPtr.txtString1.Text 'Get data from text box 1
            TempStr2 = FormMainPtr.txtString2.Text  'Get data from text box 2
            LineLength1 = Len(TempStr1) 'Get the length of the data
            LineLength2 = Len(TempStr2)
            FormMainPtr.txtString1Length.Text = CStr(LineLength1) 'Display the size of String 1 in the text box
            FormMainPtr.txtString2Length.Text = CStr(LineLength2) 'Display the size of String 2 in the text box

            If LineLength1 > LineLength2 Then LineLength = LineLength1
            If LineLength1 < LineLength2 Then LineLength = LineLength2
            If LineLength1 = LineLength2 Then LineLength = LineLength1

            CharComparisonCount = 1 'Counter to track comparison incidences
            MisMatchCount = 0 ' Counter to track number of times data is NOT identical

            'Compare text box 1 data to text box 2
            For i = 1 To LineLength
                ' Comparing single characters means "1011" against "1001" reports only bit 3.
                If (Mid(TempStr1, i, 1) = Mid(TempStr2, i, 1)) Then
                    'If the text compares IDENTICALLY, then don't display the values in the comparison
                Else
                    FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "String 1 - Bit " + CStr(CharComparisonCount) + " = [ " + Mid(TempStr1, i, 1) + " ]     Is Different From     String 2 - Bit " + CStr(CharComparisonCount) + " = [ " + Mid(TempStr2, i, 1) + " ]" + vbCrLf
                    FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + vbCrLf
                    MisMatchCount = MisMatchCount + 1
                End If
                CharComparisonCount = CharComparisonCount + 1
            Next i

            If MisMatchCount = 0 Then
                FormMainPtr.txtDisplay.Text = vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + "                                           No Differences Found"
            End If

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("String1= {1}{0}String2= {2}", "Û"c, TempStr1, TempStr2)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Maps a 1-based position in a hex string to its zero-based byte and hex offset. Two
    ''' characters make one byte: the odd position holds the high (MSB) digit and the even position
    ''' the low (LSB) digit.
    ''' </summary>
    Public Function ConvertString1StartBitToByte() As Integer
        'Converts a specific Bit to the Byte location and Offset in Hex (Needed for debugging Software
        Dim ByteVal, StartBitVal, EndBitVal, OffsetVal As Double
        Dim MsgResult As Integer

        Try
            FormMainPtr.txtDisplay.Text = "" ' Clear Display Box

            ' Val yields 0 for non-numeric text, so such input gets the same rejection message as
            ' an explicit 0.
            ByteVal = Val(FormMainPtr.txtString1.Text) 'Read value in text box and convert to double

            'Read the Start Bit and use it to determine Byte and Offset
            If ByteVal = 0 Then
                MsgResult = MsgBox("0 is not a Valid Entry for a Start Position. Start Position must be >= 1", MsgBoxStyle.OkOnly, "INVALID ENTRY!")
                Exit Function
            End If

            ' Even position n is the low digit of byte n / 2 - 1. Example: position 4 is the LSB
            ' of byte 1, offset "01".
            If ByteVal Mod 2 = 0 Then '0 or even
                StartBitVal = ((ByteVal / 2) - 1)
                FormMainPtr.txtDisplay.Text = vbCrLf & vbCrLf & "Start Position " & ByteVal & " is the LSB of Byte " & StartBitVal & "     Offset in Hex = " & Dec2Hex(StartBitVal, 1)
            Else 'odd
                ' Odd position n is first rounded up to the even position n + 1. Example: 3
                ' becomes 4, then 2, so it is the MSB of byte 1, offset "01".
                EndBitVal = ByteVal + 1 ' Convert Into even number
                StartBitVal = EndBitVal / 2 '  Get Byte 
                OffsetVal = StartBitVal - 1 'Get Offset
                FormMainPtr.txtDisplay.Text = vbCrLf & vbCrLf & "Start Position " & ByteVal & " is the MSB of Byte " & OffsetVal & "     Offset in Hex = " & Dec2Hex(OffsetVal, 1)
            End If
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("StartPosition= {1}{0}", "Û"c, ByteVal)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Maps a zero-based bit position to the byte that contains it, with two positions per byte:
    ''' even positions are a byte's MSB and odd positions its LSB.
    ''' </summary>
    Public Function ConvertBitToByte() As Integer
        ' Provides the correct Byte from a specified bit - Bit First
        Dim Temp, TempByte As String
        Dim BitValue, RemainderCheck, Byte1, Byte2, ByteValue As Double
        Temp = ""
        TempByte = ""
        BitValue = 0
        RemainderCheck = 0
        Byte1 = 0
        Byte2 = 0

        Try

            Temp = FormMainPtr.txtString1.Text

            FormMainPtr.txtDisplay.Text = vbCrLf + vbCrLf
            ' The display already holds two blank lines, so empty input leaves only those.
            If Temp = "" Then Exit Function

            ' The pattern accepts any run of hex digits. Because every all-decimal string also
            ' matches, the decimal branch below is never reached for such input, and "10" is read
            ' as hex 0x10 = 16.
            If System.Text.RegularExpressions.Regex.Match(Temp, "^^([0-9a-fA-F])*$").Success Then
                Try
                    ' The trailing "&" makes Val read the hex text as a Long. Any failure while
                    ' reading it is reported in the display as out of range, not sent to
                    ' ErrorHandler.
                    BitValue = Val(("&H" + Temp + "&"))
                Catch
                    FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "                                  String 1 is 'OUT of RANGE'"
                    Exit Function
                End Try
            ElseIf System.Text.RegularExpressions.Regex.Match(Temp, "^[0-9]+$").Success Then
                BitValue = CDbl(Temp)
            Else
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "                                      String 1 is not a valid 'Bit' postion"
                Exit Function
            End If


            ' Position 0 and every even position b are the MSB of byte b / 2, e.g. 6 is the MSB of
            ' byte 3. An odd b is the LSB of byte (b + 1) / 2 - 1, e.g. 7 is the LSB of byte 3.
            If BitValue = 0 Then
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "                                      Bit 0 is the MSB of Byte 0"
            ElseIf BitValue Mod 2 = 0 Then
                Byte1 = BitValue / 2
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "                                      Bit " & CStr(BitValue) & " is the MSB of Byte " & CStr(Byte1)
            Else
                Byte2 = BitValue + 1
                ByteValue = Byte2 / 2
                Byte1 = ByteValue - 1
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "                                      Bit " & CStr(BitValue) & " is the LSB of Byte " & CStr(Byte1)
            End If

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("Temp= {1}{0}", "Û"c, Temp)

            ErrorHandler(ex, strErrorString)
        End Try
    End Function

    ''' <summary>
    ''' Turns a hex byte offset into the 1-based start position of that byte's first hex digit in a
    ''' string, for use as Mid's Start argument.
    ''' </summary>
    Public Function ConvertString1OffsetToStartBit() As Integer
        '   Determines the Bit Postion as used in 
        '   the MID Statement when selecting a Bit Position.
        '   Input is a possible Bit Position as a Variable
        '   MON OUT is the Bit Position as used in the Expression
        '   MID(Data, Start, Over)

        Dim Temp, TempByte As String
        Dim BitValue, ByteVal As Double
        Temp = ""
        TempByte = ""

        Try
            Temp = FormMainPtr.txtString1.Text 'Get the Offset value entered into the text box
            FormMainPtr.txtDisplay.Text = "" 'Initialize the display box
            If Temp = "" Then Exit Function
            ByteVal = Val("&H" + Temp + "&H")
            ' Each byte takes two characters, so byte n starts at 2n + 1. Example: offset "1A"
            ' (26) gives 53. This is the inverse of ConvertString1StartBitToByte's odd case, where
            ' 53 maps back to byte 26.
            BitValue = (ByteVal * 2) + 1
            FormMainPtr.txtDisplay.Text = vbCrLf & "Read Element Offset " + Temp + " equates to bit " & BitValue & vbCrLf + "as used in Start of the mid(String, Start, Length) function."
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("String1= {1}{0}", "Û"c, Temp)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Expands the hex string in txtString1 into a per-bit listing in txtDisplay, with each byte's
    ''' bits from least to most significant under a byte header. It also writes the input length to
    ''' txtString1Length, and ConvertSeemGlobalFlexTableToString2 later reads that box to know how
    ''' many bytes to rebuild. txtString2 is cleared for that later output.
    ''' </summary>
    Public Function ConvertString1ToSeemGlobalFlexTable() As Integer
        ' Input in HEX
        ' Output to Display in Binary
        Dim CurrentChar As String
        Dim CharPosition As Short = 0
        Dim Header, Temp As String
        Dim Line As String = ""
        Dim FlexByteValue As Long
        Dim LineLength As Short
        Dim i, j As Short

        Try
            FormMainPtr.txtDisplay.Text = ""
            FormMainPtr.txtString1Length.Text = ""
            FormMainPtr.txtString2.Text = "" 'clear out string 2 box
            CharPosition = 0

            Line = FormMainPtr.txtString1.Text ' Get The HexFlex
            FormMainPtr.txtString1Length.Text = CStr(Len(Line)) 'Display Length of input
            Header = ""

            If Line = "" Then Exit Function 'if Global Flex 50 is null exit the Function

            For i = 1 To Len(Line) Step 2
                ' Each pair is parsed as an unsigned byte, and Dec2Bin gives its 16-digit form.
                ' Mid from position 9 keeps the last 8 digits: "01" gives "00000001".
                FlexByteValue = (Hex2Dec(Mid(Line, i, 2))) 'Get the flex byte at position i
                Temp = Mid(Dec2Bin(FlexByteValue), 9) 'Convert the Byte to 8 Bits
                ' The 8 digits are appended right to left, so Header holds each byte least
                ' significant bit first: "01" adds "10000000", making Flex Bit 1 the byte's lowest
                ' bit.
                For j = 8 To 1 Step -1
                    Header = Header + Mid(Temp, j, 1) 'Descending order
                Next j
            Next i

            FormMainPtr.txtDisplay.Text = " --- Byte 1 ---" + vbCrLf

            ' Writes one "Flex Bit n = v" line per bit; the "= " in these lines is the token that
            ' ConvertSeemGlobalFlexTableToString2 searches for.
            For i = 1 To (Len(Line) / 2) * 8
                CharPosition = CharPosition + 1
                CurrentChar = Mid(Header, i, 1) 'Get the bit value at this Flex position
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "Flex Bit " + CStr(i) + " = " + CurrentChar + vbCrLf
                If CharPosition = 8 Then
                    CharPosition = 0
                    ' After every 8th bit the next byte's header is written, using i / 8 + 1, so i
                    ' = 8 opens "Byte 2". The last byte is therefore also followed by a header for
                    ' a byte number one past the end.
                    FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + vbCrLf + " --- Byte " + CStr((i / 8) + 1) + " ---" & vbCrLf
                End If
            Next i

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("CDMA1XElement_50= {1}{0}", "Û"c, Line)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Rebuilds hex bytes from the bit listing that ConvertString1ToSeemGlobalFlexTable left in
    ''' txtDisplay, which the user may have edited. The result goes to txtString2 and its length to
    ''' txtString2Length. The byte count comes from txtString1Length, which must still hold a
    ''' number.
    ''' </summary>
    Public Function ConvertSeemGlobalFlexTableToString2() As Integer
        'Input in ASCII  
        'Output to String2 and display in Decimal
        Dim GetChar As String = ""
        ' Inside this method Asc is this local array, so Asc(i + j) below indexes the array rather
        ' than calling the character-code function.
        Dim Asc() As String
        Dim FlexByte, DecV As Integer
        Dim L As Short
        Dim j As Short
        Dim CurrentChar As String = ""
        Dim DisplayLine As String
        Dim LineLength As Integer
        Dim i As Integer
        Erase Asc

        Try
            FormMainPtr.txtString2.Text = ""
            FormMainPtr.txtString2Length.Text = ""
            L = 1

            GetChar = FormMainPtr.txtDisplay.Text

            If GetChar = "" Then Exit Function

            LineLength = Len(GetChar)
            For i = 1 To LineLength
                ' Every "= " marks a bit value, and the single character after it is collected.
                ' Any other "= " typed into the display would be collected too and shift the bits
                ' that follow. Header lines contain no "= ".
                If Mid(GetChar, i, 2) = "= " Then 'tokem for sequences we want to trap
                    ReDim Preserve Asc(L)
                    Asc(L) = Mid(GetChar, i + 2, 1) 'Pick up ascii value of char we want
                    L = L + 1
                End If
            Next i

            ' Walks the collected bits in groups of 8, one group per input byte, at half the input
            ' length times 8 in total. If fewer bits were collected, indexing past the array
            ' raises and ends in the Catch.
            For i = 1 To CDbl(FormMainPtr.txtString1Length.Text) / 2 * 8 Step 8
                For j = 7 To 0 Step -1
                    ' Reading j from 7 down to 0 undoes the least-significant-first order of the
                    ' listing. Bits 1,0,0,0,0,0,0,0 become "00000001", which Bin2Dec reads as 1
                    ' and Dec2Hex writes as "01".
                    CurrentChar = CurrentChar + Asc(i + j) 'Ensure that the ascii values encountered in the string are added in revers order to ensure 8 byte (padded at the LSB) conversion is performed correctly on the combined data
                Next j
                DisplayLine = CurrentChar
                CurrentChar = ""

                ' convert the bit sequence to an integer value
                DecV = Bin2Dec(DisplayLine)
                'Convert integer value to hex
                GetChar = Dec2Hex(DecV, 1)
                'Display the hex
                FormMainPtr.txtString2.Text = FormMainPtr.txtString2.Text + GetChar
            Next i

            ' The two length boxes can be compared afterwards; a round trip that changed nothing
            ' gives equal lengths.
            FormMainPtr.txtString2Length.Text = CStr(Len(FormMainPtr.txtString2.Text))
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("GetDisplay= {1}{0}", "Û"c, GetChar)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Rewrites a plain hex string as a parenthesised list of 0x bytes, e.g. "4142" gives
    ''' "(0x41,0x42)". An odd final digit becomes a one-digit entry.
    ''' </summary>
    Public Function ConvertHex2Flex() As Integer
        'Converts a hex value to a hex value with additional spaces and the preceeding 0x
        'Used for u8, u16, u32 and/ or u64 arrays
        'Used when creating array values for filling flex data to be sent to the phone

        Dim Temp, Temp2 As String
        Dim StrLength As Integer
        Dim j As Short
        Dim TempStr As String = ""

        Try

            TempStr = FormMainPtr.txtString1.Text
            FormMainPtr.txtDisplay.Text = ""
            If TempStr = "" Then Exit Function
            For j = 1 To Len(TempStr) Step 2
                ' The opening parenthesis replaces the display only on the first pair; the display
                ' was already emptied above.
                If j = 1 Then FormMainPtr.txtDisplay.Text = "("
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "0x" + Mid(TempStr, j, 2) + ","
            Next
            ' Drops the last character, which is the trailing comma, and closes the list.
            FormMainPtr.txtDisplay.Text = Mid(FormMainPtr.txtDisplay.Text, 1, Len(FormMainPtr.txtDisplay.Text) - 1) + ")"
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("Temp= {1}{0}", "Û"c, TempStr)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Splits txtString1 on spaces and appends each distinct word and its count to txtDisplay, in
    ''' order of first appearance. Example: "a b a" lists a with 2 and b with 1. The display is not
    ''' cleared first, so output follows whatever it already holds.
    ''' </summary>
    Public Function WordUse() As Integer
        'Accepts a string from the user, breaks it into words, counts the number of times each word is seen and displayes the output
        Dim TempLine As String = ""
        Dim LineLength As Short
        Dim CharCounter As Short
        Dim i, j As Short
        Dim Words As String
        Dim Display(,) As String
        Erase Display

        Try
            ' Rows 1 to 5000 hold the words: column 1 is the word and column 2 its count as text.
            ' Row and column 0 are unused.
            ReDim Preserve Display(5000, 2)

            ' Only the first 100 counts start as "0"; later rows start as Nothing, which Val
            ' treats as 0 when the count is first raised.
            For j = 1 To 100
                Display(j, 2) = "0"
            Next j

            TempLine = FormMainPtr.txtString1.Text

            ' Up to 5000 words are read. Once the text runs out, each further pass finds an empty
            ' word and skips to the next pass.
            For i = 1 To 5000
                Words = ""
                ' A word is up to 50 characters before the next space; the text after that point
                ' stays for the next pass.
                For j = 1 To 50
                    If Mid(TempLine, j, 1) = Chr(32) Then Exit For
                    Words = Words + Mid(TempLine, j, 1)
                Next j

                TempLine = Mid(TempLine, j + 1)
                ' Exit_Search sits just before Next i, so this jump skips the counting for this
                ' pass only. It lets runs of spaces be skipped without ending the loop.
                If Words = "" Then GoTo Exit_Search

                'Look for a match in col 1 of "Words Found" array to the word in "Words"
                For j = 1 To 5000
                    ' A linear search of all rows; empty rows hold Nothing, which never equals a
                    ' non-empty word.
                    If Display(j, 1) = Words Then
                        CharCounter = Val(Display(j, 2))
                        CharCounter = CharCounter + 1
                        Display(j, 2) = CStr(CharCounter)
                        GoTo Exit_Search
                    End If
                Next j

                'Read First empty Col 1 line and add the new word
                For j = 1 To 5000
                    ' Rows fill in order, so the first empty row is just past the last stored
                    ' word, and the display loop below can stop at the first empty row.
                    If Display(j, 1) = "" Then
                        Display(j, 1) = Words
                        'Increment the count register
                        CharCounter = Val(Display(j, 2))
                        CharCounter = CharCounter + 1
                        Display(j, 2) = CStr(CharCounter)
                        Exit For
                    End If
                Next j
Exit_Search:
            Next i

            'Display the output
            For j = 1 To 5000
                If Display(j, 1) = "" Then Exit For
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "Word " + CStr(j) + " = " + Display(j, 1) + vbCrLf
                FormMainPtr.txtDisplay.Text = FormMainPtr.txtDisplay.Text + "'" + Display(j, 1) + "' occured " + Display(j, 2) + " Times" + vbCrLf + vbCrLf
            Next j

        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("String1= {1}{0}", "Û"c, TempLine)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    '******************************************************************************************************
    '******************************************************************************************************
    '******************************************************************************************************

    'Performs 11_4 Fixed decimal conversion to DB format 1
    Public Function ConvertFrom11_4(ByRef HexNum As String) As Integer
        '   Converts a 16 bit value into a decimal equivalent
        Dim Temp As Integer

        Try


            ' Reads the hex word and scales it by 2^-4 (four fraction bits). The Integer result
            ' rounds to nearest: "0050" (80) gives 5, and "0058" (88 / 16 = 5.5) gives 6.
            Temp = Val("&H" + HexNum)
            ConvertFrom11_4 = Temp / 16
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("HexNum= {1}{0}", "Û"c, HexNum)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    'Performs 5_2 Signed Fixed decimal conversion to DB format 1
    Public Function ConvertFrom5_2(ByRef HexNum As String) As Integer
        '   Converts an 8 bit value into a signed decimal equivalent
        Dim Temp As Integer

        Try


            ' Reads an 8-bit signed value with two fraction bits.
            Temp = Val("&H" + HexNum)
            ' Codes above 127 are negative in two's complement, e.g. "FC" = 252 becomes -4.
            If Temp > 127 Then Temp = 0 - (256 - Temp)
            ' Dividing by 4 removes the fraction bits, so "FC" gives -1 and "14" (20) gives 5.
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
            ' Nine fraction bits: the word is divided by 512, so "0400" (1024) gives 2. The
            ' Integer result rounds any fraction.
            Temp = Val("&H" + HexNum)
            ConvertFrom6_9 = Temp / 512
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("HexNum= {1}{0}", "Û"c, HexNum)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Encodes an integer as a 4-digit hex word with four fraction bits (value * 16), clamped to
    ''' the signed 16-bit range. DecimalNum is ByRef and is left holding the scaled, clamped value.
    ''' Example: 5 gives 80, which is "0050", the inverse of ConvertFrom11_4.
    ''' </summary>
    Public Function ConvertTo11_4(ByRef DecimalNum As Integer) As String
        '   Take integer value Decimal and convert to a 16 bit Hex Value
        Try


            DecimalNum = DecimalNum * 16
            ' Clamping keeps the word within 16 bits: 3000 * 16 = 48000 becomes 32767, "7FFF".
            If DecimalNum > 32767 Then DecimalNum = 32767
            If DecimalNum < -32768 Then DecimalNum = -32768
            Dim DummyStr As String
            DummyStr = Hex(DecimalNum)
            If Len(DummyStr) < 4 Then DummyStr = New String("0", 4 - Len(DummyStr)) + DummyStr
            ' Hex of a negative Integer has 8 digits, so only the last 4 are kept: -1 * 16 = -16
            ' gives "FFFFFFF0" and then "FFF0".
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
    ''' Encodes an integer as a 2-digit hex byte with two fraction bits (value * 4), clamped to
    ''' -128..127. It is the inverse of ConvertFrom5_2, and DecimalNum is left scaled.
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
            ' Keeping the last two digits turns a negative value's 8-digit hex into one byte: -1 *
            ' 4 = -4 gives "FFFFFFFC" and then "FC".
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
    ''' Encodes with nine fraction bits (value * 512), clamped to 16 bits: 2 gives "0400", and 64
    ''' (32768) clamps to "7FFF". It is the inverse of ConvertFrom6_9, and DecimalNum is left
    ''' scaled.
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
    ''' Encodes with eleven fraction bits (value * 2048): 3 gives 6144, "1800", and -1 gives -2048,
    ''' "F800". Any value of 16 or more clamps to "7FFF". DecimalNum is left scaled.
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


            ' Divides by 2^11 to undo ConvertTo4_11: "1800" (6144) gives 3. The Integer result
            ' rounds any fraction.
            Temp = Val("&H" + HexNum)
            ConvertFrom4_11 = Temp / 2048
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("HexNum= {1}{0}", "Û"c, HexNum)

            ErrorHandler(ex, strErrorString)
        End Try

    End Function

    ''' <summary>
    ''' Maps a GSM channel to RX and TX frequencies in MHz, returned through the ByRef arguments, at
    ''' 200 kHz per channel. An invalid channel gives -1 for both, with a message unless NoError is
    ''' non-zero. An unknown Band leaves the outputs as passed.
    ''' </summary>
    Public Sub GSMChan2Freq(ByRef Band As String, ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)

        Try

            If IsNothing(NoError) Then NoError = 0

            Select Case Band

                Case "GSM 850"

                    Select Case Channel
                        ' Channel 128 is the first channel: 128 gives 869.2 RX and 824.2 TX, and
                        ' 251 gives 893.8 RX and 848.8 TX.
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
                        ' The primary range counts up from 935 and 890 MHz: channel 10 gives RX
                        ' 937 and TX 892.
                        Case 0 To 124
                            FreqRX = (0.2 * Channel) + 935
                            FreqTX = (0.2 * Channel) + 890
                        ' Extended channels sit below channel 0: 975 - 1024 = -49, so the offset
                        ' is -9.8 MHz, giving RX 925.2 and TX 880.2.
                        Case 975 To 1023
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
                        ' The same channel numbers appear in the 1800 and 1900 bands, so only Band
                        ' tells them apart: 512 here gives 1805.2 RX and 1710.2 TX.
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
                        ' Channel 512 gives 1930.2 RX and 1850.2 TX, and 810 gives 1989.8 RX and
                        ' 1909.8 TX.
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
    ''' Inverse of GSMChan2Freq for a single frequency: TxRx says whether Freq is a receive or a
    ''' transmit frequency. An invalid result sets Channel to -1 and always shows a message. A TxRx
    ''' other than exactly "RX" or "TX" leaves the offset at 0.
    ''' </summary>
    Public Sub GSMFreq2Chan(ByRef Band As String, ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)

        Try
            Dim FreqOffset As Single


            Select Case Band
                Case "GSM 850"
                    If TxRx = "RX" Then FreqOffset = 869.2
                    If TxRx = "TX" Then FreqOffset = 824.2
                    ' Assigning to the Short rounds to the nearest channel, which absorbs Single
                    ' rounding error: 869.4 RX gives (0.2 / 0.2) + 128 = 129.
                    Channel = ((Freq - FreqOffset) / 0.2) + 128
                    Select Case Channel
                        Case 128 To 251
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "GSM 900"
                    If TxRx = "RX" Then FreqOffset = 935
                    If TxRx = "TX" Then FreqOffset = 890
                    Channel = ((Freq - FreqOffset) / 0.2)
                    ' A negative result is an extended channel: 925.2 RX gives -49, and -49 + 1024
                    ' = 975, matching GSMChan2Freq.
                    If Channel < 0 Then Channel = Channel + 1024
                    Select Case Channel
                        Case 0 To 124
                        Case 975 To 1023
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "GSM 1800"
                    If TxRx = "RX" Then FreqOffset = 1805.2
                    If TxRx = "TX" Then FreqOffset = 1710.2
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
    ''' Converts an RX or TX frequency in MHz into a WCDMA channel, checked against that band's
    ''' receive or transmit channel list. Failures set Channel to -1 with a message. Frequencies in
    ''' the additional-channel lists are matched exactly and use the 670.1, 1735.1, 1380.1 or 1850.1
    ''' offsets of WCDMAChan2Freq.
    ''' </summary>
    Public Sub WCDMAFreq2Chan(ByRef Band As String, ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)
        Try
            Select Case Band

                Case "W2100 Band 1"

                    ' Band 1 numbers channels as Freq * 5 in both directions: RX 2140 gives 10700,
                    ' and TX 1950 gives 9750. The channel is computed before the direction is
                    ' checked.
                    Channel = (Freq * 5)
                    Select Case TxRx
                        Case "RX"
                            Select Case Channel
                                Case 10562 To 10838
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select

                        Case "TX"
                            Select Case Channel
                                Case 9612 To 9888
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select
                    End Select

                Case "W1900 Band 2"

                    Select Case TxRx
                        Case "RX"

                            Select Case Freq
                                Case 1932.5, 1937.5, 1942.5, 1947.5, 1952.5, 1957.5, 1962.5, 1967.5, 1972.5, 1977.5, 1982.5, 1987.5
                                    ' Additional receive frequencies: 1932.5 gives (1932.5 -
                                    ' 1850.1) * 5 = 412. Every other frequency uses Freq * 5, so
                                    ' 1932.4 gives 9662.
                                    Channel = (Freq - 1850.1) * 5
                                Case Else
                                    Channel = (Freq * 5)
                            End Select

                            Select Case Channel
                                Case 412, 437, 462, 487, 512, 537, 562, 587, 612, 637, 662, 687, 9662 To 9938
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select

                        Case "TX"

                            Select Case Freq
                                Case 1852.5, 1857.5, 1862.5, 1867.5, 1872.5, 1877.5, 1882.5, 1887.5, 1892.5, 1897.5, 1902.5, 1907.5
                                    Channel = (Freq - 1850.1) * 5
                                Case Else
                                    Channel = (Freq * 5)
                            End Select

                            Select Case Channel
                                Case 12, 37, 62, 87, 112, 137, 162, 187, 212, 237, 262, 287, 9262 To 9538
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select
                    End Select

                Case "W1700 Band 4"

                    Select Case TxRx
                        Case "RX"

                            Select Case Freq
                                Case 2112.5, 2117.5, 2122.5, 2127.5, 2132.5, 2137.5, 2142.5, 2147.5, 2152.5
                                    ' Band 4 receive: 2112.5 is on the additional list and gives
                                    ' (2112.5 - 1735.1) * 5 = 1887. Otherwise (Freq - 1805) * 5
                                    ' applies, so 2112.4 gives 1537.
                                    Channel = (Freq - 1735.1) * 5
                                Case Else
                                    Channel = (Freq - 1805) * 5
                            End Select

                            Select Case Channel
                                Case 1887, 1912, 1937, 1962, 1987, 2012, 2037, 2062, 2087, 1537 To 1738
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select

                        Case "TX"

                            Select Case Freq
                                Case 1712.5, 1717.5, 1722.5, 1727.5, 1732.5, 1737.5, 1742.5, 1747.5, 1752.5
                                    ' Band 4 transmit: 1712.5 gives (1712.5 - 1380.1) * 5 = 1662,
                                    ' and other values use (Freq - 1450) * 5, so 1712.4 gives
                                    ' 1312.
                                    Channel = (Freq - 1380.1) * 5
                                Case Else
                                    Channel = (Freq - 1450) * 5
                            End Select

                            Select Case Channel
                                Case 1662, 1687, 1712, 1737, 1762, 1787, 1812, 1837, 1862, 1312 To 1513
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select
                    End Select

                Case "W850 Band 5"

                    Select Case TxRx
                        Case "RX"

                            Select Case Freq
                                Case 871.5, 872.5, 876.5, 877.5, 882.5, 887.5
                                    ' Band 5 additional receive frequencies: 871.5 gives (871.5 -
                                    ' 670.1) * 5 = 1007. The rest use Freq * 5, so 880 gives 4400.
                                    Channel = (Freq - 670.1) * 5
                                Case Else
                                    Channel = (Freq * 5)
                            End Select

                            Select Case Channel
                                Case 1007, 1012, 1032, 1037, 1062, 1087, 4357 To 4458
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select

                        Case "TX"

                            Select Case Freq
                                Case 826.5, 827.5, 831.5, 832.5, 837.5, 842.5
                                    Channel = (Freq - 670.1) * 5
                                Case Else
                                    Channel = (Freq * 5)
                            End Select

                            Select Case Channel
                                Case 782, 787, 807, 812, 837, 862, 4132 To 4233
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select
                    End Select

                Case "W800 Band 6"
                    Select Case TxRx
                        Case "RX"

                            Select Case Freq
                                Case 877.5, 882.5
                                    ' Band 6 has two additional receive frequencies: 877.5 gives
                                    ' 1037 and 882.5 gives 1062.
                                    Channel = (Freq - 670.1) * 5
                                Case Else
                                    Channel = (Freq * 5)
                            End Select

                            Select Case Channel
                                Case 1037, 1062, 4387 To 4413
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select

                        Case "TX"

                            Select Case Freq
                                Case 832.5, 837.5
                                    Channel = (Freq - 670.1) * 5
                                Case Else
                                    Channel = (Freq * 5)
                            End Select

                            Select Case Channel
                                Case 812, 837, 4162 To 4188
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select

                    End Select

                Case "W900 Band 8"

                    Select Case TxRx
                        Case "RX"
                            ' Band 8 subtracts the 340 MHz offset in both directions: 942.4 RX
                            ' gives 3012, and 897.4 TX gives 2787.
                            Channel = (Freq - 340) * 5
                            Select Case Channel
                                Case 2937 To 3088
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select
                        Case "TX"
                            Channel = (Freq - 340) * 5
                            Select Case Channel
                                Case 2712 To 2863
                                Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                            End Select
                    End Select

            End Select
        Catch ex As Exception
            Dim strErrorString As String = ""

            strErrorString = String.Format("Band= {1}{0}Channel= {2}", "Û"c, Band, Channel)

            ErrorHandler(ex, strErrorString)
        End Try
    End Sub

    ''' <summary>
    ''' Maps CDMA, AMPS and related band channels to RX and TX frequencies in MHz, returned through
    ''' the ByRef arguments. Invalid channels give -1 for both, with a message unless NoError is
    ''' non-zero. An unknown Band leaves the outputs as passed.
    ''' </summary>
    Public Sub CDMAChan2Freq(ByRef Band As String, ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)

        Try

            If IsNothing(NoError) Then NoError = 0

            Select Case Band

                Case "CDMA 800", "AMPS"

                    Select Case Channel
                        ' 30 kHz steps with a 45 MHz duplex gap: channel 1 gives 870.03 RX and
                        ' 825.03 TX, and 799 gives 893.97 RX and 848.97 TX.
                        Case 1 To 799
                            FreqRX = (0.03 * Channel) + 870
                            FreqTX = (0.03 * Channel) + 825
                        ' The upper channels lie below channel 1 by counting from 1023: 991 - 1023
                        ' = -32, giving RX 870 - 0.96 = 869.04 and TX 824.04.
                        Case 991 To 1023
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
                            ' 50 kHz steps with a 90 MHz gap: channel 25 gives 1841.25 RX and
                            ' 1751.25 TX.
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
                            ' 50 kHz steps with an 80 MHz gap: 25 gives 1931.25 RX and 1851.25 TX.
                            ' CDMA GBAND below uses the same formula but allows channels up to
                            ' 1275.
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
                            ' AWS starts at channel 0 with a 400 MHz gap: 0 gives 2110 RX and 1710
                            ' TX, and 899 gives 2154.95 RX.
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
    ''' Inverse of CDMAChan2Freq for one frequency. The result rounds to the nearest channel when it
    ''' is stored in the Short. Out-of-range results set Channel to -1 with a message. A TxRx other
    ''' than "RX" or "TX" leaves FreqOffset at 0.
    ''' </summary>
    Public Sub CDMAFreq2Chan(ByRef Band As String, ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)

        Try
            ' Every offset here is a whole number of MHz, so a Short is enough to hold it.
            Dim FreqOffset As Short
            Select Case Band
                Case "CDMA 800", "AMPS"
                    If TxRx = "RX" Then FreqOffset = 870
                    If TxRx = "TX" Then FreqOffset = 825
                    Channel = ((Freq - FreqOffset) / 0.03)
                    ' Results below 1 wrap into the upper range: 869.04 RX gives -0.96 / 0.03 =
                    ' -32, and -32 + 1023 = 991, matching CDMAChan2Freq.
                    If Channel < 1 Then Channel = Channel + 1023
                    Select Case Channel
                        Case 991 To 1023
                        Case 1 To 799
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency") : Channel = -1 : Exit Sub
                    End Select

                Case "CDMA 1800"
                    If TxRx = "RX" Then FreqOffset = 1840
                    If TxRx = "TX" Then FreqOffset = 1750
                    ' 1841.25 RX gives (1841.25 - 1840) / 0.05 = 25.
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
    ''' iDEN channels are even numbers from 2 to 1198, in 12.5 kHz steps with a 45 MHz gap: channel
    ''' 2 gives 851.025 RX and 806.025 TX. Odd or out-of-range channels give -1 for both.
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
    ''' Inverse of iDENChan2Freq: 851.025 RX gives 0.025 / 0.0125 = 2. A result that is odd or
    ''' outside 2 to 1198 sets Channel to -1 with a message.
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
    ''' Maps TDMA channels to frequencies in MHz. Unlike the other *Chan2Freq routines, an invalid
    ''' channel here leaves FreqRX and FreqTX exactly as the caller passed them rather than setting
    ''' -1.
    ''' </summary>
    Public Sub TDMAChan2Freq(ByRef Band As String, ByRef Channel As Short, ByRef FreqRX As Single, ByRef FreqTX As Single, Optional ByRef NoError As Short = 0)

        Try

            If IsNothing(NoError) Then NoError = 0

            Select Case Band

                Case "TDMA 800"
                    Select Case Channel
                        Case 1 To 799
                            ' The 800 band uses the same 30 kHz layout as CDMA 800, including the
                            ' 991 to 1023 range below channel 1.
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
                            ' 30 kHz steps from offsets of 1930.02 and 1849.98: channel 2 gives
                            ' 1930.08 RX and 1850.04 TX.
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
    ''' Inverse of TDMAChan2Freq. For the 800 band an invalid result shows a message but Channel
    ''' keeps the computed value. For the 1900 band Channel is written only when the result is
    ''' valid.
    ''' </summary>
    Public Sub TDMAFreq2Chan(ByRef Band As String, ByRef TxRx As String, ByRef Freq As Single, ByRef Channel As Short)
        Dim FreqOffset As Single
        Dim T As Integer

        Try

            Select Case Band
                Case "TDMA 800"
                    If TxRx = "RX" Then FreqOffset = 870
                    If TxRx = "TX" Then FreqOffset = 825
                    ' Rounds to the nearest channel, and results below 1 wrap by +1023 as in
                    ' CDMAFreq2Chan, so 869.04 RX gives 991.
                    Channel = ((Freq - FreqOffset) / 0.03)
                    If Channel < 1 Then Channel = Channel + 1023
                    Select Case Channel
                        Case 991 To 1023
                        Case 1 To 799
                        Case Else : IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical, "Invalid Frequency")
                    End Select

                Case "TDMA 1900"

                    If TxRx = "RX" Then FreqOffset = 1930.02
                    If TxRx = "TX" Then FreqOffset = 1849.98
                    ' The result goes into an Integer first, so Channel changes only when the
                    ' value falls in 2 to 1998: 1930.08 RX gives 0.06 / 0.03 = 2.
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
