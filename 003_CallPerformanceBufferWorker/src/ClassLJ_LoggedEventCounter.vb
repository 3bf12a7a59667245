''' <summary>
''' Pairs a call-drop event identifier with a running count, and turns a numeric drop code into its
''' text name. The enum assigns the numbers: five layer-1 causes from 0, then a signalling block
''' from &amp;H100. The decoder maps those same numbers to names with its own string literals.
''' </summary>
Public Class ClassLJ_LoggedEventCounter

    ''' <summary>
    ''' A new instance starts at 0, which is L1_COMMON_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT, until a
    ''' caller sets this field.
    ''' </summary>
    Public CallDropEventId As cdeId
    ''' <summary>
    ''' Being a Short, the count holds at most 32767.
    ''' </summary>
    Public RunningCount As Short

#Region "Enumerations"
    ''' <summary>
    ''' Unassigned members count up from the one before. The first block is 0–4, the second is
    ''' &amp;H100–&amp;H109, and DL_SIG_CALL_DROP_EVENT_MAX comes out as &amp;H10A (266).
    ''' </summary>
    Public Enum cdeId
        L1_COMMON_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT = 0
        L1_COMMON_CALL_DROP_EVENT_L2_FAILURE
        L1_COMMON_CALL_DROP_EVENT_RACH_FAILURE
        L1_COMMON_CALL_DROP_EVENT_HANDOVER_RECONFIGURE
        L1_COMMON_CALL_DROP_EVENT_ABNORMAL_RELEASE_UNSPECIFIED

        DL_SIG_CALL_DROP_EVENT_CLEAR_IND = &H100 ' 0x0100
        DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR ' 0x0101
        DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR ' 0x0102
        DL_SIG_CALL_DROP_EVENT_MNCC_STATUS ' 0x0103
        DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED ' 0x0104
        DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION ' 0x0105
        DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE ' 0x0106
        DL_SIG_CALL_DROP_EVENT_DISC_IND ' 0x0107
        DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR ' 0x0108
        DL_SIG_CALL_DROP_EVENT_DISC_WITH_MANDATORY_ERROR ' 0x0109

        DL_SIG_CALL_DROP_EVENT_MAX
    End Enum
#End Region

#Region "Custom Functions"
    ''' <summary>
    ''' The returned text is written out by hand, not taken from the enum names, and differs from
    ''' them. For example, 4 returns "L1_COMMON_LOG_CALL_DROP_EVENT_ABNORMAL_RELEASE_CAUSE", while
    ''' the enum member is named ..._ABNORMAL_RELEASE_UNSPECIFIED.
    ''' </summary>
    Public Function CallDropEventCode(ByRef code As Short) As String
        Try
            Dim retVal As String

            Select Case code
                Case 0
                    retVal = "L1_COMMON_LOG_CALL_DROP_EVENT_RADIO_LINK_TIMEOUT"
                Case 1
                    retVal = "L1_COMMON_LOG_CALL_DROP_EVENT_L2_FAILURE"
                Case 2
                    retVal = "L1_COMMON_LOG_CALL_DROP_EVENT_RACH_FAILURE"
                Case 3
                    retVal = "L1_COMMON_LOG_CALL_DROP_EVENT_HANDOVER_RECONFIGURE"
                Case 4
                    retVal = "L1_COMMON_LOG_CALL_DROP_EVENT_ABNORMAL_RELEASE_CAUSE"
                Case &H100
                    retVal = "DL_SIG_CALL_DROP_EVENT_CLEAR_IND"
                Case &H101
                    retVal = "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR"
                Case &H102
                    retVal = "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR"
                Case &H103
                    retVal = "DL_SIG_CALL_DROP_EVENT_MNCC_STATUS"
                Case &H104
                    retVal = "DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED"
                Case &H105
                    retVal = "DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION"
                Case &H106
                    retVal = "DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE"
                Case &H107
                    retVal = "DL_SIG_CALL_DROP_EVENT_DISC_IND"
                Case &H108
                    retVal = "DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR"
                Case &H109
                    retVal = "DL_SIG_CALL_DROP_EVENT_DISC_WITH_MANDATORY_ERROR"
                Case Else
                    retVal = "UNKNOWN"
            End Select

            Return retVal

        Catch ex As Exception
            Dim procName As String = ""

            Return ""

        End Try

    End Function
#End Region

End Class
