' Turns a parsed call-drop log, passed in late bound as tf, into a plain-text report that is
' written beside the source file and then passed to OpenFileForUser. ShowData writes the file
' header first, then the drop counters that have a known reason, then the call counters for the
' file's version, and then one block per logged event. The fields printed for each event depend on
' tf.getVersion and on the event's isType string. Raw numeric fields are turned into text through
' lookup members whose names end in Code on the counter and event objects. Option Strict Off is
' what lets the method reach members of tf and of each event without knowing their types.
Option Strict Off
Option Explicit On

Partial Public Class FormMain
	Inherits System.Windows.Forms.Form
    '-----------------------------------------------------------------
	Public Sub ShowData(ByVal PathFile As String, ByRef tf As Object)
        ' tempFile starts as an empty string so the Catch message can still report it if the
        ' failure comes before the report name is built.
        Dim tempFile As String = ""
        Dim event1 As Object
        ' cc is declared outside the counter loop because the logged-event loop below reuses it to
        ' translate event IDs; it stays Nothing until the first counter slot is read.
        Dim cc As ClassLoggedEventCounter = Nothing
        Dim k As Int16

        Try
            ' Replaces the last four characters of PathFile with .txt, so C:\logs\drop.bin becomes
            ' C:\logs\drop.txt. A path shorter than four characters gives Mid a negative length,
            ' which throws and lands in the Catch. A PathFile that already ends in .txt names the
            ' same file, so the report would overwrite its input.
            tempFile = Mid(PathFile, 1, Len(PathFile) - 4) & ".txt"

            '  Create/open file
            Dim arp As Int32 = 1
            ' File number 1 is hard-coded in both FileClose calls below, so changing arp means
            ' changing them too. OpenMode.Output creates the file, or empties it if it already
            ' exists.
            FileOpen(arp, tempFile, OpenMode.Output)
            PrintLine(arp, "##################################################################################")
            PrintLine(arp, "#### Processing file : " & tf.fileName)
            ' getVersion is also the value that chooses the counter and event sections further
            ' down.
            PrintLine(arp, "####  Format Version : " & tf.getVersion())
            PrintLine(arp, "##################################################################################")
            PrintLine(arp, "")
            PrintLine(arp, "Phone SW Version: " & tf.Header.SoftwareVersion)
            ' These four header lines depend on FileVersion, a value held outside this method, not
            ' on tf.getVersion as the later sections do. For any value other than 3, 4 or 5 they
            ' are left out.
            Select Case FileVersion
                Case 3, 4, 5
                    PrintLine(arp, "Phone HW Version: " & tf.Header.HWVersion)
                    PrintLine(arp, "Phone Serial Number: " & tf.Header.SerialNumber)
                    PrintLine(arp, "Phone Lifetime Duration Start: " & tf.Header.LifetimeDurationStart)
                    PrintLine(arp, "Phone Lifetime Duration End: " & tf.Header.LifetimeDurationEnd)
            End Select
            PrintLine(arp, "")

            'Print Drop Counters
            For k = 1 To 32
                ' Counter slots are read with indexes 1 to 32. A slot whose ID is
                ' CALL_DROP_UNKNOWN_EVENT_REASON is treated as unused and skipped.
                cc = tf.Header.LoggedEventCounts(k)
                If cc.CallDropEventId <> ClassLoggedEventCounter.cdeId.CALL_DROP_UNKNOWN_EVENT_REASON Then
                    PrintLine(arp, "---------------------------------------------------------------")
                    ' Prints the numeric ID followed by its text. For example, an ID of 7 gives
                    ' "Drop Reason: 7 - " followed by whatever CallDropEventCode returns for 7.
                    PrintLine(arp, "Drop Reason: " & (CStr(CInt(cc.CallDropEventId)) & " - " & cc.CallDropEventCode(CShort(cc.CallDropEventId))))
                    PrintLine(arp, "      Count: " & CInt(cc.RunningCount))
                    PrintLine(arp, "")
                End If
            Next
            PrintLine(arp, "---------------------------------------------------------------")
            PrintLine(arp, "")
            PrintLine(arp, "Current Index: " & tf.Header.CurrentIndex)
            PrintLine(arp, "")
            ' Version 2 and 3 files carry only the four attempt and connect totals. Versions 4 and
            ' 5 add drop, service, uptime, call-type and record-limit fields. Any other version
            ' prints no counters at all.
            Select Case (tf.getVersion)
                Case 2, 3
                    PrintLine(arp, "      MO Calls Attemped: " & tf.Header.MOAttempts)
                    PrintLine(arp, "      MT Calls Attemped: " & tf.Header.MTAttempts)
                    PrintLine(arp, "     MO Calls Connected: " & tf.Header.MOConnects)
                    PrintLine(arp, "     MT Calls Connected: " & tf.Header.MTConnects)
                    PrintLine(arp, "")
                Case 4, 5
                    PrintLine(arp, "      MO Attemped Calls: " & tf.Header.MOAttempts)
                    PrintLine(arp, "    MO Attemped Dropped: " & tf.Header.MOAttemptDropCount)
                    PrintLine(arp, "")
                    PrintLine(arp, "     MO Connected Calls: " & tf.Header.MOConnects)
                    PrintLine(arp, "   MO Connected Dropped: " & tf.Header.MOConnectDropCount)
                    PrintLine(arp, "")
                    PrintLine(arp, "  MO Attemped Inservice: " & tf.Header.MOAttemptInserviceCount)
                    PrintLine(arp, " MO Attemped Outservice: " & tf.Header.MOAttemptOutserviceCount)
                    PrintLine(arp, "")
                    PrintLine(arp, "      MT Attemped Calls: " & tf.Header.MTAttempts)
                    PrintLine(arp, "    MT Attemped Dropped: " & tf.Header.MTAttemptDropCount)
                    PrintLine(arp, "")
                    PrintLine(arp, "     MT Connected Calls: " & tf.Header.MTConnects)
                    PrintLine(arp, "   MT Connected Dropped: " & tf.Header.MTConnectDropCount)
                    PrintLine(arp, "")
                    PrintLine(arp, " Call Drop In-Service Time: " & tf.Header.CallDropInServiceTime)
                    PrintLine(arp, "Call Drop Out-Service Time: " & tf.Header.CallDropOutServiceTime)
                    PrintLine(arp, "")
                    PrintLine(arp, "            Initial Uptime: " & tf.Header.InitialUptime)
                    PrintLine(arp, "             Latest Uptime: " & tf.Header.LatestUptime)
                    PrintLine(arp, "")
                    PrintLine(arp, " Call Drop Call-Type Table(HEX): " & tf.Header.CallDropCallType)
                    PrintLine(arp, "                    Max Records: " & tf.Header.RecordMax)
                    PrintLine(arp, "")
            End Select

            PrintLine(arp, "******************************************** LOGGED EVENTS ******************************")
            ' Show the logged events
            For k = 1 To tf.LoggedEvents.Count
                event1 = tf.LoggedEvents(k)
                PrintLine(arp, "Logged Event " & CStr(CInt(k)))
                ' cc still holds the last counter read above, from slot 32. It is used here only
                ' to reach CallDropEventCode, so this line depends on the counter loop having run
                ' first.
                PrintLine(arp, "Call Drop Event ID: " & event1.eventHeader.CallDropEventId & " - " & cc.CallDropEventCode(event1.eventHeader.CallDropEventId))
                PrintLine(arp, "                          MCC: " & event1.eventHeader.MCC)
                PrintLine(arp, "                          MNC: " & event1.eventHeader.MNC)
                PrintLine(arp, "                          LAC: " & event1.eventHeader.LAC)
                ' SecsSince1970 is written as stored, with no conversion to a calendar date.
                PrintLine(arp, "                         Date: " & event1.eventHeader.SecsSince1970)
                ' Only versions 2 to 5 print a call duration; an event from any other version
                ' skips this line.
                Select Case tf.getVersion
                    Case 2, 3, 4, 5
                        PrintLine(arp, "               Call Duration: " & event1.eventHeader.CallDuration)
                End Select
                PrintLine(arp, "")
                ' isType supplies the section heading and drives the Select Case below. Event
                ' types other than Layer1Data and MMinsData get the heading but no fields.
                PrintLine(arp, event1.isType & " Specific Information:")
                PrintLine(arp, "")
                Select Case event1.isType
                    Case "Layer1Data"
                        PrintLine(arp, "            L1 Channel Number: " & event1.L1ChannelNumber)
                        PrintLine(arp, "                         BSIC: " & event1.BSIC)
                        PrintLine(arp, "                  Power Level: " & event1.PowerLevel & " dBm")
                        ' Versions 4 and 5 repeat the version 2 and 3 lines and add the
                        ' establishment code, measurement report and RR cause. Other versions
                        ' print only channel number, BSIC and power level.
                        Select Case tf.getVersion
                            Case 2, 3
                                PrintLine(arp, "          Max TX Power on CCH: " & event1.MaxTxPowerOnCCH)
                                PrintLine(arp, "          TD CHANST ISR STATE: " & event1.TdChanstIsrStateCode(event1.TdChanstIsrState))
                                PrintLine(arp, "   TD L1 DATA DEDICATED STATE: " & event1.TdL1DataDedicatedStateCode(event1.TdL1DataDedicatedState))
                                PrintLine(arp, "              TD CHANNEL MODE: " & event1.TdChannelModeCode(event1.TdChannelMode))
                                PrintLine(arp, "                      Cell ID: " & event1.CellId)
                            Case 4, 5
                                PrintLine(arp, "          Max TX Power on CCH: " & event1.MaxTxPowerOnCCH)
                                PrintLine(arp, "          TD CHANST ISR STATE: " & event1.TdChanstIsrStateCode(event1.TdChanstIsrState))
                                PrintLine(arp, "   TD L1 DATA DEDICATED STATE: " & event1.TdL1DataDedicatedStateCode(event1.TdL1DataDedicatedState))
                                PrintLine(arp, "              TD CHANNEL MODE: " & event1.TdChannelModeCode(event1.TdChannelMode))
                                PrintLine(arp, "                      Cell ID: " & event1.CellId)
                                PrintLine(arp, "           Establishment Code: " & event1.TdL1EstablishmentCode(event1.EstablishmentCode))
                                PrintLine(arp, "           Measurement Report: " & event1.MeasurementReport)
                                PrintLine(arp, "                     RR Cause: " & event1.TdL1RRCauseCode(event1.RRCause))
                        End Select
                    Case "MMinsData"
                        Select Case tf.getVersion
                            Case 2, 3
                                ' Register state, call type and GSM state are printed as raw value
                                ' plus text. The drop cause is printed raw only.
                                PrintLine(arp, "             DL SIG REG STATE: " & event1.DlSigRegState & " - " & event1.DlSigRegStateCode(event1.DlSigRegState))
                                PrintLine(arp, "   DL SIG REG SIGNAL STRENGTH: " & event1.DlSigRegSignalStrength)
                                PrintLine(arp, "         DL SIG REG CELL ID T: " & event1.DlSigRegCellIdT)
                                PrintLine(arp, "   TD REFERENCE TRANSATION ID: " & event1.TdReferenceTransationId)
                                PrintLine(arp, "             DL SIG CALL TYPE: " & event1.DlSigCallType & " - " & event1.DlSigCallTypeCode(event1.DlSigCallType))
                                PrintLine(arp, "           DL CC GSM SM STATE: " & event1.DlCcGsmSmState & " - " & event1.DlCcGsmSmStateCode(event1.DlCcGsmSmState))
                                PrintLine(arp, "       DL SIG CALL DROP CAUSE: " & event1.dlSigCallDropCause)
                            ' Compared with versions 2 and 3, this branch drops the transaction
                            ' ID. It adds the call ID, direction, connection status and emergency
                            ' flag, the last three translated to text.
                            Case 4, 5
                                PrintLine(arp, "             DL SIG REG STATE: " & event1.DlSigRegState & " - " & event1.DlSigRegStateCode(event1.DlSigRegState))
                                PrintLine(arp, "   DL SIG REG SIGNAL STRENGTH: " & event1.DlSigRegSignalStrength)
                                PrintLine(arp, "         DL SIG REG CELL ID T: " & event1.DlSigRegCellIdT)
                                PrintLine(arp, "             DL SIG CALL ID T: " & event1.DlSigCallIdT)
                                PrintLine(arp, "             DL SIG CALL TYPE: " & event1.DlSigCallType & " - " & event1.DlSigCallTypeCode(event1.DlSigCallType))
                                PrintLine(arp, "           DL CC GSM SM STATE: " & event1.DlCcGsmSmState & " - " & event1.DlCcGsmSmStateCode(event1.DlCcGsmSmState))
                                PrintLine(arp, "       DL SIG CALL DROP CAUSE: " & event1.dlSigCallDropCause)
                                PrintLine(arp, "               CALL DIRECTION: " & event1.DlCallDirectionCode(event1.DlCallDirection))
                                PrintLine(arp, "            CONNECTION STATUS: " & event1.DlConnectionStatusCode(event1.DlConnectionStatus))
                                PrintLine(arp, "               EMERGENCY CALL: " & event1.DlEmergencyCallCode(event1.DlEmergencyCall))
                        End Select
                End Select
                PrintLine(arp, "")
                PrintLine(arp, "--------------------------------------------------------------------------------------")
                PrintLine(arp, "")
            Next

            ' Close file
            FileClose(1)

            ' Closing the file first flushes the report to disk before it is handed to
            ' OpenFileForUser.
            OpenFileForUser(tempFile)

        Catch ex As Exception
            ' {0} is ChrW(219), used only as the separator between the three values. tf is written
            ' using its ToString text.
            Dim sMessage As String = String.Format("PathFile= {1}{0}tf= {2}{0}tempFile= {3}", ChrW(219), PathFile, tf, tempFile)
            ErrorHandler(ex, sMessage, Nothing, Nothing)
        Finally
            ' Runs on both success and failure, so file number 1 is released even when a PrintLine
            ' or a late-bound member throws partway through.
            FileClose(1)
        End Try
	End Sub
End Class
