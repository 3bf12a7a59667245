' Writes a plain-text report of the parsed log object tf to a .txt file next to PathFile, then
' passes that file to OpenFileForUser. The header block always comes first, and its fields depend
' on ModuleGlobalVariables.FileVersion. The body depends on Cb_FileType.SelectedIndex: indexes 1
' and 4 list logged events one by one, 2 prints counter totals, and 3 prints timer durations. tf
' and each logged event are late-bound Objects, so a member the runtime object lacks raises an
' exception that the Catch block reports. Every write goes through the fixed file number 1, which
' is closed both in the normal path and in Finally.
Option Explicit On
Imports System.IO
Imports System.IO.Directory

Partial Public Class FormMain
  Inherits System.Windows.Forms.Form

#Region "Show Data"
  ''' <summary>
  ''' tf must expose fileName, Header and an indexable LoggedEvents. PathFile is used only to derive
  ''' the output file name.
  ''' </summary>
  Public Sub ShowData_LJ(ByVal PathFile As String, ByRef tf As Object)
    ' Declared outside the Try so the Catch block can include the output path in its error
    ' message.
    Dim tempFile As String = ""
    Try
      Dim ArfcnVar As Integer
      Dim LogEvent As Object
      '---- 2011-06-01 added	CPBU-8 Backporting of LJ CPB Update V13 to download tool 	
      Dim tmpNumOfEvents As Int16
      Dim i As Int16
      Dim intValue As Integer
      Dim strHexaDec As String
      '---- End ----------------------------------------------------------------------
      If tf.Header.NumMazRecords <= 100 Then
        tmpNumOfEvents = tf.Header.CurrentIndex
      Else
        tmpNumOfEvents = 100
      End If

      ' Drops the last four characters, treating them as a dot plus a three-letter extension, so
      ' "C:\logs\a.bin" becomes "C:\logs\a.txt". A PathFile shorter than four characters gives Mid
      ' a negative length, which raises an ArgumentException that the Catch block reports.
      tempFile = Mid(PathFile, 1, Len(PathFile) - 4) & ".txt"
      ' Output mode creates the file or truncates an existing one, so each run replaces the
      ' previous report.
      FileOpen(1, tempFile, OpenMode.Output)

      PrintLine(1, "##################################################################################")
      PrintLine(1, "#### Processing file : " & tf.fileName)
      PrintLine(1, "####  Format Version : " & tf.Header.FileVersion)
      PrintLine(1, "##################################################################################")

      ' Only format version 3 has a Prefix line.
      Select Case ModuleGlobalVariables.FileVersion '---- 2011-06-01. Added case 3 for CPBU-8 Backporting of LJ CPB Update V13 to download tool 
        Case 3
          ' PrintLine adds its own line break after vbCrLf, so each of these calls leaves two
          ' empty lines in the report.
          PrintLine(1, vbCrLf)
          PrintLine(1, "                    Prefix: " & tf.Header.Prefix)
      End Select

      PrintLine(1, vbCrLf)
      PrintLine(1, "              Magic Header: " & tf.Header.MagicHeader)
      PrintLine(1, vbCrLf)
      PrintLine(1, "        File Creation Date: " & tf.Header.CreationDate)
      PrintLine(1, vbCrLf)
      PrintLine(1, "---------------------------------------------------------------")
      PrintLine(1, vbCrLf)

      ' Versions 2 and 3 split the software information into AP, BP, flex, serial and hardware
      ' fields. Every other version prints one combined SoftwareVersion.
      Select Case ModuleGlobalVariables.FileVersion
        Case 2, 3 '---- 2011-06-01. Added case 3 for Added Support for LJ File Version 3
          PrintLine(1, "          Phone AP SW Version: " & tf.Header.AP_SoftwareVersion)
          PrintLine(1, vbCrLf)
          PrintLine(1, "          Phone BP SW Version: " & tf.Header.BP_SoftwareVersion)
          PrintLine(1, vbCrLf)
          PrintLine(1, "          Phone BP Flex Version: " & tf.Header.BP_FlexVersion)
          PrintLine(1, vbCrLf)
          PrintLine(1, "          Phone Serial Number: " & tf.Header.SerialNumber)
          PrintLine(1, vbCrLf)
          PrintLine(1, "          Phone HW Version: " & tf.Header.HWVersion)
          PrintLine(1, vbCrLf)

        Case Else
          PrintLine(1, "          Phone SW Version: " & tf.Header.SoftwareVersion)
          PrintLine(1, vbCrLf)

      End Select
      PrintLine(1, "---------------------------------------------------------------")
      PrintLine(1, vbCrLf)

      ' print consolidated statistics
      Select Case Me.Cb_FileType.SelectedIndex
        ' Per-event listing. LoggedEvents is read from index 1 through the capped count, and a
        ' count of zero or less prints the header but no events.
        Case 1
          PrintLine(1, "                   Version: " & tf.Header.GenericVersion)
          PrintLine(1, vbCrLf)

          PrintLine(1, " Number Of Recorded Events: " & tmpNumOfEvents)
          PrintLine(1, vbCrLf)
          PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
          PrintLine(1, vbCrLf)

          For i = 1 To tmpNumOfEvents
            LogEvent = tf.LoggedEvents(i)

            PrintLine(1, vbCrLf)
            PrintLine(1, "Current Index: " & i)
            PrintLine(1, vbCrLf)
            '------ Begin ----- BREW/JAVA
            If Hex2Dec(tf.Header.GenericVersion) = 2 Then
              PrintLine(1, "             EPOCH SECONDS: " & LogEvent.DlSeconds)
              PrintLine(1, "        EPOCH MILLISECONDS: " & LogEvent.DlMilliseconds)
              PrintLine(1, "                TIME STAMP: " & LogEvent.DlTimeStamp)
              PrintLine(1, vbCrLf)
            End If
            '------ End -------------------------------------------------------

            PrintLine(1, "             CALL DURATION: " & LogEvent.CallDuration)
            ' CallDropEventCode is looked up with the raw event ID, so the line shows both the
            ' number and its text.
            PrintLine(1, "                  EVENT ID: " & LogEvent.CallDropEventId & " - " & LogEvent.CallDropEventCode(LogEvent.CallDropEventId))
            PrintLine(1, vbCrLf)
            PrintLine(1, "                   CELL ID: " & LogEvent.CellId)
            PrintLine(1, "                       MCC: " & LogEvent.MCC)
            PrintLine(1, "                       MNC: " & LogEvent.MNC)
            PrintLine(1, "                       LAC: " & LogEvent.LAC)
            PrintLine(1, vbCrLf)
            'CR037.Begin
            Select Case LogEvent.L1ChannelNumber
              Case 50 'CC EGSM: Nokia, LG, Samsung, UM, U10, UG, UOEM, UOM, UL10, Samsung VersionAD37 
                ArfcnVar = LogEvent.L1ChannelNumber 'LG
                PrintLine(1, "           Layer 1 channel: " & LogEvent.L1ChannelNumber & " (ARFCN = " & ArfcnVar & " EGSM)")
              Case 51 To 174 'CC GSM: Nokia, LG, UM, Samsung, U10, UG, UOEM, UOM, UL10 
                ArfcnVar = LogEvent.L1ChannelNumber - 50 'Samsung 
                PrintLine(1, "           Layer 1 channel: " & LogEvent.L1ChannelNumber & " (ARFCN = " & ArfcnVar & " GSM)")
              Case 175 To 548 'Channels that DON'T exist in CC -- CC DCS1800: Nokia, LG
                ArfcnVar = LogEvent.L1ChannelNumber + 337 'LG
                PrintLine(1, "           Layer 1 channel: " & LogEvent.L1ChannelNumber & " (ARFCN = " & ArfcnVar & " DCS1800)")
              Case 1 To 49 'CC EGSM: Samsung - Old Values
                ArfcnVar = LogEvent.L1ChannelNumber + 974 'Samsung
                PrintLine(1, "           Layer 1 channel: " & LogEvent.L1ChannelNumber & " (ARFCN = " & ArfcnVar & " EGSM)")
              Case 673 To 971 'CC PCS: Samsung
                ArfcnVar = LogEvent.L1ChannelNumber - 161 'Samsung
                PrintLine(1, "           Layer 1 channel: " & LogEvent.L1ChannelNumber & " (ARFCN = " & ArfcnVar & " PCS1900)")
              Case 549 To 672 'CC GSM850: Samsung
                ArfcnVar = LogEvent.L1ChannelNumber - 421 'Samsung
                PrintLine(1, "           Layer 1 channel: " & LogEvent.L1ChannelNumber & " (ARFCN = " & ArfcnVar & " GSM850)")
              ' ArfcnVar is not set on this path, so the line prints the raw channel with
              ' "Unknown" instead.
              Case Else 'We don't know what that channel is, but at least we'll report it...
                PrintLine(1, "           Layer 1 channel: " & LogEvent.L1ChannelNumber & " (ARFCN = Unknown)")
            End Select
            'CR037.End

            PrintLine(1, "                      BSIC: " & LogEvent.BSIC)
            PrintLine(1, vbCrLf)

            'CR050.Begin
            PrintLine(1, "     MS MAX TX POWER: CCCH: " & LogEvent.MaxTxPowerOnCCH & " dBm")
            PrintLine(1, "           POWER LEVEL DCH: " & LogEvent.PowerLevel & " dBm")
            PrintLine(1, "      POWER LEVEL DCH BCCH: " & LogEvent.PowerLevelBCCH & " dBm")
            'CR050.End

            PrintLine(1, vbCrLf)

            'STI.Begin
            PrintLine(1, "       TD CHANST ISR STATE: " & LogEvent.TdChanstIsrStateCode(LogEvent.TdChanstIsrState))
            PrintLine(1, "         L1C ISR SUB-STATE: " & LogEvent.TdChanstIsrSubState)
            'STI.End

            'Samsung
            PrintLine(1, "           TD CHANNEL MODE: " & LogEvent.TdChannelModeCode(LogEvent.TdChannelMode))

            PrintLine(1, "       ESTABLISHMENT CAUSE: " & LogEvent.TdL1EstablishmentCode(LogEvent.EstablishmentCode))
            PrintLine(1, "          RR RELEASE CAUSE: " & LogEvent.TdL1RRCauseCode(LogEvent.RRCause))

            PrintLine(1, vbCrLf)
            PrintLine(1, "   LAST MEASUREMENT REPORT: " & LogEvent.MeasurementReport)
            PrintLine(1, vbCrLf)
          Next 'Writing Logged Events
        ' Counter totals come entirely from Header. No events are read, so the capped event count
        ' is unused here.
        Case 2
          PrintLine(1, "             Count Version: " & tf.Header.GenericVersion)
          PrintLine(1, vbCrLf)
          PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
          PrintLine(1, vbCrLf)
          PrintLine(1, "     OPPROF_COUNT_MMINS_MO_INSERVICE_ATTEMPT: " & tf.Header.MOInserviceAttempts)
          PrintLine(1, "    OPPROF_COUNT_MMINS_MO_OUTSERVICE_ATTEMPT: " & tf.Header.MOOutserviceAttempts)
          PrintLine(1, vbCrLf)
          PrintLine(1, "               OPPROF_COUNT_MMINS_MO_CONNECT: " & tf.Header.MOConnects)
          PrintLine(1, "               OPPROF_COUNT_MMINS_MT_ATTEMPT: " & tf.Header.MTAttempts)
          PrintLine(1, "               OPPROF_COUNT_MMINS_MT_CONNECT: " & tf.Header.MTConnects)
          PrintLine(1, vbCrLf)
          PrintLine(1, "     OPPROF_COUNT_MMINS_MO_ATTEMPTED_DROPPED: " & tf.Header.MOAttemptDropCount)
          PrintLine(1, "     OPPROF_COUNT_MMINS_MT_ATTEMPTED_DROPPED: " & tf.Header.MTAttemptDropCount)
          PrintLine(1, vbCrLf)
          PrintLine(1, "     OPPROF_COUNT_MMINS_MO_CONNECTED_DROPPED: " & tf.Header.MOConnectDropCount)
          PrintLine(1, "     OPPROF_COUNT_MMINS_MT_CONNECTED_DROPPED: " & tf.Header.MTConnectDropCount)
          PrintLine(1, vbCrLf)
          PrintLine(1, "          OPPROF_COUNT_MMINS_CALL_TYPE_VOICE: " & tf.Header.CallTypeVoice)
          PrintLine(1, "   OPPROF_COUNT_MMINS_CALL_TYPE_CIRCUIT_DATA: " & tf.Header.CallTypeCircuitData)
          PrintLine(1, "            OPPROF_COUNT_MMINS_CALL_TYPE_FAX: " & tf.Header.CallTypeFax)
          PrintLine(1, "     OPPROF_COUNT_MMINS_CALL_TYPE_MULTIMEDIA: " & tf.Header.CallTypeMultimedia)
          PrintLine(1, "    OPPROF_COUNT_MMINS_CALL_TYPE_PACKET_DATA: " & tf.Header.CallTypePacketData)
          PrintLine(1, "           OPPROF_COUNT_MMINS_CALL_TYPE_GPRS: " & tf.Header.CallTypeGPRS)
          PrintLine(1, vbCrLf)

        ' Timer mode prints only the uptime and the in-service and out-of-service durations from
        ' Header.
        Case 3
          PrintLine(1, "         Cumulative Uptime: " & tf.Header.CumulativeUptime)
          PrintLine(1, vbCrLf)
          PrintLine(1, "             Timer Version: " & tf.Header.GenericVersion)
          PrintLine(1, vbCrLf)
          PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
          PrintLine(1, vbCrLf)
          PrintLine(1, "                         In Service Duration: " & tf.Header.CallDropInServiceTime)
          PrintLine(1, "                     Out of Service Duration: " & tf.Header.CallDropOutServiceTime)
          PrintLine(1, vbCrLf)
        ' Same loop shape as index 1, but with signalling, registration and call-state fields
        ' instead of radio-channel fields.
        Case 4
          PrintLine(1, "                   Version: " & tf.Header.GenericVersion)
          PrintLine(1, vbCrLf)


          PrintLine(1, " Number Of Recorded Events: " & tmpNumOfEvents)
          PrintLine(1, vbCrLf)
          PrintLine(1, "******************************************** LOGGED EVENTS ******************************")
          PrintLine(1, vbCrLf)

          For i = 1 To tmpNumOfEvents
            LogEvent = tf.LoggedEvents(i)

            PrintLine(1, vbCrLf)
            PrintLine(1, "Current Index: " & i)
            PrintLine(1, vbCrLf)

            If Hex2Dec(tf.Header.GenericVersion) = 2 Then
              PrintLine(1, "             EPOCH SECONDS: " & LogEvent.DlSeconds)
              PrintLine(1, "        EPOCH MILLISECONDS: " & LogEvent.DlMilliseconds)
              PrintLine(1, "                TIME STAMP: " & LogEvent.DlTimeStamp)
              PrintLine(1, vbCrLf)
            End If

            PrintLine(1, "                  EVENT ID: " & LogEvent.CallDropEventId)
            PrintLine(1, "          DL SIG REG STATE: " & LogEvent.DlSigRegState & " - " & LogEvent.DlSigRegStateCode(LogEvent.DlSigRegState))
            ' DlSigRegSignalStrength is read as text holding three two-character fields, each
            ' converted by Hex2Dec. Characters 1–2 give a percentage, 3–4 a dBm level and 5–6 a
            ' bar count.
            strHexaDec = Mid(CStr(LogEvent.DlSigRegSignalStrength), 1, 2)
            intValue = Convert.ToInt32(Hex2Dec(strHexaDec))
            PrintLine(1, "DL SIG REG SIGNAL STRENGTH: " & intValue & " %")

            strHexaDec = Mid(CStr(LogEvent.DlSigRegSignalStrength), 3, 2)
            intValue = Convert.ToInt32(Hex2Dec(strHexaDec))
            ' The dBm byte is read as signed, so a value above 127 is moved down by 256. A slice
            ' worth 181 prints -75 dBm, and 127 stays 127.
            If intValue > 127 Then
              intValue -= 256
            End If
            PrintLine(1, "                          : " & intValue & " dBm")
            strHexaDec = Mid(CStr(LogEvent.DlSigRegSignalStrength), 5, 2)
            intValue = Convert.ToInt32(Hex2Dec(strHexaDec))

            ' Picks the singular label for exactly one bar, and "Bars" for any other count,
            ' including zero.
            If intValue = 1 Then
              PrintLine(1, "                          : " & intValue & " Bar")
            Else
              PrintLine(1, "                          : " & intValue & " Bars")
            End If
            PrintLine(1, vbCrLf)
            PrintLine(1, "                   CELL ID: " & LogEvent.DlSigRegCellIdT)
            PrintLine(1, "                       MCC: " & LogEvent.MCC)
            PrintLine(1, "                       MNC: " & LogEvent.MNC)
            PrintLine(1, "                       LAC: " & LogEvent.LAC)
            PrintLine(1, vbCrLf)

            PrintLine(1, "          DL SIG CALL ID T: " & LogEvent.DlSigCallIdT)
            PrintLine(1, "          DL SIG CALL TYPE: " & LogEvent.DlSigCallType & " - " & LogEvent.DlSigCallTypeCode(LogEvent.DlSigCallType))
            PrintLine(1, vbCrLf)
            ' The state is printed through Dec2Hex, but its code table is indexed with the
            ' unconverted value.
            PrintLine(1, "        DL CC GSM SM STATE: " & Dec2Hex(LogEvent.DlCcGsmSmState, 1) & " - " & LogEvent.DlCcGsmSmStateCode(LogEvent.DlCcGsmSmState))
            PrintLine(1, "    DL SIG CALL DROP CAUSE: " & LogEvent.dlSigCallDropCause & " - " & LogEvent.dlSigCallDropCauseCode(LogEvent.dlSigCallDropCause))
            PrintLine(1, "            CALL DIRECTION: " & LogEvent.DlCallDirectionCode(LogEvent.DlCallDirection))
            PrintLine(1, vbCrLf)
            PrintLine(1, "         CONNECTION STATUS: " & LogEvent.DlConnectionStatusCode(LogEvent.DlConnectionStatus))
            PrintLine(1, "            EMERGENCY CALL: " & LogEvent.DlEmergencyCallCode(LogEvent.DlEmergencyCall))
            PrintLine(1, vbCrLf)

            PrintLine(1, "             CALL DURATION: " & LogEvent.CallDuration)
            PrintLine(1, vbCrLf)
          Next 'Writing Logged Events
      End Select

      ' Closing before OpenFileForUser ensures the report is written out and file number 1 is
      ' released before the user's viewer opens the file.
      FileClose(1)
      Call OpenFileForUser(tempFile)

    Catch Excep As Exception
      ' Builds the error context with carriage returns between entries. Item {0} is the separator,
      ' and tf appears through its string conversion.
      Dim strMessage As String = String.Format("PathFile= {1}{0}" & _
                                               "tf= {2}{0}" & _
                                               "tempFile= {3}", ControlChars.Cr, PathFile, tf, tempFile)
      Call ErrorHandler(Excep, strMessage, Nothing, Nothing)
    Finally
      ' Runs even when an exception skips the close above, so file number 1 does not stay held
      ' after a failure.
      FileClose(1)
    End Try

  End Sub

#End Region '"Show Data"	

End Class
