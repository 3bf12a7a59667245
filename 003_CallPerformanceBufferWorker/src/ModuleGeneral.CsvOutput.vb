Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Partial Module ModuleGeneral

    Public Sub printCsvHeader(ByRef outFile As String)
        Try
            Dim debugMsg
            FileOpen(1, outFile, OpenMode.Output)

            debugMsg = "MagicHdr"
            debugMsg = debugMsg & ",SW Ver"
            ' Version 3 files carry four extra leading columns. Other versions go straight to the
            ' event pairs.
            Select Case FileVersion
                Case 3
                    debugMsg = debugMsg & ",HW Ver"
                    debugMsg = debugMsg & ",Serial #"
                    debugMsg = debugMsg & ",LT Dur Start"
                    debugMsg = debugMsg & ",LT Dur End"
                Case Else

            End Select
            ' Emits 32 ID/count pairs, which is 64 columns.
            For indx As Short = 1 To 32
                debugMsg = debugMsg & ",LoggedEventID_" & indx
                debugMsg = debugMsg & ",LoggedEventCnt_ " & indx
            Next indx
            debugMsg = debugMsg & ",CurrentIndex"
            debugMsg = debugMsg & ",TotalDroppedCalls"
            debugMsg = debugMsg & ",MOAttempts"
            debugMsg = debugMsg & ",MTAttempts"
            debugMsg = debugMsg & ",MOConnects"
            debugMsg = debugMsg & ",MTConnects"
            debugMsg = debugMsg & ",CallDropEventID"
            debugMsg = debugMsg & ",MCC"
            debugMsg = debugMsg & ",MNC"
            debugMsg = debugMsg & ",LAC"
            debugMsg = debugMsg & ",Date"

            debugMsg = debugMsg & ",CallDuration"
            debugMsg = debugMsg & ",L1 Channel Number"
            debugMsg = debugMsg & ",BSIC"

            debugMsg = debugMsg & ",Power Level"
            debugMsg = debugMsg & ",Max Tx Power On CCB"

            debugMsg = debugMsg & ",TD CHANST ISR STATE"
            debugMsg = debugMsg & ",TD L1 DATA DEDICATED STATE"
            debugMsg = debugMsg & ",TD CHANNEL MODE"
            debugMsg = debugMsg & ",CELL ID"
            debugMsg = debugMsg & ",DL SIG REG STATE"
            debugMsg = debugMsg & ",DL SIG REG SIGNAL STRENGTH"
            debugMsg = debugMsg & ",DL SIG REG CELL ID T"
            debugMsg = debugMsg & ",TD REFERENCE TRANSATION ID"
            debugMsg = debugMsg & ",DL SIG CALL TYPE"
            debugMsg = debugMsg & ",DL CC GSM SM STATE"
            debugMsg = debugMsg & ",DL SIG CALL DROP CAUSE"

            PrintLine(1, debugMsg)
        Catch ex As Exception
            Dim errString As String
            errString = ""
        Finally
            ' Channel 1 is closed on every path, including after a failed write.
            FileClose(1)
        End Try
    End Sub
    ''' <summary>
    ''' Appends the rows of one parsed P2K file to the CSV that printCsvHeader wrote, in its column
    ''' order: one row per logged event, each starting with the file's header values. A file
    ''' without events gives one row of header values only.
    ''' </summary>
    Public Sub PutInCsvFile(ByRef FileData As Object, ByRef OutFile As String)
        Call PutRowsInCsvFile(FileData, OutFile, False)
    End Sub
    ''' <summary>
    ''' Same as PutInCsvFile for an LJ or Android file, under the same header. Its events hold the
    ''' id, area and duration themselves, and the time as DlTimeStamp.
    ''' </summary>
    Public Sub PutInCsvFile_LJ(ByRef FileData As Object, ByRef OutFile As String)
        Call PutRowsInCsvFile(FileData, OutFile, True)
    End Sub
    Private Sub PutRowsInCsvFile(ByVal FileData As Object, ByVal OutFile As String, ByVal IsLJ As Boolean)
        Try
            Dim hdrMsg As String
            Dim debugMsg As String
            Dim counter As Object
            Dim e As Object
            hdrMsg = CsvValue(FileData.Header, "MagicHeader") & "," & CsvValue(FileData.Header, "SoftwareVersion")
            ' Same rule as printCsvHeader, so the rows keep its columns.
            Select Case FileVersion
                Case 3
                    For Each field As String In New String() {"HWVersion", "SerialNumber", "LifetimeDurationStart", "LifetimeDurationEnd"}
                        hdrMsg = hdrMsg & "," & CsvValue(FileData.Header, field)
                    Next
            End Select
            For indx As Short = 1 To 32
                counter = Nothing
                If indx <= FileData.Header.LoggedEventCounts.Count Then counter = FileData.Header.LoggedEventCounts(indx)
                hdrMsg = hdrMsg & "," & CsvValue(counter, "CallDropEventId") & "," & CsvValue(counter, "RunningCount")
            Next indx
            For Each field As String In New String() {"CurrentIndex", "TotalDroppedCalls", "MOAttempts", "MTAttempts", "MOConnects", "MTConnects"}
                hdrMsg = hdrMsg & "," & CsvValue(FileData.Header, field)
            Next
            ' printCsvHeader wrote and closed the header, so each file adds to its end.
            FileOpen(1, OutFile, OpenMode.Append)
            If FileData.LoggedEvents.Count = 0 Then PrintLine(1, hdrMsg)
            For Each e In FileData.LoggedEvents
                debugMsg = hdrMsg
                For Each field As String In New String() {"CallDropEventId", "MCC", "MNC", "LAC", If(IsLJ, "DlTimeStamp", "SecsSince1970"), "CallDuration"}
                    debugMsg = debugMsg & "," & CsvValue(If(IsLJ, e, e.eventHeader), field)
                Next
                For Each field As String In New String() {"L1ChannelNumber", "BSIC", "PowerLevel", "MaxTxPowerOnCCH", "TdChanstIsrState", "TdL1DataDedicatedState", "TdChannelMode", "CellId", "DlSigRegState", "DlSigRegSignalStrength", "DlSigRegCellIdT", "TdReferenceTransationId", "DlSigCallType", "DlCcGsmSmState", "DlSigCallDropCause"}
                    debugMsg = debugMsg & "," & CsvValue(e, field)
                Next
                PrintLine(1, debugMsg)
            Next
        Catch ex As Exception
            Dim errString As String
            errString = ""
        Finally
            FileClose(1)
        End Try
    End Sub
    ''' <summary>
    ''' One CSV cell: the named field of a parsed record, with commas blanked. A field that the
    ''' record's layout lacks gives an empty cell.
    ''' </summary>
    Private Function CsvValue(ByVal Record As Object, ByVal Field As String) As String
        Try
            CsvValue = Replace(CStr(CallByName(Record, Field, CallType.Get)), ",", " ")
        Catch ex As Exception
            CsvValue = ""
        End Try
    End Function
    ''' <summary>
    ''' Opens a finished report (.txt or .csv) in the program the system has for its type. Where
    ''' there is none the report stays on disk unopened.
    ''' </summary>
    Public Sub OpenFileForUser(ByVal FileName As String)
        Try
            System.Diagnostics.Process.Start(Replace(FileName, "\", IO.Path.DirectorySeparatorChar))
        Catch ex As Exception
            Dim errString As String
            errString = ""
        End Try
    End Sub
    Function GetTokenValue(ByVal cString As String, ByVal field As String, Optional ByVal Delimiter As String = "|", Optional ByVal DefaultReturn As String = "", Optional ByVal Equals As String = "=") As String
        Dim a As Integer, b As Integer
        Dim Tokens() As String
        Dim Temp() As String
        GetTokenValue = ""
        Try
            ' Dropping one leading delimiter stops an empty first token from being scanned.
            If Left(cString, 1) = Delimiter Then
                cString = Mid(cString, 2)
            End If
            Temp = Split(cString, Delimiter)

            For a = 0 To UBound(Temp)
                Tokens = Split(Temp(a), Equals)

                ' Keys compare case-insensitively, with surrounding spaces ignored.
                If Trim(UCase(Tokens(0))) = Trim(UCase(field)) Then

                    ' Pieces after the first separator are rejoined, so for "Path=a=b" the value
                    ' of Path is "a=b".
                    For b = 1 To UBound(Tokens)
                        If b = 1 Then
                            GetTokenValue = GetTokenValue & Trim(Tokens(b))
                        Else
                            GetTokenValue = GetTokenValue & "=" & Trim(Tokens(b))
                        End If
                    Next b

                    ' A matching key returns at once, so the first match wins, and an empty value
                    ' such as "Mode=" yields "" rather than DefaultReturn.
                    Exit Function
                End If

            Next a


            ' Reached only when no key matched.
            If GetTokenValue = "" Then
                GetTokenValue = DefaultReturn
            End If
        Catch ex As Exception
            GetTokenValue = DefaultReturn
        End Try
    End Function

End Module
