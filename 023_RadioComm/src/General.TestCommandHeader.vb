' Decodes the header at the front of a hex-text test-command frame into labelled field lines, and
' tells the caller whether the response code calls for ASCII parsing. ParseTestCommandheader picks
' one of two header layouts by CommandType. "P2K" reads fixed four-hex-character words and takes
' fields from their binary digits, while "P2K05" reads single bytes and copies most fields
' straight from the hex text. Field lines go to FormP2KCommandCalcPtr.RichTextBoxHeaderParsing
' only when DisplayResult is True, so a silent call only yields the return value. All number
' conversions go through Hex2Dec, Dec2Bin, Bin2Dec and Dec2Hex, and the digit positions read below
' are counted in the text Dec2Bin returns.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Security.Cryptography

#Const debug = debug_on
#Const ForceUseOfFileDataEnabled = False
#Const ComputeAllMaxMinValues = compute_max_min_values_on
#Const ShowByteTimings = showbytetimings_on

Partial Module General


    ''' <summary>
    ''' Returns "PARSEASCII" when a response carries one of eight error codes (80, 83, 84, 85, 87,
    ''' 8A, 8C, 91), and "" in every other case, including commands, other response codes, unknown
    ''' CommandType values and empty input. The return value is set whether or not DisplayResult is
    ''' True, so callers can use it without showing anything. Output is only appended, never
    ''' cleared, so lines from earlier calls stay in the text box above the new ones.
    ''' </summary>
    Function ParseTestCommandheader(ByVal CommandType As String, ByVal Inputstring As String, Optional ByVal DisplayResult As Boolean = False) As String
        Dim strTemp As String

        ' The default result is "", so every path that does not hit one of the eight flagged codes
        ' ends with an empty string.
        ParseTestCommandheader = ""
        ' VB's = treats Nothing as equal to "", so the first test already catches both cases;
        ' either way the function returns "" and writes nothing.
        If Inputstring = "" Or Inputstring Is Nothing Then
            Exit Function
        End If


        ' Only "P2K" and "P2K05" are decoded; any other CommandType falls through both cases,
        ' writes no text and returns "".
        Select Case CommandType
            ' The P2K header is three words of four hex characters each: characters 1-4 carry
            ' cmd/rsp and the sequence tag, 5-8 carry the response-required flag or response code
            ' plus the opcode, and 9-12 are the length.
            Case "P2K"
                'This function extracts the "Test Command" header information in ascii format

                strTemp = Inputstring  'Reception from external source

                'Used only for Parsing
                Dim FirstByte As Boolean = False
                ' StartingDigit is the 1-based position of the first binary digit to read, chosen
                ' per word so that the same offsets (+0, +4) work for both words.
                Dim StartingDigit As Integer

                'FIRST BYTE*******
                Dim LocalDecimal1 As Long = Hex2Dec(Mid(strTemp, 1, 4), False)
                ' For example, the word "8012" is 32786, whose 16-digit binary text is
                ' 1000000000010010; that text is what every Mid call below indexes into.
                Dim originalbinaryvalue As String = Dec2Bin(LocalDecimal1)

                ' When the binary text is longer than 16 digits, the first 16 are skipped and
                ' reading starts at digit 17; otherwise reading starts at digit 1.
                If Len(originalbinaryvalue) > 16 Then
                    StartingDigit = 17
                Else
                    StartingDigit = 1
                End If

                ' The digit at StartingDigit decides command versus response. FirstByte is set
                ' only for "0", so any other digit, including one that is neither "0" nor "1",
                ' leaves it False and the second word is then decoded as a response.
                Select Case Mid(originalbinaryvalue, StartingDigit, 1)
                    Case "0"
                        If DisplayResult = True Then
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Cmd / Rsp: 0 (Command)" & vbCrLf)
                        End If
                        FirstByte = True
                    Case "1"
                        If DisplayResult = True Then
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Cmd / Rsp: 1 (Response)" & vbCrLf)
                        End If
                End Select

                ' With 1000000000010010, the tag digits 5-16 are 000000010010, which Bin2Dec turns
                ' into 18 and Dec2Hex shows as hex 12. Digits 2-4 of the word are not read.
                If DisplayResult = True Then
                    ' The sequence tag is taken from 12 digits starting 4 past the cmd/rsp digit
                    ' and shown as hex.
                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Sequence Tag: " & Dec2Hex(Bin2Dec(Mid(originalbinaryvalue, StartingDigit + 4, 12)), 2) & vbCrLf)
                End If

                'SECOND BYTE********
                LocalDecimal1 = Hex2Dec(Mid(strTemp, 5, 4), False)
                ' The second word overwrites originalbinaryvalue, so the sequence tag above must
                ' be taken before this line; the opcode further down reads this second word, not
                ' the first.
                originalbinaryvalue = Dec2Bin(LocalDecimal1)

                ' The length test is repeated because the second word's binary text may differ in
                ' length from the first, so StartingDigit is worked out again independently.
                If Len(originalbinaryvalue) > 16 Then
                    StartingDigit = 17
                Else
                    StartingDigit = 1
                End If


                ' FirstByte carries the command/response decision from the first word, since the
                ' second word is laid out differently for the two kinds.
                If FirstByte = True Then
                    ' Only the four-digit patterns 0000 and 0001 are recognised; any other pattern
                    ' writes no Response Required line and does not change the result. For
                    ' example, "1002" gives 0001000000000010, whose first four digits 0001 mean no
                    ' response is required.
                    Select Case Mid(originalbinaryvalue, StartingDigit, 4)
                        Case "0000"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Response Required: 0 (YES)" & vbCrLf)
                            End If
                        Case "0001"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Response Required: 1 (NO)" & vbCrLf)
                            End If
                    End Select

                Else
                    If DisplayResult = True Then
                        ' The response code shown is the top 8 digits of the second word written
                        ' as hex.
                        FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Response Code: " & Dec2Hex(Bin2Dec(Mid(originalbinaryvalue, StartingDigit, 8)), 1) & vbCrLf)
                    End If

                    ' The same eight top digits are converted again for matching. The case labels
                    ' are two-character upper-case hex, so a match depends on Dec2Hex producing
                    ' that form; anything else lands in Case Else. For example, "8701" gives
                    ' 1000011100000001, whose top eight digits 10000111 are 135, hex 87.
                    Select Case Dec2Hex(Bin2Dec(Mid(originalbinaryvalue, StartingDigit, 8)), 1)
                        ' Codes 00 through 0F only describe the outcome; none of them change the
                        ' return value, so the caller gets "" for them.
                        Case "00"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: invalid data length" & vbCrLf)
                            End If

                        Case "01"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: inadequate security level" & vbCrLf)
                            End If

                        Case "02"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: command/param not supported for current protocol" & vbCrLf)
                            End If

                        Case "03"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: command/param not supported for current mode" & vbCrLf)
                            End If


                        Case "04"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: unsupported/invalid opcode" & vbCrLf)
                            End If

                        Case "05"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: unsupported/invalid param for opcode" & vbCrLf)
                            End If

                        Case "06"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("command response: generic success" & vbCrLf)
                            End If

                        Case "07"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("command response: generic failure" & vbCrLf)
                            End If

                        Case "08"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("command response: data follows" & vbCrLf)
                            End If

                        Case "09"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("unsolicited/multiple response: data follows" & vbCrLf)
                            End If

                        Case "0A"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: couldn't allocate memory" & vbCrLf)
                            End If

                        Case "0B"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: internal task error" & vbCrLf)
                            End If

                        Case "0C"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: test command task timed out waiting for response from another sw component" & vbCrLf)
                            End If

                        Case "0D"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: command/param not supported for current sub-mode" & vbCrLf)
                            End If

                        Case "0E"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: length specified in command header greater than length received by transport layer" & vbCrLf)
                            End If

                        Case "0F"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: irrecoverable error" & vbCrLf)
                            End If

                        ' From here on, each listed code marks an error whose payload the caller
                        ' should handle as ASCII, which is signalled by returning "PARSEASCII".
                        ' Code 87 from the "8701" example ends up here.
                        Case "80"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Invalid request data length" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        Case "83"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Command/parameter not support for current mode" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        Case "84"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Unsupported/invalid opcode" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        Case "85"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Unsupported/invalid parameter for opcode" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        Case "87"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Generic failure" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        Case "8A"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Memory allocation failure" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        Case "8C"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: TCMD task timed out waiting for other software component" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        Case "91"
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: MUX channel failure" & vbCrLf)
                            End If
                            ParseTestCommandheader = "PARSEASCII"

                        ' An unlisted code writes only the generic line and leaves the result as
                        ' "", the same as the descriptive codes.
                        Case Else
                            If DisplayResult = True Then
                                FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Unknown response code" & vbCrLf)
                            End If
                    End Select
                End If

                ' The opcode is digits StartingDigit+4 through StartingDigit+15 of the second
                ' word, read for commands and responses alike. For "8701" those digits are
                ' 011100000001, which is hex 701.
                If DisplayResult = True Then
                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Opcode: " & Dec2Hex(Bin2Dec(Mid(originalbinaryvalue, StartingDigit + 4, 12)), 2) & vbCrLf)
                End If

                'THIRD BYTE*********
                If DisplayResult = True Then
                    ' The length is copied as raw hex text from characters 9-12 without
                    ' conversion; a shorter input gives a shorter or empty string here, since Mid
                    ' returns only the characters that exist.
                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Length: " & Mid(strTemp, 9, 4) & vbCrLf)
                End If


            ' The P2K05 header is read from hex-text positions: characters 1-2 hold a flag byte,
            ' 3-4 the sequence tag, 5-8 the opcode, 9-12 the response-required word for commands
            ' or (at 11-12) the response code for responses, and 17-24 the length.
            Case "P2K05"
                strTemp = Inputstring  'Reception from external source

                'FIRST BYTE*******
                Dim LocalDecimal1 As Long = Hex2Dec(Mid(strTemp, 1, 2), False)


                ' Only the first byte (two hex characters) is converted, and its binary digit 9
                ' selects command or response. If Dec2Bin gives 16 digits, byte 8E (142) becomes
                ' 0000000010001110, whose digit 9 is "1", a response. Any other digit writes
                ' nothing at all for the rest of the header.
                Select Case Mid(Dec2Bin(LocalDecimal1), 9, 1)
                    Case "0"
                        If DisplayResult = True Then
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Cmd / Rsp: 0 (Command)" & vbCrLf)
                        End If
                        If DisplayResult = True Then
                            ' Sequence tag and opcode are shown exactly as they appear in the hex
                            ' text; unlike P2K, they are not passed through any conversion.
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Sequence Tag: " & Mid(strTemp, 3, 2) & vbCrLf)
                        End If
                        If DisplayResult = True Then
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Opcode: " & Mid(strTemp, 5, 4) & vbCrLf)
                        End If

                        'Fourth byte
                        LocalDecimal1 = Hex2Dec(Mid(strTemp, 9, 4), False)
                        ' Binary digit 16 of the word in characters 9-12 is the response-required
                        ' flag: "0" means a response is required, "1" means none is. Other values
                        ' write no line.
                        Select Case Mid(Dec2Bin(LocalDecimal1), 16, 1)
                            Case "0"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Response Required: 0 (YES)" & vbCrLf)
                                End If

                            Case "1"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Response Required: 1 (NO)" & vbCrLf)
                                End If
                        End Select
                        If DisplayResult = True Then
                            ' The command length is the raw eight hex characters at 17-24;
                            ' characters 13-16 are not shown.
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Length: " & Mid(strTemp, 17, 8) & vbCrLf)
                        End If

                    ' The flag byte is decoded again into originalbinaryvalue so the individual
                    ' digits 10-16 can be read. It gives the same value as at the start of this
                    ' case.
                    Case "1"
                        'FIRST BYTE*******
                        LocalDecimal1 = Hex2Dec(Mid(strTemp, 1, 2), False)
                        Dim originalbinaryvalue As String = Dec2Bin(LocalDecimal1)

                        If DisplayResult = True Then
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Cmd / Rsp: 1 (Response)" & vbCrLf)
                        End If

                        If DisplayResult = True Then
                            ' The format version is shown as four raw binary digits (10-13), not
                            ' as a number. For 8E the binary text 0000000010001110 gives 0001.
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("TCMD Format Version: " & Mid(originalbinaryvalue, 10, 4) & vbCrLf)
                        End If

                        ' Digit 14 is the success/fail flag; for 8E it is "1", so Fail is
                        ' reported.
                        Select Case Mid(originalbinaryvalue, 14, 1)
                            Case "0"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("TCMD Success/Fail: 0 (Success)" & vbCrLf)
                                End If
                            Case "1"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("TCMD Success/Fail: 1 (Fail)" & vbCrLf)
                                End If
                        End Select

                        ' Digit 15 says whether response data follows; for 8E it is "1", Yes.
                        Select Case Mid(originalbinaryvalue, 15, 1)
                            Case "0"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Resp Data to Follow: 0 (No)" & vbCrLf)
                                End If
                            Case "1"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Resp Data to Follow: 1 (Yes)" & vbCrLf)
                                End If
                        End Select

                        ' Digit 16 says whether the response is unsolicited; for 8E it is "0", No.
                        Select Case Mid(originalbinaryvalue, 16, 1)
                            Case "0"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Unsolicited Response: 0 (No)" & vbCrLf)
                                End If
                            Case "1"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Unsolicited Response: 1 (Yes)" & vbCrLf)
                                End If
                        End Select

                        If DisplayResult = True Then
                            ' As in the command branch, sequence tag and opcode are raw text from
                            ' characters 3-4 and 5-8.
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Sequence Tag: " & Mid(strTemp, 3, 2) & vbCrLf)
                        End If

                        If DisplayResult = True Then
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Opcode: " & Mid(strTemp, 5, 4) & vbCrLf)
                        End If

                        If DisplayResult = True Then
                            ' The response code is taken straight from characters 11-12 of the
                            ' input text rather than being converted from binary as in P2K.
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Response Code: " & Mid(strTemp, 11, 2) & vbCrLf)
                        End If

                        ' The match is made against the raw text, so the code must appear exactly
                        ' as a two-character label to match. This table mostly repeats the P2K
                        ' one, but 08 and 09 are shown as reserved and codes 10 and 11 are added.
                        Select Case Mid(strTemp, 11, 2)
                            Case "00"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: invalid data length" & vbCrLf)
                                End If

                            Case "01"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: inadequate security level" & vbCrLf)
                                End If

                            Case "02"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: command/param not supported for current protocol" & vbCrLf)
                                End If

                            Case "03"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: command/param not supported for current mode" & vbCrLf)
                                End If


                            Case "04"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: unsupported/invalid opcode" & vbCrLf)
                                End If

                            Case "05"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: unsupported/invalid param for opcode" & vbCrLf)
                                End If

                            Case "06"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("command response: generic success" & vbCrLf)
                                End If

                            Case "07"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("command response: generic failure" & vbCrLf)
                                End If

                            Case "08", "09"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("reserved" & vbCrLf)
                                End If

                            Case "0A"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: couldn't allocate memory" & vbCrLf)
                                End If

                            Case "0B"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: internal task error" & vbCrLf)
                                End If

                            Case "0C"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: test command task timed out waiting for response from another sw component" & vbCrLf)
                                End If

                            Case "0D"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("parse error: command/param not supported for current sub-mode" & vbCrLf)
                                End If

                            Case "0E"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: length specified in command header greater than length received by transport layer" & vbCrLf)
                                End If

                            Case "0F"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: irrecoverable error" & vbCrLf)
                                End If

                            ' Code 10 writes only a space on its own line, so it is listed but
                            ' given no description.
                            Case "10"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText(" " & vbCrLf)
                                End If

                            Case "11"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: open MUX channel failed" & vbCrLf)
                                End If

                            ' The same eight codes as in P2K set "PARSEASCII"; every other code,
                            ' including 10 and 11, leaves the result as "".
                            Case "80"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Invalid request data length" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            Case "83"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Command/parameter not support for current mode" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            Case "84"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Unsupported/invalid opcode" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            Case "85"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Unsupported/invalid parameter for opcode" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            Case "87"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Generic failure" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            Case "8A"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: Memory allocation failure" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            Case "8C"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: TCMD task timed out waiting for other software component" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            Case "91"
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("error: MUX channel failure" & vbCrLf)
                                End If
                                ParseTestCommandheader = "PARSEASCII"

                            ' Unlisted codes write the generic line and return "".
                            Case Else
                                If DisplayResult = True Then
                                    FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Unknown response code" & vbCrLf)
                                End If
                        End Select

                        ' As for commands, the response length is the raw eight hex characters at
                        ' 17-24.
                        If DisplayResult = True Then
                            FormP2KCommandCalcPtr.RichTextBoxHeaderParsing.AppendText("Length: " & Mid(strTemp, 17, 8) & vbCrLf)
                        End If

                End Select

        End Select
    End Function


End Module
