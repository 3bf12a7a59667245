''' <summary>
''' Holds one set of signaling and call-control values (registration state as text, signal strength,
''' cell id, transaction id, call type, call-control state, drop cause), plus an event header object
''' built with each instance. Nested enums supply the numeric codes for call-control state and call
''' type, while registration state has only literal codes inside its lookup. Three lookup functions
''' each take a Short and return a constant name. They return "UNKNOWN" when the code is unlisted
''' and an empty string when an exception is caught, and they leave every field untouched.
''' </summary>
Public Class ClassMMinsDataV3
    ''' <summary>
    ''' Member values come from declaration order, 0 for IDLE up to 23 for RESOURCE_PENDING, with
    ''' NULL_STATE fixed at 255. Reordering or inserting members changes the numbers that
    ''' DlCcGsmSmStateCode matches.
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
    ''' Implicit codes run from VOICE 0 to UNKNOWN 5; for example, FAX is 2 and GPRS is 4.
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
    ''' The header object is constructed with the instance, so it exists before any field is
    ''' assigned.
    ''' </summary>
    Public eventHeader As New ClassCommEventHeaderV3

    ' Signaling status and call cmd value 

    Public DlSigRegState As String

    Public DlSigRegSignalStrength As String
    Public DlSigRegCellIdT As String 'cell_id_tm_t
    Public TdReferenceTransationId As String    'td_reference_transation_id
    ''' <summary>
    ''' Enum fields default to member 0, so a new instance reads VOICE and IDLE until set.
    ''' DlSigRegState and the other String fields start as Nothing.
    ''' </summary>
    Public DlSigCallType As eDlSigCallType  'dl_sig_call_type_t
    Public DlCcGsmSmState As eDlCcGsmSmState 'dl_cc_gsm_sm_state_t
    Public dlSigCallDropCause As String

    ''' <summary>
    ''' Gives the same constant "MMinsData" for every instance. The Catch path yields an empty
    ''' string.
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
    ''' Matches the literal codes 0 to 5 because no registration-state enum is declared here; for
    ''' example, 1 gives "DL_SIG_REG_STATE_IN_SERVICE". The result is only returned and is not
    ''' written to DlSigRegState.
    ''' </summary>
    Public Function DlSigRegStateCode(ByRef code As Short) As String

        Try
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
                ' Reached for any code outside 0 to 5, including negative numbers.
                Case Else
                    Return "UNKNOWN"

            End Select

        Catch ex As Exception
            Dim strError As String = ""
            ' An empty string signals a caught exception, separate from the "UNKNOWN" given for an
            ' unlisted code.
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Compares the Short with each call-type member in turn; for example, 3 gives
    ''' "DL_SIG_CALL_TYPE_PACKET_DATA". The ByRef argument is left unchanged.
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
                ' Code 5 gives "DL_SIG_CALL_TYPE_UNKNOWN", while 6 or more gives "UNKNOWN", so
                ' callers must accept both forms as an unknown type.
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
    ''' Returns the call-control member name for a code; for example, 12 gives
    ''' "DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST", and any code from 24 to 254 gives "UNKNOWN".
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
                ' The string returned for 255 includes the literal " = 255", unlike every other
                ' matched case, which returns just the member name.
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
