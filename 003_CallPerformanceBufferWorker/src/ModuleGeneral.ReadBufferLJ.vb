' Reads a call performance buffer file, decodes its header, picks a V1 or V2 container by file
' version, and hands the file text to one record parser chosen by the header's magic text and by
' the file name. Every field read goes through extractData with a byte count and no offset, so
' each call takes the next field and the order of calls must follow the file layout exactly.
' ParceStatisticFile_LJ carries on with the same FileData after the header, reading a second small
' header and then fixed-size records into LoggedEvents. FileVersion and CurrentFileIndex are
' shared variables declared outside these methods and are set here.
Partial Module ModuleGeneral
    ''' <summary>
    ''' Loads the file through ReadFileInfo, fills a header object, then passes the same FileData to
    ''' one parser; theFileData receives the object even when no magic text matches, and in that
    ''' case only the header is filled and CurrentFileIndex keeps its previous value.
    ''' </summary>
    Public Sub ReadCallPerformanceBuffer_LJ(ByRef thePath As String, ByRef theFile As String, ByRef theFileData As Object)
        Try
            Dim FileData As String = ""
            Dim CPBData As Object = Nothing
            Dim cdEvent As Object = Nothing
            Dim IsEmpty As Boolean
            ReadFileInfo(thePath, theFile, FileData, IsEmpty)
            ' An empty file returns at once and leaves theFileData untouched.
            If IsEmpty = True Then Exit Sub
            Dim TempString As String = ""
            Dim ptrStartPosition As Short = 1
            Dim datatype As String = ""
            Dim extractMode As String = "RESET"
            ' The RESET call is made on an empty string before any field is read; each later read
            ' passes only a byte count, so the call order must match the layout.
            TempString = extractData(TempString, ptrStartPosition, datatype, extractMode)
            ptrStartPosition = 4
            extractMode = "INTEGER"
            datatype = "REVERSE"
            ' The first 4 bytes, read byte-reversed as an integer, give the version that selects
            ' the container class and header layout; any value other than 2 or 3 falls back to V1.
            FileVersion = CInt(extractData(FileData, ptrStartPosition, extractMode, datatype))
            Select Case FileVersion
                Case 2, 3
                    CPBData = New ClassLJ_CallPerformanceBufferV2
                Case Else
                    CPBData = New ClassLJ_CallPerformanceBufferV1
            End Select
            CPBData.fileName = theFile
            CPBData.Header.FileVersion = FileVersion
            Select Case FileVersion
                Case 3
                    ' Only version 3 reads an 8-byte null-terminated prefix before the magic text,
                    ' so every field after it sits 8 bytes later than in other versions.
                    ptrStartPosition = 8
                    extractMode = "ASCII_NULL"
                    datatype = "NO"
                    TempString = extractData(FileData, ptrStartPosition, extractMode, datatype)
                    CPBData.Header.Prefix = TempString
            End Select
            ptrStartPosition = 16
            datatype = "ASCII"
            extractMode = "NO"
            TempString = extractData(FileData, ptrStartPosition, datatype, extractMode)
            ' This 16-byte magic text later decides which record parser runs.
            CPBData.Header.MagicHeader = TempString
            ptrStartPosition = 4
            datatype = "HEX"
            extractMode = "REVERSE"
            TempString = extractData(FileData, ptrStartPosition, datatype, extractMode)
            ' The 4-byte reversed value counts seconds from 1 Jan 1970, so 3600 gives 1 Jan 1970
            ' 01:00:00; the result is stored as text.
            TempString = DateAdd(DateInterval.Second, Hex2Dec(TempString), DateSerial(1970, 1, 1))
            CPBData.Header.CreationDate = TempString
            Select Case FileVersion
                Case 2, 3 ' Parcing New Header
                    ' Versions 2 and 3 read five null-terminated fields back to back (3×48 + 2×16
                    ' = 176 bytes), while older files read one 48-byte field, so the record
                    ' parsers start at different offsets.
                    CPBData.Header.AP_SoftwareVersion = extractData(FileData, 48, "ASCII_NULL", "NO")
                    CPBData.Header.BP_SoftwareVersion = extractData(FileData, 48, "ASCII_NULL", "NO")
                    CPBData.Header.BP_FlexVersion = extractData(FileData, 48, "ASCII_NULL", "NO")
                    CPBData.Header.SerialNumber = extractData(FileData, 16, "ASCII_NULL", "NO")
                    CPBData.Header.HWVersion = extractData(FileData, 16, "ASCII_NULL", "NO")
                Case Else ' Parcing Old Header
                    CPBData.Header.SoftwareVersion = extractData(FileData, 48, "ASCII", "NO")
            End Select
            ' The tests run in order and the first substring found wins; CurrentFileIndex records
            ' which parser ran (1 statistic, 2 counting, 3 timer, 4 generic, 5 3G statistic).
            Select Case InStr(CPBData.Header.MagicHeader, "statistic_file")
                Case Is <> 0
                    Call ParceStatisticFile_LJ(CPBData, cdEvent, FileData)
                    CurrentFileIndex = 1
                Case Else
                    Select Case InStr(CPBData.Header.MagicHeader, "counting_file")
                        Case Is <> 0
                            Call ParceCountingFile_LJ(CPBData, cdEvent, FileData)
                            CurrentFileIndex = 2
                        Case Else

                            Select Case InStr(CPBData.Header.MagicHeader, "timer_file")
                                Case Is <> 0
                                    Call ParceTimerFile_LJ(CPBData, cdEvent, FileData)
                                    CurrentFileIndex = 3
                                Case Else

                                    Select Case InStr(CPBData.Header.MagicHeader, "generic_file")
                                        Case Is <> 0
                                            ' InStr returns a position, which counts as True when
                                            ' nonzero, so a generic file is routed by 2G_CALL or
                                            ' 3G_CALL in its file name, with 2G_CALL checked
                                            ' first.
                                            If InStr(theFile, "2G_CALL") Then
                                                Call ParceStatisticFile_LJ(CPBData, cdEvent, FileData)
                                                CurrentFileIndex = 1
                                            ElseIf InStr(theFile, "3G_CALL") Then
                                                Call ParceStatisticFile3G_LJ(CPBData, cdEvent, FileData)
                                                CurrentFileIndex = 5
                                            Else
                                                Call ParceGenericFile_LJ(CPBData, cdEvent, FileData)
                                                CurrentFileIndex = 4
                                            End If
                                    End Select
                            End Select
                    End Select
            End Select
            theFileData = CPBData
        Catch ex As Exception
            Dim ErrMsg As String = ""
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Reads four reversed 4-byte header fields, then up to 100 records into CPBData.LoggedEvents,
    ''' taking FileData from where the header reads stopped.
    ''' </summary>
    Public Sub ParceStatisticFile_LJ(ByRef CPBData As Object, ByRef cdEvent As Object, ByRef FileData As String)
        Dim i As Short, union As String, duration As String, Temp As String
        Dim sec As Integer, min As Integer, hrs As Integer, recordsLeft As Integer
        Try
            With CPBData
                .Header.GenericVersion = extractData(FileData, 4, "HEX", "REVERSE")
                .Header.NumMazRecords = extractData(FileData, 4, "INTEGER", "REVERSE")
                .Header.SizeEachRecord = extractData(FileData, 4, "INTEGER", "REVERSE")
                .Header.CurrentIndex = extractData(FileData, 4, "INTEGER", "REVERSE")
            End With
            ' When NumMazRecords is at most 100, CurrentIndex sets the count, so 50 and 12 give 12
            ' records; above 100 the count is fixed at 100, and a CurrentIndex of 0 or less reads
            ' no records.
            If CPBData.Header.NumMazRecords <= 100 Then recordsLeft = CPBData.Header.CurrentIndex Else recordsLeft = 100
            For i = 1 To recordsLeft
                cdEvent = New ClassLJ_Layer1DataV1
                ' From generic version 2 on, each record starts with 8 extra bytes: the first 4
                ' count seconds and the next 4 count milliseconds.
                If Hex2Dec(CPBData.Header.GenericVersion) >= 2 Then
                    Dim datesince1970 As New Date
                    datesince1970 = #1/1/1970#
                    Dim durationSpan As TimeSpan
                    Dim DurationLowTime As String
                    Dim DurationHighTime As String
                    DurationHighTime = extractData(FileData, 4, "HEX", "REVERSE")
                    DurationLowTime = extractData(FileData, 4, "HEX", "REVERSE")
                    ' A high value of 60 and a low value of 500 give 60500 ms, shown as January 1,
                    ' 1970 00:01:00.500.
                    Dim totalTimeInMS As Double = (Hex2Dec(DurationHighTime) * 1000) + Hex2Dec(DurationLowTime)
                    durationSpan = TimeSpan.FromMilliseconds(totalTimeInMS)
                    cdEvent.DlSeconds = String.Format("{0}x(Byte Swapped): {1} Seconds", DurationHighTime, Hex2Dec(DurationHighTime))
                    cdEvent.DlMilliseconds = String.Format("{0}x(Byte Swapped): {1} Milliseconds", DurationLowTime, Hex2Dec(DurationLowTime))

                    Dim ans As Date
                    ans = datesince1970.Add(durationSpan)
                    cdEvent.DlTimeStamp = String.Format("{0:MMMM d, yyyy HH:mm:ss.fff}", ans)
                End If

                duration = extractData(FileData, 4, "HEX", "NO")
                union = extractData(FileData, 1, "INTEGER", "NO")
                ' An all-F duration counts as zero; TimeExtraction fills hrs, min and sec by
                ' reference, and the format adds no padding, so 1 h 5 min 9 s prints as 1:5:9.
                If duration = "FFFFFFFF" Then duration = "00000000"
                Call TimeExtraction(sec, min, hrs, duration)
                cdEvent.CallDuration = String.Format("{0}:{1}:{2}", hrs, min, sec)
                cdEvent.CallDropEventId = union
                cdEvent.CellId = extractData(FileData, 2, "HEX", "NO")
                Temp = extractData(FileData, 2, "HEX", "NO")
                ' Swaps the first two hex digits and drops the third, so "1204" becomes "214".
                Temp = Mid(Temp, 2, 1) & Mid(Temp, 1, 1) & Mid(Temp, 4)
                cdEvent.MCC = Temp
                Temp = extractData(FileData, 1, "HEX", "NO")
                ' Both sides are strings, so this is a text comparison; "F1" becomes "01", while
                ' "21" is swapped and padded to "120".
                If "&H" & Temp > "&HF0" Then
                    Temp = "0" & Mid(Temp, 2)
                Else
                    Temp = Mid(Temp, 2, 1) & Mid(Temp, 1, 1) & "0"
                End If
                cdEvent.MNC = Temp
                cdEvent.LAC = extractData(FileData, 2, "HEX", "REVERSE")
                cdEvent.L1ChannelNumber = extractData(FileData, 2, "INTEGER", "NO")
                Temp = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.BSIC = Temp
                Temp = extractData(FileData, 1, "2s COMPLEMENT", "NO")
                cdEvent.MaxTxPowerOnCCH = Temp
                Temp = extractData(FileData, 1, "2s COMPLEMENT", "NO")
                cdEvent.PowerLevel = Temp
                Temp = extractData(FileData, 1, "2s COMPLEMENT", "NO")
                cdEvent.PowerLevelBCCH = Temp
                Temp = extractData(FileData, 1, "HEX", "NO")
                ' An empty hex read is stored as "0" for the state and channel mode fields only.
                If Temp = "" Then Temp = "0"
                cdEvent.TdChanstIsrState = Temp
                Temp = extractData(FileData, 1, "HEX", "NO")
                cdEvent.TdChanstIsrSubState = Temp
                Temp = extractData(FileData, 1, "HEX", "NO")
                If Temp = "" Then Temp = "0"
                cdEvent.TdChannelMode = Temp
                Temp = extractData(FileData, 1, "HEX", "NO")
                cdEvent.EstablishmentCode = Temp
                Temp = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.RRCause = Temp
                Temp = extractData(FileData, 23, "HEX", "NO")
                cdEvent.MeasurementReport = Temp
                ' The fields above take 46 bytes; a larger SizeEachRecord has its extra bytes read
                ' into Temp and dropped (54 skips 8) so the next record starts in line, a smaller
                ' one skips 4, and exactly 46 skips nothing.
                If CPBData.Header.SizeEachRecord > 46 Then
                    Temp = extractData(FileData, CShort(CPBData.Header.SizeEachRecord - 46), "HEX", "NO")

                ElseIf CPBData.Header.SizeEachRecord < 46 Then
                    Temp = extractData(FileData, 4, "HEX", "NO")
                End If

                ' Events are added in file order, one for each loop pass.
                CPBData.LoggedEvents.Add(cdEvent)

            Next
        Catch ex As Exception
            Dim ErrMsg As String = String.Format("X= {1}{0}", ChrW(219), i)
            Throw
        End Try
    End Sub
End Module
