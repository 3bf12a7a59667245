' Holds one layer-one data record per event and turns the numeric state, channel mode,
' establishment and release-cause codes such a record carries into symbolic names.
' ClassLayer1DataV4 and ClassLayer1DataV5 have the same fields, lookup functions and nested enums,
' and differ only in the event header type their constructors create. Each lookup works on its
' own: it takes a Short code, picks the matching name in a Select Case, and for any code it does
' not list returns an UNKNOWN: HEX text built with Dec2Hex. If anything inside the lookup throws,
' it returns an empty string instead. ClassLoggedEventCounter pairs a call-drop event id with a
' running count and names the id the same way, but with a plain UNKNOWN fallback. No lookup reads
' or writes the record's fields, so the lookups can be called in any order and on any instance.
Option Strict Off
Option Explicit On

''' <summary>
''' Layer-one record with a version-4 event header. The fields are public and filled from outside.
''' The lookup functions below depend only on their argument, never on these fields.
''' </summary>
Public Class ClassLayer1DataV4
    ''' <summary>
    ''' Created in the constructor, so it is not Nothing on a new instance. Because it is public, a
    ''' caller can still replace it.
    ''' </summary>
    Public eventHeader As ClassCommEventHeaderV4
    ''' <summary>
    ''' L1ChannelNumber, BSIC, PowerLevel and MaxTxPowerOnCCH are kept as text. Nothing in this
    ''' class parses, range-checks or converts them.
    ''' </summary>
    Public L1ChannelNumber As String
    Public BSIC As String
    Public PowerLevel As String
    Public MaxTxPowerOnCCH As String
    ''' <summary>
    ''' These three fields use the enums nested in this class. Until they are set they hold the 0
    ''' member: ISR_NULL_STATE, WAITING_FOR_STOP_RX_TX and TD_SIGNALLING_ONLY respectively.
    ''' </summary>
    Public TdChanstIsrState As eTdChanstIsrState
    Public TdL1DataDedicatedState As eTdL1DataDedicatedState
    Public TdChannelMode As eTdChannelMode
    ''' <summary>
    ''' CellId, EstablishmentCode, MeasurementReport and RRCause stay Nothing until assigned. None
    ''' of the lookup functions here writes them.
    ''' </summary>
    Public CellId As String
    Public EstablishmentCode As String
    Public MeasurementReport As String
    Public RRCause As String
    Public Sub New()
        eventHeader = New ClassCommEventHeaderV4
    End Sub
    ''' <summary>
    ''' Gives the same Layer1Data tag in ClassLayer1DataV4 and ClassLayer1DataV5, so this tag alone
    ''' cannot tell the two record versions apart.
    ''' </summary>
    Public ReadOnly Property isType() As String
        Get
            Try
                isType = "Layer1Data"
            Catch e As Exception
                Dim source As String
                source = ""
                isType = ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Maps 0 to 16 to the eTdChanstIsrState names in declaration order, so 4 gives ISR_IDLE. The
    ''' cases are literal numbers, so reordering the enum would not change this output. The ByRef
    ''' code is only read, never written back. Option Strict Off lets callers pass an Integer here.
    ''' An Integer such as 40000 that does not fit a Short fails its conversion at the call site,
    ''' outside this Try, so that caller sees the exception.
    ''' </summary>
    Public Function TdChanstIsrStateCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdChanstIsrStateCode = "ISR_NULL_STATE"
                Case 1
                    ' The text is SR_MTEST with no ISR_ prefix, exactly as the enum member is
                    ' spelled.
                    TdChanstIsrStateCode = "SR_MTEST"
                Case 2
                    TdChanstIsrStateCode = "ISR_SELECT"
                Case 3
                    TdChanstIsrStateCode = "ISR_FULL_BCCH"
                Case 4
                    TdChanstIsrStateCode = "ISR_IDLE"
                Case 5
                    TdChanstIsrStateCode = "ISR_FULL_BCCH_CCCH"
                Case 6
                    TdChanstIsrStateCode = "ISR_RACH"
                Case 7
                    TdChanstIsrStateCode = "ISR_RESEL"
                Case 8
                    TdChanstIsrStateCode = "ISR_PRACH"
                Case 9
                    TdChanstIsrStateCode = "ISR_PBCCH"
                Case 10
                    TdChanstIsrStateCode = "ISR_PBCCH_PCCCH"
                Case 11
                    TdChanstIsrStateCode = "ISR_PLMN"
                Case 12
                    TdChanstIsrStateCode = "ISR_TCH_FULL_RATE"
                Case 13
                    TdChanstIsrStateCode = "ISR_TCH_HALF_RATE"
                Case 14
                    TdChanstIsrStateCode = "ISR_SDCCH4"
                Case 15
                    TdChanstIsrStateCode = "ISR_SDCCH8"
                Case 16
                    TdChanstIsrStateCode = "ISR_GPRS_TBF"
                Case Else
                    ' Codes outside 0 to 16, negatives such as -1 included, get the UNKNOWN: HEX
                    ' prefix followed by whatever Dec2Hex returns for the code with 1 as its
                    ' second argument.
                    TdChanstIsrStateCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            ' Dec2Hex is the only call here that could throw. If it does, the caller gets an empty
            ' string instead of an error, so an empty result marks a failed lookup rather than a
            ' known code.
            TdChanstIsrStateCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Maps 0 to 6 to the eTdL1DataDedicatedState names in declaration order; for example, 3 gives
    ''' SYNCH_HANDOVER. As in TdChanstIsrStateCode, the cases are literals tied to the enum's
    ''' implicit numbering.
    ''' </summary>
    Public Function TdL1DataDedicatedStateCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdL1DataDedicatedStateCode = "WAITING_FOR_STOP_RX_TX"
                Case 1
                    TdL1DataDedicatedStateCode = "WAITING_FOR_INIT"
                Case 2
                    TdL1DataDedicatedStateCode = "INIT_MULTIFRAME"
                Case 3
                    TdL1DataDedicatedStateCode = "SYNCH_HANDOVER"
                Case 4
                    TdL1DataDedicatedStateCode = "NON_SYNCH_HANDOVER"
                Case 5
                    TdL1DataDedicatedStateCode = "STOP_NON_SYNCH_HANDOVER"
                Case 6
                    TdL1DataDedicatedStateCode = "IMPLEMENT_MULTIFRAME"
                Case Else
                    ' 7 and above, and any negative code, take the UNKNOWN: HEX text.
                    TdL1DataDedicatedStateCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            ' Any failure gives an empty string, the same convention as the other lookups.
            TdL1DataDedicatedStateCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Returns the channel mode name for the eTdChannelMode values. Other codes, including negatives, return
    ''' the UNKNOWN text.
    ''' </summary>
    Public Function TdChannelModeCode(ByRef code As Short) As String
        Try
            ' Codes are matched against the numeric values of eTdChannelMode, so a raw 11
            ' returns the TD_DATA_4800_FULL_RATE text and a raw 128 the TD_SPEECH_HALF_RATE text.
            Select Case code
                Case eTdChannelMode.TD_SIGNALLING_ONLY
                    TdChannelModeCode = "TD_SIGNALLING_ONLY"
                Case eTdChannelMode.TD_SPEECH_FULL_RATE
                    TdChannelModeCode = "TD_SPEECH_FULL_RATE"
                Case eTdChannelMode.TD_DATA_9600
                    ' The cases from TD_DATA_9600 to TD_SPEECH_HALF_RATE return the name followed
                    ' by its eTdChannelMode value, so 3 gives "TD_DATA_9600 = 3". These strings
                    ' differ in form from those of the other cases.
                    TdChannelModeCode = "TD_DATA_9600 = 3"
                Case eTdChannelMode.TD_DATA_4800_FULL_RATE
                    TdChannelModeCode = "TD_DATA_4800_FULL_RATE = 11"
                Case eTdChannelMode.TD_DATA_14400
                    TdChannelModeCode = "TD_DATA_14400 = 15"
                Case eTdChannelMode.TD_DATA_2400_FULL_RATE
                    TdChannelModeCode = "TD_DATA_2400_FULL_RATE = 19"
                Case eTdChannelMode.TD_SPEECH_FULL_RATE_2
                    TdChannelModeCode = "TD_SPEECH_FULL_RATE_2 = 33"
                Case eTdChannelMode.TD_SPEECH_FULL_RATE_3
                    TdChannelModeCode = "TD_SPEECH_FULL_RATE_3 = 65"
                Case eTdChannelMode.TD_SPEECH_HALF_RATE
                    TdChannelModeCode = "TD_SPEECH_HALF_RATE = 128"
                ' From TD_SPEECH_HALF_RATE_2, which is 129, the names again carry no value suffix.
                Case eTdChannelMode.TD_SPEECH_HALF_RATE_2
                    TdChannelModeCode = "TD_SPEECH_HALF_RATE_2"
                Case eTdChannelMode.TD_SPEECH_HALF_RATE_3
                    TdChannelModeCode = "TD_SPEECH_HALF_RATE_3"
                Case eTdChannelMode.TD_DATA_4800_HALF_RATE
                    TdChannelModeCode = "TD_DATA_4800_HALF_RATE"
                Case eTdChannelMode.TD_DATA_2400_HALF_RATE
                    TdChannelModeCode = "TD_DATA_2400_HALF_RATE"
                Case eTdChannelMode.TD_SIGNALLING_ONLY_HALF_RATE
                    TdChannelModeCode = "TD_SIGNALLING_ONLY_HALF_RATE"
                Case Else
                    ' Codes in the gaps between the enum values, such as 2, 66 or 127, and any
                    ' code above 133 or below 0 land here with the UNKNOWN: HEX text.
                    TdChannelModeCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            TdChannelModeCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Covers 0 to 17 plus 255. The codes 18 to 254 have no name and take the UNKNOWN branch, so 18
    ''' gives the UNKNOWN: HEX text.
    ''' </summary>
    Public Function TdL1EstablishmentCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdL1EstablishmentCode = "TD_EST_CAUSE_EMERGENCY_CALL"
                Case 1
                    TdL1EstablishmentCode = "TD_EST_CAUSE_CALL_REEST_TCHF_OR_TCHH"
                Case 2
                    TdL1EstablishmentCode = "TD_EST_CAUSE_CALL_REEST_TCHH"
                Case 3
                    TdL1EstablishmentCode = "TD_EST_CAUSE_CALL_REEST_TCHH_AND_TCHH"
                Case 4
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_1"
                Case 5
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_2"
                Case 6
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_3"
                Case 7
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_4"
                Case 8
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ORIG_CALL_TCHF"
                Case 9
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_SPEECH"
                Case 10
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_DATA"
                Case 11
                    TdL1EstablishmentCode = "TD_EST_CAUSE_LOCATION_UPDATE_NECI_CLEAR"
                Case 12
                    TdL1EstablishmentCode = "TD_EST_CAUSE_LOCATION_UPDATE_NECI_SET"
                Case 13
                    TdL1EstablishmentCode = "TD_EST_CAUSE_OTHER_PROC"
                Case 14
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ONE_PHASE_PACKET_ACCESS"
                Case 15
                    TdL1EstablishmentCode = "TD_EST_CAUSE_SINGLE_BLOCK_PACKET_ACCESS"
                Case 16
                    TdL1EstablishmentCode = "TD_EST_CAUSE_RESERVED_1"
                Case 17
                    TdL1EstablishmentCode = "TD_EST_CAUSE_RESERVED_2"
                ' 255 stands apart from the 0 to 17 run. Because code is a Short, it is matched as
                ' the number 255 and never as a signed byte, so -1 falls through to Case Else.
                Case 255
                    TdL1EstablishmentCode = "TD_EST_CAUSE_INVALID"
                Case Else
                    TdL1EstablishmentCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            TdL1EstablishmentCode = ""
        End Try
    End Function
    ''' <summary>
    ''' The named codes are sparse: 0 to 6, 8 to 12, 65, 95 to 98, 100, 101, 111 and 255. A code in
    ''' a gap, such as 7 or 99, gets the UNKNOWN: HEX text.
    ''' </summary>
    Public Function TdL1RRCauseCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdL1RRCauseCode = "TD_RR_CAUSE_NORMAL_RELEASE"
                Case 1
                    TdL1RRCauseCode = "TD_RR_CAUSE_ABNORMAL_RELEASE"
                Case 2
                    TdL1RRCauseCode = "TD_RR_CAUSE_CHANNEL_UNACCEPTABLE"
                Case 3
                    TdL1RRCauseCode = "TD_RR_CAUSE_TIMER_EXPIRED"
                Case 4
                    TdL1RRCauseCode = "TD_RR_CAUSE_NO_ACTIVITY"
                Case 5
                    TdL1RRCauseCode = "TD_RR_CAUSE_PREEMPTIVE_RELEASE"
                Case 6
                    TdL1RRCauseCode = "TD_RR_CAUSE_UTRAN_CONFIG_UNKNOWN"
                Case 8
                    TdL1RRCauseCode = "TD_RR_CAUSE_HO_TA_OUT_OF_RANGE"
                Case 9
                    TdL1RRCauseCode = "TD_RR_CAUSE_CHANNEL_MODE_UNACCEPTABLE"
                Case 10
                    TdL1RRCauseCode = "TD_RR_CAUSE_FREQUENCY_NOT_IMPLEMENTED"
                Case 11
                    TdL1RRCauseCode = "TD_RR_CAUSE_ORG_TALK_LEAVE_CALL_AREA"
                Case 12
                    TdL1RRCauseCode = "TD_RR_CAUSE_LOWER_LAYER_FAILURE"
                Case 65
                    TdL1RRCauseCode = "TD_RR_CAUSE_CALL_ALREADY_CLEARED"
                Case 95
                    TdL1RRCauseCode = "TD_RR_CAUSE_SEMANTICALLY_INCORRECT_MESSAGE"
                Case 96
                    TdL1RRCauseCode = "TD_RR_CAUSE_INVALID_MANDATORY_INFO"
                Case 97
                    TdL1RRCauseCode = "TD_RR_CAUSE_NONEXISTENT_MESSAGE"
                Case 98
                    TdL1RRCauseCode = "TD_RR_CAUSE_INCOMPATIBLE_MESSAGE"
                Case 100
                    TdL1RRCauseCode = "TD_RR_CAUSE_CONDITIONAL_IE_ERROR"
                Case 101
                    TdL1RRCauseCode = "TD_RR_CAUSE_NO_CELL_ALLOC_AVAIL"
                Case 111
                    TdL1RRCauseCode = "TD_RR_CAUSE_PROTOCOL_ERROR"
                ' Like 255 in TdL1EstablishmentCode, this matches only the positive Short 255, not
                ' -1.
                Case 255
                    TdL1RRCauseCode = "TD_RR_CAUSE_UNUSED"
                Case Else
                    TdL1RRCauseCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            ' A failure gives an empty string rather than the UNKNOWN text.
            TdL1RRCauseCode = ""
        End Try
    End Function

    ''' <summary>
    ''' Members take implicit values 0 to 16 in order, matching the literal cases of
    ''' TdChanstIsrStateCode. Inserting or removing a member shifts every later value and breaks
    ''' that match.
    ''' </summary>
    Public Enum eTdChanstIsrState
        ISR_NULL_STATE
        SR_MTEST             '/* Used only during start-up */
        ISR_SELECT
        ISR_FULL_BCCH
        ISR_IDLE
        ISR_FULL_BCCH_CCCH
        ISR_RACH
        ISR_RESEL
        ISR_PRACH
        ISR_PBCCH
        ISR_PBCCH_PCCCH
        ISR_PLMN
        ISR_TCH_FULL_RATE
        ISR_TCH_HALF_RATE
        ISR_SDCCH4
        ISR_SDCCH8
        ISR_GPRS_TBF
    End Enum
    ''' <summary>
    ''' Members take implicit values 0 to 6, which TdL1DataDedicatedStateCode matches with literals.
    ''' Reordering them would desynchronise the names it returns.
    ''' </summary>
    Public Enum eTdL1DataDedicatedState
        WAITING_FOR_STOP_RX_TX
        WAITING_FOR_INIT
        INIT_MULTIFRAME
        SYNCH_HANDOVER
        NON_SYNCH_HANDOVER
        STOP_NON_SYNCH_HANDOVER
        IMPLEMENT_MULTIFRAME
    End Enum
    ''' <summary>
    ''' The values are not contiguous: full-rate modes run from 0 to 65 and half-rate modes from 128
    ''' to 133. TdChannelModeCode matches codes against these values, so changing them changes its
    ''' output.
    ''' </summary>
    Public Enum eTdChannelMode
        TD_SIGNALLING_ONLY = 0
        TD_SPEECH_FULL_RATE = 1
        TD_DATA_9600 = 3
        TD_DATA_4800_FULL_RATE = 11
        TD_DATA_14400 = 15
        TD_DATA_2400_FULL_RATE = 19
        TD_SPEECH_FULL_RATE_2 = 33
        TD_SPEECH_FULL_RATE_3 = 65
        TD_SPEECH_HALF_RATE = 128
        TD_SPEECH_HALF_RATE_2 = 129
        TD_SPEECH_HALF_RATE_3 = 130
        TD_DATA_4800_HALF_RATE = 131
        TD_DATA_2400_HALF_RATE = 132
        TD_SIGNALLING_ONLY_HALF_RATE = 133
    End Enum
