''' <summary>
''' Carries one MMinsData record as public fields and turns raw numeric codes into readable labels.
''' Each instance builds its own header object and exposes every field directly, with two enums
''' typing the call type and call state fields. The Code functions are independent lookups with no
''' shared state, so they can be called in any order. Each picks a label by Select Case and, for an
''' unmatched value, returns "UNKNOWN: HEX " followed by a hex form of the value, mostly via Dec2Hex
''' in ModuleConversions.
''' </summary>
Public Class ClassLJ_MMinsDataV1
    ''' <summary>
    ''' Created with New per instance, so no two records share a header object.
    ''' </summary>
    Public eventHeader As New ClassLJ_CommEventHeaderV1

    ''' <summary>
    ''' Member values match the labels DlCcGsmSmStateCode returns for the same code, so a state
    ''' added here needs a matching Case there. The null state is the one exception: its label
    ''' carries a " = 255" suffix that the member name lacks.
    ''' </summary>
    Public Enum eDlCcGsmSmState As Integer
        DL_CC_GSM_SM_STATE_IDLE = &H0
        DL_CC_GSM_SM_STATE_MO_ESTABLISHING = &H1
        DL_CC_GSM_SM_STATE_MT_CALL_OFFERED = &H2
        DL_CC_GSM_SM_STATE_MT_CALL_CONFIRMED = &H3
        DL_CC_GSM_SM_STATE_MT_ALERTING = &H4
        DL_CC_GSM_SM_STATE_MT_CONNECTING = &H5
        DL_CC_GSM_SM_STATE_ACTIVE = &H6
        DL_CC_GSM_SM_STATE_MPTY_ACTIVE = &H7
        DL_CC_GSM_SM_STATE_HELD = &H8
        DL_CC_GSM_SM_STATE_MPTY_HELD = &H9
        DL_CC_GSM_SM_STATE_HOLD_REQUEST = &HA
        DL_CC_GSM_SM_STATE_MPTY_HOLD_REQUEST = &HB
        DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST = &HC
        DL_CC_GSM_SM_STATE_MPTY_RETRIEVE_REQUEST = &HD
        DL_CC_GSM_SM_STATE_MPTY_BUILD_REQUEST = &HE
        DL_CC_GSM_SM_STATE_MPTY_SPLIT_REQUEST = &HF
        DL_CC_GSM_SM_STATE_TRANSFER_REQUEST = &H10
        DL_CC_GSM_SM_STATE_MO_MODIFY_REQUEST = &H11
        DL_CC_GSM_SM_STATE_MT_MODIFY_REQUEST = &H12
        DL_CC_GSM_SM_STATE_REESTABLISHING = &H13
        DL_CC_GSM_SM_STATE_RELEASING = &H14
        DL_CC_GSM_SM_STATE_MO_CALL_CONTROL_BY_SIM = &H15
        DL_CC_GSM_SM_STATE_MT_CALL_CONTROL_BY_SIM = &H16
        DL_CC_GSM_SM_STATE_RESOURCE_PENDING = &H17
        ''' <summary>
        ''' &amp;HFF is 255, the one value outside the consecutive run from 0 to &amp;H17.
        ''' </summary>
        DL_CC_GSM_SM_NULL_STATE = &HFF
    End Enum
    ''' <summary>
    ''' Values 0 to 6 line up one to one with the labels in DlSigCallTypeCode; keep both in step
    ''' when adding a type.
    ''' </summary>
    Public Enum eDlSigCallType As Integer
        DL_SIG_CALL_TYPE_VOICE = 0
        DL_SIG_CALL_TYPE_CIRCUIT_DATA = 1
        DL_SIG_CALL_TYPE_FAX = 2
        DL_SIG_CALL_TYPE_MULTIMEDIA = 3
        DL_SIG_CALL_TYPE_PACKET_DATA = 4
        DL_SIG_CALL_TYPE_GPRS = 5
        DL_SIG_CALL_TYPE_UNKNOWN = 6
    End Enum
    ''' <summary>
    ''' Most fields are plain strings that are neither parsed nor checked here. Only the call type
    ''' and call state are typed by the enums above, and an enum field can still hold an integer
    ''' outside its members once cast.
    ''' </summary>
    Public DlSigRegState As String
    Public DlSigRegSignalStrength As String
    Public DlSigRegCellIdT As String
    Public DlSigLAI As String
    Public DlSigCallIdT As String
    Public DlSigCallType As eDlSigCallType
    Public DlCcGsmSmState As eDlCcGsmSmState
    Public DlSigCallDropCause As String
    Public DlCallDirection As String
    Public DlConnectionStatus As String
    Public DlEmergencyCall As String
    Public DlRRreleasecause As String
    Public CallDuration As String
    Public CallDropEventID As String
    Public DlSeconds As String
    Public DlMilliseconds As String
    Public DlTimeStamp As String
    Public MCC As String
    Public MNC As String
    Public LAC As String

    '** READ ONLY **

    ReadOnly Property isType() As String
        Get
            ' The result is the fixed literal "MMinsData" for every instance and never depends on
            ' any field value.
            Try
                'return the message type for this class
                Return "MMinsData"
            Catch ex As Exception
                Dim strMethodName As String = ""
                Return ""
            End Try
        End Get
    End Property

    '**************************************************************************************
    'convert register state codes into meaningful strings
    '**************************************************************************************
    Function DlSigRegStateCode(ByRef code As Short) As String
        Try
            ' Codes 0 to 5 are named. Anything else goes to Dec2Hex(code, 1), so 12 yields
            ' "UNKNOWN: HEX 0C". Although code is passed ByRef, it is only read.
            Select Case code
                Case 0
                    Return "DL_SIG_REG_STATE_NO_SERVICE"
                Case 1
                    Return "DL_SIG_REG_STATE_IN_SERVICE"
                Case 2
                    Return "DL_SIG_REG_STATE_REGISTERING"
                Case 3
                    Return "DL_SIG_REG_STATE_UNREGISTERED_SIM"
                Case 4
                    Return "DL_SIG_REG_STATE_EMERGENCY"
                Case 5
                    Return "DL_SIG_REG_STATE_NETWORK_BUSY"
                Case Else
                    ' Dec2Hex keeps only the rightmost two hex digits, so 300 (hex 12C) prints as
                    ' "UNKNOWN: HEX 2C" and its high digit is dropped.
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            ' Any exception in the lookup yields an empty string, so an empty result marks a
            ' failed conversion and is never a label.
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function


    '**************************************************************************************
    'convert call type codes into meaningful strings
    '**************************************************************************************
    Function DlSigCallTypeCode(ByRef code As Short) As String
        Try
            ' Codes 0 to 6 map to the same names as the eDlSigCallType members; 7 reports
            ' "UNKNOWN: HEX 07".
            Select Case code
                Case 0
                    Return "DL_SIG_CALL_TYPE_VOICE"
                Case 1
                    Return "DL_SIG_CALL_TYPE_CIRCUIT_DATA"
                Case 2
                    Return "DL_SIG_CALL_TYPE_FAX"
                Case 3
                    Return "DL_SIG_CALL_TYPE_MULTIMEDIA"
                Case 4
                    Return "DL_SIG_CALL_TYPE_PACKET_DATA"
                Case 5
                    Return "DL_SIG_CALL_TYPE_GPRS"
                Case 6
                    Return "DL_SIG_CALL_TYPE_UNKNOWN"
                Case Else
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try

    End Function
    '**************************************************************************************
    'convert call drop cause codes into meaningful strings
    '**************************************************************************************
    Function dlSigCallDropCauseCode(ByRef code As String) As String
        Try
            ' Unlike the other lookups, this code arrives as text and must match a Case exactly,
            ' so it has to be the full eight-digit form. "20000" without its leading zeros misses
            ' the "00020000" case and comes back as "UNKNOWN: HEX 20000", echoed unchanged because
            ' no Dec2Hex formatting is applied.
            Select Case code
                Case "00000000"
                    Return "DL_SIG_CALL_DROP_CAUSE_MNCC_CAUSE_START"
                Case "00010000"
                    Return "DL_SIG_CALL_DROP_CAUSE_DL_CAUSE_START"
                Case "00020000"
                    Return "DL_SIG_CALL_DROP_CAUSE_TIMER_303"
                Case "01020000"
                    Return "DL_SIG_CALL_DROP_CAUSE_TIMER_308"
                Case "00000100"
                    Return "DL_SIG_CALL_DROP_CAUSE_CM_CAUSE_START"
                Case "ffffffff"
                    Return "DL_SIG_CALL_DROP_CAUSE_MAX"
                Case Else
                    Return "UNKNOWN: HEX " & code
            End Select
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function

    '**************************************************************************************
    'convert call state codes into meaningful strings
    '**************************************************************************************
    Function DlCcGsmSmStateCode(ByRef code As Short) As String
        Try
            Dim temp As String
            ' Matching is done on the two-digit hex string rather than the number, so only the low
            ' byte decides the case. 256 becomes "00" and reports IDLE, and 511 becomes "FF" and
            ' reports the null state.
            temp = Dec2Hex(code, 1)
            Select Case temp
                Case "00"
                    Return "DL_CC_GSM_SM_STATE_IDLE"
                Case "01"
                    Return "DL_CC_GSM_SM_STATE_MO_ESTABLISHING"
                Case "02"
                    Return "DL_CC_GSM_SM_STATE_MT_CALL_OFFERED"
                Case "03"
                    Return "DL_CC_GSM_SM_STATE_MT_CALL_CONFIRMED"
                Case "04"
                    Return "DL_CC_GSM_SM_STATE_MT_ALERTING"
                Case "05"
                    Return "DL_CC_GSM_SM_STATE_MT_CONNECTING"
                Case "06"
                    Return "DL_CC_GSM_SM_STATE_ACTIVE"
                Case "07"
                    Return "DL_CC_GSM_SM_STATE_MPTY_ACTIVE"
                Case "08"
                    Return "DL_CC_GSM_SM_STATE_HELD"
                Case "09"
                    Return "DL_CC_GSM_SM_STATE_MPTY_HELD"
                Case "0A"
                    Return "DL_CC_GSM_SM_STATE_HOLD_REQUEST"
                Case "0B"
                    Return "DL_CC_GSM_SM_STATE_MPTY_HOLD_REQUEST"
                Case "0C"
                    Return "DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST"
                Case "0D"
                    Return "DL_CC_GSM_SM_STATE_MPTY_RETRIEVE_REQUEST"
                Case "0E"
                    Return "DL_CC_GSM_SM_STATE_MPTY_BUILD_REQUEST"
                Case "0F"
                    Return "DL_CC_GSM_SM_STATE_MPTY_SPLIT_REQUEST"
                Case "10"
                    Return "DL_CC_GSM_SM_STATE_TRANSFER_REQUEST"
                Case "11"
                    Return "DL_CC_GSM_SM_STATE_MO_MODIFY_REQUEST"
                Case "12"
                    Return "DL_CC_GSM_SM_STATE_MT_MODIFY_REQUEST"
                Case "13"
                    Return "DL_CC_GSM_SM_STATE_REESTABLISHING"
                Case "14"
                    Return "DL_CC_GSM_SM_STATE_RELEASING"
                Case "15"
                    Return "DL_CC_GSM_SM_STATE_MO_CALL_CONTROL_BY_SIM"
                Case "16"
                    Return "DL_CC_GSM_SM_STATE_MT_CALL_CONTROL_BY_SIM"
                Case "17"
                    Return "DL_CC_GSM_SM_STATE_RESOURCE_PENDING"
                Case "FF"
                    ' This label alone appends " = 255" to the name, so it is not identical to the
                    ' enum member's name text.
                    Return "DL_CC_GSM_SM_NULL_STATE = 255"
                Case Else
                    ' temp already holds the two-digit hex form, so it is appended directly with
                    ' no second Dec2Hex call.
                    Return "UNKNOWN: HEX " & temp
            End Select
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function

    '**************************************************************************************
    'convert call direction codes into meaningful strings
    '**************************************************************************************
    Function DlCallDirectionCode(ByRef code As Short) As String
        Try
            ' Only 0 (MT) and 1 (MO) are recognised; 2 gives "UNKNOWN: HEX 02".
            Select Case code
                Case 0
                    Return "MT Call"
                Case 1
                    Return "MO Call"
                Case Else
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function

    '**************************************************************************************
    'convert Connection status codes into meaningful strings
    '**************************************************************************************
    Function DlConnectionStatusCode(ByRef code As Short) As String
        Try
            ' A two-valued flag: 0 means not fully connected and 1 means fully connected. Any
            ' other value is reported in hex as unknown.
            Select Case code
                Case 0
                    Return "Not Fully Connected Call"
                Case 1
                    Return "Fully Connected Call"
                Case Else
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function

    '**************************************************************************************
    'convert emergency call codes into meaningful strings
    '**************************************************************************************
    Function DlEmergencyCallCode(ByRef code As Short) As String
        Try
            ' The label for 0 has two spaces between "Non-Emergency" and "Call", so any text
            ' comparison against it must match that spacing exactly.
            Select Case code
                Case 0
                    Return "Non-Emergency  Call"
                Case 1
                    Return "Emergency Call"
                Case Else
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try

    End Function

    '**************************************************************************************
    'Convert RR release Cause code into a meaningful string
    '**************************************************************************************
    Function DlRRCauseCode(ByRef code As Short) As String
        Try
            ' The table is sparse. 7, 13 to 64 and other values between the listed cases fall to
            ' Case Else, so 7 yields "UNKNOWN: HEX 07". Cases compare the Short value directly, so
            ' 255 is matched as a number before any hex formatting.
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
                Case 255
                    Return "TD_RR_CAUSE_UNUSED"
                Case Else
                    ' Values above 255 lose their high digits here, so 256 prints as "UNKNOWN: HEX
                    ' 00" and cannot be told apart from a zero byte.
                    Return "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim strMethodName As String = ""
            Return ""
        End Try
    End Function
End Class
