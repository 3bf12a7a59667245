' Writes a plain-text report of one parsed log object beside its source file, then may open that
' report for the user. ShowData_LJ reads everything from tf through late binding. Header supplies
' the common fields and the counters, and LoggedEvents(i) supplies per-event objects whose ...Code
' members turn raw values into text. Two globals choose the layout: FileVersion picks which phone
' header fields appear, and CurrentFileIndex picks one of five body layouts, three of which loop
' over at most 100 events. The report uses the fixed file number 1, so it is closed before it goes
' to OpenFileForUser, and a Finally closes it on the failure path too.
Partial Module ModuleGeneral

    ''' <summary>
    ''' PathFile only supplies the report name: its last four characters are replaced by ".txt". tf
    ''' must expose Header, and for layouts 1, 4 and 5 it must also expose LoggedEvents indexed from
    ''' 1.
    ''' </summary>
    Public Sub ShowData_LJ(ByVal PathFile As String, ByRef tf As Object)

        ' Starts as an empty string so the error message in the Catch can include it even when the
        ' failure happens before the report name is built.
        Dim FileName As String = ""
        ' Number of events printed by layouts 1, 4 and 5, capped at 100 below. Layouts 2 and 3
        ' never read it.
        Dim LastIndex As Int16
        Dim Query As Object
        Dim Entry As Int16
        ' Holds the raw layer 1 channel and then its converted ARFCN in layout 1.
        Dim Channel As Integer

        'DFI-118 - Change DL Signal Strength from char to integer
        Dim hex As String
        ' Despite its name, it is reused in turn for the percentage, the signed dBm value and the
        ' bar count in layout 4.
        Dim dbm As Integer


        Try

            ' With 100 or fewer records, CurrentIndex gives the count, so CurrentIndex 37 prints
            ' 37 events. With NumMazRecords 250, only 100 are printed. A CurrentIndex of 0 makes
            ' every event loop run zero times.
            If tf.Header.NumMazRecords <= 100 Then
                LastIndex = tf.Header.CurrentIndex
            Else
                LastIndex = 100
            End If

            ' Cuts a four-character extension off the input name, so "C:\logs\drop.bin" becomes
            ' "C:\logs\drop.txt". A path shorter than four characters gives Mid a negative length,
            ' which raises an error that the Catch wraps.
            FileName = Mid(PathFile, 1, Len(PathFile) - 4) & ".txt"

            ' Output mode creates the file or overwrites it. Because file number 1 is fixed, it
            ' must not already be open elsewhere when this runs.
            FileOpen(1, FileName, OpenMode.Output)

            PrintLine(1, "##################################################################################")
            PrintLine(1, "#### Processing file : " & tf.fileName)
            PrintLine(1, "####  Format Version : " & tf.Header.FileVersion)
            PrintLine(1, "##################################################################################")

            ' Only format version 3 has a Prefix line. Every other version goes straight to the
            ' magic header.
            Select Case ModuleGlobalVariables.FileVersion
                Case 3
                    PrintLine(1, "")
                    PrintLine(1, "                    Prefix: " & tf.Header.Prefix)
            End Select

            PrintLine(1, "")
            PrintLine(1, "              Magic Header: " & tf.Header.MagicHeader)

            PrintLine(1, "")
            PrintLine(1, "        File Creation Date: " & tf.Header.CreationDate)

            PrintLine(1, "")
            PrintLine(1, "---------------------------------------------------------------")
            PrintLine(1, "")

            ' Versions 2 and 3 split the phone identity into five fields. Any other value,
            ' including 1, prints the single SoftwareVersion field instead.
            Select Case ModuleGlobalVariables.FileVersion

                Case 2, 3
                    PrintLine(1, "          Phone AP SW Version: " & tf.Header.AP_SoftwareVersion)
                    PrintLine(1, "")
                    PrintLine(1, "          Phone BP SW Version: " & tf.Header.BP_SoftwareVersion)
                    PrintLine(1, "")
                    PrintLine(1, "          Phone BP Flex Version: " & tf.Header.BP_FlexVersion)
                    PrintLine(1, "")
                    PrintLine(1, "          Phone Serial Number: " & tf.Header.SerialNumber)
                    PrintLine(1, "")
                    PrintLine(1, "          Phone HW Version: " & tf.Header.HWVersion)
                    PrintLine(1, "")

                Case Else
                    PrintLine(1, "          Phone SW Version: " & tf.Header.SoftwareVersion)
                    PrintLine(1, "")
            End Select


            PrintLine(1, "---------------------------------------------------------------")
            PrintLine(1, "")


            ' Picks the body layout. A value outside 1 to 5 matches no Case, so the report ends
            ' after the header block.
            Select Case ModuleGlobalVariables.CurrentFileIndex

                Case 1

                    PrintLine(1, "                   Version: " & tf.Header.GenericVersion)
                    PrintLine(1, "")

                    PrintLine(1, " Number Of Recorded Events: " & CStr(LastIndex))
                    PrintLine(1, "")

                    PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
                    PrintLine(1, "")

                    ' Runs from 1 through LastIndex inclusive, so LoggedEvents is treated as
                    ' 1-based here and in layouts 4 and 5.
                    For Entry = 1 To LastIndex

                        ' Query is late bound. If the event object lacks any member read below,
                        ' the error is raised at run time and ends up in the Catch.
                        Query = tf.LoggedEvents(Entry) '. This returns the binary fields

                        PrintLine(1, "")
                        PrintLine(1, "Current Index: " & CStr(Entry))
                        PrintLine(1, "")
                        ' GenericVersion is hex text converted to a number. Only the value 2 adds
                        ' the three epoch time lines, and every other version skips them. Layouts
                        ' 4 and 5 repeat the same test.
                        Select Case ModuleConversions.Hex2Dec(tf.Header.GenericVersion)
                            Case 2
                                PrintLine(1, "             EPOCH SECONDS: " & Query.DlSeconds)
                                PrintLine(1, "        EPOCH MILLISECONDS: " & Query.DlMilliseconds)
                                PrintLine(1, "                TIME STAMP: " & Query.DlTimeStamp)
                                PrintLine(1, "")
                        End Select
                        PrintLine(1, "             CALL DURATION: " & Query.CallDuration)
                        ' The numeric id is printed next to the text that CallDropEventCode
                        ' returns for that same id.
                        PrintLine(1, "                  EVENT ID: " & Query.CallDropEventId & " - " & Query.CallDropEventCode(Query.CallDropEventId))
                        PrintLine(1, "")
                        PrintLine(1, "                   CELL ID: " & Query.CellId)
                        PrintLine(1, "                       MCC: " & Query.MCC)
                        PrintLine(1, "                       MNC: " & Query.MNC)
                        PrintLine(1, "                       LAC: " & Query.LAC)
                        PrintLine(1, "")

                        ' The raw channel numbers fall into six disjoint ranges, so the order of
                        ' the ElseIf tests does not change which branch runs. Each branch prints
                        ' the raw number and then the converted ARFCN with its band name.
                        Channel = Query.L1ChannelNumber

                        ' Channel 50 maps to EGSM ARFCN 0.
                        If Channel = 50 Then

                            ' Only the raw value 50 reaches here, so the result is always ARFCN 0.
                            Channel = Query.L1ChannelNumber - 50
                            PrintLine(1, "           Layer 1 channel: " & Query.L1ChannelNumber & " (ARFCN = " & Channel & " EGSM)")


                        ElseIf Channel >= 51 And Channel <= 174 Then

                            ' Subtracts 50, so raw 51 gives ARFCN 1 and raw 174 gives ARFCN 124.
                            Channel = Query.L1ChannelNumber - 50
                            PrintLine(1, "           Layer 1 channel: " & Query.L1ChannelNumber & " (ARFCN = " & Channel & " GSM)")


                        ElseIf Channel >= 175 And Channel <= 548 Then

                            ' Adds 337, so raw 175 gives ARFCN 512 and raw 548 gives ARFCN 885.
                            Channel = Query.L1ChannelNumber + 337
                            PrintLine(1, "           Layer 1 channel: " & Query.L1ChannelNumber & " (ARFCN = " & Channel & " DCS1800)")


                        ElseIf Channel >= 1 And Channel <= 49 Then

                            ' Adds 974, so raw 1 gives ARFCN 975 and raw 49 gives ARFCN 1023.
                            Channel = Query.L1ChannelNumber + 974
                            PrintLine(1, "           Layer 1 channel: " & Query.L1ChannelNumber & " (ARFCN = " & Channel & " EGSM)")


                        ElseIf Channel >= 673 And Channel <= 971 Then

                            ' Subtracts 161, so raw 673 gives ARFCN 512 and raw 971 gives ARFCN
                            ' 810.
                            Channel = Query.L1ChannelNumber - 161
                            PrintLine(1, "           Layer 1 channel: " & Query.L1ChannelNumber & " (ARFCN = " & Channel & " PCS1900)")


                        ElseIf Channel >= 549 And Channel <= 672 Then

                            ' Subtracts 421, so raw 549 gives ARFCN 128 and raw 672 gives ARFCN
                            ' 251.
                            Channel = Query.L1ChannelNumber - 421
                            PrintLine(1, "           Layer 1 channel: " & Query.L1ChannelNumber & " (ARFCN = " & Channel & " GSM850)")
                        Else
                            ' Reached for 0, for negative values and for anything above 971. The
                            ' raw number is still printed.
                            PrintLine(1, "           Layer 1 channel: " & Query.L1ChannelNumber & " (ARFCN = Unknown)")
                        End If


                        PrintLine(1, "                      BSIC: " & Query.BSIC)
                        PrintLine(1, "")

                        PrintLine(1, "     MS MAX TX POWER: CCCH: " & Query.MaxTxPowerOnCCH & " dBm")
                        PrintLine(1, "           POWER LEVEL DCH: " & Query.PowerLevel & " dBm")
                        PrintLine(1, "      POWER LEVEL DCH BCCH: " & Query.PowerLevelBCCH & " dBm")
                        PrintLine(1, "")

                        ' The state and the other fields below are printed only through their
                        ' ...Code lookups, so the raw numbers do not appear in the report.
                        PrintLine(1, "       TD CHANST ISR STATE: " & Query.TdChanstIsrStateCode(Query.TdChanstIsrState))
                        PrintLine(1, "         L1C ISR SUB-STATE: " & Query.TdChanstIsrSubState)

                        PrintLine(1, "           TD CHANNEL MODE: " & Query.TdChannelModeCode(Query.TdChannelMode))
                        PrintLine(1, "       ESTABLISHMENT CAUSE: " & Query.TdL1EstablishmentCode(Query.EstablishmentCode))
                        PrintLine(1, "          RR RELEASE CAUSE: " & Query.TdL1RRCauseCode(Query.RRCause))


                        PrintLine(1, "")
                        PrintLine(1, "   LAST MEASUREMENT REPORT: " & Query.MeasurementReport)
                        PrintLine(1, "")

                    Next Entry


                Case 2

                    ' Layout 2 prints counters straight from the header. There is no per-event
                    ' loop, and LastIndex is ignored.
                    PrintLine(1, "             Count Version: " & tf.Header.GenericVersion)
                    PrintLine(1, "")

                    PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
                    PrintLine(1, "")

                    PrintLine(1, "     OPPROF_COUNT_MMINS_MO_INSERVICE_ATTEMPT: " & tf.Header.MOInserviceAttempts)
                    PrintLine(1, "    OPPROF_COUNT_MMINS_MO_OUTSERVICE_ATTEMPT: " & tf.Header.MOOutserviceAttempts)
                    PrintLine(1, "")

                    PrintLine(1, "               OPPROF_COUNT_MMINS_MO_CONNECT: " & tf.Header.MOConnects)
                    PrintLine(1, "               OPPROF_COUNT_MMINS_MT_ATTEMPT: " & tf.Header.MTAttempts)
                    PrintLine(1, "               OPPROF_COUNT_MMINS_MT_CONNECT: " & tf.Header.MTConnects)
                    PrintLine(1, "")

                    PrintLine(1, "     OPPROF_COUNT_MMINS_MO_ATTEMPTED_DROPPED: " & tf.Header.MOAttemptDropCount)
                    PrintLine(1, "     OPPROF_COUNT_MMINS_MT_ATTEMPTED_DROPPED: " & tf.Header.MTAttemptDropCount)
                    PrintLine(1, "")

                    PrintLine(1, "     OPPROF_COUNT_MMINS_MO_CONNECTED_DROPPED: " & tf.Header.MOConnectDropCount)
                    PrintLine(1, "     OPPROF_COUNT_MMINS_MT_CONNECTED_DROPPED: " & tf.Header.MTConnectDropCount)
                    PrintLine(1, "")

                    PrintLine(1, "          OPPROF_COUNT_MMINS_CALL_TYPE_VOICE: " & tf.Header.CallTypeVoice)
                    PrintLine(1, "   OPPROF_COUNT_MMINS_CALL_TYPE_CIRCUIT_DATA: " & tf.Header.CallTypeCircuitData)
                    PrintLine(1, "            OPPROF_COUNT_MMINS_CALL_TYPE_FAX: " & tf.Header.CallTypeFax)
                    PrintLine(1, "     OPPROF_COUNT_MMINS_CALL_TYPE_MULTIMEDIA: " & tf.Header.CallTypeMultimedia)
                    PrintLine(1, "    OPPROF_COUNT_MMINS_CALL_TYPE_PACKET_DATA: " & tf.Header.CallTypePacketData)
                    PrintLine(1, "           OPPROF_COUNT_MMINS_CALL_TYPE_GPRS: " & tf.Header.CallTypeGPRS)
                    PrintLine(1, "")

                Case 3


                    ' Layout 3 also reads only header fields: the uptime, the timer version and
                    ' the two durations.
                    PrintLine(1, "         Cumulative Uptime: " & tf.Header.CumulativeUptime)
                    PrintLine(1, "")

                    PrintLine(1, "             Timer Version: " & tf.Header.GenericVersion)
                    PrintLine(1, "")

                    PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
                    PrintLine(1, "")

                    PrintLine(1, "                         In Service Duration: " & tf.Header.CallDropInServiceTime)
                    PrintLine(1, "                     Out of Service Duration: " & tf.Header.CallDropOutServiceTime)
                    PrintLine(1, "")

                Case 4


                    PrintLine(1, "                   Version: " & tf.Header.GenericVersion)
                    PrintLine(1, "")

                    PrintLine(1, " Number Of Recorded Events: " & CStr(LastIndex))
                    PrintLine(1, "")

                    PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
                    PrintLine(1, "")

                    For Entry = 1 To LastIndex

                        Query = tf.LoggedEvents(Entry) '. This returns the binary fields

                        PrintLine(1, "")
                        PrintLine(1, "Current Index: " & CStr(Entry))
                        PrintLine(1, "")
                        Select Case ModuleConversions.Hex2Dec(tf.Header.GenericVersion)
                            Case 2
                                PrintLine(1, "             EPOCH SECONDS: " & Query.DlSeconds)
                                PrintLine(1, "        EPOCH MILLISECONDS: " & Query.DlMilliseconds)
                                PrintLine(1, "                TIME STAMP: " & Query.DlTimeStamp)
                                PrintLine(1, "")
                        End Select

                        ' Unlike layout 1, the event id is printed without a text lookup.
                        PrintLine(1, "                  EVENT ID: " & Query.CallDropEventId)
                        PrintLine(1, "          DL SIG REG STATE: " & Query.DlSigRegState & " - " & Query.DlSigRegStateCode(Query.DlSigRegState))


                        'DFI-118 - We should be reading DL Signal Strength (Dbm and Bars)

                        hex = Mid(Query.DlSigRegSignalStrength, 1, 2)
                        ' DlSigRegSignalStrength is hex text read in two-character pairs.
                        ' Characters 1 and 2 are the percentage, so "4B" prints 75 %.
                        dbm = hex2dec(hex)
                        PrintLine(1, "DL SIG REG SIGNAL STRENGTH: " & dbm & " %")

                        hex = Mid(Query.DlSigRegSignalStrength, 3, 2)
                        dbm = hex2dec(hex)
                        ' Characters 3 and 4 are a signed byte. "B5" converts to 181, which
                        ' becomes 181 - 256 = -75 dBm. Values up to 127 are kept as they are.
                        If dbm > 127 Then       'Two complement
                            dbm = dbm - 256
                        End If
                        PrintLine(1, "                          : " & dbm & " dBm")

                        hex = Mid(Query.DlSigRegSignalStrength, 5, 2)
                        dbm = hex2dec(hex)
                        ' Characters 5 and 6 are the bar count, with the singular "Bar" used only
                        ' when the count is exactly 1.
                        If dbm = 1 Then
                            PrintLine(1, "                          : " & dbm & " Bar")
                        Else
                            PrintLine(1, "                          : " & dbm & " Bars")
                        End If


                        PrintLine(1, "")
                        PrintLine(1, "                   CELL ID: " & Query.DlSigRegCellIdT)
                        PrintLine(1, "                       MCC: " & Query.MCC)
                        PrintLine(1, "                       MNC: " & Query.MNC)
                        PrintLine(1, "                       LAC: " & Query.LAC)
                        PrintLine(1, "")

                        PrintLine(1, "          DL SIG CALL ID T: " & Query.DlSigCallIdT)

                        PrintLine(1, "          DL SIG CALL TYPE: " & Query.DlSigCallType & " - " & Query.DlSigCallTypeCode(Query.DlSigCallType))

                        PrintLine(1, "")

                        ' The state is shown in its Dec2Hex form, while the text lookup uses the
                        ' raw value.
                        PrintLine(1, "        DL CC GSM SM STATE: " & ModuleConversions.Dec2Hex(Query.DlCcGsmSmState, 1) & " - " & Query.DlCcGsmSmStateCode(Query.DlCcGsmSmState))


                        PrintLine(1, "    DL SIG CALL DROP CAUSE: " & Query.dlSigCallDropCause & " - " & Query.dlSigCallDropCauseCode(Query.dlSigCallDropCause))

                        PrintLine(1, "            CALL DIRECTION: " & Query.DlCallDirectionCode(Query.DlCallDirection))
                        PrintLine(1, "")

                        PrintLine(1, "         CONNECTION STATUS: " & Query.DlConnectionStatusCode(Query.DlConnectionStatus))
                        PrintLine(1, "            EMERGENCY CALL: " & Query.DlEmergencyCallCode(Query.DlEmergencyCall))
                        PrintLine(1, "")

                        PrintLine(1, "             CALL DURATION: " & Query.CallDuration)
                        PrintLine(1, "")

                    Next Entry

                Case 5

                    PrintLine(1, "                   Version: " & tf.Header.GenericVersion)
                    PrintLine(1, "")

                    PrintLine(1, " Number Of Recorded Events: " & CStr(LastIndex))
                    PrintLine(1, "")

                    PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
                    PrintLine(1, "")

                    For Entry = 1 To LastIndex

                        Query = tf.LoggedEvents(Entry) '. This returns the binary fields

                        PrintLine(1, "")
                        PrintLine(1, "Current Index: " & CStr(Entry))
                        PrintLine(1, "")

                        Select Case ModuleConversions.Hex2Dec(tf.Header.GenericVersion)
                            Case 2
                                PrintLine(1, "             EPOCH SECONDS: " & Query.DlSeconds)
                                PrintLine(1, "        EPOCH MILLISECONDS: " & Query.DlMilliseconds)
                                PrintLine(1, "                TIME STAMP: " & Query.DlTimeStamp)
                                PrintLine(1, "")
                        End Select


                        ' These fields are printed after a literal "0x", so they are expected to
                        ' be hex text already. The range in the label is only text and is not
                        ' checked.
                        PrintLine(1, "   CALL PERFORMANCE NUMBER: 0x" & Query.CallPerformanceVersion & " - Range of values: 0xA000 to 0xFFFF")
                        PrintLine(1, "        CALL DROP EVENT ID: 0x" & Query.CellId)
                        PrintLine(1, "")

                        PrintLine(1, "                       MCC: " & Query.MCC)
                        PrintLine(1, "                       MNC: " & Query.MNC)
                        PrintLine(1, "                       LAC: " & Query.LAC)
                        PrintLine(1, "")
                        PrintLine(1, "                       RAC: " & Query.RAC)
                        PrintLine(1, "")
                        PrintLine(1, "       EVENT SPECIFIC INFO: 0x" & Query.SpecificEvent)
                        PrintLine(1, "")
                        PrintLine(1, "             CALL DURATION: " & Query.CallDuration)
                        PrintLine(1, "")
                        PrintLine(1, "                      TIME: " & Query.Time)
                        PrintLine(1, "")

                        PrintLine(1, "     ---------------------------------------------------------------")
                        PrintLine(1, "     DCH STATE INFORMATION:")
                        PrintLine(1, "")
                        PrintLine(1, "                    UARFCN: " & Query.UARFCN)
                        PrintLine(1, "                      RSSI: " & Query.RSSI)
                        PrintLine(1, "                     TXPWR: " & Query.TXPWR)
                        PrintLine(1, "     ---------------------------------------------------------------")
                        PrintLine(1, "")

                        PrintLine(1, "     ---------------------------------------------------------------")
                        PrintLine(1, "     ACTIVE SET INFORMATION: 0x" & Query.ActiveSet)
                        PrintLine(1, "")
                        ' ActiveSet is hex text holding three eight-character groups starting at
                        ' characters 1, 9 and 17. Each group is four characters of scrambling
                        ' code, then two of ECNO, then two of DPCH_SIR. The pieces are printed as
                        ' raw hex, not converted.
                        PrintLine(1, "     SCRAMBLING CODE NUMBER: " & Mid(Query.ActiveSet, 1, 4))
                        PrintLine(1, "                       ECNO: " & Mid(Query.ActiveSet, 5, 2))
                        PrintLine(1, "                   DPCH_SIR: " & Mid(Query.ActiveSet, 7, 2))

                        PrintLine(1, "")
                        PrintLine(1, "     SCRAMBLING CODE NUMBER: " & Mid(Query.ActiveSet, 9, 4))
                        PrintLine(1, "                       ECNO: " & Mid(Query.ActiveSet, 13, 2))
                        PrintLine(1, "                   DPCH_SIR: " & Mid(Query.ActiveSet, 15, 2))

                        PrintLine(1, "")
                        ' If ActiveSet is shorter than 24 characters, Mid returns short or empty
                        ' pieces here rather than failing.
                        PrintLine(1, "     SCRAMBLING CODE NUMBER: " & Mid(Query.ActiveSet, 17, 4))
                        PrintLine(1, "                       ECNO: " & Mid(Query.ActiveSet, 21, 2))
                        PrintLine(1, "                   DPCH_SIR: " & Mid(Query.ActiveSet, 23, 2))

                        PrintLine(1, "     ---------------------------------------------------------------")

                        PrintLine(1, "")
                        PrintLine(1, "          SERVING CELL SCN:: " & Query.ServingCellSCN)
                        PrintLine(1, "")
                        PrintLine(1, "          SERVING CELL RSSI: " & Query.ServingCellRSSI)
                        PrintLine(1, "")
                        PrintLine(1, "          SERVING CELL ECNO: " & Query.ServingCellECNO)
                        PrintLine(1, "")
                        PrintLine(1, "        SERVING CELL UARFCN: " & Query.ServingCellUARFCN)
                        PrintLine(1, "")

                        ' Both values are printed only as the text their lookup members return.
                        PrintLine(1, "       CURRENT ACTIVE CALLS: " & Query.TdActiveCallsCauseCode(Query.ActiveCalls))
                        PrintLine(1, "")
                        PrintLine(1, "    ACTIVE ACCESSORY BITMAP: " & Query.TdActiveAccessoryCauseCode(Query.ActiveAccessory))

                        PrintLine(1, "")
                        PrintLine(1, "           RRC EVENT BUFFER: 0x" & Query.RRCause)
                        PrintLine(1, "")
                        PrintLine(1, "RRC EVENT BUFFER TIMESTAMPS: " & Query.RRTimestamp)
                        PrintLine(1, "")
                    Next Entry

            End Select


            ' Closed before the user is shown the file, so everything written is on disk by the
            ' time it is opened.
            FileClose(1)

            ' The report is opened only when the ShowUserFile global is set. Otherwise it is just
            ' left on disk.
            If ModuleGlobalVariables.ShowUserFile Then
                OpenFileForUser(FileName)
            End If

        Catch ex As Exception
            ' Placeholder {0} is a fixed separator character, and {1} to {3} are the input path,
            ' tf in its string form and the report name (empty if the failure came before it was
            ' built).
            Dim msg As String = String.Format("PathFile= {1}{0}tf= {2}{0}tempFile= {3}", "Û"c, PathFile, tf, FileName)
            ' The original exception is kept as the inner exception, so the caller sees both the
            ' context and the root cause.
            Throw New ApplicationException(msg, ex)

        Finally
            ' Runs on both paths. After a failure it is what releases file number 1 so that a
            ' later call can open it again.
            FileClose(1)
        End Try

    End Sub

End Module
