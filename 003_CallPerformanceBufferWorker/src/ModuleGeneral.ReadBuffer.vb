' Decodes a call-drop log file into a version-specific object graph and hands it back through
' theFileData. ReadCallPerformanceBuffer reads the file text, checks the 16-byte magic string to
' pick a format version (1 to 5) and stores that version in the module-level FileVersion. Each
' later branch depends on FileVersion. It then pulls the header fields and up to 50 event records
' from the text in strict sequence through extractData, so every read, including skipped padding,
' must keep its length and order. Any exception is caught, leaving theFileData as it was passed
' in.
Partial Module ModuleGeneral

#Region "Reading,Analysing & Display of the Record...."

    Public Sub ReadCallPerformanceBuffer(ByRef thePath As String, ByRef theFile As String, ByRef theFileData As Object)
        Dim errString As String
        Try
            Dim extractedString As String
            Dim theFileRead As String
            Dim fileData As String
            Dim mainCPfileData As Object
            Dim layerDataV As Object
            Dim mainCellCount As Short
            Dim is_L1 As Boolean
            Dim CallDropLoggerV As ClassLoggedEventCounter
            Dim nofEventEntries As Integer
            Dim hexString As String
            Dim reLen As Integer
            Dim hoursExtracted As Integer
            Dim minutesExtracted As Integer
            Dim secondsExtracted As Integer
            Dim errState As Boolean
            Dim callCDI As String
            Dim mySpan As TimeSpan

            'Initialisations
            theFileRead = ""
            mainCPfileData = Nothing
            layerDataV = Nothing

            ' ReadFileInfo fills theFileRead. If it reports an error, the sub returns before
            ' anything is parsed and theFileData is left untouched.
            Call ReadFileInfo(thePath, theFile, theFileRead, errState)
            If errState = True Then
                Exit Sub
            End If

            ' extractData is called with the RESET flag before the first field. Every later call
            ' reads the next field in sequence, so this keeps a new file from being read from a
            ' leftover position.
            extractedString = extractData("", 1, "", "RESET")
            ' The first 16 bytes, read as ASCII, are the magic string that identifies the format
            ' version.
            extractedString = extractData(theFileRead, 16, "ASCII", "NO")

            ' Only these five magic strings are recognised. With any other magic, mainCPfileData
            ' stays Nothing, so the next line throws, the Catch swallows it, and FileVersion keeps
            ' whatever value it had before.
            If InStr(extractedString, "CallDropLogFile") > 0 Then
                FileVersion = 1
                mainCPfileData = New ClassCallPerformanceBufferV1

            ElseIf InStr(extractedString, "CallDropLog_001") > 0 Then
                FileVersion = 2
                mainCPfileData = New ClassCallPerformanceBufferV2

            ElseIf InStr(extractedString, "CallDropLog_002") > 0 Then
                FileVersion = 3
                mainCPfileData = New ClassCallPerformanceBufferV3

            ElseIf InStr(extractedString, "CallDropLog_004") > 0 Then
                FileVersion = 4
                mainCPfileData = New ClassCallPerformanceBufferV4

            ElseIf InStr(extractedString, "CallDropLog_005") > 0 Then
                FileVersion = 5
                mainCPfileData = New ClassCallPerformanceBufferV5

            End If

            mainCPfileData.fileName = theFile
            mainCPfileData.Header.MagicHeader = extractedString

            ' Version 1 has a 3-byte software version plus one discarded byte. Versions 2 to 5 use
            ' a 30-byte ASCII field instead.
            Select Case FileVersion
                Case 1
                    mainCPfileData.Header.SoftwareVersion = extractData(theFileRead, 3, "HEX", "NO")
                    hexString = extractData(theFileRead, 1, "HEX", "NO")
                Case 2, 3, 4, 5
                    mainCPfileData.Header.SoftwareVersion = extractData(theFileRead, 30, "ASCII", "NO")
            End Select

            Select Case FileVersion
                Case 3, 4, 5
                    mainCPfileData.Header.HWVersion = extractData(theFileRead, 10, "ASCII", "NO")
            End Select

            Select Case FileVersion
                Case 3, 4, 5
                    mainCPfileData.Header.SerialNumber = extractData(theFileRead, 10, "ASCII", "NO")
                    ' These two bytes after the serial number are read only to advance past them;
                    ' hexString is never used.
                    hexString = extractData(theFileRead, 2, "HEX", "NO")
            End Select

            Select Case FileVersion

                Case 3, 4, 5
                    extractedString = extractData(theFileRead, 4, "HEX", "NO")
                    ' An all-F value is replaced with zeros before conversion, so an unset start
                    ' time does not go through TimeExtraction as a huge duration.
                    If extractedString = "FFFFFFFF" Then
                        extractedString = "00000000"
                    End If
                    Call TimeExtraction(minutesExtracted, secondsExtracted, hoursExtracted, extractedString)
                    mainCPfileData.Header.LifetimeDurationStart = String.Format("{0}:{1}:{2}", hoursExtracted, secondsExtracted, minutesExtracted)

                    extractedString = extractData(theFileRead, 4, "HEX", "NO")
                    If extractedString = "FFFFFFFF" Then
                        extractedString = "00000000"
                    End If
                    Call TimeExtraction(minutesExtracted, secondsExtracted, hoursExtracted, extractedString)
                    mainCPfileData.Header.LifetimeDurationEnd = String.Format("{0}:{1}:{2}", hoursExtracted, secondsExtracted, minutesExtracted)
            End Select

            ' The header always holds exactly 32 counter pairs of 2-byte id and 2-byte count, so
            ' 128 bytes are read whatever the version.
            For reLen = 1 To 32
                CallDropLoggerV = New ClassLoggedEventCounter
                CallDropLoggerV.CallDropEventId = extractData(theFileRead, 2, "INTEGER", "NO")
                CallDropLoggerV.RunningCount = extractData(theFileRead, 2, "INTEGER", "NO")
                mainCPfileData.Header.LoggedEventCounts.Add(CallDropLoggerV)
            Next

            ' Field order differs by version. Version 1 stores TotalDroppedCalls before
            ' CurrentIndex, while versions 3 to 5 put two padding bytes between CurrentIndex and
            ' TotalDroppedCalls. Swapping these reads would shift every later field.
            Select Case FileVersion
                Case 1
                    mainCPfileData.Header.TotalDroppedCalls = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.CurrentIndex = extractData(theFileRead, 2, "INTEGER", "NO")
                    hexString = extractData(theFileRead, 2, "INTEGER", "NO")

                Case 2
                    mainCPfileData.Header.CurrentIndex = extractData(theFileRead, 2, "INTEGER", "NO")
                    mainCPfileData.Header.TotalDroppedCalls = extractData(theFileRead, 4, "INTEGER", "NO")

                    mainCPfileData.Header.MOAttempts = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MTAttempts = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MOConnects = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MTConnects = extractData(theFileRead, 4, "INTEGER", "NO")

                Case 3
                    mainCPfileData.Header.CurrentIndex = extractData(theFileRead, 2, "INTEGER", "NO")
                    hexString = extractData(theFileRead, 2, "HEX", "NO")

                    mainCPfileData.Header.TotalDroppedCalls = extractData(theFileRead, 4, "INTEGER", "NO")

                    mainCPfileData.Header.MOAttempts = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MTAttempts = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MOConnects = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MTConnects = extractData(theFileRead, 4, "INTEGER", "NO")

                Case 4, 5

                    mainCPfileData.Header.CurrentIndex = extractData(theFileRead, 2, "INTEGER", "NO")
                    hexString = extractData(theFileRead, 2, "HEX", "NO")

                    mainCPfileData.Header.TotalDroppedCalls = extractData(theFileRead, 4, "INTEGER", "NO")

                    mainCPfileData.Header.MOAttempts = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MTAttempts = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MOConnects = extractData(theFileRead, 4, "INTEGER", "NO")
                    mainCPfileData.Header.MTConnects = extractData(theFileRead, 4, "INTEGER", "NO")

                    mainCPfileData.Header.MTAttemptDropCount = extractData(theFileRead, 2, "INTEGER", "NO")
                    mainCPfileData.Header.MTConnectDropCount = extractData(theFileRead, 2, "INTEGER", "NO")
                    mainCPfileData.Header.MOAttemptDropCount = extractData(theFileRead, 2, "INTEGER", "NO")
                    mainCPfileData.Header.MOConnectDropCount = extractData(theFileRead, 2, "INTEGER", "NO")
                    mainCPfileData.Header.MOAttemptInserviceCount = extractData(theFileRead, 2, "INTEGER", "NO")
                    mainCPfileData.Header.MOAttemptOutserviceCount = extractData(theFileRead, 2, "INTEGER", "NO")

                    extractedString = extractData(theFileRead, 4, "HEX", "NO")
                    ' A 4-byte hex count of seconds is added to 1 January 1970 to give a date. The
                    ' following 4-byte field is a duration in seconds.
                    callCDI = DateAdd(DateInterval.Second, Convert.ToDouble(Hex2Dec(extractedString)), DateSerial(1970, 1, 1))         ' Seconds since 1970 -> Date
                    extractedString = extractData(theFileRead, 4, "HEX", "NO")
                    mySpan = TimeSpan.FromSeconds(Convert.ToDouble(Hex2Dec(extractedString)))
                    ' Days are folded into hours so durations over a day still print as H:M:S. For
                    ' example, 90061 seconds becomes 1 day 1:01:01, which prints as "25:1:1".
                    hoursExtracted = mySpan.Days * 24 + mySpan.Hours
                    mainCPfileData.Header.CallDropInServiceTime = callCDI & " & Duration " & String.Format("{0}:{1}:{2}", hoursExtracted, mySpan.Minutes, mySpan.Seconds)

                    extractedString = extractData(theFileRead, 4, "HEX", "NO")
                    callCDI = DateAdd(DateInterval.Second, Convert.ToDouble(Hex2Dec(extractedString)), DateSerial(1970, 1, 1))         ' Seconds since 1970 -> Date
                    extractedString = extractData(theFileRead, 4, "HEX", "NO")
                    mySpan = TimeSpan.FromSeconds(Convert.ToDouble(Hex2Dec(extractedString)))
                    hoursExtracted = mySpan.Days * 24 + mySpan.Hours
                    mainCPfileData.Header.CallDropOutServiceTime = callCDI & " & Duration " & String.Format("{0}:{1}:{2}", hoursExtracted, mySpan.Minutes, mySpan.Seconds)

                    extractedString = extractData(theFileRead, 8, "HEX", "NO")
                    ' This 8-byte field is in milliseconds rather than seconds. For example,
                    ' 3600000 ms prints as "1:0:0".
                    mySpan = TimeSpan.FromMilliseconds(Convert.ToDouble(Hex2Dec(extractedString)))  ' Uptime from ms
                    hoursExtracted = mySpan.Days * 24 + mySpan.Hours
                    mainCPfileData.Header.InitialUptime = String.Format("{0}:{1}:{2}", hoursExtracted, mySpan.Minutes, mySpan.Seconds)

                    extractedString = extractData(theFileRead, 8, "HEX", "NO")
                    mySpan = TimeSpan.FromMilliseconds(Convert.ToDouble(Hex2Dec(extractedString)))  ' Uptime from ms
                    hoursExtracted = mySpan.Days * 24 + mySpan.Hours
                    mainCPfileData.Header.LatestUptime = String.Format("{0}:{1}:{2}", hoursExtracted, mySpan.Minutes, mySpan.Seconds)


                    ' The 100-byte call type block is kept as a raw hex string, not decoded.
                    mainCPfileData.Header.CallDropCallType = extractData(theFileRead, 100, "HEX", "NO")

                    mainCPfileData.Header.RecordMax = extractData(theFileRead, 2, "INTEGER", "NO")
                    ' These trailing two header bytes are read only to reach the first event
                    ' record.
                    hexString = extractData(theFileRead, 2, "HEX", "NO")
            End Select

            ' At most 50 event records are read, even when more drops were counted. For example,
            ' TotalDroppedCalls 73 gives 50 records and 12 gives 12. With 0, the loop does not run
            ' and LoggedEvents stays empty.
            If mainCPfileData.Header.TotalDroppedCalls < 50 Then
                nofEventEntries = mainCPfileData.Header.TotalDroppedCalls
            Else
                nofEventEntries = 50
            End If

            ' Each record is fixed-size per version, going by the length arguments: 44 bytes for
            ' version 1, 48 for versions 2 and 3, and 64 for versions 4 and 5. This holds for both
            ' layer 1 and MMins records, so the records stay aligned.
            For mainCellCount = 1 To nofEventEntries

                ' The first 2 bytes of a record are its event id, which also decides how the rest
                ' of the record is laid out. A non-numeric value would make CDbl throw and end the
                ' parse through the Catch.
                fileData = extractData(theFileRead, 2, "INTEGER", "NO")
                Select Case True

                    ' An id below 5 selects the layer 1 class for the current version and anything
                    ' else selects the MMins class. For example, id 3 in version 4 gives
                    ' ClassLayer1DataV4 and id 7 gives ClassMMinsDataV4. is_L1 records which body
                    ' layout follows.
                    Case CDbl(fileData) < 5 And FileVersion = 1
                        is_L1 = True
                        layerDataV = New ClassLayer1DataV1

                    Case CDbl(fileData) < 5 And FileVersion = 2
                        is_L1 = True
                        layerDataV = New ClassLayer1DataV2

                    Case CDbl(fileData) < 5 And FileVersion = 3
                        is_L1 = True
                        layerDataV = New ClassLayer1DataV3

                    Case CDbl(fileData) < 5 And FileVersion = 4
                        is_L1 = True
                        layerDataV = New ClassLayer1DataV4

                    Case CDbl(fileData) < 5 And FileVersion = 5
                        is_L1 = True
                        layerDataV = New ClassLayer1DataV5

                    Case CDbl(fileData) >= 5 And FileVersion = 1
                        is_L1 = False
                        layerDataV = New ClassMMinsDataV1

                    Case CDbl(fileData) >= 5 And FileVersion = 2
                        is_L1 = False
                        layerDataV = New ClassMMinsDataV2

                    Case CDbl(fileData) >= 5 And FileVersion = 3
                        is_L1 = False
                        layerDataV = New ClassMMinsDataV3

                    Case CDbl(fileData) >= 5 And FileVersion = 4
                        is_L1 = False
                        layerDataV = New ClassMMinsDataV4

                    Case CDbl(fileData) >= 5 And FileVersion = 5
                        is_L1 = False
                        layerDataV = New ClassMMinsDataV5
                End Select

                layerDataV.eventHeader.CallDropEventId = CShort(fileData)

                extractedString = extractData(theFileRead, 2, "HEX", "NO")
                ' The first two hex digits are swapped and the rest is appended. For example,
                ' "32F4" becomes "2" & "3" & "4" = "234".
                extractedString = Mid(extractedString, 2, 1) & Mid(extractedString, 1, 1) & Mid(extractedString, 4)
                layerDataV.eventHeader.MCC = extractedString

                extractedString = extractData(theFileRead, 1, "HEX", "NO")
                ' This compares strings, not numbers. A byte above F0, such as "F1", keeps only
                ' its low digit behind a zero and gives "01". Otherwise the digits are swapped
                ' with a trailing zero, so "10" gives "010".
                If "&H" & extractedString > "&HF0" Then
                    extractedString = "0" & Mid(extractedString, 2)
                Else
                    extractedString = Mid(extractedString, 2, 1) & Mid(extractedString, 1, 1) & "0"
                End If
                layerDataV.eventHeader.MNC = extractedString

                extractedString = extractData(theFileRead, 2, "HEX", "NO")
                ' The two bytes are swapped, so "1234" becomes "3412".
                extractedString = Mid(extractedString, 3, 2) & Mid(extractedString, 1, 2)
                layerDataV.eventHeader.LAC = extractedString

                ' This single byte is skipped to reach the timestamp.
                hexString = extractData(theFileRead, 1, "HEX", "NO")

                extractedString = extractData(theFileRead, 4, "INTEGER", "NO")
                ' Unlike the header timestamps, this one is read as an integer and converted with
                ' CDbl before being added to 1 January 1970.
                layerDataV.eventHeader.SecsSince1970 = DateAdd(DateInterval.Second, CDbl(extractedString), DateSerial(1970, 1, 1))

                ' Version 1 records have no call duration field, which is why their header part is
                ' 12 bytes instead of 16.
                Select Case FileVersion
                    Case 2, 3, 4, 5

                        extractedString = extractData(theFileRead, 4, "HEX", "NO")
                        If extractedString = "FFFFFFFF" Then
                            extractedString = "00000000"
                        End If
                        Call TimeExtraction(minutesExtracted, secondsExtracted, hoursExtracted, extractedString)
                        layerDataV.eventHeader.CallDuration = String.Format("{0}:{1}:{2}", hoursExtracted, secondsExtracted, minutesExtracted)

                End Select

                If is_L1 = True Then
                    'Layer One....

                    layerDataV.L1ChannelNumber = extractData(theFileRead, 2, "INTEGER", "NO")
                    layerDataV.BSIC = extractData(theFileRead, 1, "INTEGER", "NO")

                    ' This byte between BSIC and PowerLevel is read only to skip it.
                    hexString = extractData(theFileRead, 1, "HEX", "NO")

                    layerDataV.PowerLevel = extractData(theFileRead, 2, "INTEGER", "NO")

                    Select Case FileVersion
                        Case 1
                            ' Version 1 layer 1 records end in 26 unused bytes, which completes
                            ' the 44-byte record.
                            hexString = extractData(theFileRead, 26, "ASCII", "NO")

                        Case 2, 3, 4, 5
                            layerDataV.MaxTxPowerOnCCH = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.TdChanstIsrState = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.TdL1DataDedicatedState = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.TdChannelMode = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.CellId = extractData(theFileRead, 2, "HEX", "NO")

                            ' Versions 4 and 5 use the 20 bytes that older versions leave as
                            ' padding for the establishment code, the measurement report and RR
                            ' cause, plus 16 more bytes, giving the 64-byte record.
                            If FileVersion = 4 Or FileVersion = 5 Then
                                layerDataV.EstablishmentCode = extractData(theFileRead, 1, "INTEGER", "NO")
                                hexString = extractData(theFileRead, 1, "ASCII", "NO")
                                layerDataV.MeasurementReport = extractData(theFileRead, 28, "HEX", "NO")
                                layerDataV.RRCause = extractData(theFileRead, 1, "INTEGER", "NO")
                                hexString = extractData(theFileRead, 5, "ASCII", "NO")
                            Else
                                hexString = extractData(theFileRead, 20, "ASCII", "NO")
                            End If

                    End Select

                Else

                    ' In the MMins body, versions 4 and 5 replace the 1-byte transaction id with a
                    ' 2-byte call id. They also add direction, connection status and emergency
                    ' flags, and pad with 32 bytes instead of 20.
                    Select Case FileVersion
                        Case 1, 2, 3
                            layerDataV.DlSigRegState = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.DlSigRegSignalStrength = extractData(theFileRead, 2, "HEX", "NO")
                            layerDataV.DlSigRegCellIdT = extractData(theFileRead, 2, "HEX", "NO")
                            layerDataV.TdReferenceTransationId = extractData(theFileRead, 1, "HEX", "NO")
                            layerDataV.DlSigCallType = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.DlCcGsmSmState = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.dlSigCallDropCause = extractData(theFileRead, 4, "HEX", "NO")
                            hexString = extractData(theFileRead, 20, "ASCII", "NO")

                        Case 4, 5
                            layerDataV.DlSigRegState = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.DlSigRegSignalStrength = extractData(theFileRead, 2, "HEX", "NO")
                            layerDataV.DlSigRegCellIdT = extractData(theFileRead, 2, "HEX", "NO")
                            layerDataV.DlSigCallIdT = extractData(theFileRead, 2, "HEX", "NO")
                            layerDataV.DlSigCallType = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.DlCcGsmSmState = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.dlSigCallDropCause = extractData(theFileRead, 4, "HEX", "NO")
                            layerDataV.DlCallDirection = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.DlConnectionStatus = extractData(theFileRead, 1, "INTEGER", "NO")
                            layerDataV.DlEmergencyCall = extractData(theFileRead, 1, "INTEGER", "NO")
                            hexString = extractData(theFileRead, 32, "ASCII", "NO")
                    End Select

                End If

                ' The record is added whatever its type, so LoggedEvents mixes layer 1 and MMins
                ' objects in file order.
                mainCPfileData.LoggedEvents.Add(layerDataV)

            Next mainCellCount

            ' theFileData is assigned only after every read has succeeded. Any failure before this
            ' point leaves the caller's value unchanged.
            theFileData = mainCPfileData

        Catch ex As Exception
            ' The exception is discarded; the only effect of a failed parse is that theFileData is
            ' not assigned.
            errString = ""
        End Try

    End Sub

#End Region

End Module
