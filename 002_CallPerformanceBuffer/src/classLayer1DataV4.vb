''' <summary>
''' Holds one Layer 1 data event in the V4 layout: a ClassCommEventHeaderV4 header, the V3
''' parameters plus establishment code, measurement report and RR cause text, and lookups that turn
''' raw Short codes into names. Each lookup reads only its argument and walks a Select Case over the
''' known values. An unmatched code gives "UNKNOWN: HEX " followed by Dec2Hex(code, 1). Besides the
''' three state and mode lookups, two more decode establishment causes and RR causes from literal
''' tables that have no matching enum. An exception reaching any handler goes to ErrorHandler and
''' yields an empty string.
''' </summary>
Public Class ClassLayer1DataV4
    'Variables from EventHeader
    Public eventHeader As New ClassCommEventHeaderV4

    'enums
    Enum eTdChanstIsrState
        ''' <summary>
        ''' Values run from 0 to 16 with no gaps, so only codes outside that range reach the unknown
        ''' branch of TdChanstIsrStateCode.
        ''' </summary>
        ISR_NULL_STATE = 0
        SR_MTEST = 1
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
        ISR_GPRS_TBF = 16
    End Enum

    ''' <summary>
    ''' No values are given, so the members take 0 through 6 in declaration order. Reordering them
    ''' changes what TdL1DataDedicatedStateCode returns for each code.
    ''' </summary>
    Enum eTdL1DataDedicatedState
        WAITING_FOR_STOP_RX_TX
        WAITING_FOR_INIT
        INIT_MULTIFRAME
        SYNCH_HANDOVER
        NON_SYNCH_HANDOVER
        STOP_NON_SYNCH_HANDOVER
        IMPLEMENT_MULTIFRAME
    End Enum

    ''' <summary>
    ''' The full-rate data members are offsets from TD_DATA_9600 and TD_DATA_14400, and the
    ''' half-rate group counts up from TD_SPEECH_HALF_RATE.
    ''' </summary>
    Enum eTdChannelMode
        TD_SIGNALLING_ONLY = &H0
        TD_SPEECH_FULL_RATE = &H1
        TD_DATA_9600 = &H3
        ''' <summary>
        ''' 3 + 8 gives 11.
        ''' </summary>
        TD_DATA_4800_FULL_RATE = TD_DATA_9600 + &H8
        TD_DATA_14400 = &HF
        ''' <summary>
        ''' 15 + 4 gives 19.
        ''' </summary>
        TD_DATA_2400_FULL_RATE = TD_DATA_14400 + &H4
        TD_SPEECH_FULL_RATE_2 = &H21
        TD_SPEECH_FULL_RATE_3 = &H41
        TD_SPEECH_HALF_RATE = &H80
        ''' <summary>
        ''' &amp;H80 is 128, so this member and the next four are 129 through 133.
        ''' </summary>
        TD_SPEECH_HALF_RATE_2 = TD_SPEECH_HALF_RATE + &H1
        TD_SPEECH_HALF_RATE_3 = TD_SPEECH_HALF_RATE + &H2
        TD_DATA_4800_HALF_RATE = TD_SPEECH_HALF_RATE + &H3
        TD_DATA_2400_HALF_RATE = TD_SPEECH_HALF_RATE + &H4
        TD_SIGNALLING_ONLY_HALF_RATE = TD_SPEECH_HALF_RATE + &H5
    End Enum

    'Variables from EventParams
    Public L1ChannelNumber As String
    ''' <summary>
    ''' These are kept as text, while the three state and mode fields below are typed enums that the
    ''' lookups do not read.
    ''' </summary>
    Public BSIC As String
    Public PowerLevel As String
    Public MaxTxPowerOnCCH As String
    Public TdChanstIsrState As eTdChanstIsrState
    Public TdL1DataDedicatedState As eTdL1DataDedicatedState
    Public TdChannelMode As eTdChannelMode
    Public CellId As String
    ''' <summary>
    ''' These three fields exist only in this layout and are plain strings. TdL1EstablishmentCode
    ''' and TdL1RRCauseCode name raw codes for them but never write to these fields.
    ''' </summary>
    Public EstablishmentCode As String
    Public MeasurementReport As String
    Public RRCause As String

    'displayed types
    ReadOnly Property isType() As String
        Get
            ' Returns the same fixed "Layer1Data" label as ClassLayer1DataV3.
            Try
                isType = "Layer1Data"
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
                isType = ""
            End Try
        End Get
    End Property