End Class
''' <summary>
''' Same fields, lookups and enums as ClassLayer1DataV4, except that its header is a
''' ClassCommEventHeaderV5. Its nested enums are separate types from the V4 ones, though their
''' values are equal, so a change to any name table must be made in both classes to keep their
''' output the same.
''' </summary>
Public Class ClassLayer1DataV5
    ''' <summary>
    ''' Created in the constructor, so it is set on each new instance. It is still public and
    ''' replaceable.
    ''' </summary>
    Public eventHeader As ClassCommEventHeaderV5
    ''' <summary>
    ''' These are plain text fields, as in ClassLayer1DataV4, and no method here parses them.
    ''' </summary>
    Public L1ChannelNumber As String
    Public BSIC As String
    Public PowerLevel As String
    Public MaxTxPowerOnCCH As String
    ''' <summary>
    ''' These fields refer to the enums nested in ClassLayer1DataV5. Each defaults to its 0 member
    ''' until set.
    ''' </summary>
    Public TdChanstIsrState As eTdChanstIsrState
    Public TdL1DataDedicatedState As eTdL1DataDedicatedState
    Public TdChannelMode As eTdChannelMode
    ''' <summary>
    ''' These stay Nothing until assigned; no lookup here writes them.
    ''' </summary>
    Public CellId As String
    Public EstablishmentCode As String
    Public MeasurementReport As String
    Public RRCause As String
    Public Sub New()
        eventHeader = New ClassCommEventHeaderV5
    End Sub
    ''' <summary>
    ''' Returns the same Layer1Data tag as ClassLayer1DataV4.
    ''' </summary>
    Public ReadOnly Property isType() As String
        Get
            Try
                isType = "Layer1Data"
            Catch e As Exception
                Dim source As String
                source = ""
                isType = ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same literal 0 to 16 mapping as in ClassLayer1DataV4, tied to the declaration order of this
    ''' class's eTdChanstIsrState; for example, 16 gives ISR_GPRS_TBF.
    ''' </summary>
    Public Function TdChanstIsrStateCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdChanstIsrStateCode = "ISR_NULL_STATE"
                Case 1
                    TdChanstIsrStateCode = "SR_MTEST"
                Case 2
                    TdChanstIsrStateCode = "ISR_SELECT"
                Case 3
                    TdChanstIsrStateCode = "ISR_FULL_BCCH"
                Case 4
                    TdChanstIsrStateCode = "ISR_IDLE"
                Case 5
                    TdChanstIsrStateCode = "ISR_FULL_BCCH_CCCH"
                Case 6
                    TdChanstIsrStateCode = "ISR_RACH"
                Case 7
                    TdChanstIsrStateCode = "ISR_RESEL"
                Case 8
                    TdChanstIsrStateCode = "ISR_PRACH"
                Case 9
                    TdChanstIsrStateCode = "ISR_PBCCH"
                Case 10
                    TdChanstIsrStateCode = "ISR_PBCCH_PCCCH"
                Case 11
                    TdChanstIsrStateCode = "ISR_PLMN"
                Case 12
                    TdChanstIsrStateCode = "ISR_TCH_FULL_RATE"
                Case 13
                    TdChanstIsrStateCode = "ISR_TCH_HALF_RATE"
                Case 14
                    TdChanstIsrStateCode = "ISR_SDCCH4"
                Case 15
                    TdChanstIsrStateCode = "ISR_SDCCH8"
                Case 16
                    TdChanstIsrStateCode = "ISR_GPRS_TBF"
                Case Else
                    ' Any code outside 0 to 16 gets the UNKNOWN: HEX prefix plus the Dec2Hex
                    ' result.
                    TdChanstIsrStateCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            ' Dec2Hex is the only call that could throw. A failure gives an empty string.
            TdChanstIsrStateCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Maps 0 to 6 by literal cases to this class's eTdL1DataDedicatedState names; for example, 6
    ''' gives IMPLEMENT_MULTIFRAME.
    ''' </summary>
    Public Function TdL1DataDedicatedStateCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdL1DataDedicatedStateCode = "WAITING_FOR_STOP_RX_TX"
                Case 1
                    TdL1DataDedicatedStateCode = "WAITING_FOR_INIT"
                Case 2
                    TdL1DataDedicatedStateCode = "INIT_MULTIFRAME"
                Case 3
                    TdL1DataDedicatedStateCode = "SYNCH_HANDOVER"
                Case 4
                    TdL1DataDedicatedStateCode = "NON_SYNCH_HANDOVER"
                Case 5
                    TdL1DataDedicatedStateCode = "STOP_NON_SYNCH_HANDOVER"
                Case 6
                    TdL1DataDedicatedStateCode = "IMPLEMENT_MULTIFRAME"
                Case Else
                    ' 7 and above, and any negative code, take the UNKNOWN: HEX text.
                    TdL1DataDedicatedStateCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            TdL1DataDedicatedStateCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Only the cases from TD_DATA_9600 to TD_SPEECH_HALF_RATE add a value suffix to the name; for
    ''' example, 11 gives "TD_DATA_4800_FULL_RATE = 11", while 129 gives just TD_SPEECH_HALF_RATE_2.
    ''' </summary>
    Public Function TdChannelModeCode(ByRef code As Short) As String
        Try
            ' As in ClassLayer1DataV4, codes are matched against the eTdChannelMode values,
            ' so a raw 128 returns the TD_SPEECH_HALF_RATE text.
            Select Case code
                Case eTdChannelMode.TD_SIGNALLING_ONLY
                    TdChannelModeCode = "TD_SIGNALLING_ONLY"
                Case eTdChannelMode.TD_SPEECH_FULL_RATE
                    TdChannelModeCode = "TD_SPEECH_FULL_RATE"
                Case eTdChannelMode.TD_DATA_9600
                    TdChannelModeCode = "TD_DATA_9600 = 3"
                Case eTdChannelMode.TD_DATA_4800_FULL_RATE
                    TdChannelModeCode = "TD_DATA_4800_FULL_RATE = 11"
                Case eTdChannelMode.TD_DATA_14400
                    TdChannelModeCode = "TD_DATA_14400 = 15"
                Case eTdChannelMode.TD_DATA_2400_FULL_RATE
                    TdChannelModeCode = "TD_DATA_2400_FULL_RATE = 19"
                Case eTdChannelMode.TD_SPEECH_FULL_RATE_2
                    TdChannelModeCode = "TD_SPEECH_FULL_RATE_2 = 33"
                Case eTdChannelMode.TD_SPEECH_FULL_RATE_3
                    TdChannelModeCode = "TD_SPEECH_FULL_RATE_3 = 65"
                Case eTdChannelMode.TD_SPEECH_HALF_RATE
                    TdChannelModeCode = "TD_SPEECH_HALF_RATE = 128"
                Case eTdChannelMode.TD_SPEECH_HALF_RATE_2
                    TdChannelModeCode = "TD_SPEECH_HALF_RATE_2"
                Case eTdChannelMode.TD_SPEECH_HALF_RATE_3
                    TdChannelModeCode = "TD_SPEECH_HALF_RATE_3"
                Case eTdChannelMode.TD_DATA_4800_HALF_RATE
                    TdChannelModeCode = "TD_DATA_4800_HALF_RATE"
                Case eTdChannelMode.TD_DATA_2400_HALF_RATE
                    TdChannelModeCode = "TD_DATA_2400_HALF_RATE"
                Case eTdChannelMode.TD_SIGNALLING_ONLY_HALF_RATE
                    TdChannelModeCode = "TD_SIGNALLING_ONLY_HALF_RATE"
                Case Else
                    ' Gap codes such as 2, 66 or 127, and anything above 133 or below 0, land
                    ' here.
                    TdChannelModeCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            TdChannelModeCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Covers 0 to 17 plus 255. Codes 18 to 254 take the UNKNOWN branch.
    ''' </summary>
    Public Function TdL1EstablishmentCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdL1EstablishmentCode = "TD_EST_CAUSE_EMERGENCY_CALL"
                Case 1
                    TdL1EstablishmentCode = "TD_EST_CAUSE_CALL_REEST_TCHF_OR_TCHH"
                Case 2
                    TdL1EstablishmentCode = "TD_EST_CAUSE_CALL_REEST_TCHH"
                Case 3
                    TdL1EstablishmentCode = "TD_EST_CAUSE_CALL_REEST_TCHH_AND_TCHH"
                Case 4
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_1"
                Case 5
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_2"
                Case 6
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_3"
                Case 7
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ANSWER_TO_PAGE_4"
                Case 8
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ORIG_CALL_TCHF"
                Case 9
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_SPEECH"
                Case 10
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_DATA"
                Case 11
                    TdL1EstablishmentCode = "TD_EST_CAUSE_LOCATION_UPDATE_NECI_CLEAR"
                Case 12
                    TdL1EstablishmentCode = "TD_EST_CAUSE_LOCATION_UPDATE_NECI_SET"
                Case 13
                    TdL1EstablishmentCode = "TD_EST_CAUSE_OTHER_PROC"
                Case 14
                    TdL1EstablishmentCode = "TD_EST_CAUSE_ONE_PHASE_PACKET_ACCESS"
                Case 15
                    TdL1EstablishmentCode = "TD_EST_CAUSE_SINGLE_BLOCK_PACKET_ACCESS"
                Case 16
                    TdL1EstablishmentCode = "TD_EST_CAUSE_RESERVED_1"
                Case 17
                    TdL1EstablishmentCode = "TD_EST_CAUSE_RESERVED_2"
                ' Matches only the positive Short 255, so -1 is not treated as this code.
                Case 255
                    TdL1EstablishmentCode = "TD_EST_CAUSE_INVALID"
                Case Else
                    TdL1EstablishmentCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            TdL1EstablishmentCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Sparse table: 0 to 6, 8 to 12, 65, 95 to 98, 100, 101, 111 and 255. Gap codes such as 7 or
    ''' 99 get the UNKNOWN: HEX text.
    ''' </summary>
    Public Function TdL1RRCauseCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    TdL1RRCauseCode = "TD_RR_CAUSE_NORMAL_RELEASE"
                Case 1
                    TdL1RRCauseCode = "TD_RR_CAUSE_ABNORMAL_RELEASE"
                Case 2
                    TdL1RRCauseCode = "TD_RR_CAUSE_CHANNEL_UNACCEPTABLE"
                Case 3
                    TdL1RRCauseCode = "TD_RR_CAUSE_TIMER_EXPIRED"
                Case 4
                    TdL1RRCauseCode = "TD_RR_CAUSE_NO_ACTIVITY"
                Case 5
                    TdL1RRCauseCode = "TD_RR_CAUSE_PREEMPTIVE_RELEASE"
                Case 6
                    TdL1RRCauseCode = "TD_RR_CAUSE_UTRAN_CONFIG_UNKNOWN"
                Case 8
                    TdL1RRCauseCode = "TD_RR_CAUSE_HO_TA_OUT_OF_RANGE"
                Case 9
                    TdL1RRCauseCode = "TD_RR_CAUSE_CHANNEL_MODE_UNACCEPTABLE"
                Case 10
                    TdL1RRCauseCode = "TD_RR_CAUSE_FREQUENCY_NOT_IMPLEMENTED"
                Case 11
                    TdL1RRCauseCode = "TD_RR_CAUSE_ORG_TALK_LEAVE_CALL_AREA"
                Case 12
                    TdL1RRCauseCode = "TD_RR_CAUSE_LOWER_LAYER_FAILURE"
                Case 65
                    TdL1RRCauseCode = "TD_RR_CAUSE_CALL_ALREADY_CLEARED"
                Case 95
                    TdL1RRCauseCode = "TD_RR_CAUSE_SEMANTICALLY_INCORRECT_MESSAGE"
                Case 96
                    TdL1RRCauseCode = "TD_RR_CAUSE_INVALID_MANDATORY_INFO"
                Case 97
                    TdL1RRCauseCode = "TD_RR_CAUSE_NONEXISTENT_MESSAGE"
                Case 98
                    TdL1RRCauseCode = "TD_RR_CAUSE_INCOMPATIBLE_MESSAGE"
                Case 100
                    TdL1RRCauseCode = "TD_RR_CAUSE_CONDITIONAL_IE_ERROR"
                Case 101
                    TdL1RRCauseCode = "TD_RR_CAUSE_NO_CELL_ALLOC_AVAIL"
                Case 111
                    TdL1RRCauseCode = "TD_RR_CAUSE_PROTOCOL_ERROR"
                Case 255
                    TdL1RRCauseCode = "TD_RR_CAUSE_UNUSED"
                Case Else
                    ' The fallback passes the unmatched code to Dec2Hex. If that throws, the Catch
                    ' below returns an empty string.
                    TdL1RRCauseCode = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            TdL1RRCauseCode = ""
        End Try
    End Function

    ''' <summary>
    ''' Implicit values 0 to 16, kept in step with the literal cases of TdChanstIsrStateCode in this
    ''' class.
    ''' </summary>
    Public Enum eTdChanstIsrState
        ISR_NULL_STATE
        SR_MTEST             '/* Used only during start-up */
        ISR_SELECT
        ISR_FULL_BCCH
        ISR_IDLE
        ISR_FULL_BCCH_CCCH
        ISR_RACH
        ISR_RESEL
        ISR_PRACH
        ISR_PBCCH
        ISR_PBCCH_PCCCH
        ISR_PLMN
        ISR_TCH_FULL_RATE
        ISR_TCH_HALF_RATE
        ISR_SDCCH4
        ISR_SDCCH8
        ISR_GPRS_TBF
    End Enum
    ''' <summary>
    ''' Implicit values 0 to 6, kept in step with the literal cases of TdL1DataDedicatedStateCode in
    ''' this class.
    ''' </summary>
    Public Enum eTdL1DataDedicatedState
        WAITING_FOR_STOP_RX_TX
        WAITING_FOR_INIT
        INIT_MULTIFRAME
        SYNCH_HANDOVER
        NON_SYNCH_HANDOVER
        STOP_NON_SYNCH_HANDOVER
        IMPLEMENT_MULTIFRAME
    End Enum
    ''' <summary>
    ''' Values are not contiguous and are the codes matched by TdChannelModeCode.
    ''' </summary>
    Public Enum eTdChannelMode
        TD_SIGNALLING_ONLY = 0
        TD_SPEECH_FULL_RATE = 1
        TD_DATA_9600 = 3
        TD_DATA_4800_FULL_RATE = 11
        TD_DATA_14400 = 15
        TD_DATA_2400_FULL_RATE = 19
        TD_SPEECH_FULL_RATE_2 = 33
        TD_SPEECH_FULL_RATE_3 = 65
        TD_SPEECH_HALF_RATE = 128
        TD_SPEECH_HALF_RATE_2 = 129
        TD_SPEECH_HALF_RATE_3 = 130
        TD_DATA_4800_HALF_RATE = 131
        TD_DATA_2400_HALF_RATE = 132
        TD_SIGNALLING_ONLY_HALF_RATE = 133
    End Enum
End Class
''' <summary>
''' Pairs a call-drop event id with a count. Nothing in this class changes RunningCount, and as a
''' Short it can hold at most 32767.
''' </summary>
Public Class ClassLoggedEventCounter
    ''' <summary>
    ''' Defaults to 0, which is L1_COMMON_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT, so an instance whose
    ''' id was never set reads as that event.
    ''' </summary>
    Public CallDropEventId As cdeId
    Public RunningCount As Short

    ''' <summary>
    ''' Two blocks of ids: the L1_COMMON members take 0 to 4, and the DL_SIG members restart at 256
    ''' and count up implicitly. So CLEAR_WITH_ERROR is 257, DISC_IND is 263 and
    ''' DL_SIG_CALL_DROP_EVENT_MAX is 266.
    ''' </summary>
    Public Enum cdeId
        L1_COMMON_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT = 0
        L1_COMMON_CALL_DROP_EVENT_L2_FAILURE
        L1_COMMON_CALL_DROP_EVENT_RACH_FAILURE
        L1_COMMON_CALL_DROP_EVENT_HANDOVER_RECONFIGURE
        L1_COMMON_CALL_DROP_EVENT_ABNORMAL_RELEASE_UNSPECIFIED
        ''' <summary>
        ''' The explicit 256 leaves 5 to 255 unused. Adding a member after this one shifts every
        ''' later DL_SIG value, while adding one to the L1_COMMON block leaves them alone.
        ''' </summary>
        DL_SIG_CALL_DROP_EVENT_CLEAR_IND = 256
        DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR
        DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR
        DL_SIG_CALL_DROP_EVENT_MNCC_STATUS
        DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED
        DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION
        DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE
        DL_SIG_CALL_DROP_EVENT_DISC_IND
        DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR
        DL_SIG_CALL_DROP_EVENT_DISC_WITH_MANDATORY_ERROR
        ''' <summary>
        ''' MAX takes the value 266, and CallDropEventCode still returns a name for it instead of
        ''' the UNKNOWN text.
        ''' </summary>
        DL_SIG_CALL_DROP_EVENT_MAX
    End Enum
    ''' <summary>
    ''' Matches the code against the cdeId values, not literals, so it follows any renumbering of
    ''' the enum. For example, 263 gives DL_SIG_CALL_DROP_EVENT_DISC_IND and 5 gives UNKNOWN.
    ''' </summary>
    Public Function CallDropEventCode(ByRef code As Short) As String
        Try
            Select Case code
                Case cdeId.L1_COMMON_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT
                    CallDropEventCode = "L1_COMMON_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT"
                Case cdeId.L1_COMMON_CALL_DROP_EVENT_L2_FAILURE
                    CallDropEventCode = "L1_COMMON_CALL_DROP_EVENT_L2_FAILURE"
                Case cdeId.L1_COMMON_CALL_DROP_EVENT_RACH_FAILURE
                    CallDropEventCode = "L1_COMMON_CALL_DROP_EVENT_RACH_FAILURE"
                Case cdeId.L1_COMMON_CALL_DROP_EVENT_HANDOVER_RECONFIGURE
                    CallDropEventCode = "L1_COMMON_CALL_DROP_EVENT_HANDOVER_RECONFIGURE"
                Case cdeId.L1_COMMON_CALL_DROP_EVENT_ABNORMAL_RELEASE_UNSPECIFIED
                    CallDropEventCode = "L1_COMMON_CALL_DROP_EVENT_ABNORMAL_RELEASE_UNSPECIFIED"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_CLEAR_IND
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_CLEAR_IND"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_MNCC_STATUS
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_MNCC_STATUS"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_DISC_IND
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_DISC_IND"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_DISC_WITH_MANDATORY_ERROR
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_DISC_WITH_MANDATORY_ERROR"
                Case cdeId.DL_SIG_CALL_DROP_EVENT_MAX
                    CallDropEventCode = "DL_SIG_CALL_DROP_EVENT_MAX"
                Case Else
                    ' Unlike the Layer1 lookups, this fallback does not include the code, so each
                    ' unnamed id, such as 5 or 300, yields the same UNKNOWN text.
                    CallDropEventCode = "UNKNOWN"
            End Select
        Catch e As Exception
            Dim source As String
            source = ""
            ' No call in this Select can throw, but any failure would give an empty string, the
            ' same convention as the Layer1 lookups.
            CallDropEventCode = ""
        End Try
    End Function
End Class
