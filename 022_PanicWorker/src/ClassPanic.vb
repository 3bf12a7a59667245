''' <summary>
''' Panic-record commands for a connected device. Each public method reads KEY=VALUE tokens from a
''' pipe-separated control string and returns text starting with ANS=1 on success or ANS=0 on
''' failure.
''' </summary>
Public Class ClassPanic
    ''' <summary>Get the total number of panics currently residing on the device, as well as the details of each panic. </summary>
    Public Function GetPanicCount(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String
        ' Passing a communication object routes CommP2K through it and sets RunAs to RADIOCOMM;
        ' without one, RunAs is ANTHEM. These are shared fields, so each call overwrites what the
        ' previous call set.
        If (Not (CommPtr) Is Nothing) Then
            'RunAs identifies whether the c# Anthem EXE is running, or if this DLL is being ran from another application.
            CommP2KPtr = CommPtr
            RunAs = "RADIOCOMM"
        Else
            RunAs = "ANTHEM"
        End If
        ' Overwritten on every call, even when StatusPtr is Nothing.
        StatusBoxPtr = StatusPtr

        Dim GetPanicCountRtn As String

        Dim iCount As Integer 'Iteration Variable
        Dim FieldSize As String 'Multi-Processor input
        Dim iPanicType As Integer 'Panic Type

        Dim PanicCount As Integer 'TotalPanicCount
        Dim SubTotalPanicCount As Integer 'SubTotalPanicCount

        Dim iMulti As Integer 'Multi Processor variable
        Dim szPanicCountStart As String = "" 'Processor selection appended to the request

        ' METHOD=LJ uses opcode 006E. Any other value, or none, uses opcode 000E with the field
        ' width chosen by FIELD_SIZE.
        Select Case UCase(GetTokenValue(CtrlStringIn, "METHOD", "|", "", "="))

            Case "LJ"
                'Method = LJ implies panic data retrieval in an earlier version of BP
                Call CommP2K("OPCODE=006E", AnsP2K, "0000", HexOut, True)
                If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then
                    ' The reply starts with a 4-character total, followed by 8-character pairs of
                    ' panic type and count. For 0002 0000 0001 0002 0001 the total is 2: one panic
                    ' of type 0000 and one of type 0002.
                    GetPanicCountRtn = "ANS=1|TOTAL_PANIC_COUNT=" & CStr(Hex2Dec(Mid(HexOut, 1, 4)))

                    If (Hex2Dec(Mid(HexOut, 1, 4)) <> 0) Then
                        GetPanicCountRtn &= "|PANIC_DETAILS="
                        ' Drops the total so each pass reads one type/count pair from the front.
                        HexOut = Mid(HexOut, 5)
                        iCount = 0

                        Do
                            iCount = iCount + 1
                            'Panic Type and Panic Count for the current entry
                            GetPanicCountRtn = GetPanicCountRtn & ";Panic Type " & CStr(iCount) & ": " & Mid(HexOut, 1, 4)
                            GetPanicCountRtn = GetPanicCountRtn & ";Panic Count " & CStr(iCount) & ": " & Mid(HexOut, 5, 4)

                            'Goes to the next set of Panic Type and Panic Count
                            HexOut = Mid(HexOut, 9)
                            ' The loop ends only when the text is used up; each pass consumes 8
                            ' characters.
                            If HexOut = "" Then Exit Do
                        Loop

                    End If

                Else
                    GetPanicCountRtn = "ANS=0|Unable to obtain panic status"
                End If
            Case Else

                ' FIELD_SIZE=4 selects 4-byte fields; any other value, or none, falls back to
                ' 2-byte fields.
                Select Case UCase(GetTokenValue(CtrlStringIn, "FIELD_SIZE", "|", "", "="))


                    Case "4"
                        FieldSize = UCase(GetTokenValue(CtrlStringIn, "MULTI_PROCESSOR", "|", "NO", "="))

                        'Retrieve Panic Counts

                        '4BYTE PANIC COUNTS
                        'Example PanicCountSet2 - Panic Type 0, Panic Count 2
                        '000E 00000002 0002 00000002 0001

                        ' Retrieve each panic type
                        PanicCount = 0
                        SubTotalPanicCount = 0
                        iMulti = 1
                        szPanicCountStart = ""
                        If FieldSize = "YES" Then
                            ' Add processor selection into OPCODE
                            iMulti = 2
                            szPanicCountStart = "0000"
                        End If

                        For iPanicType = 1 To iMulti
                            ' With MULTI_PROCESSOR=YES the loop runs twice. Each pass restarts the
                            ' subtotal at 0, so its indexes count from the start.
                            If iMulti = 2 Then
                                If iPanicType = 2 Then szPanicCountStart = "0002"
                                SubTotalPanicCount = 0
                            End If

                            Do
                                ' Request fields: the starting index in 4-byte width, the fixed
                                ' value 00000002, then the processor selector when one is set.
                                Call CommP2K("OPCODE=000E", AnsP2K, CStr(Dec2Hex(SubTotalPanicCount, 4)) & "00000002" & szPanicCountStart, HexOut, True)

                                ' The first byte of the reply is the status. Only 00 is success;
                                ' any other status ends the whole call with TOTAL_PANIC_COUNT=-1.
                                If (Mid(HexOut, 1, 2) = "00") Then
                                    ' A count field of FFFF ends the list for this pass.
                                    If (Mid(HexOut, 3, 4) = "FFFF") Then
                                        Exit Do
                                    End If

                                    ' The returned count is added to the running subtotal, which
                                    ' becomes the starting index of the next request. With counts
                                    ' 2 and 3, the requests start at 0, 2 and then 5.
                                    SubTotalPanicCount = CInt(SubTotalPanicCount + Hex2Dec(Mid(HexOut, 3, 4)))
                                    'If the subtotal of panics exceeds 0xffffffff exit the loop
                                    If (SubTotalPanicCount > 4294967295) Then Exit Do
                                    ' PanicCount counts the entries returned before the FFFF
                                    ' terminator. The summed counts only drive the next starting
                                    ' index.
                                    PanicCount = PanicCount + 1
                                Else
                                    Return "ANS=0|TOTAL_PANIC_COUNT=-1|PANIC_DETAILS=Error during panic information retrieval"
                                End If
                            Loop


                        Next
                        Return "ANS=1|TOTAL_PANIC_COUNT=" & CStr(PanicCount)
                    Case Else

                        '2BYTE PANIC COUNTS
                        'Example PanicCountSet2 - Panic Type 0, Panic Count 2
                        '000E 0002 0002 0002

                        FieldSize = UCase(GetTokenValue(CtrlStringIn, "MULTI_PROCESSOR", "|", "NO", "="))

                        ' Retrieve each panic type
                        PanicCount = 0
                        SubTotalPanicCount = 0
                        iMulti = 1
                        szPanicCountStart = ""
                        If FieldSize = "YES" Then
                            ' Add processor selection into OPCODE
                            iMulti = 2
                            szPanicCountStart = "0000"
                        End If

                        For iPanicType = 1 To iMulti
                            If iMulti = 2 Then
                                If iPanicType = 2 Then szPanicCountStart = "0002"
                                SubTotalPanicCount = 0
                            End If

                            Do
                                ' This is the same request as the 4-byte form but with 2-byte
                                ' fields: the starting index, the fixed value 0002, then the
                                ' optional selector.
                                Call CommP2K("OPCODE=000E", AnsP2K, CStr(Dec2Hex(SubTotalPanicCount, 2) & "0002" & szPanicCountStart), HexOut, True)

                                If (Mid(HexOut, 1, 2) = "00") Then
                                    If (Mid(HexOut, 3, 4) = "FFFF") Then
                                        Exit Do
                                    End If

                                    ' The running subtotal sets the next starting index. The loop
                                    ' also stops once the subtotal passes 65535, the largest value
                                    ' a 2-byte field can carry.
                                    SubTotalPanicCount = CInt(SubTotalPanicCount + Hex2Dec(Mid(HexOut, 3, 4)))
                                    'If the subtotal of panics exceeds 0xffff exit the loop
                                    If (SubTotalPanicCount > 65535) Then Exit Do
                                    PanicCount = PanicCount + 1
                                Else
                                    Return "ANS=0|TOTAL_PANIC_COUNT=-1|PANIC_DETAILS=Error during panic information retrieval"
                                End If
                            Loop

                        Next
                        Return "ANS=1|TOTAL_PANIC_COUNT=" & CStr(PanicCount)
                End Select
        End Select
        ' Only the LJ branch reaches this point; the FIELD_SIZE branches return directly.
        Return GetPanicCountRtn
    End Function

    ''' <summary>Get the details of each panic (Descriptors and Actual Data) for all unread panics. </summary>
    ''' <remarks>In the event there is an issue obtaining the details of the Panic Descriptor from a Unit, the Panic Type 
    '''          and Panic Count can be passed as parameters into commands to obtain data for the specific Panic. Please refer
    '''          to GET_SPECIFIC_PANIC_DATA for more information.</remarks>
    Public Function GetAllPanicData(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String
        If (Not (CommPtr) Is Nothing) Then
            'RunAs identifies whether the c# Anthem EXE is running, or if this DLL is being ran from another application.
            CommP2KPtr = CommPtr
            RunAs = "RADIOCOMM"
        Else
            RunAs = "ANTHEM"
        End If
        StatusBoxPtr = StatusPtr

        Dim GetAllPanicDataRTN As String
        Dim Results As String 'Used to obtain the final results and then later concatenate the final results with GetAllPanicDataRTN

        Dim iPanicType As String
        Dim iPanicCount As String
        Dim szLenStartFilename As String
        Dim szStartFilename As String
        Dim szRemainingData As String
        Dim iCount As Integer
        Dim iLoop As Integer
        Dim iOffset As Integer
        Dim iPanicDataSizeToRequest As Integer

        'Offset of the current request and number of full requests
        Dim Timer_Start As Integer
        Dim Timer_End As Integer

        ' METHOD=LJ walks every panic through opcode 006E. Otherwise opcode 000E reads SIZE bytes
        ' in INTERVAL-sized chunks and parses the packets.
        Select Case UCase(GetTokenValue(CtrlStringIn, "METHOD", "|", "", "="))

            Case "LJ"
                'Layer jump to log the system crash and reset device temporarily
                Call CommP2K("OPCODE=006E", AnsP2K, "0000", HexOut, True)
                If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then

                    szRemainingData = ""
                    Results = ""
                    iPanicDataSizeToRequest = 1024
                    szLenStartFilename = ""
                    iOffset = 0

                    szRemainingData = HexOut
                    ' The first 4 hex characters are the total count; type/count pairs follow.
                    Results = "Total Panic Count: " & CStr(Hex2Dec(Mid(szRemainingData, 1, 4)))

                    If (Hex2Dec(Mid(szRemainingData, 1, 4)) > 0) Then
                        szRemainingData = Mid(szRemainingData, 5)

                        Do
                            'Obtain Panic Type
                            iPanicType = Mid(szRemainingData, 1, 4)

                            'Panic Count
                            iPanicCount = Mid(szRemainingData, 5, 4)

                            'We are looking for system crash so we need to specify what system crash
                            Select Case iPanicType
                                ' Sets the chunk size sent in each data request for this type.
                                Case "0000", "0002"
                                    'Case 0 - System Crash
                                    'Case 2 - System Corruption
                                    iPanicDataSizeToRequest = 500
                                Case Else
                                    iPanicDataSizeToRequest = 1024
                            End Select

                            szRemainingData = Mid(szRemainingData, 9)
                            ' Panic indexes restart at 0 for each type.
                            iCount = 0

                            'Loops based on the panic count (4 digit hex number) to obtain data about all panics
                            For iLoop = 0 To Hex2Dec(iPanicCount) - 1
                                szStartFilename = ""

                                Do
                                    'Specify Panic Count
                                    Call CommP2K("OPCODE=006E", AnsP2K, "0002" & iPanicType & Dec2Hex(iCount, 2) & Dec2Hex(iOffset, 4) & Dec2Hex(iPanicDataSizeToRequest, 4), HexOut, True)
                                    ' AnsP2K must be 6 and the status 00. Any failure returns at
                                    ' once with ANS=0 and the results gathered so far.
                                    If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K And (Mid(HexOut, 1, 2) = "00")) Then
                                        'Ignore index bytes
                                        szStartFilename = szStartFilename & Mid(HexOut, 11)
                                        ' The 4-byte field after the status is the number of bytes
                                        ' returned. A reply shorter than the chunk asked for is
                                        ' the last one, e.g. 300 bytes for a 1024 request ends the
                                        ' loop.
                                        If (Hex2Dec(Mid(HexOut, 3, 8)) < iPanicDataSizeToRequest) Then Exit Do

                                        'OFFSET
                                        iOffset = iOffset + iPanicDataSizeToRequest
                                    Else
                                        'Anything else would result in failure.
                                        Results = Results & "Failed Get Panic Data command."
                                        GetAllPanicDataRTN = "ANS=0|" & Results
                                        Return GetAllPanicDataRTN
                                    End If
                                Loop

                                'Used to store Filename, if applicable. Please refer to Order of Operations Document for more information.
                                szLenStartFilename = ""

                                ' Subcommand 0001 fetches the descriptor. A structure field of
                                ' 0001 marks a file, whose name starts after the 12 characters of
                                ' structure and size.
                                Call CommP2K("OPCODE=006E", AnsP2K, "0001" & iPanicType & Dec2Hex(iCount, 2), HexOut, True)
                                If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then
                                    If (Mid(HexOut, 1, 4) = "0000") Then
                                        'Data Structure = Block so there is no filename
                                    ElseIf (Mid(HexOut, 1, 4) = "0001") Then
                                        'Data Structure = File so there is a filename.
                                        szLenStartFilename = "Filename: " & Hex2Ascii(Mid(HexOut, 13), False)
                                    End If
                                Else
                                    ' A failed descriptor only changes the filename line; the data
                                    ' already read is kept.
                                    szLenStartFilename = "Filename: Unable to obtain."
                                End If

                                'Concatenate all of the details based on the information obtained from above
                                Results = Results & vbCrLf
                                Results = Results & vbCrLf
                                Results = Results & "Data for Panic Type: " & iPanicType & " and Panic Count: " & CStr(iCount)
                                ' The filename line is written only for panic type 0001, even when
                                ' another type returns a name.
                                If iPanicType = "0001" Then
                                    Results = Results & vbCrLf
                                    Results = Results & szLenStartFilename
                                End If
                                Results = Results & vbCrLf
                                Results = Results & szStartFilename

                                iCount = iCount + 1
                                ' The byte offset is shared across panics, so it must return to 0
                                ' before the next panic. iCount moves on to the next panic of the
                                ' same type.
                                iOffset = 0
                            Next iLoop

                            ' Fewer than 8 characters cannot hold another type/count pair, so the
                            ' walk ends.
                            If (szRemainingData = "" Or Len(szRemainingData) < 8) Then Exit Do
                        Loop

                    End If

                    If (GetTokenValue(CtrlStringIn, "SAVE_FILE", "|", "NO", "=") = "YES") Then

                        'Output Panic Data to File
                        FileOpen(1, GetTokenValue(CtrlStringIn, "FILE_PATH", "|", "c:\anthem\logs", "=") & "\" & GetTokenValue(CtrlStringIn, "FILE_NAME", "|", "Panic_Data_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".txt", "="), OpenMode.Output)
                        PrintLine(1, Results)
                        FileClose(1)
                    End If
                    GetAllPanicDataRTN = "ANS=1|" & Results
                Else
                    GetAllPanicDataRTN = "ANS=0|Unable to obtain panic data"
                End If
            Case Else

                Select Case UCase(GetTokenValue(CtrlStringIn, "FIELD_SIZE", "|", "", "="))


                    Case "4"
                        Dim szReturn As String 'Return Value
                        Dim szRemainBytes As String 'Remaining Bytes for Final Check
                        Dim Size As Integer
                        Dim szDataLen As String
                        Dim szLen As String
                        Dim szLenSz As String
                        Dim iLenSz As Integer
                        Dim szPanicCode As String
                        Dim szTimeStamp As String
                        Dim szVersion As String
                        Dim szExtra As String
                        Dim iLen As Long
                        Dim iExtraBytes As Integer
                        Dim szProcessor_Select As String
                        'Processor Select either BP (0000) AP (0001) or blank
                        'Then we can run commands to retrieve information on each panic
                        szReturn = ""
                        szRemainBytes = ""
                        szLen = ""
                        szDataLen = ""
                        szProcessor_Select = ""
                        szExtra = ""
                        ' SIZE is the total number of bytes to read, and INTERVAL is the number of
                        ' bytes per request.
                        Size = Int(GetTokenValue(CtrlStringIn, "SIZE", "|", "", "="))
                        iExtraBytes = Int((GetTokenValue(CtrlStringIn, "INTERVAL", "|", "0", "=")))
                        szProcessor_Select = UCase(GetTokenValue(CtrlStringIn, "PROCESSOR_SELECT", "|", "", "="))
                        If iExtraBytes <> 0 Then
                            ' Whole intervals are read first: SIZE 1000 with INTERVAL 300 gives
                            ' three 300-byte requests at offsets 0, 300 and 600.
                            Timer_End = CInt(Int(Size / iExtraBytes))
                            ' The remainder (100 in that example) is read by one extra request after
                            ' the loop.
                            iOffset = Size Mod iExtraBytes
                        End If
                        'Data Requests
                        For iCount = 0 To Timer_End - 1
                            'Example Panic Count
                            '0004 0000 0200
                            Timer_Start = CInt(iCount * iExtraBytes)
                            szLen = Dec2Hex(Timer_Start, 4)
                            szDataLen = Dec2Hex(iExtraBytes, 4)
                            ' BP adds selector 0000 and AP adds 0001; any other value sends no
                            ' selector.
                            If szProcessor_Select = "BP" Then
                                HexIn = szLen & szDataLen & "0000"
                            ElseIf szProcessor_Select = "AP" Then
                                HexIn = szLen & szDataLen & "0001"
                            Else
                                HexIn = szLen & szDataLen
                            End If
                            HexOut = ""
                            Call CommP2K("OPCODE=000E", AnsP2K, HexIn, HexOut, True)
                            ' Both 6 and 8 count as success; any other code abandons the data read
                            ' so far.
                            Select Case AnsP2K
                                Case 8, 6
                                    'No Error has occurred thus far if the panic data is returned 
                                Case Else
                                    'System Error, Parameter Error, Connection Error, Unknown Error
                                    Return "ANS=0|Unable to obtain panic data"
                            End Select
                            If HexOut <> "" Then
                                ' The first byte (2 hex characters) of each reply is dropped and
                                ' the rest appended, so a reply of only that byte adds nothing.
                                If Len(HexOut) > 2 Then
                                    'Reads "Number of Bytes Read"
                                    szReturn &= Mid(HexOut, 3)
                                End If
                            End If
                        Next
                        If iOffset > 0 Then
                            ' The final request starts right after the last whole interval.
                            Timer_Start = Timer_End * iExtraBytes
                            szLen = Dec2Hex(Timer_Start, 4)
                            szDataLen = Dec2Hex(iOffset, 4)
                            If szProcessor_Select = "BP" Then
                                HexIn = szLen & szDataLen & "0000"
                            ElseIf szProcessor_Select = "AP" Then
                                HexIn = szLen & szDataLen & "0001"
                            Else
                                HexIn = szLen & szDataLen
                            End If
                            HexOut = ""
                            Call CommP2K("OPCODE=000E", AnsP2K, HexIn, HexOut, True)
                            Select Case AnsP2K
                                Case 8, 6
                                    'No Error has occurred thus far if the panic data is returned 
                                Case Else
                                    'System Error, Parameter Error, Connection Error, Unknown Error
                                    Return "ANS=0|Unable to obtain panic data"
                            End Select
                            If HexOut <> "" Then
                                If Len(HexOut) > 2 Then
                                    'Reads "Number of Bytes Read"
                                    szReturn &= Mid(HexOut, 3)
                                End If
                            End If
                        End If
                        'Process the Data 
                        ' LENGTH P1    CODE    TIME    VER     EXTRA
                        '0000 00000000 -------- --------- 0000 --------
                        Do Until szReturn = ""
                            'Reads in Length
                            szLenSz = Mid(szReturn, 1, 4)
                            iLenSz = CInt(Hex2Dec(szLenSz))
                            ' A length of 0000 would never advance the loop and FFFF marks empty
                            ' space, so parsing stops there and the remainder is appended
                            ' unparsed. A fragment shorter than 4 characters is handled the same
                            ' way.
                            If Len(szLenSz) <> 4 Or szLenSz = "0000" Or szLenSz = "FFFF" Then
                                'Return full packet
                                szRemainBytes &= vbCrLf & szReturn
                                Exit Do
                            Else
                                szPanicCode = Mid(szReturn, 5, 8)

                                'Checks for appropriate info added to remain bytes
                                If Len(szPanicCode) <> 8 Then
                                    szRemainBytes &= vbCrLf & szReturn
                                    Exit Do
                                End If

                                szTimeStamp = Mid(szReturn, 13, 8)
                                ' A short header field means the data ended partway through a
                                ' packet, so the remaining text is kept raw rather than split into
                                ' wrong fields.
                                If Len(szTimeStamp) <> 8 Then
                                    szRemainBytes &= vbCrLf & szReturn
                                    Exit Do
                                End If

                                szVersion = Mid(szReturn, 21, 4)
                                If Len(szVersion) <> 4 Then
                                    szRemainBytes &= vbCrLf & szReturn
                                    Exit Do
                                End If

                                ' The fixed header is 12 bytes (2 length, 4 code, 4 time stamp, 2
                                ' version), so the extra data is the rest of the packet. A length
                                ' of 0x0010 gives (16 - 12) * 2 = 8 hex characters starting at
                                ' character 25.
                                szExtra = Mid(szReturn, 25, (iLenSz - 12) * 2)
                                szRemainBytes = szRemainBytes & vbCrLf & "Length:  0x" & szLenSz & vbCrLf & "Panic Code:  0x" & szPanicCode & vbCrLf & "Time Stamp:  0x" & szTimeStamp & vbCrLf & "Version:  0x" & szVersion & vbCrLf & "Extra Data (If Applicable):  " & szExtra & vbCrLf

                                'Removes the current packet out of the list, such that while loop can evaluate for next packet
                                iLen = iLenSz
                                ' The length field counts the whole packet in bytes, and each byte
                                ' is two hex characters, so a length of 0x0010 drops 32 characters
                                ' and leaves the next packet's length field at the front.
                                szReturn = Mid(szReturn, (iLen * 2) + 1)
                            End If
                        Loop
                        If (GetTokenValue(CtrlStringIn, "SAVE_FILE", "|", "NO", "=") = "YES") Then

                            'Output Panic Data to File
                            FileOpen(1, GetTokenValue(CtrlStringIn, "FILE_PATH", "|", "c:\anthem\logs", "=") & "\" & GetTokenValue(CtrlStringIn, "FILE_NAME", "|", "Panic_Data_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".txt", "="), OpenMode.Output)
                            PrintLine(1, szRemainBytes)
                            FileClose(1)
                        End If
                        GetAllPanicDataRTN = "ANS=1|" & szRemainBytes
                    Case Else

                        Dim sz2Byte_Information As String
                        Dim sz2Byte_Remain As String
                        Dim sz2Byte_Pointer As String
                        Dim sz2Byte_RequestedSz As String
                        Dim sz2Byte_Processor_Select As String
                        Dim sz2Byte_Extra As String

                        Dim i2Byte_Size As Integer
                        Dim i2Byte_Interval As Integer
                        Dim i2Byte_Iterations As Integer
                        Dim i2Byte_Remainder As Integer
                        Dim i2Byte_Start As Integer

                        Dim szLenSz As String
                        Dim szPanicCode As String
                        Dim szTimeStamp As String
                        Dim szVersion As String

                        Dim iLenSz As Integer
                        Dim iLen2 As Long

                        '2BYTE PANIC DATA
                        '1. Obtain the requested size and interval
                        '2. ISSUE GET_PANIC 000E opcode for EACH interval

                        sz2Byte_Information = ""
                        sz2Byte_Remain = ""
                        sz2Byte_Pointer = ""
                        sz2Byte_RequestedSz = ""
                        sz2Byte_Processor_Select = ""
                        sz2Byte_Extra = ""

                        i2Byte_Size = Int(GetTokenValue(CtrlStringIn, "SIZE", "|", "", "="))
                        i2Byte_Interval = Int(GetTokenValue(CtrlStringIn, "INTERVAL", "|", "0", "="))
                        If i2Byte_Interval = 0 Then Return "ANS=0|Unable to obtain panic data"
                        sz2Byte_Processor_Select = UCase(GetTokenValue(CtrlStringIn, "PROCESSOR_SELECT", "|", "", "="))

                        'Number of times we need to issue the GET_PANIC 000E opcode (size/interval)
                        'use 'Int' to specify that all values should be rounded down to an integer.
                        i2Byte_Iterations = CInt(Int(i2Byte_Size / i2Byte_Interval))

                        'Mod function below is used to obtain the remainder of the interval and add the appropriate amount of bytes in the final GET_PANIC
                        i2Byte_Remainder = i2Byte_Size Mod i2Byte_Interval

                        For iCount = 0 To i2Byte_Iterations - 1
                            'Each request starts at iCount * interval and asks for one interval of bytes
                            i2Byte_Start = CInt(iCount * i2Byte_Interval)

                            'Convert into hex
                            sz2Byte_Pointer = Dec2Hex(i2Byte_Start, 2)
                            sz2Byte_RequestedSz = Dec2Hex(i2Byte_Interval, 2)

                            ' AP or BP Subcommand
                            If sz2Byte_Processor_Select = "BP" Then
                                HexIn = sz2Byte_Pointer & sz2Byte_RequestedSz & "0000"
                            ElseIf sz2Byte_Processor_Select = "AP" Then
                                HexIn = sz2Byte_Pointer & sz2Byte_RequestedSz & "0001"
                            Else
                                HexIn = sz2Byte_Pointer & sz2Byte_RequestedSz
                            End If
                            HexOut = ""
                            Call CommP2K("OPCODE=000E", AnsP2K, HexIn, HexOut, True)

                            Select Case AnsP2K

                                Case 8, 6
                                    'No Error has occurred thus far if the panic data is returned 
                                Case Else
                                    'System Error, Parameter Error, Connection Error, Unknown Error
                                    Return "ANS=0|Unable to obtain panic data"
                            End Select

                            If HexOut <> "" Then
                                ' Drops the status byte; a reply holding only that byte adds no
                                ' data.
                                If Len(HexOut) > 2 Then
                                    'Reads "Number of Bytes Read"
                                    sz2Byte_Information &= Mid(HexOut, 3)
                                End If
                            End If
                        Next

                        If i2Byte_Remainder > 0 Then

                            'Convert into hex
                            i2Byte_Start = i2Byte_Iterations * i2Byte_Interval
                            sz2Byte_Pointer = Dec2Hex(i2Byte_Start, 2)
                            sz2Byte_RequestedSz = Dec2Hex(i2Byte_Remainder, 2)

                            ' AP or BP Subcommand
                            If sz2Byte_Processor_Select = "BP" Then
                                HexIn = sz2Byte_Pointer & sz2Byte_RequestedSz & "0000"
                            ElseIf sz2Byte_Processor_Select = "AP" Then
                                HexIn = sz2Byte_Pointer & sz2Byte_RequestedSz & "0001"
                            Else
                                HexIn = sz2Byte_Pointer & sz2Byte_RequestedSz
                            End If

                            HexOut = ""
                            Call CommP2K("OPCODE=000E", AnsP2K, HexIn, HexOut, True)

                            Select Case AnsP2K

                                Case 8, 6
                                    'No Error has occurred thus far if the panic data is returned 
                                Case Else
                                    'System Error, Parameter Error, Connection Error, Unknown Error
                                    Return "ANS=0|Unable to obtain panic data"
                            End Select

                            If HexOut <> "" Then
                                If Len(HexOut) > 2 Then
                                    'Reads "Number of Bytes Read"
                                    sz2Byte_Information &= Mid(HexOut, 3)
                                End If
                            End If
                        End If

                        'Process the Data 
                        ' LENGTH P1    CODE    TIME    VER     EXTRA
                        Do Until sz2Byte_Information = ""
                            szLenSz = Mid(sz2Byte_Information, 1, 4)
                            iLenSz = CInt(Hex2Dec(szLenSz))
                            ' Lengths of 0000 and FFFF end parsing and keep the remainder raw, so
                            ' the loop cannot spin on a zero-length packet.
                            If Len(szLenSz) <> 4 Or szLenSz = "0000" Or szLenSz = "FFFF" Then
                                'Return full packet
                                sz2Byte_Remain &= vbCrLf & sz2Byte_Information
                                Exit Do
                            Else
                                szPanicCode = Mid(sz2Byte_Information, 5, 8)
                                If Len(szPanicCode) <> 8 Then
                                    sz2Byte_Remain &= vbCrLf & sz2Byte_Information
                                    Exit Do
                                End If

                                szTimeStamp = Mid(sz2Byte_Information, 13, 8)
                                If Len(szTimeStamp) <> 8 Then
                                    sz2Byte_Remain &= vbCrLf & sz2Byte_Information
                                    Exit Do
                                End If

                                szVersion = Mid(sz2Byte_Information, 21, 4)
                                If Len(szVersion) <> 4 Then
                                    sz2Byte_Remain &= vbCrLf & sz2Byte_Information
                                    Exit Do
                                End If

                                ' The extra data is everything after the 12-byte header. A length
                                ' of 0x0014 gives (20 - 12) * 2 = 16 hex characters.
                                sz2Byte_Extra = Mid(sz2Byte_Information, 25, (iLenSz - 12) * 2)
                                sz2Byte_Remain = sz2Byte_Remain & vbCrLf & "Length:  0x" & szLenSz & vbCrLf & "Panic Code:  0x" & szPanicCode & vbCrLf & "Time Stamp:  0x" & szTimeStamp & vbCrLf & "Version:  0x" & szVersion & vbCrLf & "Extra Data (If Applicable):  " & sz2Byte_Extra & vbCrLf

                                'Removes the current packet out of the list, such that while loop can evaluate for next packet
                                iLen2 = iLenSz
                                ' This is the same step as the 4-byte path: the length in bytes
                                ' times two hex characters per byte.
                                sz2Byte_Information = Mid(sz2Byte_Information, (iLen2 * 2) + 1)
                            End If
                        Loop

                        If (GetTokenValue(CtrlStringIn, "SAVE_FILE", "|", "NO", "=") = "YES") Then

                            'Output Panic Data to File
                            FileOpen(1, GetTokenValue(CtrlStringIn, "FILE_PATH", "|", "c:\anthem\logs", "=") & "\" & GetTokenValue(CtrlStringIn, "FILE_NAME", "|", "Panic_Data_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".txt", "="), OpenMode.Output)
                            PrintLine(1, sz2Byte_Remain)
                            FileClose(1)
                        End If

                        GetAllPanicDataRTN = "ANS=1|" & sz2Byte_Remain
                End Select
        End Select
        Return GetAllPanicDataRTN
    End Function

    ''' <summary>For Each Panic Type, find out fixed part of the descriptor structures (ptr, count, panic data size, etc.)</summary>
    Public Function GetPanicDescriptors(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String

        If (Not (CommPtr) Is Nothing) Then
            'RunAs identifies whether the c# Anthem EXE is running, or if this DLL is being ran from another application.
            CommP2KPtr = CommPtr
            RunAs = "RADIOCOMM"
        Else
            RunAs = "ANTHEM"
        End If

        'Return a STatusBox from Anthem to specify the current command 
        'that is running.
        StatusBoxPtr = StatusPtr

        Dim GetPanicDescriptorsRTN As String
        Dim Results As String 'Used to obtain the final results and then later concatenate the final results with GetPanicDescriptorsRTN

        Dim iCount As Integer 'Iteration Variable
        Dim iPanicType As String 'Panic Type
        Dim iPanicCount As String 'PanicCount 
        Dim szPanicData As String 'Used to store Panic Data as temporary value
        Dim iOffset As Integer 'Index of the panic within the current panic type
        ' Subcommand 0000 lists the total count and the type/count pairs, as GetPanicCount does
        ' with METHOD=LJ.
        Call CommP2K("OPCODE=006E", AnsP2K, "0000", HexOut, True)
        If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then
            szPanicData = ""
            Results = ""
            szPanicData = HexOut
            Results = Results & "Total Panic Count: " & CStr(Hex2Dec(Mid(szPanicData, 1, 4)))
            szPanicData = Mid(szPanicData, 5)

            Do
                'Obtain Panic Type and Panic Count
                iPanicType = Mid(szPanicData, 1, 4)
                iPanicCount = Mid(szPanicData, 5, 4)

                'Goes to the next set of Panic Type and Panic Count
                szPanicData = Mid(szPanicData, 9)
                iOffset = 0

                'Loops based on the panic count (4 digit hex number) to obtain data about all panics
                For iCount = 0 To Hex2Dec(iPanicCount) - 1

                    'Get Panic Descriptor for Panic Type and Panic Count
                    Call CommP2K("OPCODE=006E", AnsP2K, "0001" & iPanicType & Dec2Hex(iOffset, 2), HexOut, True)
                    ' A failed descriptor adds a failure line and the walk continues, so the call
                    ' still returns ANS=1.
                    If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then

                        If (Mid(HexOut, 1, 4) = "0000") Then
                            'Data Structure = Block so there is no filename
                            Results &= vbCrLf & "Panic Data Structure: Block"
                            ' Hex characters 5 to 12 hold the 4-byte data size. A file descriptor
                            ' carries its name in hex after that.
                            Results = Results & vbCrLf & "Data Size: " & CStr(Hex2Dec(Mid(HexOut, 5, 8))) & vbCrLf

                        ElseIf Mid(HexOut, 1, 4) = "0001" Then
                            'Data Structure = File so there is a filename.
                            Results &= vbCrLf & "Panic Data Structure: File"
                            Results = Results & vbCrLf & "Data Size: " & CStr(Hex2Dec(Mid(HexOut, 5, 8)))
                            Results = Results & vbCrLf & "Filename: " & Hex2Ascii(Mid(HexOut, 13), False) & vbCrLf
                        End If
                    Else
                        'Anything else would result in failure.
                        Results = Results & "Failed to get Panic Descriptors for Panic Type " & CStr(iCount)
                    End If
                    iOffset = iOffset + 1
                Next iCount

                If szPanicData = "" Or Len(szPanicData) < 8 Then Exit Do
            Loop

            GetPanicDescriptorsRTN = "ANS=1|" & Results
        Else

            ' ANS=0 without text happens only when the initial list request fails.
            GetPanicDescriptorsRTN = "ANS=0"

        End If
        Return GetPanicDescriptorsRTN

    End Function


    ''' <summary>
    ''' Get specific panic data information.
    ''' It allows you to specify a particular panic count, address and length of the data you want to see. 
    ''' </summary>
    Public Function GetSpecificPanicData(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String
        Dim GetSpecificPanicDataRTN As String

        If (Not (CommPtr) Is Nothing) Then
            'RunAs identifies whether the c# Anthem EXE is running or if this DLL is being ran from another application.
            CommP2KPtr = CommPtr
            RunAs = "RADIOCOMM"
        Else
            RunAs = "ANTHEM"
        End If

        'Return a STatusBox from Anthem to specify the current command 
        'that is running.
        StatusBoxPtr = StatusPtr


        Dim szLJPatchPanicType As String
        Dim szLJPatchPanicCount As String
        Dim szLJPatchOffset As String
        Dim szLJPatchSize As String

        Dim szPointer As String
        Dim szRetrievedSize As String
        Dim szFieldSelect As String
        Dim szProcessorSelect As String
        Dim szBytesReturned As String
        Dim szRetrievedLast As String
        Dim szParseMethod As String
        Dim szRetrieved As String

        Dim szOffset As String
        Dim szSize As String
        Dim szInterval As String

        Dim szLen As String
        Dim szLenSz As String

        Dim szPanicCode As String
        Dim szTimeStamp As String
        Dim szVersion As String
        Dim szExtra As String

        Dim iNumBytes As Long
        Dim iOffset As Long
        Dim iSize As Long
        Dim iInterval As Long
        Dim iIterations As Long
        Dim iPanicData As Long
        Dim iCount As Integer
        Dim iLen As Long

        Dim iLenSz As Integer
        Dim iLenSz2 As Integer

        Dim i As Integer
        Dim iAnsP2K As Integer


        Select Case UCase(GetTokenValue(CtrlStringIn, "METHOD", "|", "", "="))

            Case "LJ"

                'We need to specify which panic type you are looking at
                'Byte01 - Panic Type
                'Byte23 - Panic Count
                'Byte47 - Offset to begin retrieving panic data
                'Byte811 - Amount of Data to Request.

                'Example 0002 0000 1234 1234 0200 
                szLJPatchPanicType = Dec2Hex(Val(GetTokenValue(CtrlStringIn, "Byte01", "|", "", "=")), 2)
                szLJPatchPanicCount = Dec2Hex(Val(GetTokenValue(CtrlStringIn, "Byte23", "|", "", "=")), 2)
                szLJPatchOffset = Dec2Hex(Val(GetTokenValue(CtrlStringIn, "Byte47", "|", "", "=")), 4)
                szLJPatchSize = Dec2Hex(Val(GetTokenValue(CtrlStringIn, "Byte811", "|", "", "=")), 4)
                Call CommP2K("OPCODE=006E", AnsP2K, "0002" & szLJPatchPanicType & szLJPatchPanicCount & szLJPatchOffset & szLJPatchSize, HexOut, True)
                ' On status 00 the first 10 hex characters, the status and the 4-byte length, are
                ' dropped.
                If (Mid(HexOut, 1, 2) = "00") Then
                    'Ignore index bytes
                    GetSpecificPanicDataRTN = "ANS=1|RESULTS=" & Mid(HexOut, 11)
                Else

                    GetSpecificPanicDataRTN = "ANS=0|RESULTS=Unable to obtain panic data"
                End If

            Case Else
                szPointer = ""
                szRetrievedSize = ""
                szFieldSelect = ""
                szProcessorSelect = ""
                szBytesReturned = ""
                szRetrievedLast = ""
                szParseMethod = ""
                szRetrieved = ""

                If GetTokenValue(CtrlStringIn, "FIELD_SIZE", "|", "", "=") = "4" Then
                    szFieldSelect = "4BYTE"
                Else
                    szFieldSelect = "2BYTE"
                End If

                szProcessorSelect = UCase(GetTokenValue(CtrlStringIn, "PROCESSOR_SELECT", "|", "", "="))
                szParseMethod = UCase(GetTokenValue(CtrlStringIn, "PARSE_METHOD", "|", "", "="))

                '------------------------------
                'Handle OFFSET
                '------------------------------

                szOffset = GetTokenValue(CtrlStringIn, "OFFSET", "|", "0", "=")
                ' Only digits pass, so signs, spaces and hex values are rejected before Val runs.
                For i = 1 To Len(szOffset)
                    If InStr(1, "0123456789", Mid(szOffset, i, 1)) = 0 Then
                        Return "ANS=0|RESULTS=The Offset must be in decimal format"
                    End If
                Next

                iOffset = CLng(Val(szOffset))
                ' The limits follow the field width: 2-byte fields carry up to 65535 and 4-byte
                ' fields up to 4294967295. iOffset is a Long, so the larger bound compares without
                ' overflow.
                If iOffset > 65535 And szFieldSelect = "2BYTE" Then
                    Return "ANS=0|RESULTS=The Offset must be less than 65536"
                ElseIf iOffset > 4294967295 And szFieldSelect = "4BYTE" Then
                    Return "ANS=0|RESULTS=The Offset must be less than 4294967295"
                End If


                '------------------------------
                'Handle SIZE
                '------------------------------

                szSize = GetTokenValue(CtrlStringIn, "SIZE", "|", "0", "=")
                For i = 1 To Len(szSize)
                    If InStr(1, "0123456789", Mid(szSize, i, 1)) = 0 Then
                        Return "ANS=0|RESULTS=The Size must be in decimal format"
                    End If
                Next

                iSize = CLng(Val(szSize))
                If iSize > 65535 And szFieldSelect = "2BYTE" Then
                    Return "ANS=0|RESULTS=The Size (number of bytes being requested) must be less than 65536"
                ElseIf iSize > 4294967295 And szFieldSelect = "4BYTE" Then
                    Return "ANS=0|RESULTS=The Size (number of bytes being requested) must be less than 4294967295"
                End If

                '------------------------------
                'Handle INTERVALS
                '------------------------------

                szInterval = GetTokenValue(CtrlStringIn, "INTERVAL", "|", "0", "=")
                'validate parameter format
                For i = 1 To Len(szInterval)
                    If InStr(1, "0123456789", Mid(szInterval, i, 1)) = 0 Then
                        Return "ANS=0|RESULTS=The Interval (Number of Bytes to read at one time) must be in decimal format"
                    End If
                Next

                iInterval = CLng(Val(szInterval))
                ' Order matters here. 0 means read everything in one request. Anything above 4015
                ' is rejected before the clip to SIZE, so INTERVAL 5000 fails even when SIZE is
                ' 100.
                Select Case iInterval
                    Case 0
                        iInterval = iSize
                    Case Is > 4015
                        Return "ANS=0|RESULTS=The Interval (Number of Bytes to read at one time) must be less than 4015."
                    Case Is > iSize
                        iInterval = iSize  'there are not enough bytes to fill a complete interval
                End Select


                ' iInterval can be 0 here only when iSize is also 0, so the Else branch never
                ' divides by zero. A zero size still sends one request for 0 bytes.
                If iInterval = 0 And iSize = 0 Then
                    iIterations = 1
                    iNumBytes = 0
                Else
                    ' SIZE 1000 with INTERVAL 300 gives 3 requests and an iNumBytes of 100.
                    iIterations = CLng(Int(iSize / iInterval))
                    iNumBytes = iSize Mod iInterval 'the size of the last iteration
                End If

                'For each block of data:
                For iCount = 0 To iIterations - 1
                    ' This is the start of the current chunk. For OFFSET 50 and INTERVAL 300, the
                    ' third chunk starts at 50 + 2 * 300 = 650.
                    iPanicData = iOffset + iCount * iInterval

                    If szFieldSelect = "2BYTE" Then
                        szPointer = Dec2Hex(iPanicData, 2)
                    ElseIf szFieldSelect = "4BYTE" Then
                        szPointer = Dec2Hex(iPanicData, 4)
                    End If

                    If szFieldSelect = "2BYTE" Then
                        szRetrievedSize = Dec2Hex(iInterval, 2)
                    ElseIf szFieldSelect = "4BYTE" Then
                        szRetrievedSize = Dec2Hex(iInterval, 4)
                    End If

                    If szProcessorSelect = "BP" Then
                        HexIn = szPointer & szRetrievedSize & "0000"
                    ElseIf szProcessorSelect = "AP" Then
                        HexIn = szPointer & szRetrievedSize & "0001"
                    Else
                        HexIn = szPointer & szRetrievedSize
                    End If

                    HexOut = ""
                    Call CommP2K("OPCODE=000E", iAnsP2K, HexIn, HexOut, True)

                    Select Case iAnsP2K
                        ' -10 is mapped to the memory-limit message, and a smaller INTERVAL splits
                        ' the read into more requests.
                        Case -10
                            Return "ANS=0|RESULTS=Due to Memory Limitation of Radio. Try to retrieve less data by issuing GET_PANIC as many times as necessary."
                        Case 8, 6
                            'No Error has occurred thus far if the panic data is returned 
                        Case Else
                            'System Error, Parameter Error, Connection Error, Unknown Error
                            Return "ANS=0|RESULTS=GET_PANIC test command failed.  Unable to continue."
                    End Select

                    If HexOut <> "" Then
                        ' Adds the reply's byte count minus the status byte: a 22-character reply
                        ' adds 11 - 1 = 10. The total is kept as a decimal string.
                        szBytesReturned = CStr(Val(szBytesReturned) + Len(HexOut) / 2 - 1)
                        If Len(HexOut) > 2 Then
                            'Reads "Number of Bytes Read"
                            szRetrieved &= Mid(HexOut, 3)
                        End If
                    End If
                Next iCount

                If iNumBytes > 0 Then
                    ' iIterations is at least 1 whenever iNumBytes > 0, so iPanicData still holds
                    ' the start of the last full chunk and this step gives the next one.
                    iPanicData = iPanicData + iInterval

                    If szFieldSelect = "2BYTE" Then
                        szPointer = Dec2Hex(iPanicData, 2)
                    ElseIf szFieldSelect = "4BYTE" Then
                        szPointer = Dec2Hex(iPanicData, 4)
                    End If

                    If szFieldSelect = "2BYTE" Then
                        szRetrievedSize = Dec2Hex(iNumBytes, 2)
                    ElseIf szFieldSelect = "4BYTE" Then
                        szRetrievedSize = Dec2Hex(iNumBytes, 4)
                    End If

                    If szProcessorSelect = "BP" Then
                        HexIn = szPointer & szRetrievedSize & "0000"
                    ElseIf szProcessorSelect = "AP" Then
                        HexIn = szPointer & szRetrievedSize & "0001"
                    Else
                        HexIn = szPointer & szRetrievedSize
                    End If

                    HexOut = ""
                    Call CommP2K("OPCODE=000E", iAnsP2K, HexIn, HexOut, True)

                    Select Case iAnsP2K
                        Case -10
                            Return "ANS=0|RESULTS=Due to Memory Limitation of Radio. Try to retrieve less data by issuing GET_PANIC as many times as necessary."
                        Case 8, 6
                            'No Error has occurred thus far if the panic data is returned 
                        Case Else
                            'System Error, Parameter Error, Connection Error, Unknown Error
                            Return "ANS=0|RESULTS=GET_PANIC test command failed.  Unable to continue."
                    End Select

                    If HexOut <> "" Then
                        szBytesReturned = CStr(Val(szBytesReturned) + Len(HexOut) / 2 - 1)
                        If Len(HexOut) > 2 Then
                            'Reads "Number of Bytes Read"
                            szRetrieved &= Mid(HexOut, 3)
                        End If
                    End If
                End If

                ' RAW returns the hex unchanged, BLOCKED splits it into numbered packets, and
                ' PARSED decodes each header. Any other value leaves RESULTS empty while
                ' BYTES_RETURNED is still filled.
                If szParseMethod = "RAW" Then
                    szRetrievedLast = szRetrieved
                ElseIf szParseMethod = "BLOCKED" Then
                    'List out each panic and add a carriage return for every panic
                    i = 1
                    Do Until szRetrieved = ""

                        szLenSz = Mid(szRetrieved, 1, 4)
                        iLenSz = CInt(Hex2Dec(szLenSz))

                        'This will remove any lines that remain as Zero's and thus prevents the packets from showing
                        If Len(szLenSz) <> 4 Or szLenSz = "0000" Or szLenSz = "FFFF" Then
                            szRetrievedLast = szRetrievedLast & vbCrLf & szRetrieved
                            Exit Do
                        End If

                        ' Each BLOCKED entry is the whole packet, including its length field,
                        ' numbered from 1.
                        szLen = Mid(szRetrieved, 1, iLenSz * 2)
                        szRetrievedLast = szRetrievedLast & vbCrLf & "Panic " & CStr(i) & vbCrLf & szLen & vbCrLf

                        iLen = iLenSz

                        'szLenSz is the length of the entire packet in bytes.
                        'Each byte is two hex characters, so the packet is removed from the remaining data before the next one is read.
                        szRetrieved = Mid(szRetrieved, iLen * 2 + 1)

                        i = i + 1
                    Loop
                ElseIf szParseMethod = "PARSED" Then
                    'We should step through each of the panic structures and return the data as we find it.  Walking through the Panic Data using the Length data

                    Do Until szRetrieved = ""
                        szLenSz = Mid(szRetrieved, 1, 4)
                        iLenSz2 = CInt(Hex2Dec(szLenSz))
                        'The length field gives the size of the packet in bytes

                        If Len(szLenSz) <> 4 Or szLenSz = "0000" Or szLenSz = "FFFF" Then
                            szRetrievedLast = szRetrievedLast & vbCrLf & szRetrieved
                            Exit Do
                        End If

                        szPanicCode = Mid(szRetrieved, 5, 8)
                        If Len(szPanicCode) <> 8 Then
                            szRetrievedLast = szRetrievedLast & vbCrLf & szRetrieved
                            Exit Do
                        End If

                        szTimeStamp = Mid(szRetrieved, 13, 8)
                        If Len(szTimeStamp) <> 8 Then
                            szRetrievedLast = szRetrievedLast & vbCrLf & szRetrieved
                            Exit Do
                        End If

                        szVersion = Mid(szRetrieved, 21, 4)
                        If Len(szVersion) <> 4 Then
                            szRetrievedLast = szRetrievedLast & vbCrLf & szRetrieved
                            Exit Do
                        End If

                        ' The extra data is whatever follows the 12-byte header, e.g. a length of
                        ' 0x0018 gives (24 - 12) * 2 = 24 hex characters.
                        szExtra = Mid(szRetrieved, 25, CInt((iLenSz2 - 12) * 2))

                        szRetrievedLast = szRetrievedLast & vbCrLf & "Length:  0x" & szLenSz & vbCrLf & "Panic Code:  0x" & szPanicCode & vbCrLf & "Time Stamp:  0x" & szTimeStamp & vbCrLf & "Version:  0x" & szVersion & vbCrLf & "Extra Data (If Applicable):  " & szExtra & vbCrLf

                        iLen = iLenSz2

                        'Each byte is two hex characters, so the packet is removed from the remaining data before the next one is read.
                        szRetrieved = Mid(szRetrieved, iLen * 2 + 1)
                    Loop
                End If

                ' This branch always returns here, so the final Return is reached only from LJ.
                Return "ANS=1|BYTES_RETURNED=" & szBytesReturned & "|RESULTS=" & szRetrievedLast


        End Select
        Return GetSpecificPanicDataRTN
    End Function


    ''' <summary>CLEAR ALL PANIC DATA STORED ON DEVICE</summary>
    Public Function ErasePanic(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String
        If (Not (CommPtr) Is Nothing) Then
            'RunAs identifies whether the c# Anthem EXE is running, or if this DLL is being ran from another application.
            CommP2KPtr = CommPtr
            RunAs = "RADIOCOMM"
        Else
            RunAs = "ANTHEM"
        End If
        'Return a STatusBox from Anthem to specify the current command 
        'that is running.
        StatusBoxPtr = StatusPtr

        ' LJ erases through opcode 006E with 0003FFFF; otherwise opcode 000C takes the processor
        ' selector.
        Select Case UCase(GetTokenValue(CtrlStringIn, "METHOD", "|", "", "="))

            Case "LJ"
                ' Only AnsP2K is checked: 6 gives ANS=1 and anything else ANS=0. No reply data is
                ' read.
                Call CommP2K("OPCODE=006E", AnsP2K, "0003FFFF", "", True)
                If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then
                    ErasePanic = "ANS=1"
                Else
                    ErasePanic = "ANS=0"
                End If
            Case Else
                Select Case UCase(GetTokenValue(CtrlStringIn, "PROCESSOR_SELECT", "|", "", "="))
                    Case "BP"
                        Call CommP2K("OPCODE=000C", AnsP2K, "0000", "", True)
                        If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then
                            ErasePanic = "ANS=1"
                        Else
                            ErasePanic = "ANS=0"
                        End If
                    Case "AP"
                        Call CommP2K("OPCODE=000C", AnsP2K, "0001", "", True)
                        If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then
                            ErasePanic = "ANS=1"
                        Else
                            ErasePanic = "ANS=0"
                        End If
                    Case Else
                        ' No selector is sent when PROCESSOR_SELECT is neither BP nor AP.
                        Call CommP2K("OPCODE=000C", AnsP2K, "", "", True)
                        If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Then
                            ErasePanic = "ANS=1"
                        Else
                            ErasePanic = "ANS=0"
                        End If
                End Select
        End Select
    End Function
End Class
