' Parses a binary call-performance buffer for the UMTS LJ event into CPBData, reading a header and
' then a run of fixed-layout event records from FileData. The extractData calls follow the record
' layout in order, so changing any width or moving a call shifts every later field. Each record
' becomes a new ClassLJ_Layer1DataV2 in cdEvent, which is appended to CPBData.LoggedEvents. When
' GenericVersion is 2 or more, each record starts with an 8-byte timestamp before the 59-byte
' body.
Option Strict Off
Option Explicit On

Partial Module ModuleGeneral


    'Event: UMTS_LJ----------------------------------------------------------------------------------------------------------------

    Public Sub ParceStatisticFile3G_LJ(ByRef CPBData As Object, ByRef cdEvent As Object, ByRef FileData As String)
        'NumberOfEvents = No declared events in CPB
        Dim MinCount As Int16
        Dim Hour As Integer
        Dim Minutes As Integer
        Dim Seconds As Integer
        Dim NumberOfEvents As Integer
        Dim TempData As String
        Try


            Hour = 0
            Minutes = 0
            Seconds = 0
            CPBData.Header.GenericVersion = extractData(FileData, 4, "HEX", "REVERSE")
            CPBData.Header.NumMazRecords = extractData(FileData, 4, "INTEGER", "REVERSE")
            CPBData.Header.SizeEachRecord = extractData(FileData, 4, "INTEGER", "REVERSE")
            CPBData.Header.CurrentIndex = extractData(FileData, 4, "INTEGER", "REVERSE")

            ' When NumMazRecords is 100 or less, the loop count is CurrentIndex. Otherwise it is
            ' capped at 100. For example, NumMazRecords 50 with CurrentIndex 7 gives 7 records,
            ' and NumMazRecords 200 gives 100.
            If CPBData.Header.NumMazRecords <= 100 Then
                NumberOfEvents = CPBData.Header.CurrentIndex
            Else
                NumberOfEvents = 100
            End If

            For MinCount = 1 To NumberOfEvents
                cdEvent = New ClassLJ_Layer1DataV2
                If Hex2Dec(CPBData.Header.GenericVersion) >= 2 Then
                    Dim BaseDate As Date = New DateTime(1970, 1, 1, 0, 0, 0)
                    Dim MSLSB As String, MSMSB As String
                    ' The seconds part comes first and the milliseconds part second. An empty
                    ' result is replaced with "0" so that Hex2Dec gets a value.
                    MSMSB = extractData(FileData, 4, "HEX", "REVERSE")
                    MSLSB = extractData(FileData, 4, "HEX", "REVERSE")
                    If (MSMSB = "") Then
                        MSMSB = "0"
                    End If
                    If (MSLSB = "") Then
                        MSLSB = "0"
                    End If
                    ' The timestamp is counted in milliseconds from 1970-01-01. If the parts
                    ' convert to 16 and 500, the span is 16500 ms, so the result is 00:00:16.500.
                    Dim SpanReading As TimeSpan = TimeSpan.FromMilliseconds((Hex2Dec(MSMSB) * 1000) + Hex2Dec(MSLSB))
                    cdEvent.DlSeconds = String.Format("{0}x(Byte Swapped): {1} Seconds", MSMSB, Hex2Dec(MSMSB))
                    cdEvent.DlMilliseconds = String.Format("{0}x(Byte Swapped): {1} Milliseconds", MSLSB, Hex2Dec(MSLSB))
                    cdEvent.DlTimeStamp = String.Format("{0:MMMM d, yyyy HH:mm:ss.fff}", BaseDate.Add(SpanReading))
                End If
                cdEvent.CallPerformanceVersion = extractData(FileData, 2, "HEX", "NO")
                TempData = extractData(FileData, 2, "HEX", "NO")
                ' Swaps the first two characters and keeps everything from the fourth character
                ' on, dropping the third. For example, "1300" becomes "310".
                TempData = Mid(TempData, 2, 1) & Mid(TempData, 1, 1) & Mid(TempData, 4)
                cdEvent.MCC = TempData
                TempData = extractData(FileData, 1, "HEX", "NO")
                ' This is a text comparison of the two strings. "F1" becomes "01", while "12"
                ' becomes "210".
                If "&H" & TempData > "&HF0" Then
                    TempData = "0" & Mid(TempData, 2)
                Else
                    TempData = Mid(TempData, 2, 1) & Mid(TempData, 1, 1) & "0"
                End If
                cdEvent.MNC = TempData
                cdEvent.LAC = extractData(FileData, 2, "HEX", "REVERSE")
                cdEvent.RAC = extractData(FileData, 1, "HEX", "NO")
                cdEvent.CellId = extractData(FileData, 2, "HEX", "NO")
                cdEvent.SpecificEvent = extractData(FileData, 4, "HEX", "NO")
                TempData = extractData(FileData, 2, "HEX", "NO")
                ' An all-ones duration is treated as zero before conversion.
                If (TempData = "FFFF") Then : TempData = "0000" : End If
                TimeExtraction(Hour, Minutes, Seconds, TempData)
                ' The values are formatted in the order seconds, minutes, hour, using the
                ' variables TimeExtraction leaves behind.
                cdEvent.CallDuration = String.Format("0x{0}: {1}:{2}:{3}", TempData, Seconds, Minutes, Hour)
                TempData = extractData(FileData, 4, "HEX", "NO")
                TimeExtraction(Hour, Minutes, Seconds, TempData)
                cdEvent.Time = String.Format("0x{0}: {1}:{2}:{3}", TempData, Seconds, Minutes, Hour)

                cdEvent.UARFCN = extractData(FileData, 2, "HEX", "NO")
                cdEvent.RSSI = extractData(FileData, 1, "2s COMPLEMENT", "NO")
                cdEvent.TXPWR = extractData(FileData, 1, "2s COMPLEMENT", "NO")

                TempData = extractData(FileData, 12, "HEX", "NO")
                cdEvent.ActiveSet = TempData
                cdEvent.ServingCellUARFCN = extractData(FileData, 2, "HEX", "NO")
                cdEvent.ServingCellSCN = extractData(FileData, 2, "HEX", "NO")
                cdEvent.ServingCellRSSI = extractData(FileData, 1, "HEX", "NO")
                cdEvent.ServingCellECNO = extractData(FileData, 1, "HEX", "NO")
                cdEvent.ActiveCalls = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.ActiveAccessory = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.RRCause = extractData(FileData, 10, "HEX", "NO")

                TempData = extractData(FileData, 5, "HEX", "NO")
                cdEvent.RRTimestamp = String.Format("0x{0}", TempData)
                ' The fields read so far per record total 59 bytes. A larger SizeEachRecord has
                ' its extra bytes read and not stored, so 64 reads 5 bytes. A smaller one reads 4
                ' bytes, and exactly 59 reads nothing.
                If (CPBData.Header.SizeEachRecord > 59) Then
                    TempData = extractData(FileData, CPBData.Header.SizeEachRecord - 59, "HEX", "NO")
                ElseIf (CPBData.Header.SizeEachRecord < 59) Then
                    TempData = extractData(FileData, 4, "HEX", "NO")
                End If

                CPBData.LoggedEvents.Add(cdEvent)
            Next
        Catch ex As Exception
            ' Any exception ends the loop. Records added before the failure stay in LoggedEvents.
            Dim Message As String
            Message = String.Format("X= {1}{0}", "Û"c, MinCount)
        End Try
    End Sub



End Module
