' Writes a readable text report for one parsed call-drop log object, and can then pass it to a
' viewer. The report is written through VB file number 1 to a file beside the input path. It
' prints, in order: a banner, header fields, the used slots of the drop-counter table, call
' totals, and then one block per logged event. The late-bound tf must expose fileName, getVersion,
' Header and LoggedEvents. Which lines appear depends on the format version and, for each event,
' on its isType string, while the module-level FileVersion and ShowUserFile values also steer the
' output.
Imports System.IO

Partial Module ModuleGeneral
    ''' <summary>
    ''' tf is declared Object, so every member access below is late-bound and is resolved only at
    ''' run time. A member the object lacks raises an exception, which the Catch wraps. tf is never
    ''' reassigned here, so ByRef has no effect.
    ''' </summary>
    Public Sub ShowData(ByVal PathFile As String, ByRef tf As Object)
        ' This is set before Try so that the Catch can report it even when the failure comes
        ' before the report name is built.
        Dim tempFile As String = ""


        Try


            Dim e As Object
            ' This stays Nothing until the counter loop runs. After the loop it holds the slot-32
            ' counter, which the event section reuses only to look up drop-reason text.
            Dim logEvntCounter As ClassLoggedEventCounter = Nothing
            ' This replaces the last four characters of the input path with ".txt", so
            ' "C:\logs\call.bin" becomes "C:\logs\call.txt". With a path under four characters,
            ' the length passed to Mid is negative and Mid throws, which lands in the Catch.
            tempFile = Mid(PathFile, 1, Len(PathFile) - 4) & ".txt"
            ' Output mode creates the file or empties an existing one, so each run rewrites the
            ' whole report. The file number is fixed at 1, so that number must not already be open
            ' when this runs.
            FileOpen(1, tempFile, OpenMode.Output)

            PrintLine(1, "##################################################################################")
            PrintLine(1, "#### Processing file : " & tf.fileName)
            PrintLine(1, "####  Format Version : " & tf.getVersion)
            PrintLine(1, "##################################################################################")
            PrintLine(1, "")
            PrintLine(1, "Phone SW Version: " & tf.Header.SoftwareVersion)

            ' The hardware and lifetime lines are chosen by the module-level FileVersion, not by
            ' the tf.getVersion used in later sections. Versions other than 3, 4 or 5 skip these
            ' lines.
            Select Case FileVersion
                Case 3, 4, 5
                    PrintLine(1, "Phone HW Version: " & tf.Header.HWVersion)
                    PrintLine(1, "Phone Serial Number: " & tf.Header.SerialNumber)
                    PrintLine(1, "Phone Lifetime Duration Start: " & tf.Header.LifetimeDurationStart)
                    PrintLine(1, "Phone Lifetime Duration End: " & tf.Header.LifetimeDurationEnd)
            End Select

            PrintLine(1, "")

            ' The counter table is read from slot 1 to slot 32. An id of FFFF (65535, as the 2-byte
            ' id is read unsigned) marks an unused slot, which is left out of the report.
            Dim index As Short = 1
            While index <= 32
                logEvntCounter = tf.Header.LoggedEventCounts(index)
                If logEvntCounter.CallDropEventId <> &HFFFF Then
                    PrintLine(1, "---------------------------------------------------------------")
                    ' The id is shown both as a number and as the text that CallDropEventCode
                    ' returns for it.
                    PrintLine(1, "Drop Reason: " & CStr(logEvntCounter.CallDropEventId) & " - " & logEvntCounter.CallDropEventCode(logEvntCounter.CallDropEventId))
                    PrintLine(1, "      Count: " & CStr(logEvntCounter.RunningCount))
                    PrintLine(1, "")
                End If
                index = index + 1
            End While

            PrintLine(1, "---------------------------------------------------------------")
            PrintLine(1, "")
            PrintLine(1, "Current Index: " & tf.Header.CurrentIndex)
            PrintLine(1, "")

            ' Formats 2 and 3 carry only the four attempt and connect totals. Formats 4 and 5 add
            ' drop counts, service times, uptimes, the call-type table and the record maximum. Any
            ' other version prints none of this block.
            Select Case tf.getVersion
                Case 2, 3
                    PrintLine(1, "      MO Calls Attemped: " & tf.Header.MOAttempts)
                    PrintLine(1, "      MT Calls Attemped: " & tf.Header.MTAttempts)
                    PrintLine(1, "     MO Calls Connected: " & tf.Header.MOConnects)
                    PrintLine(1, "     MT Calls Connected: " & tf.Header.MTConnects)
                    PrintLine(1, "")
                Case 4, 5
                    PrintLine(1, "      MO Attemped Calls: " & tf.Header.MOAttempts)
                    PrintLine(1, "    MO Attemped Dropped: " & tf.Header.MOAttemptDropCount)
                    PrintLine(1, "")
                    PrintLine(1, "     MO Connected Calls: " & tf.Header.MOConnects)
                    PrintLine(1, "   MO Connected Dropped: " & tf.Header.MOConnectDropCount)
                    PrintLine(1, "")
                    PrintLine(1, "  MO Attemped Inservice: " & tf.Header.MOAttemptInserviceCount)
                    PrintLine(1, " MO Attemped Outservice: " & tf.Header.MOAttemptOutserviceCount)
                    PrintLine(1, "")
                    PrintLine(1, "      MT Attemped Calls: " & tf.Header.MTAttempts)
                    PrintLine(1, "    MT Attemped Dropped: " & tf.Header.MTAttemptDropCount)
                    PrintLine(1, "")
                    PrintLine(1, "     MT Connected Calls: " & tf.Header.MTConnects)
                    PrintLine(1, "   MT Connected Dropped: " & tf.Header.MTConnectDropCount)
                    PrintLine(1, "")
                    PrintLine(1, " Call Drop In-Service Time: " & tf.Header.CallDropInServiceTime)
                    PrintLine(1, "Call Drop Out-Service Time: " & tf.Header.CallDropOutServiceTime)
                    PrintLine(1, "")
                    PrintLine(1, "            Initial Uptime: " & tf.Header.InitialUptime)
                    PrintLine(1, "             Latest Uptime: " & tf.Header.LatestUptime)
                    PrintLine(1, "")
                    PrintLine(1, " Call Drop Call-Type Table(HEX): " & tf.Header.CallDropCallType)
                    PrintLine(1, "                    Max Records: " & tf.Header.RecordMax)
                    PrintLine(1, "")

            End Select

            PrintLine(1, "******************************************** LOGGED EVENTS ******************************")

            ' Events are read from index 1 through Count, so the collection is treated as 1-based.
            ' With zero events the body never runs, and the report ends after the banner above.
            For i As Short = 1 To tf.LoggedEvents.Count

                e = tf.LoggedEvents(i)
                PrintLine(1, "Logged Event " & CStr(i))
                ' The drop-reason text comes from the counter object left by the last pass of the
                ' counter loop, not from the event itself, so this line relies on that loop having
                ' run.
                PrintLine(1, "Call Drop Event ID: " & e.eventHeader.CallDropEventId & " - " & logEvntCounter.CallDropEventCode(e.eventHeader.CallDropEventId))

                PrintLine(1, "                          MCC: " & e.eventHeader.MCC)
                PrintLine(1, "                          MNC: " & e.eventHeader.MNC)
                PrintLine(1, "                          LAC: " & e.eventHeader.LAC)
                PrintLine(1, "                         Date: " & e.eventHeader.SecsSince1970)

                ' Only versions 2 to 5 carry a call duration; any other version leaves this line
                ' out.
                Select Case tf.getVersion
                    Case 2, 3, 4, 5
                        PrintLine(1, "               Call Duration: " & e.eventHeader.CallDuration)
                End Select

                PrintLine(1, "")
                ' isType both titles this section and picks the branch below. A value other than
                ' "Layer1Data" or "MMinsData" gets this title and no fields.
                PrintLine(1, e.isType & " Specific Information:")
                PrintLine(1, "")

                Select Case e.isType
                    Case "Layer1Data"
                        PrintLine(1, "            L1 Channel Number: " & e.L1ChannelNumber)
                        PrintLine(1, "                         BSIC: " & e.BSIC)
                        PrintLine(1, "                  Power Level: " & e.PowerLevel & " dBm")
                        ' Versions 4 and 5 print the same five fields as versions 2 and 3, then
                        ' add the establishment code, measurement report and RR cause. Other
                        ' versions print only the three lines above.
                        Select Case tf.getVersion
                            Case 2, 3
                                PrintLine(1, "          Max TX Power on CCH: " & e.MaxTxPowerOnCCH)
                                ' Each ...Code member turns a raw state value into text. Only the
                                ' text is printed in this branch, while the MMinsData branch
                                ' prints the raw value beside its text.
                                PrintLine(1, "          TD CHANST ISR STATE: " & e.TdChanstIsrStateCode(e.TdChanstIsrState))
                                PrintLine(1, "   TD L1 DATA DEDICATED STATE: " & e.TdL1DataDedicatedStateCode(e.TdL1DataDedicatedState))
                                PrintLine(1, "              TD CHANNEL MODE: " & e.TdChannelModeCode(e.TdChannelMode))
                                PrintLine(1, "                      Cell ID: " & e.CellId)
                            Case 4, 5
                                PrintLine(1, "          Max TX Power on CCH: " & e.MaxTxPowerOnCCH)
                                PrintLine(1, "          TD CHANST ISR STATE: " & e.TdChanstIsrStateCode(e.TdChanstIsrState))
                                PrintLine(1, "   TD L1 DATA DEDICATED STATE: " & e.TdL1DataDedicatedStateCode(e.TdL1DataDedicatedState))
                                PrintLine(1, "              TD CHANNEL MODE: " & e.TdChannelModeCode(e.TdChannelMode))
                                PrintLine(1, "                      Cell ID: " & e.CellId)
                                PrintLine(1, "           Establishment Code: " & e.TdL1EstablishmentCode(e.EstablishmentCode))
                                PrintLine(1, "           Measurement Report: " & e.MeasurementReport)
                                PrintLine(1, "                     RR Cause: " & e.TdL1RRCauseCode(e.RRCause))
                        End Select

                    Case "MMinsData"
                        ' For versions 4 and 5, the reference transaction id line is replaced by
                        ' the call id, and call direction, connection status and the emergency
                        ' flag are added. Other versions print nothing for this type.
                        Select Case tf.getVersion
                            Case 2, 3
                                PrintLine(1, "             DL SIG REG STATE: " & e.DlSigRegState & " - " & e.DlSigRegStateCode(e.DlSigRegState))
                                PrintLine(1, "   DL SIG REG SIGNAL STRENGTH: " & e.DlSigRegSignalStrength)
                                PrintLine(1, "         DL SIG REG CELL ID T: " & e.DlSigRegCellIdT)
                                PrintLine(1, "   TD REFERENCE TRANSATION ID: " & e.TdReferenceTransationId)
                                PrintLine(1, "             DL SIG CALL TYPE: " & e.DlSigCallType & " - " & e.DlSigCallTypeCode(e.DlSigCallType))
                                PrintLine(1, "           DL CC GSM SM STATE: " & e.DlCcGsmSmState & " - " & e.DlCcGsmSmStateCode(e.DlCcGsmSmState))
                                PrintLine(1, "       DL SIG CALL DROP CAUSE: " & e.dlSigCallDropCause)

                            Case 4, 5
                                PrintLine(1, "             DL SIG REG STATE: " & e.DlSigRegState & " - " & e.DlSigRegStateCode(e.DlSigRegState))
                                PrintLine(1, "   DL SIG REG SIGNAL STRENGTH: " & e.DlSigRegSignalStrength)
                                PrintLine(1, "         DL SIG REG CELL ID T: " & e.DlSigRegCellIdT)

                                PrintLine(1, "             DL SIG CALL ID T: " & e.DlSigCallIdT)
                                PrintLine(1, "             DL SIG CALL TYPE: " & e.DlSigCallType & " - " & e.DlSigCallTypeCode(e.DlSigCallType))
                                PrintLine(1, "           DL CC GSM SM STATE: " & e.DlCcGsmSmState & " - " & e.DlCcGsmSmStateCode(e.DlCcGsmSmState))
                                PrintLine(1, "       DL SIG CALL DROP CAUSE: " & e.dlSigCallDropCause)

                                PrintLine(1, "               CALL DIRECTION: " & e.DlCallDirectionCode(e.DlCallDirection))
                                PrintLine(1, "            CONNECTION STATUS: " & e.DlConnectionStatusCode(e.DlConnectionStatus))
                                PrintLine(1, "               EMERGENCY CALL: " & e.DlEmergencyCallCode(e.DlEmergencyCall))


                        End Select

                End Select

                PrintLine(1, "")
                PrintLine(1, "--------------------------------------------------------------------------------------")
                PrintLine(1, "")

            Next

            ' Closing here, before the viewer is opened, makes sure every written line reaches the
            ' file first.
            FileClose(1)

            ' ShowUserFile is a module-level switch; when it is False the report is only written,
            ' not shown.
            If ShowUserFile = True Then
                OpenFileForUser(tempFile)
            End If

        Catch ex As Exception
            ' The exception is rethrown with the paths attached. A partial report stays on disk, and
            ' the viewer is not opened.
            Dim msg = String.Format("PathFile= {1}{0}tf= {2}{0}tempFile= {3}", ChrW(219), PathFile, tf, tempFile)
            ' The caught exception is kept as the inner exception, and tf appears in the message
            ' through its string conversion.
            Throw New Exception(msg, ex)
        Finally
            ' This runs on both success and failure, so file number 1 is released even when an
            ' exception stops the writes before the close above.
            FileClose(1)
        End Try
    End Sub
End Module
