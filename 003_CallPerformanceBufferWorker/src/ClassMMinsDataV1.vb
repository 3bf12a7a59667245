''' <summary>
''' Holds one sample of signaling and call-control values: registration state, signal strength, cell
''' id, transaction id, call type, call-control state and drop cause, plus an event header object
''' that is created with each instance. Three nested enums fix the numeric codes for registration
''' state, call type and call-control state. Three lookup functions turn a raw Short code into the
''' matching constant name. Each lookup returns "UNKNOWN" for a code its enum does not list and an
''' empty string if an exception is caught. The lookups neither read nor change the public fields,
''' so they can be called in any order on any instance.
''' </summary>
Public Class ClassMMinsDataV1

    ''' <summary>
    ''' Call-type codes are numbered implicitly from 0: VOICE 0, CIRCUIT_DATA 1, FAX 2, PACKET_DATA
    ''' 3, GPRS 4, UNKNOWN 5. Inserting a member in the middle renumbers every later one and shifts
    ''' what DlSigCallTypeCode returns for those numbers.
    ''' </summary>
    Public Enum eDlSigCallType
        DL_SIG_CALL_TYPE_VOICE = 0
        DL_SIG_CALL_TYPE_CIRCUIT_DATA
        DL_SIG_CALL_TYPE_FAX
        DL_SIG_CALL_TYPE_PACKET_DATA
        DL_SIG_CALL_TYPE_GPRS
        DL_SIG_CALL_TYPE_UNKNOWN
    End Enum


    ''' <summary>
    ''' Built together with each instance, so eventHeader is not Nothing after construction unless a
    ''' caller replaces it.
    ''' </summary>
    Public eventHeader As New ClassCommEventHeaderV1

    ' Signaling status and call cmd value 
    Public Enum eDlSigRegState
        ''' <summary>
        ''' Registration-state codes run from 0 to 5 in declaration order, so 3 is UNREGISTERED_SIM.
        ''' DlSigRegStateCode maps exactly these six values.
        ''' </summary>
        DL_SIG_REG_STATE_NO_SERVICE = 0
        DL_SIG_REG_STATE_IN_SERVICE
        DL_SIG_REG_STATE_REGISTERING
        DL_SIG_REG_STATE_UNREGISTERED_SIM
        DL_SIG_REG_STATE_EMERGENCY
        DL_SIG_REG_STATE_NETWORK_BUSY
    End Enum

    ''' <summary>
    ''' Enum-typed fields default to member 0, so a new instance reads NO_SERVICE, VOICE and IDLE
    ''' until they are set. The String fields start as Nothing.
    ''' </summary>
    Public DlSigRegState As eDlSigRegState
    Public DlSigRegSignalStrength As String
    Public DlSigRegCellIdT As String 'cell_id_tm_t
    Public TdReferenceTransationId As String    'td_reference_transation_id
    Public DlSigCallType As eDlSigCallType  'dl_sig_call_type_t
    Public DlCcGsmSmState As eDlCcGsmSmState   'dl_cc_gsm_sm_state_t
    Public dlSigCallDropCause As String

    ''' <summary>
    ''' Returns the constant tag "MMinsData" for every instance, whatever its field values. The
    ''' Catch path returns an empty string.
    ''' </summary>
    Public ReadOnly Property isType() As String
        Get
            Try
                Return "MMinsData"

            Catch ex As Exception
                Dim strError As String = ""
                Return ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Maps a registration-state number to its constant name by comparing the Short with each enum
    ''' member in turn; for example, 4 gives "DL_SIG_REG_STATE_EMERGENCY". The ByRef argument is
    ''' only read and never reassigned.
    ''' </summary>
    Public Function DlSigRegStateCode(ByRef code As Short) As String

        Try
            Select Case code
                Case eDlSigRegState.DL_SIG_REG_STATE_NO_SERVICE
                    Return "DL_SIG_REG_STATE_NO_SERVICE"
                Case eDlSigRegState.DL_SIG_REG_STATE_IN_SERVICE
                    Return "DL_SIG_REG_STATE_IN_SERVICE"
                Case eDlSigRegState.DL_SIG_REG_STATE_REGISTERING
                    Return "DL_SIG_REG_STATE_REGISTERING"
                Case eDlSigRegState.DL_SIG_REG_STATE_UNREGISTERED_SIM
                    Return "DL_SIG_REG_STATE_UNREGISTERED_SIM"
                Case eDlSigRegState.DL_SIG_REG_STATE_EMERGENCY
                    Return "DL_SIG_REG_STATE_EMERGENCY"
                Case eDlSigRegState.DL_SIG_REG_STATE_NETWORK_BUSY
                    Return "DL_SIG_REG_STATE_NETWORK_BUSY"
                ' Any number outside 0 to 5 ends up here, including negative numbers.
                Case Else
                    Return "UNKNOWN"

            End Select

        Catch ex As Exception
            Dim strError As String = ""
            ' An empty string marks a caught exception, which callers can tell apart from the
            ' "UNKNOWN" returned for an unlisted code.
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Uses the same lookup pattern for call types; for example, 2 gives "DL_SIG_CALL_TYPE_FAX" and
    ''' 9 gives "UNKNOWN".
    ''' </summary>
    Public Function DlSigCallTypeCode(ByRef code As Short) As String
        Try
            Select Case code
                Case eDlSigCallType.DL_SIG_CALL_TYPE_VOICE
                    Return "DL_SIG_CALL_TYPE_VOICE"
                Case eDlSigCallType.DL_SIG_CALL_TYPE_CIRCUIT_DATA
                    Return "DL_SIG_CALL_TYPE_CIRCUIT_DATA"
                Case eDlSigCallType.DL_SIG_CALL_TYPE_FAX
                    Return "DL_SIG_CALL_TYPE_FAX"
                Case eDlSigCallType.DL_SIG_CALL_TYPE_PACKET_DATA
                    Return "DL_SIG_CALL_TYPE_PACKET_DATA"
                Case eDlSigCallType.DL_SIG_CALL_TYPE_GPRS
                    Return "DL_SIG_CALL_TYPE_GPRS"
                ' Code 5 is a listed member and returns "DL_SIG_CALL_TYPE_UNKNOWN", while 6 and
                ' above fall to Case Else and return the shorter "UNKNOWN". A caller checking for
                ' an unknown type has to handle both strings.
                Case eDlSigCallType.DL_SIG_CALL_TYPE_UNKNOWN
                    Return "DL_SIG_CALL_TYPE_UNKNOWN"
                Case Else
                    Return "UNKNOWN"

            End Select

        Catch ex As Exception
            Dim strError As String = ""
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Call-control states take 0 to 23 implicitly (IDLE 0, ACTIVE 6, RELEASING 20,
    ''' RESOURCE_PENDING 23). The null state is pinned to 255, so 24 to 254 have no member.
    ''' </summary>
    Public Enum eDlCcGsmSmState
        DL_CC_GSM_SM_STATE_IDLE = 0
        DL_CC_GSM_SM_STATE_MO_ESTABLISHING
        DL_CC_GSM_SM_STATE_MT_CALL_OFFERED
        DL_CC_GSM_SM_STATE_MT_CALL_CONFIRMED
        DL_CC_GSM_SM_STATE_MT_ALERTING
        DL_CC_GSM_SM_STATE_MT_CONNECTING
        DL_CC_GSM_SM_STATE_ACTIVE
        DL_CC_GSM_SM_STATE_MPTY_ACTIVE
        DL_CC_GSM_SM_STATE_HELD
        DL_CC_GSM_SM_STATE_MPTY_HELD
        DL_CC_GSM_SM_STATE_HOLD_REQUEST
        DL_CC_GSM_SM_STATE_MPTY_HOLD_REQUEST
        DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST
        DL_CC_GSM_SM_STATE_MPTY_RETRIEVE_REQUEST
        DL_CC_GSM_SM_STATE_MPTY_BUILD_REQUEST
        DL_CC_GSM_SM_STATE_MPTY_SPLIT_REQUEST
        DL_CC_GSM_SM_STATE_TRANSFER_REQUEST
        DL_CC_GSM_SM_STATE_MO_MODIFY_REQUEST
        DL_CC_GSM_SM_STATE_MT_MODIFY_REQUEST
        DL_CC_GSM_SM_STATE_REESTABLISHING
        DL_CC_GSM_SM_STATE_RELEASING
        DL_CC_GSM_SM_STATE_MO_CALL_CONTROL_BY_SIM
        DL_CC_GSM_SM_STATE_MT_CALL_CONTROL_BY_SIM
        DL_CC_GSM_SM_STATE_RESOURCE_PENDING
        DL_CC_GSM_SM_NULL_STATE = 255
    End Enum

    ''' <summary>
    ''' Looks up a call-control state name in the same way; for example, 7 gives
    ''' "DL_CC_GSM_SM_STATE_MPTY_ACTIVE" and 24 gives "UNKNOWN".
    ''' </summary>
    Public Function DlCcGsmSmStateCode(ByRef code As Short) As String

        Try
            Select Case code
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_IDLE
                    Return "DL_CC_GSM_SM_STATE_IDLE"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MO_ESTABLISHING
                    Return "DL_CC_GSM_SM_STATE_MO_ESTABLISHING"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MT_CALL_OFFERED
                    Return "DL_CC_GSM_SM_STATE_MT_CALL_OFFERED"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MT_CALL_CONFIRMED
                    Return "DL_CC_GSM_SM_STATE_MT_CALL_CONFIRMED"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MT_ALERTING
                    Return "DL_CC_GSM_SM_STATE_MT_ALERTING"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MT_CONNECTING
                    Return "DL_CC_GSM_SM_STATE_MT_CONNECTING"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_ACTIVE
                    Return "DL_CC_GSM_SM_STATE_ACTIVE"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MPTY_ACTIVE
                    Return "DL_CC_GSM_SM_STATE_MPTY_ACTIVE"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_HELD
                    Return "DL_CC_GSM_SM_STATE_HELD"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MPTY_HELD
                    Return "DL_CC_GSM_SM_STATE_MPTY_HELD"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_HOLD_REQUEST
                    Return "DL_CC_GSM_SM_STATE_HOLD_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MPTY_HOLD_REQUEST
                    Return "DL_CC_GSM_SM_STATE_MPTY_HOLD_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST
                    Return "DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MPTY_RETRIEVE_REQUEST
                    Return "DL_CC_GSM_SM_STATE_MPTY_RETRIEVE_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MPTY_BUILD_REQUEST
                    Return "DL_CC_GSM_SM_STATE_MPTY_BUILD_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MPTY_SPLIT_REQUEST
                    Return "DL_CC_GSM_SM_STATE_MPTY_SPLIT_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_TRANSFER_REQUEST
                    Return "DL_CC_GSM_SM_STATE_TRANSFER_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MO_MODIFY_REQUEST
                    Return "DL_CC_GSM_SM_STATE_MO_MODIFY_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MT_MODIFY_REQUEST
                    Return "DL_CC_GSM_SM_STATE_MT_MODIFY_REQUEST"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_REESTABLISHING
                    Return "DL_CC_GSM_SM_STATE_REESTABLISHING"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_RELEASING
                    Return "DL_CC_GSM_SM_STATE_RELEASING"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MO_CALL_CONTROL_BY_SIM
                    Return "DL_CC_GSM_SM_STATE_MO_CALL_CONTROL_BY_SIM"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_MT_CALL_CONTROL_BY_SIM
                    Return "DL_CC_GSM_SM_STATE_MT_CALL_CONTROL_BY_SIM"
                Case eDlCcGsmSmState.DL_CC_GSM_SM_STATE_RESOURCE_PENDING
                    Return "DL_CC_GSM_SM_STATE_RESOURCE_PENDING"
                ' For 255 the returned text carries the literal suffix " = 255", so it differs
                ' from the bare member name that every other matched case returns.
                Case eDlCcGsmSmState.DL_CC_GSM_SM_NULL_STATE
                    Return "DL_CC_GSM_SM_NULL_STATE = 255"
                Case Else
                    Return "UNKNOWN"

            End Select

        Catch ex As Exception
            Dim strError As String = ""
            Return ""
        End Try

    End Function

End Class
