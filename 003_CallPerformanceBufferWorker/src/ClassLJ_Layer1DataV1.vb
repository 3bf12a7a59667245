''' <summary>
''' Holds one layer 1 record as raw text fields (the hex text the lookup functions read). They
''' turn the numeric codes into "code label" strings for display and do not change any field.
''' </summary>
Public Class ClassLJ_Layer1DataV1


    ''' <summary>
    ''' Each new record creates its own header object, so eventHeader is not Nothing until a caller
    ''' assigns it another value.
    ''' </summary>
    Public eventHeader As New ClassLJ_CommEventHeaderV1
    ''' <summary>
    ''' The record's fields hold text only, and none of the functions below reads them. A caller
    ''' passes the field it wants decoded as the code argument, and for the Short-taking functions
    ''' it must first turn the text into a number.
    ''' </summary>
    Public L1ChannelNumber As String
    Public BSIC As String
    Public PowerLevel As String
    Public PowerLevelBCCH As String
    Public MaxTxPowerOnCCH As String
    Public TdChanstIsrState As String
    Public TdChanstIsrSubState As String
    Public TdChannelMode As String
    Public CellId As String
    Public EstablishmentCode As String
    Public MeasurementReport As String
    ''' <summary>
    ''' Kept as text here, but TdL1RRCauseCode takes a Short, so the caller must convert this value
    ''' before it can be labelled.
    ''' </summary>
    Public RRCause As String ' 1 byte (Called RR_Cause in R&S)
    Public CallDuration As String
    ''' <summary>
    ''' Kept as text, but CallDropEventCode takes a Short. The listed IDs run up to 265, which fits
    ''' easily in that range.
    ''' </summary>
    Public CallDropEventID As String      ' CRTMS00848026 uint16 value
    Public MCC As String
    Public MNC As String
    Public LAC As String

    ''' <summary>
    ''' The downlink time parts are stored as separate strings, and nothing in this class combines
    ''' them into DlTimeStamp or checks that they agree.
    ''' </summary>
    Public DlSeconds As String
    Public DlMilliseconds As String
    Public DlTimeStamp As String


    ''' <summary>
    ''' These values match the cases in TdChanstIsrStateCode one for one, but that function
    ''' hard-codes its labels and never refers to this enum. Adding a state means changing both
    ''' places.
    ''' </summary>
    Public Enum eTdChanstIsrState
        ISR_NULL_STATE = 0
        ISR_MTEST = 1
        ISR_SELECT = 2
        ISR_FULL_BCCH = 3
        ISR_IDLE = 4
        ISR_FULL_BCCH_CCCH = 5
        ISR_RACH = 6
        ISR_RESEL = 7
        ISR_PRACH = 8
        ISR_PBCCH = 9
        ISR_PBCCH_PCCCH = 10
        ISR_PLMN = 11
        ISR_TCH_FULL_RATE = 12
        ISR_TCH_HALF_RATE = 13
        ISR_SDCCH4 = 14
        ISR_SDCCH8 = 15
        ISR_DDT = 16
        ISR_PKT_TRANSFER = 17
        ISR_MONITOR_UTRA_CAMPED = 18
    End Enum

    ' Based on rrdef.h
    Public Enum eTdChannelMode
        ' Signalling only
        STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY = &H0

        ' Speech
        STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE = &H1
        ''' <summary>
        ''' This is the full-rate speech value 0x01 with bit 5 (0x20) set, and the next member is
        ''' the same value with bit 6 (0x40) set. These are the multi-slot flag bits described in
        ''' TdChannelModeCode.
        ''' </summary>
        STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_2 = &H21
        STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_3 = &H41
        STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE = &H80
        STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_2 = &H81
        STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_3 = &H82

        ' Data
        STACK_CC_SS_COMMON_TYPE_DATA_14400 = &HF
        ''' <summary>
        ''' The data members are listed by rate, not by value. Their numbers are spread among the
        ''' speech values, so check that a new member does not reuse an existing value.
        ''' </summary>
        STACK_CC_SS_COMMON_TYPE_DATA_9600 = &H3
        STACK_CC_SS_COMMON_TYPE_DATA_4800_FULL_RATE = &HB
        STACK_CC_SS_COMMON_TYPE_DATA_4800_HALF_RATE = &H83
        STACK_CC_SS_COMMON_TYPE_DATA_2400_FULL_RATE = &H13
        STACK_CC_SS_COMMON_TYPE_DATA_2400_HALF_RATE = &H84

        ''' <summary>
        ''' This is 0x80 + 0x05, which places it after the half-rate speech and data values 0x80 to
        ''' 0x84.
        ''' </summary>
        STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY_HALF_RATE = &H85
    End Enum


    ''' <summary>
    ''' Turns an ISR state code into "code label" text. The caller's text is echoed exactly as
    ''' given, followed by the label for the number Hex2Dec returns. For example, if Hex2Dec gives
    ''' 12 for "0C", the result is "0C ISR_TCH_FULL_RATE".
    ''' </summary>
    Public Function TdChanstIsrStateCode(ByRef code As String) As String
        Try
            ' The match is made on the converted number, not on the text. So any text forms that
            ' Hex2Dec maps to the same number get the same label, while the echoed prefix keeps
            ' the caller's spelling.
            Select Case Hex2Dec(code)                  '00-12 from TdChanstState.h in l1stub
                Case 0
                    Return code & " " & "ISR_NULL_STATE"                            ' 00000000
                Case 1
                    Return code & " " & "ISR_MTEST"                                 ' 00000001
                Case 2
                    Return code & " " & "ISR_SELECT"                                ' 00000010
                Case 3
                    Return code & " " & "ISR_FULL_BCCH"                             ' 00000011
                Case 4
                    Return code & " " & "ISR_IDLE"                                  ' 00000100
                Case 5
                    Return code & " " & "ISR_FULL_BCCH_CCCH"                        ' 00000101
                Case 6
                    Return code & " " & "ISR_RACH"                                  ' 00000110
                Case 7
                    Return code & " " & "ISR_RESEL"                                 ' 00000111
                Case 8
                    Return code & " " & "ISR_PRACH"                                 ' 00001000
                Case 9
                    Return code & " " & "ISR_PBCCH"                                 ' 00001001
                Case 10
                    Return code & " " & "ISR_PBCCH_PCCCH"                           ' 00001010
                Case 11
                    Return code & " " & "ISR_PLMN"                                  ' 00001011
                Case 12
                    Return code & " " & "ISR_TCH_FULL_RATE"                         ' 00001100
                Case 13
                    Return code & " " & "ISR_TCH_HALF_RATE"                         ' 00001101
                Case 14
                    Return code & " " & "ISR_SDCCH4"                                '00001110
                Case 15
                    Return code & " " & "ISR_SDCCH8"                                '00001111
                Case 16
                    Return code & " " & "ISR_DDT"                                   '00010000
                Case 17
                    Return code & " " & "ISR_PKT_TRANSFER"                          '00010001
                Case 18
                    Return code & " " & "ISR_MONITOR_UTRA_CAMPED"                   '00010010
                Case Else
                    ' For values outside 0 to 18, the code text appears twice, e.g. "1F UNKNOWN:
                    ' HEX 1F". This keeps the raw value visible even though no label is known.
                    Return code & " " & "UNKNOWN: HEX " & code
            End Select

        Catch ex As Exception
            ' Any exception thrown inside the Try, including one raised by Hex2Dec, is swallowed
            ' here. The empty result lets a caller tell a failed conversion apart from an unknown
            ' but convertible code.
            Dim frm As String = ""
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Unlike the other lookups, this one compares the raw text against fixed two-character
    ''' strings, with no numeric conversion. So "F" or "3" never match "0F" or "03" and fall through
    ''' to Case Else. Each result also ends in "= 0x.." instead of starting with the caller's code.
    ''' </summary>
    Public Function TdChannelModeCode(ByRef code As String) As String
        ' Flags are on OTA the string is 1 byte, if any bit 5 and/or 6 are set then multislot capability, e.g. 85
        Try
            ' Bits 5 and 6 are used for multi-slot capabilities
            Select Case code
                Case "00"
                    Return "  STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY     = 0x00"
                Case "01"
                    Return "STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE    = 0x01"
                ' 0x21 is full-rate speech (0x01) plus bit 5. A multi-slot combination that is not
                ' written out as its own case, such as a data code with bit 5 set, ends in Case
                ' Else.
                Case "21"
                    Return "STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_2  = 0x21"
                Case "41"
                    Return "STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_3  = 0x41"
                Case "80"
                    Return "STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE    = 0x80"
                Case "81"
                    Return "STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_2  = 0x81"
                Case "82"
                    Return "STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_3  = 0x82"
                Case "0F"
                    Return "  STACK_CC_SS_COMMON_TYPE_DATA_14400          = 0x0F"
                Case "03"
                    Return " STACK_CC_SS_COMMON_TYPE_DATA_9600           = 0x03"
                Case "0B"
                    Return "  STACK_CC_SS_COMMON_TYPE_DATA_4800_FULL_RATE = 0x0B"
                Case "83"
                    Return "  STACK_CC_SS_COMMON_TYPE_DATA_4800_HALF_RATE = 0x83"
                Case "13"
                    Return " STACK_CC_SS_COMMON_TYPE_DATA_2400_FULL_RATE = 0x13"
                Case "84"
                    Return " STACK_CC_SS_COMMON_TYPE_DATA_2400_HALF_RATE = 0x84"
                ' 0x85 is the largest value listed. Any code from "86" upward, or any unlisted
                ' value below it, returns "UNKNOWN: HEX " followed by the code.
                Case "85"
                    Return " STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY_HALF_RATE = 0x85"
                Case Else
                    Return "UNKNOWN: HEX " & code
            End Select

        Catch ex As Exception
            Dim frm As String = ""
            Return ""
        End Try

    End Function

    'L1_DL_AIR_MSG_IMMEDIATE_ASSIGN_RXED_IND    isrStubIf.h
    Public Function TdL1EstablishmentCode(ByRef code As String) As String
        ' TD_L1_EST_CAUSE 1 byte
        Try
            ' Decodes in the same way as TdChanstIsrStateCode: the number from Hex2Dec picks the
            ' label and the original text is prefixed. Values 0 to 17 and 255 are named, so "FF"
            ' would give "FF TD_EST_CAUSE_INVALID" if Hex2Dec returns 255. Values 18 to 254 are
            ' reported as unknown.
            Select Case Hex2Dec(code)
                Case 0
                    Return code & " " & "TD_EST_CAUSE_EMERGENCY_CALL"    ' 00000000
                Case 1
                    Return code & " " & "TD_EST_CAUSE_CALL_REEST_TCHF_OR_TCHH"    ' 00000001
                Case 2
                    Return code & " " & "TD_EST_CAUSE_CALL_REEST_TCHH"    ' 00000010
                Case 3
                    Return code & " " & "TD_EST_CAUSE_CALL_REEST_TCHH_AND_TCHH"    ' 00000011
                Case 4
                    Return code & " " & "TD_EST_CAUSE_ANSWER_TO_PAGE_1"    ' 00000100
                Case 5
                    Return code & " " & "TD_EST_CAUSE_ANSWER_TO_PAGE_2"    ' 00000101
                Case 6
                    Return code & " " & "TD_EST_CAUSE_ANSWER_TO_PAGE_3"    ' 00000110
                Case 7
                    Return code & " " & "TD_EST_CAUSE_ANSWER_TO_PAGE_4"    ' 00000111
                Case 8
                    Return code & " " & "TD_EST_CAUSE_ORIG_CALL_TCHF"    ' 00001000
                Case 9
                    Return code & " " & "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_SPEECH"    ' 00001001
                Case 10
                    Return code & " " & "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_DATA"    ' 00001010
                Case 11
                    Return code & " " & "TD_EST_CAUSE_LOCATION_UPDATE_NECI_CLEAR"    ' 00001011
                Case 12
                    Return code & " " & "TD_EST_CAUSE_LOCATION_UPDATE_NECI_SET"    ' 00001100
                Case 13
                    Return code & " " & "TD_EST_CAUSE_OTHER_PROC"    ' 00001101
                Case 14
                    Return code & " " & "TD_EST_CAUSE_ONE_PHASE_PACKET_ACCESS"    ' 00001110
                Case 15
                    Return code & " " & "TD_EST_CAUSE_SINGLE_BLOCK_PACKET_ACCESS"    '00001111
                Case 16
                    Return code & " " & "TD_EST_CAUSE_RESERVED_1"    '00010000
                Case 17
                    Return code & " " & "TD_EST_CAUSE_RESERVED_2"    '00010001
                Case 255
                    Return code & " " & "TD_EST_CAUSE_INVALID"    '11111111
                Case Else
                    Return code & " " & "UNKNOWN: HEX " & code
            End Select

        Catch ex As Exception
            Dim frm As String = ""
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' The code arrives as a number, so the text prefix is rebuilt with Dec2Hex(code, 1) rather
    ''' than copied from the caller. The result therefore follows Dec2Hex's formatting, not the
    ''' caller's original field text.
    ''' </summary>
    Public Function TdL1RRCauseCode(ByRef code As Short) As String
        Try
            ' The named causes are not continuous. Values 7, 13 to 64, 66 to 94, 99, 102 to 110
            ' and 112 to 254 have no case, and all of them reach Case Else.
            Select Case code
                Case 0
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_NORMAL_RELEASE"
                Case 1
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_ABNORMAL_RELEASE"
                Case 2
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_CHANNEL_UNACCEPTABLE"
                Case 3
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_TIMER_EXPIRED"
                Case 4
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_NO_ACTIVITY"
                Case 5
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_PREEMPTIVE_RELEASE"
                Case 6
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_UTRAN_CONFIG_UNKNOWN"
                Case 8
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_HO_TA_OUT_OF_RANGE"
                Case 9
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_CHANNEL_MODE_UNACCEPTABLE"
                Case 10
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_FREQUENCY_NOT_IMPLEMENTED"
                Case 11
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_ORG_TALK_LEAVE_CALL_AREA"
                Case 12
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_LOWER_LAYER_FAILURE"
                Case 65
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_CALL_ALREADY_CLEARED"
                Case 95
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_SEMANTICALLY_INCORRECT_MESSAGE"
                Case 96
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_INVALID_MANDATORY_INFO"
                Case 97
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_NONEXISTENT_MESSAGE"
                Case 98
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_INCOMPATIBLE_MESSAGE"
                Case 100
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_CONDITIONAL_IE_ERROR"
                Case 101
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_NO_CELL_ALLOC_AVAIL"
                Case 111
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_PROTOCOL_ERROR"
                Case 255
                    Return Dec2Hex(code, 1) & " " & "TD_RR_CAUSE_UNUSED"
                Case Else
                    ' Dec2Hex is called twice here, so an unknown cause shows its text form both
                    ' before and after "UNKNOWN: HEX", in the same layout as the string-based
                    ' lookups.
                    Return Dec2Hex(code, 1) & " " & "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select

        Catch ex As Exception
            Dim frm As String = ""
            Return ""
        End Try

    End Function


    'CH_DEF(DL_SIG_CALL_DROP_EVENT_CLEAR_IND,   "ClrInd",           0x0100, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR, "ClrWithError", 0x0101, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR, "ClrWithMandError", 0x0102, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_MNCC_STATUS, "MnccStatus", 0x0103, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED, "CmccTimerExp", 0x0104, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION, "NullStateInd", 0x0105, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE, "IncmptState", 0x0106, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_DISC_IND, "DiscInd", 0x0107, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR, "DiscErr", 0x0108, cdmaSignaling, 0x00000002, L3_CSTIMER)
    'CH_DEF(DL_SIG_CALL_DROP_EVENT_DISC_WITH_MANDATORY_ERROR, "DiscManErr", 0x0109, cdmaSignaling, 0x00000002, L3_CSTIMER)

    Public Function CallDropEventCode(ByRef code As Short) As String
        ' Returns only the label with no code prefix. Values 0 to 4 are L1 causes, and 256 to 265
        ' are the signalling causes 0x0100 to 0x0109 from the CH_DEF list above.
        Try
            Select Case code
                Case 0
                    Return "L1_COMMON_LOG_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT"
                Case 1
                    Return "L1_COMMON_LOG_CALL_DROP_EVENT_L2_FAILURE"
                Case 2
                    Return "L1_COMMON_LOG_CALL_DROP_EVENT_RACH_FAILURE"
                Case 3
                    Return "L1_COMMON_LOG_CALL_DROP_EVENT_HANDOVER_RECONFIGURE"
                Case 4
                    Return "L1_COMMON_LOG_CALL_DROP_EVENT_ABNORMAL_RELEASE_CAUSE"

                ' 256 is 0x0100, the first DL_SIG entry in the CH_DEF list. Each following case
                ' adds one, up to 265 (0x0109).
                Case 256
                    Return "DL_SIG_CALL_DROP_EVENT_CLEAR_IND"
                Case 257
                    Return "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR"
                Case 258
                    Return "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR"
                Case 259
                    Return "DL_SIG_CALL_DROP_EVENT_MNCC_STATUS"
                Case 260
                    Return "DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED"
                Case 261
                    Return "DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION"
                Case 262
                    Return "DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE"
                Case 263
                    Return "DL_SIG_CALL_DROP_EVENT_DISC_IND"
                Case 264
                    Return "DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR"
                Case 265
                    Return "DL_SIG_CALL_DROP_EVENT_DISC_WITH_MANDATORY_ERROR"
                Case Else
                    ' Unlike the other lookups, an unmatched value returns just "UNKNOWN" without
                    ' its number. A caller that needs the raw ID must add it from CallDropEventID
                    ' itself.
                    Return "UNKNOWN"
            End Select

        Catch ex As Exception
            ' As in the other lookups, any exception leads to an empty string rather than an error
            ' reaching the caller.
            Dim frm As String = ""
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Returns the fixed tag "Layer1Data", which callers can compare against to recognise this
    ''' record type among other record classes.
    ''' </summary>
    Public ReadOnly Property isType() As String
        Get
            Try

                Return "Layer1Data"
            Catch ex As Exception
                Dim frm As String = ""
                Return ""
            End Try
        End Get
    End Property

End Class