#Region "Cell Read Codes"
    ''' <summary>
    ''' Compares the code with each eTdChanstIsrState value. For example, code 16 gives
    ''' "ISR_GPRS_TBF", while 17 falls to the Else branch and gives "UNKNOWN: HEX " joined to
    ''' Dec2Hex(17, 1).
    ''' </summary>
    Public Function TdChanstIsrStateCode(ByRef code As Short) As String
        Try
            Select Case code
                Case eTdChanstIsrState.ISR_NULL_STATE
                    Return "ISR_NULL_STATE"
                Case eTdChanstIsrState.SR_MTEST
                    Return "SR_MTEST"
                Case eTdChanstIsrState.ISR_SELECT
                    Return "ISR_SELECT"
                Case eTdChanstIsrState.ISR_FULL_BCCH
                    Return "ISR_FULL_BCCH"
                Case eTdChanstIsrState.ISR_IDLE
                    Return "ISR_IDLE"
                Case eTdChanstIsrState.ISR_FULL_BCCH_CCCH
                    Return "ISR_FULL_BCCH_CCCH"
                Case eTdChanstIsrState.ISR_RACH
                    Return "ISR_RACH"
                Case eTdChanstIsrState.ISR_RESEL
                    Return "ISR_RESEL"
                Case eTdChanstIsrState.ISR_PRACH
                    Return "ISR_PRACH"
                Case eTdChanstIsrState.ISR_PBCCH
                    Return "ISR_PBCCH"
                Case eTdChanstIsrState.ISR_PBCCH_PCCCH
                    Return "ISR_PBCCH_PCCCH"
                Case eTdChanstIsrState.ISR_PLMN
                    Return "ISR_PLMN"
                Case eTdChanstIsrState.ISR_TCH_FULL_RATE
                    Return "ISR_TCH_FULL_RATE"
                Case eTdChanstIsrState.ISR_TCH_HALF_RATE
                    Return "ISR_TCH_HALF_RATE"
                Case eTdChanstIsrState.ISR_SDCCH4
                    Return "ISR_SDCCH4"
                Case eTdChanstIsrState.ISR_SDCCH8
                    Return "ISR_SDCCH8"
                Case eTdChanstIsrState.ISR_GPRS_TBF
                    Return "ISR_GPRS_TBF"
                Case Else
                    ' Unlike the V3 class, the unknown text includes the code itself, so different
                    ' unknown codes produce different strings.
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            ' An empty string, as opposed to an "UNKNOWN" string, shows that an exception was
            ' raised and passed to ErrorHandler.
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Depends on the implicit 0 to 6 numbering of eTdL1DataDedicatedState. Code 6 gives
    ''' "IMPLEMENT_MULTIFRAME", and 7 reaches the Else branch.
    ''' </summary>
    Public Function TdL1DataDedicatedStateCode(ByRef code As Short) As String
        Try
            Select Case code
                Case eTdL1DataDedicatedState.WAITING_FOR_STOP_RX_TX
                    Return "WAITING_FOR_STOP_RX_TX"
                Case eTdL1DataDedicatedState.WAITING_FOR_INIT
                    Return "WAITING_FOR_INIT"
                Case eTdL1DataDedicatedState.INIT_MULTIFRAME
                    Return "INIT_MULTIFRAME"
                Case eTdL1DataDedicatedState.SYNCH_HANDOVER
                    Return "SYNCH_HANDOVER"
                Case eTdL1DataDedicatedState.NON_SYNCH_HANDOVER
                    Return "NON_SYNCH_HANDOVER"
                Case eTdL1DataDedicatedState.STOP_NON_SYNCH_HANDOVER
                    Return "STOP_NON_SYNCH_HANDOVER"
                Case eTdL1DataDedicatedState.IMPLEMENT_MULTIFRAME
                    Return "IMPLEMENT_MULTIFRAME"
                Case Else
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Matches literal numbers rather than enum members, so these cases must be kept in step with
    ''' eTdChannelMode by hand.
    ''' </summary>
    Public Function TdChannelModeCode(ByRef code As Short) As String
        Try
            ' The cases are the assigned values of eTdChannelMode (0, 1, 3, 11 ... 133).
            Select Case code
                Case 0
                    Return "TD_SIGNALLING_ONLY"
                Case 1
                    Return "TD_SPEECH_FULL_RATE"
                Case 3
                    ' Codes 3 through 128 return the name followed by " = " and the number, while
                    ' 0, 1 and 129 to 133 return the bare name.
                    Return "TD_DATA_9600 = 3"
                Case 11
                    Return "TD_DATA_4800_FULL_RATE = 11"
                Case 15
                    Return "TD_DATA_14400 = 15"
                Case 19
                    Return "TD_DATA_2400_FULL_RATE = 19"
                Case 33
                    Return "TD_SPEECH_FULL_RATE_2 = 33"
                Case 65
                    Return "TD_SPEECH_FULL_RATE_3 = 65"
                Case 128
                    Return "TD_SPEECH_HALF_RATE = 128"
                Case 129
                    Return "TD_SPEECH_HALF_RATE_2"
                Case 130
                    Return "TD_SPEECH_HALF_RATE_3"
                Case 131
                    Return "TD_DATA_4800_HALF_RATE"
                Case 132
                    Return "TD_DATA_2400_HALF_RATE"
                Case 133
                    Return "TD_SIGNALLING_ONLY_HALF_RATE"
                Case Else
                    ' Numbers between the defined values, such as 2, 20 or 134, end here.
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Names establishment-cause codes 0 through 17 plus 255. No enum in this class backs these
    ''' values, so this table is their only definition. Codes 18 to 254 and negative codes reach the
    ''' Else branch.
    ''' </summary>
    Public Function TdL1EstablishmentCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    Return "TD_EST_CAUSE_EMERGENCY_CALL"
                Case 1
                    Return "TD_EST_CAUSE_CALL_REEST_TCHF_OR_TCHH"
                Case 2
                    Return "TD_EST_CAUSE_CALL_REEST_TCHH"
                Case 3
                    Return "TD_EST_CAUSE_CALL_REEST_TCHH_AND_TCHH"
                Case 4
                    Return "TD_EST_CAUSE_ANSWER_TO_PAGE_1"
                Case 5
                    Return "TD_EST_CAUSE_ANSWER_TO_PAGE_2"
                Case 6
                    Return "TD_EST_CAUSE_ANSWER_TO_PAGE_3"
                Case 7
                    Return "TD_EST_CAUSE_ANSWER_TO_PAGE_4"
                Case 8
                    Return "TD_EST_CAUSE_ORIG_CALL_TCHF"
                Case 9
                    Return "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_SPEECH"
                Case 10
                    Return "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_DATA"
                Case 11
                    Return "TD_EST_CAUSE_LOCATION_UPDATE_NECI_CLEAR"
                Case 12
                    Return "TD_EST_CAUSE_LOCATION_UPDATE_NECI_SET"
                Case 13
                    Return "TD_EST_CAUSE_OTHER_PROC"
                Case 14
                    Return "TD_EST_CAUSE_ONE_PHASE_PACKET_ACCESS"
                Case 15
                    Return "TD_EST_CAUSE_SINGLE_BLOCK_PACKET_ACCESS"
                Case 16
                    Return "TD_EST_CAUSE_RESERVED_1"
                Case 17
                    Return "TD_EST_CAUSE_RESERVED_2"
                ' 255 is the only named value outside the unbroken 0 to 17 run.
                Case 255
                    Return "TD_EST_CAUSE_INVALID"
                Case Else
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Names RR cause codes from a sparse table: 0 to 6, 8 to 12, 65, 95 to 98, 100, 101, 111 and
    ''' 255. Any code in a gap, such as 7, 99 or 110, reaches the Else branch and gets the
    ''' hex-tagged unknown text.
    ''' </summary>
    Public Function TdL1RRCauseCode(ByRef code As Short) As String
        Try
            Select Case code
                Case 0
                    Return "TD_RR_CAUSE_NORMAL_RELEASE"
                Case 1
                    Return "TD_RR_CAUSE_ABNORMAL_RELEASE"
                Case 2
                    Return "TD_RR_CAUSE_CHANNEL_UNACCEPTABLE"
                Case 3
                    Return "TD_RR_CAUSE_TIMER_EXPIRED"
                Case 4
                    Return "TD_RR_CAUSE_NO_ACTIVITY"
                Case 5
                    Return "TD_RR_CAUSE_PREEMPTIVE_RELEASE"
                Case 6
                    Return "TD_RR_CAUSE_UTRAN_CONFIG_UNKNOWN"
                ' There is no case for 7, so that code is reported as unknown.
                Case 8
                    Return "TD_RR_CAUSE_HO_TA_OUT_OF_RANGE"
                Case 9
                    Return "TD_RR_CAUSE_CHANNEL_MODE_UNACCEPTABLE"
                Case 10
                    Return "TD_RR_CAUSE_FREQUENCY_NOT_IMPLEMENTED"
                Case 11
                    Return "TD_RR_CAUSE_ORG_TALK_LEAVE_CALL_AREA"
                Case 12
                    Return "TD_RR_CAUSE_LOWER_LAYER_FAILURE"
                Case 65
                    Return "TD_RR_CAUSE_CALL_ALREADY_CLEARED"
                Case 95
                    Return "TD_RR_CAUSE_SEMANTICALLY_INCORRECT_MESSAGE"
                Case 96
                    Return "TD_RR_CAUSE_INVALID_MANDATORY_INFO"
                Case 97
                    Return "TD_RR_CAUSE_NONEXISTENT_MESSAGE"
                Case 98
                    Return "TD_RR_CAUSE_INCOMPATIBLE_MESSAGE"
                Case 100
                    Return "TD_RR_CAUSE_CONDITIONAL_IE_ERROR"
                Case 101
                    Return "TD_RR_CAUSE_NO_CELL_ALLOC_AVAIL"
                Case 111
                    Return "TD_RR_CAUSE_PROTOCOL_ERROR"
                ' 255 also has a name in TdL1EstablishmentCode, with a different meaning there.
                Case 255
                    Return "TD_RR_CAUSE_UNUSED"
                Case Else
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            ' Returns an empty string after ErrorHandler, matching the other lookups in this
            ' class.
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function
#End Region

End Class
