' Parses three kinds of call-performance buffer data (a block of call counters, a block of timers,
' and a log of call-drop events), writing the results as numbers or display text into
' CPBData.Header and, for the event log, CPBData.LoggedEvents. Each routine reads fields one after
' another from FileData through extractData, so the order of the calls fixes the expected layout.
' Hex2Dec turns the hex fields into numbers for display. Each routine wraps its work in a Try
' block whose Catch ignores the error, so a failure stops parsing and keeps the fields already
' set.
Partial Module ModuleGeneral


    Public Sub ParceCountingFile_LJ(ByRef CPBData As Object, ByRef cdEvent As Object, ByRef FileData As String)
        Try
            ' The version field comes first, followed by fifteen counters of width 4 that are read
            ' as integers in the order below.
            CPBData.Header.GenericVersion = extractData(FileData, 4)

            CPBData.Header.MOInserviceAttempts = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MOOutserviceAttempts = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MOConnects = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MTAttempts = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MTConnects = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MOAttemptDropCount = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MTAttemptDropCount = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MOConnectDropCount = extractData(FileData, 4, "INTEGER")

            CPBData.Header.MTConnectDropCount = extractData(FileData, 4, "INTEGER")

            CPBData.Header.CallTypeVoice = extractData(FileData, 4, "INTEGER")

            CPBData.Header.CallTypeCircuitData = extractData(FileData, 4, "INTEGER")

            CPBData.Header.CallTypeFax = extractData(FileData, 4, "INTEGER")

            CPBData.Header.CallTypeMultimedia = extractData(FileData, 4, "INTEGER")

            CPBData.Header.CallTypePacketData = extractData(FileData, 4, "INTEGER")

            CPBData.Header.CallTypeGPRS = extractData(FileData, 4, "INTEGER")


        Catch ex As Exception
            Dim ardef As String = ""
        End Try
    End Sub

    Public Sub ParceTimerFile_LJ(ByRef CPBData As Object, ByRef cdEvent As Object, ByRef FileData As String)
        Dim WholeHours As Long
        Dim Duration As TimeSpan
        Dim FieldValue As String
        Try

            FieldValue = extractData(FileData, 4)
            ' The raw hex is kept next to its decimal value, so the text shows both forms.
            CPBData.Header.CumulativeUptime = String.Format("{0}x(Byte Swapped): {1} Seconds", FieldValue, Hex2Dec(FieldValue))


            CPBData.Header.GenericVersion = extractData(FileData, 4)

            FieldValue = extractData(FileData, 4, "INTEGER")
            ' The integer text is turned into a number when passed to FromSeconds.
            Duration = TimeSpan.FromSeconds(FieldValue)
            ' TimeSpan.Hours only runs from 0 to 23, so whole days are turned into hours. For
            ' example, 90061 seconds is 1 day, 1 hour, 1 minute and 1 second, which is shown as
            ' "25:1:1".
            WholeHours = (Duration.Days * 24) + Duration.Hours

            CPBData.Header.CallDropInServiceTime = String.Format("{0}:{1}:{2}", WholeHours, Duration.Minutes, Duration.Seconds)


            FieldValue = extractData(FileData, 4, "INTEGER")
            Duration = TimeSpan.FromSeconds(FieldValue)
            WholeHours = (Duration.Days * 24) + Duration.Hours

            CPBData.Header.CallDropOutServiceTime = String.Format("{0}:{1}:{2}", WholeHours, Duration.Minutes, Duration.Seconds)

        Catch ex As Exception

            Dim ardef As String = ""
        End Try
    End Sub


    Public Sub ParceGenericFile_LJ(ByRef CPBData As Object, ByRef cdEvent As Object, ByRef FileData As String)
        Dim ToIndex As Integer
        Dim FromIndex As Short

        Dim StartDate As DateTime

        Dim byteSwapped As String
        Dim EventMillisecondsString As String
        Dim EventSecondsString As String
        Dim EventTimespan As TimeSpan
        Dim MCC As String
        Dim MNC As String
        Dim EventMinutesI As Integer
        Dim EventHoursI As Integer
        Dim EventSecondsI As Integer

        Try
            CPBData.Header.GenericVersion = extractData(FileData, 4)
            ' NumMazRecords and CurrentIndex together decide how many event records follow the
            ' header.
            CPBData.Header.NumMazRecords = extractData(FileData, 4, "INTEGER")
            CPBData.Header.SizeEachRecord = extractData(FileData, 4, "INTEGER")
            CPBData.Header.CurrentIndex = extractData(FileData, 4, "INTEGER")
            ' If at most 100 records exist, only CurrentIndex entries are read. For example, with
            ' NumMazRecords 50 and CurrentIndex 12, the loop reads 12 records. Above 100, exactly
            ' 100 are read whatever CurrentIndex says.
            If CPBData.Header.NumMazRecords <= 100 Then
                ToIndex = CPBData.Header.CurrentIndex
            Else
                ToIndex = 100
            End If

            For FromIndex = 1 To ToIndex
                ' A fresh object is made for each record, so every list entry is separate. Because
                ' cdEvent is ByRef, the caller ends up holding the last record.
                cdEvent = New ClassLJ_MMinsDataV1
                ' Only version 2 and later records begin with the seconds and milliseconds
                ' timestamp block.
                If Hex2Dec(CPBData.Header.GenericVersion) >= 2 Then
                    StartDate = #1/1/1970#
                    EventSecondsString = extractData(FileData, 4, "HEX")
                    byteSwapped = extractData(FileData, 4, "HEX")
                    ' Seconds and milliseconds since 1/1/1970. For example, 10 s and 250 ms
                    ' give 10250 ms, shown as "January 1, 1970 00:00:10.250" (HH is a 24-hour
                    ' clock).
                    EventTimespan = TimeSpan.FromMilliseconds((Hex2Dec(EventSecondsString) * 1000) + (Hex2Dec(byteSwapped)))
                    cdEvent.DlSeconds = String.Format("{0}x(Byte Swapped): {1} Seconds", EventSecondsString, Hex2Dec(EventSecondsString))

                    cdEvent.DlMilliseconds = String.Format("{0}x(Byte Swapped): {1} Milliseconds", byteSwapped, Hex2Dec(byteSwapped))

                    cdEvent.DlTimeStamp = String.Format("{0:MMMM d, yyyy HH:mm:ss.fff}", StartDate.Add(EventTimespan))
                End If

                byteSwapped = extractData(FileData, 2, "INTEGER", "NO")
                cdEvent.CallDropEventId = byteSwapped

                byteSwapped = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.DlSigRegState = byteSwapped
                byteSwapped = extractData(FileData, 3, "HEX", "NO")
                cdEvent.DlSigRegSignalStrength = byteSwapped

                byteSwapped = extractData(FileData, 2, "HEX", "REVERSE")
                cdEvent.DlSigRegCellIdT = byteSwapped

                EventSecondsString = extractData(FileData, 4, "HEX", "NO")
                byteSwapped = extractData(FileData, 2, "HEX", "NO")
                ' The first two characters are swapped and everything from the fourth character on
                ' is kept. For example, "1234" becomes "214".
                byteSwapped = Mid(byteSwapped, 2, 1) & Mid(byteSwapped, 1, 1) & Mid(byteSwapped, 4)   'hard coded byte-swap

                cdEvent.MCC = byteSwapped

                byteSwapped = extractData(FileData, 1, "HEX", "NO")


                ' The two values are compared as text, not as numbers. For example, "F5" gives
                ' "&HF5", which is greater than "&HF0", so the result is "05". "21" is not
                ' greater, so it becomes "120".
                If ("&H" & byteSwapped) > "&HF0" Then
                    byteSwapped = "0" & Mid(byteSwapped, 2)
                Else
                    byteSwapped = Mid(byteSwapped, 2, 1) & Mid(byteSwapped, 1, 1) & "0"
                End If
                cdEvent.MNC = byteSwapped
                cdEvent.LAC = extractData(FileData, 2, "HEX", "REVERSE")

                byteSwapped = extractData(FileData, 2, "HEX", "REVERSE")
                cdEvent.DlSigCallIdT = byteSwapped
                byteSwapped = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.DlSigCallType = byteSwapped

                byteSwapped = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.DlCcGsmSmState = byteSwapped

                byteSwapped = extractData(FileData, 4, "HEX", "REVERSE")
                cdEvent.dlSigCallDropCause = byteSwapped

                byteSwapped = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.DlCallDirection = byteSwapped

                byteSwapped = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.DlConnectionStatus = byteSwapped

                byteSwapped = extractData(FileData, 1, "INTEGER", "NO")
                cdEvent.DlEmergencyCall = byteSwapped

                EventSecondsString = extractData(FileData, 4, "HEX", "NO")
                ' An all-F duration is treated as zero.
                If EventSecondsString = "FFFFFFFF" Then
                    EventSecondsString = "00000000"
                End If
                TimeExtraction(EventSecondsI, EventMinutesI, EventHoursI, EventSecondsString)
                ' The duration is shown as hours:minutes:seconds without padding, for example
                ' "1:5:3".
                cdEvent.CallDuration = String.Format("{0}:{1}:{2}", EventHoursI, EventMinutesI, EventSecondsI)

                ' Records are added in the order they appear in FileData.
                CPBData.LoggedEvents.Add(cdEvent)

            Next

        Catch ex As Exception

            Dim ardef As String = ""
        End Try
    End Sub
End Module
