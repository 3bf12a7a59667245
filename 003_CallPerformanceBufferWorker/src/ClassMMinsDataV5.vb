' Holds one decoded MMins event record whose header is a ClassCommEventHeaderV5 and converts raw
' Int16 codes into readable names. The fields and the lookup functions match ClassMMinsDataV4, but
' the two enum-typed fields use the enums nested in this class. Each lookup function stands alone:
' it selects on the code and returns a fixed name for known values. Any other value becomes
' "UNKNOWN: HEX " plus the Dec2Hex text, and an exception becomes an empty string. isType gives a
' constant tag for the record kind.
Option Strict Off
Option Explicit On
Public Class ClassMMinsDataV5
    ''' <summary>
    ''' As New builds a fresh ClassCommEventHeaderV5 for every record, so two records never share
    ''' one header object unless one is assigned to the other.
    ''' </summary>
    Public eventHeader As New ClassCommEventHeaderV5
    Public DlSigRegState As String
    Public DlSigRegSignalStrength As String
    Public DlSigRegCellIdT As String
    Public DlSigCallIdT As String
    ''' <summary>
    ''' Typed with this class's own nested enums, so it is a distinct type from
    ''' ClassMMinsDataV4.eDlSigCallType even though the members and values are the same.
    ''' </summary>
    Public DlSigCallType As CallPerformanceBufferWorker.ClassMMinsDataV5.eDlSigCallType
    Public DlCcGsmSmState As CallPerformanceBufferWorker.ClassMMinsDataV5.eDlCcGsmSmState
    Public dlSigCallDropCause As String
    Public DlCallDirection As String
    Public DlConnectionStatus As String
    Public DlEmergencyCall As String

    ''' <summary>
    ''' Implicit numbering from 0 gives VOICE 0, CIRCUIT_DATA 1, FAX 2, PACKET_DATA 3, GPRS 4 and
    ''' UNKNOWN 5. DlSigCallTypeCode depends on exactly this order.
    ''' </summary>
    Public Enum eDlSigCallType
        DL_SIG_CALL_TYPE_VOICE
        DL_SIG_CALL_TYPE_CIRCUIT_DATA
        DL_SIG_CALL_TYPE_FAX
        DL_SIG_CALL_TYPE_PACKET_DATA
        DL_SIG_CALL_TYPE_GPRS
        DL_SIG_CALL_TYPE_UNKNOWN
    End Enum

    ''' <summary>
    ''' Only IDLE = 0 and NULL_STATE = 255 are explicit; the rest run on from 1 to 23 in declaration
    ''' order. For example, ACTIVE is 6 and RELEASING is 20, the same numbers DlCcGsmSmStateCode
    ''' switches on. Adding a member anywhere but the end renumbers everything after it.
    ''' </summary>
    Public Enum eDlCcGsmSmState ' Provided for extended use, e.g. CAPS
        ' Basic, post connect idle
        DL_CC_GSM_SM_STATE_IDLE = 0
        ' Mobile-originated states
        DL_CC_GSM_SM_STATE_MO_ESTABLISHING
        ' Mobile-terminated states

        ' Either MO or MT
        DL_CC_GSM_SM_STATE_MT_CALL_OFFERED
        ' Either MO or MT
        DL_CC_GSM_SM_STATE_MT_CALL_CONFIRMED
        ' Either MO or MT
        DL_CC_GSM_SM_STATE_MT_ALERTING
        ' Either MO or MT
        DL_CC_GSM_SM_STATE_MT_CONNECTING
        ' Fully connected
        DL_CC_GSM_SM_STATE_ACTIVE
        ' Multiparty
        DL_CC_GSM_SM_STATE_MPTY_ACTIVE
        ' Hold

        ' Fully connecectd call held
        DL_CC_GSM_SM_STATE_HELD
        ' Fully connected multiparty held
        DL_CC_GSM_SM_STATE_MPTY_HELD
        ' Active -> Held
        DL_CC_GSM_SM_STATE_HOLD_REQUEST
        ' Multytpary active -> Multiparty held
        DL_CC_GSM_SM_STATE_MPTY_HOLD_REQUEST
        ' Resume

        ' Held -> Active
        DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST
        ' Multytpary holy -> Multiparty active
        DL_CC_GSM_SM_STATE_MPTY_RETRIEVE_REQUEST
        ' add 
        DL_CC_GSM_SM_STATE_MPTY_BUILD_REQUEST
        ' one
        DL_CC_GSM_SM_STATE_MPTY_SPLIT_REQUEST
        ' call

        ' MO transfer request
        DL_CC_GSM_SM_STATE_TRANSFER_REQUEST
        ' MO modify request, exact substate (MT or MO) unknown
        DL_CC_GSM_SM_STATE_MO_MODIFY_REQUEST
        ' MT modify request, exact substate (MT or MO) unknown
        DL_CC_GSM_SM_STATE_MT_MODIFY_REQUEST
        ' Reestablishing call

        ' May be used for CAPS to isplay that the call is re-establishing
        DL_CC_GSM_SM_STATE_REESTABLISHING
        ' Mobile originated release

        ' Either MO or MT
        DL_CC_GSM_SM_STATE_RELEASING
        ' Usim control of call

        ' Cannot be used for post connect idle state
        DL_CC_GSM_SM_STATE_MO_CALL_CONTROL_BY_SIM
        ' Cannot be used for post connect idle state
        DL_CC_GSM_SM_STATE_MT_CALL_CONTROL_BY_SIM
        ' Resource pending

        ' Cannot be used for post connect idle state
        DL_CC_GSM_SM_STATE_RESOURCE_PENDING
        ' Used as an invalid/null state

        DL_CC_GSM_SM_NULL_STATE = 255
    End Enum

#Region "GETCODE"
    ''' <summary>
    ''' Codes 0 to 5 map to fixed registration-state names; for example, 0 gives
    ''' "DL_SIG_REG_STATE_NO_SERVICE". The ByRef argument is read and never written.
    ''' </summary>
    Public Function DlSigRegStateCode(ByRef code As Int16) As String
        Try

            Select Case code
                Case 0
                    DlSigRegStateCode = "DL_SIG_REG_STATE_NO_SERVICE"
                Case 1
                    DlSigRegStateCode = "DL_SIG_REG_STATE_IN_SERVICE"
                Case 2
                    DlSigRegStateCode = "DL_SIG_REG_STATE_REGISTERING"
                Case 3
                    DlSigRegStateCode = "DL_SIG_REG_STATE_UNREGISTERED_SIM"
                Case 4
                    DlSigRegStateCode = "DL_SIG_REG_STATE_EMERGENCY"
                Case 5
                    DlSigRegStateCode = "DL_SIG_REG_STATE_NETWORK_BUSY"
                Case Else
                    ' Unmatched codes still produce a string. For example, 6 returns "UNKNOWN: HEX
                    ' " joined to the Dec2Hex(6, 1) result, so callers always get text back from a
                    ' completed lookup.
                    DlSigRegStateCode = "UNKNOWN: HEX " + Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            ' If anything in the Try throws, the function returns "" and the exception goes no
            ' further.
            DlSigRegStateCode = ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the enum member's name for 0 to 5; for example, 2 gives "DL_SIG_CALL_TYPE_FAX".
    ''' Values outside that range use the hex fallback.
    ''' </summary>
    Public Function DlSigCallTypeCode(ByRef code As Int16) As String
        Try

            Select Case code
                Case 0
                    DlSigCallTypeCode = "DL_SIG_CALL_TYPE_VOICE"
                Case 1
                    DlSigCallTypeCode = "DL_SIG_CALL_TYPE_CIRCUIT_DATA"
                Case 2
                    DlSigCallTypeCode = "DL_SIG_CALL_TYPE_FAX"
                Case 3
                    DlSigCallTypeCode = "DL_SIG_CALL_TYPE_PACKET_DATA"
                Case 4
                    DlSigCallTypeCode = "DL_SIG_CALL_TYPE_GPRS"
                Case 5
                    DlSigCallTypeCode = "DL_SIG_CALL_TYPE_UNKNOWN"
                Case Else
                    DlSigCallTypeCode = "UNKNOWN: HEX " + Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            DlSigCallTypeCode = ""
        End Try
    End Function

    ''' <summary>
    ''' Has a case for each of the 24 counted states 0 to 23 and for 255. For example, 8 returns
    ''' "DL_CC_GSM_SM_STATE_HELD", while 100 goes to Case Else.
    ''' </summary>
    Public Function DlCcGsmSmStateCode(ByRef code As Int16) As String
        Try

            Select Case code
                Case 0
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_IDLE"
                Case 1
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MO_ESTABLISHING"
                Case 2
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MT_CALL_OFFERED"
                Case 3
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MT_CALL_CONFIRMED"
                Case 4
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MT_ALERTING"
                Case 5
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MT_CONNECTING"
                Case 6
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_ACTIVE"
                Case 7
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MPTY_ACTIVE"
                Case 8
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_HELD"
                Case 9
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MPTY_HELD"
                Case 10
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_HOLD_REQUEST"
                Case 11
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MPTY_HOLD_REQUEST"
                Case 12
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_RETRIEVE_REQUEST"
                Case 13
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MPTY_RETRIEVE_REQUEST"
                Case 14
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MPTY_BUILD_REQUEST"
                Case 15
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MPTY_SPLIT_REQUEST"
                Case 16
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_TRANSFER_REQUEST"
                Case 17
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MO_MODIFY_REQUEST"
                Case 18
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MT_MODIFY_REQUEST"
                Case 19
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_REESTABLISHING"
                Case 20
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_RELEASING"
                Case 21
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MO_CALL_CONTROL_BY_SIM"
                Case 22
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_MT_CALL_CONTROL_BY_SIM"
                Case 23
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_STATE_RESOURCE_PENDING"
                Case 255
                    ' Unlike the other cases, this text includes "= 255" after the name.
                    DlCcGsmSmStateCode = "DL_CC_GSM_SM_NULL_STATE = 255"
                Case Else
                    DlCcGsmSmStateCode = "UNKNOWN: HEX " + Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            DlCcGsmSmStateCode = ""
        End Try
    End Function

    ''' <summary>
    ''' 0 is the mobile-terminated label and 1 the mobile-originated one; every other value is shown
    ''' as unknown.
    ''' </summary>
    Public Function DlCallDirectionCode(ByRef code As Int16) As String
        Try

            Select Case code
                Case 0
                    DlCallDirectionCode = "MT Call"
                Case 1
                    DlCallDirectionCode = "MO Call"
                Case Else
                    DlCallDirectionCode = "UNKNOWN: HEX " + Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            DlCallDirectionCode = ""
        End Try
    End Function

    ''' <summary>
    ''' Only 0 and 1 have labels, so a nonzero value other than 1 is not taken to mean connected.
    ''' </summary>
    Public Function DlConnectionStatusCode(ByRef code As Int16) As String
        Try

            Select Case code
                Case 0
                    DlConnectionStatusCode = "Not Fully Connected Call"
                Case 1
                    DlConnectionStatusCode = "Fully Connected Call"

                Case Else
                    DlConnectionStatusCode = "UNKNOWN: HEX " + Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            DlConnectionStatusCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Labels 0 as non-emergency and 1 as emergency; any other code, including negative ones, goes
    ''' through Dec2Hex.
    ''' </summary>
    Public Function DlEmergencyCallCode(ByRef code As Int16) As String
        Try

            Select Case code
                Case 0
                    DlEmergencyCallCode = "Non-Emergency  Call"
                Case 1
                    DlEmergencyCallCode = "Emergency Call"

                Case Else
                    DlEmergencyCallCode = "UNKNOWN: HEX " + Dec2Hex(code, 1)
            End Select
        Catch ex As Exception
            Dim errorstring As String
            errorstring = ""
            DlEmergencyCallCode = ""
        End Try
    End Function
    ''' <summary>
    ''' Gives the same constant "MMinsData" as ClassMMinsDataV4.isType, so code that needs the exact
    ''' class must check the type itself rather than this tag.
    ''' </summary>
    Public ReadOnly Property isType() As String
        Get
            Try
                isType = "MMinsData"
            Catch ex As Exception
                Dim errorstring As String
                errorstring = ""
                isType = ""
            End Try
        End Get
    End Property
#End Region
End Class
