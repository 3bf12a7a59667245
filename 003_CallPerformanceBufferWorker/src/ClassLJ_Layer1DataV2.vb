' Holds one layer-1 call-performance record and decodes raw codes into readable labels. The record
' keeps every value as a public String, plus an event header object. The decoders stand alone:
' each takes a code, finds a name through an If/ElseIf chain or a Select Case, and builds a label.
' None of them reads or writes the record's fields, so they can be called in any order, and on an
' empty record. Each decoder catches any exception and returns "" instead of a label.
Option Explicit On

Public Class ClassLJ_Layer1DataV2
#Region "Declarations"

	''' <summary>
	''' Created along with the object, so it is never Nothing unless a caller assigns a new header.
	''' </summary>
	Public eventHeader As New ClassLJ_CommEventHeaderV1

	''' <summary>
	''' Every field is a String and is stored exactly as given. To get a label, pass the value to
	''' the matching decoder, converting it to Short or Integer first for the numeric ones.
	''' </summary>
	Public CellId As String
	Public RAC As String
	Public CallPerformanceVersion As String
	Public ActiveCalls As String
	Public ActiveAccessory As String
	Public SpecificEvent As String
	Public Time As String
	Public CallDuration As String
	Public ServingCellUARFCN As String
	Public ServingCellSCN As String
	Public ServingCellRSSI As String
	Public ServingCellECNO As String
	Public MCC As String
	Public MNC As String
	Public LAC As String
	Public UARFCN As String
	Public RSSI As String
	Public ActiveSet As String
	Public TXPWR As String
	Public RRCause As String
	Public RRTimestamp As String
	Public DlSeconds As String
	Public DlMilliseconds As String
	Public DlTimeStamp As String
#End Region

#Region "IS_TYPE Property"
	''' <summary>
	''' Always returns the constant "Layer1Data", so every instance reports the same tag.
	''' </summary>
	Public ReadOnly Property isType() As String

		Get
			Try

				Return "Layer1Data"

			Catch ex As Exception

				Dim procName As String = ""

				Return ""

			End Try

		End Get

	End Property

#End Region

#Region "CUSTOM ENUMS"
	''' <summary>
	''' These values line up with the hex codes TdChannelModeCode matches on, for example
	''' SPEECH_FULL_RATE_2 = 33 = 0x21, SPEECH_HALF_RATE = 128 = 0x80 and SIGNALLING_ONLY_HALF_RATE
	''' = 133 = 0x85.
	''' </summary>
	Public Enum eTdChannelMode
		STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY = 0
        STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE = 1
        STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_2 = 33
        STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_3 = 65
		STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE = 128
		STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_2 = 129
		STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_3 = 130
		STACK_CC_SS_COMMON_TYPE_DATA_14400 = 15
		STACK_CC_SS_COMMON_TYPE_DATA_9600 = 3
		STACK_CC_SS_COMMON_TYPE_DATA_4800_FULL_RATE = 11
		STACK_CC_SS_COMMON_TYPE_DATA_4800_HALF_RATE = 131
		STACK_CC_SS_COMMON_TYPE_DATA_2400_FULL_RATE = 19
        STACK_CC_SS_COMMON_TYPE_DATA_2400_HALF_RATE = 132
        STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY_HALF_RATE = 133
	End Enum


	''' <summary>
	''' The values run 0 to 18 with no gaps, and TdChanstIsrStateCode compares its decoded number
	''' against each member.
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

#End Region

#Region "CODE DECTODER FUNCTIONS"
	''' <summary>
	''' Turns a hex code string into "0x", the caller's text, a space and the state name. The code
	''' text is passed on to Hex2Dec and echoed back, but never changed here.
	''' </summary>
	Public Function TdChanstIsrStateCode(ByRef code As String) As String
		Try
			Dim retVal As String
			Dim decCode As Decimal

			' The Hex2Dec result is held as a Decimal, so each enum member below is widened to
			' Decimal for the equality test.
			decCode = Hex2Dec(code)

			If decCode = eTdChanstIsrState.ISR_NULL_STATE Then
				retVal = "ISR_NULL_STATE"
			ElseIf decCode = eTdChanstIsrState.ISR_MTEST Then
				retVal = "ISR_MTEST"
			ElseIf decCode = eTdChanstIsrState.ISR_SELECT Then
				retVal = "ISR_SELECT"
			ElseIf decCode = eTdChanstIsrState.ISR_FULL_BCCH Then
				retVal = "ISR_FULL_BCCH"
			ElseIf decCode = eTdChanstIsrState.ISR_IDLE Then
                retVal = "ISR_IDLE"
			ElseIf decCode = eTdChanstIsrState.ISR_FULL_BCCH_CCCH Then
                retVal = "ISR_FULL_BCCH_CCCH"
			ElseIf decCode = eTdChanstIsrState.ISR_RACH Then
                retVal = "ISR_RACH"
			ElseIf decCode = eTdChanstIsrState.ISR_RESEL Then
                retVal = "ISR_RESEL"
			ElseIf decCode = eTdChanstIsrState.ISR_PRACH Then
                retVal = "ISR_PRACH"
			ElseIf decCode = eTdChanstIsrState.ISR_PBCCH Then
                retVal = "ISR_PBCCH"
			ElseIf decCode = eTdChanstIsrState.ISR_PBCCH_PCCCH Then
                retVal = "ISR_PBCCH_PCCCH"
			ElseIf decCode = eTdChanstIsrState.ISR_PLMN Then
                retVal = "ISR_PLMN"
			ElseIf decCode = eTdChanstIsrState.ISR_TCH_FULL_RATE Then
                retVal = "ISR_TCH_FULL_RATE"
			ElseIf decCode = eTdChanstIsrState.ISR_TCH_HALF_RATE Then
                retVal = "ISR_TCH_HALF_RATE"
			ElseIf decCode = eTdChanstIsrState.ISR_SDCCH4 Then
                retVal = "ISR_SDCCH4"
			ElseIf decCode = eTdChanstIsrState.ISR_SDCCH8 Then
                retVal = "ISR_SDCCH8"
			ElseIf decCode = eTdChanstIsrState.ISR_DDT Then
                retVal = "ISR_DDT"
			ElseIf decCode = eTdChanstIsrState.ISR_PKT_TRANSFER Then
                retVal = "ISR_PKT_TRANSFER"
			ElseIf decCode = eTdChanstIsrState.ISR_MONITOR_UTRA_CAMPED Then
				retVal = "ISR_MONITOR_UTRA_CAMPED"
			Else
				' Codes outside 0–18 get this label, so the raw text appears twice in the result:
				' "0x" & code & " UNKNOWN: HEX " & code.
				retVal = "UNKNOWN: HEX " & code
			End If

			' The prefix reuses the caller's text as typed, keeping its case and padding. For
			' example, a Hex2Dec result of 12 gives "0x" & code & " ISR_TCH_FULL_RATE".
			Return "0x" & code & " " & retVal
		Catch ex As Exception
			Dim procName As String = ""

			Return ""

		End Try

    End Function

	''' <summary>
	''' Matches the code as exact text, not as a number. It is case-sensitive and needs two
	''' characters, so "0f" or "F" fall to Case Else even though "0F" matches. Each label carries
	''' its own "= 0x.." suffix, so no "0x" prefix is added here. An unknown code gives "UNKNOWN:
	''' HEX " &amp; code with no prefix.
	''' </summary>
	Public Function TdChannelModeCode(ByRef code As String) As String
		Try
			Dim retVal As String


			Select Case code
				Case "00"
					retVal = "  STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY     = 0x00"
                Case "01"
                	retVal = "STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE    = 0x01"
				Case "21"
					retVal = "STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_2  = 0x21"
				Case "41"
					retVal = "STACK_CC_SS_COMMON_TYPE_SPEECH_FULL_RATE_3  = 0x41"
                Case "80"
                    retVal = "STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE    = 0x80"
                Case "81"
                    retVal = "STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_2  = 0x81"
                Case "82"
                    retVal = "STACK_CC_SS_COMMON_TYPE_SPEECH_HALF_RATE_3  = 0x82"
                Case "0F"
                    retVal = "  STACK_CC_SS_COMMON_TYPE_DATA_14400          = 0x0F"
                Case "03"
                    retVal = " STACK_CC_SS_COMMON_TYPE_DATA_9600           = 0x03"
                Case "0B"
                    retVal = "  STACK_CC_SS_COMMON_TYPE_DATA_4800_FULL_RATE = 0x0B"
                Case "83"
                    retVal = "  STACK_CC_SS_COMMON_TYPE_DATA_4800_HALF_RATE = 0x83"
				Case "13"
					retVal = " STACK_CC_SS_COMMON_TYPE_DATA_2400_FULL_RATE = 0x13"
				Case "84"
					retVal = " STACK_CC_SS_COMMON_TYPE_DATA_2400_HALF_RATE = 0x84"
                Case "85"
                    retVal = " STACK_CC_SS_COMMON_TYPE_SIGNALLING_ONLY_HALF_RATE = 0x85"
                Case Else
                    retVal = "UNKNOWN: HEX " & code
            End Select

            Return retVal
		Catch ex As Exception
			Dim procName As String = ""

			Return ""

		End Try
	End Function

	''' <summary>
	''' Names the decoded values 0 to 17 and 255. Values from 18 to 254, and anything above 255, get
	''' the UNKNOWN label. For example, a Hex2Dec result of 255 yields "0x" &amp; code &amp; "
	''' TD_EST_CAUSE_INVALID".
	''' </summary>
	Public Function TdL1EstablishmentCode(ByRef code As String) As String
		Try
			Dim retVal As String
			Dim decCode As Decimal

			decCode = Hex2Dec(code)

			If decCode = 0 Then
				retVal = "TD_EST_CAUSE_EMERGENCY_CALL"
			ElseIf decCode = 1 Then
				retVal = "TD_EST_CAUSE_CALL_REEST_TCHF_OR_TCHH"
			ElseIf decCode = 2 Then
				retVal = "TD_EST_CAUSE_CALL_REEST_TCHH"
			ElseIf decCode = 3 Then
				retVal = "TD_EST_CAUSE_CALL_REEST_TCHH_AND_TCHH"
			ElseIf decCode = 4 Then
                retVal = "TD_EST_CAUSE_ANSWER_TO_PAGE_1"
			ElseIf decCode = 5 Then
                retVal = "TD_EST_CAUSE_ANSWER_TO_PAGE_2"
			ElseIf decCode = 6 Then
				retVal = "TD_EST_CAUSE_ANSWER_TO_PAGE_3"
			ElseIf decCode = 7 Then
				retVal = "TD_EST_CAUSE_ANSWER_TO_PAGE_4"
			ElseIf decCode = 8 Then
				retVal = "TD_EST_CAUSE_ORIG_CALL_TCHF"
			ElseIf decCode = 9 Then
				retVal = "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_SPEECH"
			ElseIf decCode = 10 Then
				retVal = "TD_EST_CAUSE_ORIG_CALL_DUAL_RATE_DATA"
			ElseIf decCode = 11 Then
				retVal = "TD_EST_CAUSE_LOCATION_UPDATE_NECI_CLEAR"
			ElseIf decCode = 12 Then
				retVal = "TD_EST_CAUSE_LOCATION_UPDATE_NECI_SET"
			ElseIf decCode = 13 Then
				retVal = "TD_EST_CAUSE_OTHER_PROC"
			ElseIf decCode = 14 Then
				retVal = "TD_EST_CAUSE_ONE_PHASE_PACKET_ACCESS"
			ElseIf decCode = 15 Then
				retVal = "TD_EST_CAUSE_SINGLE_BLOCK_PACKET_ACCESS"
			ElseIf decCode = 16 Then
				retVal = "TD_EST_CAUSE_RESERVED_1"
			ElseIf decCode = 17 Then
				retVal = "TD_EST_CAUSE_RESERVED_2"
			ElseIf decCode = 255 Then
				retVal = "TD_EST_CAUSE_INVALID"
			Else
				retVal = "UNKNOWN: HEX " & code
			End If

			Return "0x" & code & " " & retVal
		Catch ex As Exception
			Dim procName As String = ""

			Return ""

		End Try
    End Function

#Region "RRC Failure Cause Codes"
	''' <summary>
	''' The cases are listed out of numeric order (14 before 10, 11 after 17), but each value from 0
	''' to 19 appears once, so the order does not change which label is chosen.
	''' </summary>
	Public Function TdL1RRCauseCode(ByRef code As Short) As String
		Try
			Dim retVal As String


			Select Case code
				Case 0
                    retVal = "RRC CONNECTION SETUP message either not received or is invalid."
                Case 1
                    retVal = "RRC CONNECTION SETUP message received OK—but establishment failure occurred on DCH."
                Case 2
                    retVal = "RRC CONNECTION REJECT message received."
                Case 3
                    retVal = "Loss of coverage during RACH procedure for RRC Connection Setup"
                Case 4
                    retVal = "RRC CONNECTION RELEASE message received during call setup."
                Case 5
                    retVal = "RRC CONNECTION RELEASE message received causing an established call to drop."
                Case 6
                    retVal = "Cell update failed after maximum retries with cause Radio Link Failure during call setup."
                Case 7
                    retVal = "N302 counter, T302 timer: ell update failed after maximum retries with cause Radio Link Failure causing an established call to drop."
                Case 8
                    retVal = "N302 counter, T302 timer: Cell Update failed after maximum retries with cause RLC Unrecoverable Error during call setup."
                Case 9
                    retVal = "N302 counter, T302 timer: Cell Update failed after maximum retries with cause RLC Unrecoverable Error causing an established call to drop."
                Case 14
                    retVal = "N302 counter, T302 timer: Cell Update failed after maximum retries with cause Cell Reselection during call setup"
                Case 10
                    retVal = "N302 counter, T302 timer: Radio Link Failure occurred followed by T314 or T315 expiry during call setup."
                Case 15
                    retVal = "N302 counter, T302 timer: Cell Update failed after maximum retries with cause Cell Reselection causing an established call to drop"
                Case 16
                    retVal = "N302 counter, T302 timer: Cell Update failed after maximum retries for any other reason during call setup"
                Case 17
                    retVal = "N302 counter, T302 timer: Cell Update failed after maximum retries for any other reason causing an established call to drop."
                Case 11
                    retVal = "Radio Link Failure occurred followed by T314 or T315 expiry causing an established call to drop."
                Case 12
                    retVal = "RLC Unrecoverable Error occurred followed by T314 or T315 expiry during call setup."
                Case 13
                    retVal = "RLC Unrecoverable Error occurred followed by T314 or T315 expiry causing an established call to drop."
                Case 18
                    retVal = "T314 or T315 timer: RRC detects loss of coverage when RRC connection is active during call setup."
                Case 19
                    retVal = "T314 or T315 timer: RRC detects loss of coverage when RRC connection is active causing an established call to drop."
                Case Else
                    ' Any other value shows its hex form twice once the prefix is added. For
                    ' example, 20 becomes "0x" & Dec2Hex(20, 1) & " UNKNOWN: HEX " & Dec2Hex(20,
                    ' 1).
                    retVal = "UNKNOWN: HEX " & Dec2Hex(code, 1)
            End Select

            ' The prefix comes from Dec2Hex of the numeric code, not from caller text as in the
            ' string-based decoders.
            Return "0x" & Dec2Hex(code, 1) & " " & retVal
        Catch ex As Exception
            Dim procName As String = ""

            Return ""

        End Try

    End Function
#End Region

#Region "Active Calls Cause Code"
	''' <summary>
	''' Reads the code as bit flags, but the ElseIf chain reports only the lowest set bit among the
	''' low eight. For example, &amp;H12 has bits &amp;H2 and &amp;H10 set, yet yields only "CSD_T
	''' MO active".
	''' </summary>
	Public Function TdActiveCallsCauseCode(ByRef code As Integer) As String
		Try
			Dim retVal As String

			retVal = ""
            ' The masked Integer is converted to Boolean, so any nonzero result of the And counts
            ' as True.
            If code And &H1 Then
                retVal = "CSV MO active"
            ElseIf code And &H2 Then
                retVal = "CSD_T MO active"
            ElseIf code And &H4 Then
                retVal = "CSD_NT MO active"
            ElseIf code And &H8 Then
                retVal = "PS MO active"
            ElseIf code And &H10 Then
                retVal = "CSV MT active"
            ElseIf code And &H20 Then
                retVal = "CSD_T MT active"
            ElseIf code And &H40 Then
                retVal = "CSD_NT MT active"
            ElseIf code And &H80 Then
                retVal = "PS MT active"
            End If

			' The separator here is ": ". If none of bits &H1–&H80 is set, as with 0 or &H100, the
			' label stays "" and only "0x" & Dec2Hex(code, 1) & ": " is returned.
			Return "0x" & Dec2Hex(code, 1) & ": " & retVal
		Catch ex As Exception
			Dim procName As String = ""

			Return ""

		End Try

    End Function
#End Region

#Region "Active Accessory Cause Code"
	''' <summary>
	''' Uses the same lowest-bit-wins pattern as the call flags. For example, &amp;H21 reports only
	''' "wired headset" and not "flip open". Bits &amp;H40 and &amp;H80 both give "spare", so the
	''' text alone cannot tell them apart.
	''' </summary>
	Public Function TdActiveAccessoryCauseCode(ByRef code As Short) As String
		Try
			Dim retVal As String

			retVal = ""
            If code And &H1 Then
                retVal = "wired headset"
            ElseIf code And &H2 Then
                retVal = "bluetooth headset"
            ElseIf code And &H4 Then
                retVal = "RS232 cable"
            ElseIf code And &H8 Then
                retVal = "USB cable"
            ElseIf code And &H10 Then
                retVal = "charger"
            ElseIf code And &H20 Then
                retVal = "flip open"
            ElseIf code And &H40 Then
                retVal = "spare"
            ElseIf code And &H80 Then
                retVal = "spare"
            End If

			Return "0x" & Dec2Hex(code, 1) & ": " & retVal
		Catch ex As Exception
			Dim procName As String = ""

			Return ""

		End Try

    End Function
#End Region

#Region "Call Drop Event Code"
	''' <summary>
	''' The decimal cases 256–265 are 0x100–0x109. The result carries no "0x" prefix, and every
	''' unmatched code returns the same "UNKNOWN", so different unknown codes cannot be told apart
	''' from the text.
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
                Case 256
                    retVal = "DL_SIG_CALL_DROP_EVENT_CLEAR_IND"
                Case 257
                    retVal = "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_ERROR"
                Case 258
                    retVal = "DL_SIG_CALL_DROP_EVENT_CLEAR_WITH_MANDATORY_ERROR"
                Case 259
                    retVal = "DL_SIG_CALL_DROP_EVENT_MNCC_STATUS"
                Case 260
                    retVal = "DL_SIG_CALL_DROP_EVENT_CMCC_TIMER_EXPIRED"
                Case 261
                    retVal = "DL_SIG_CALL_DROP_EVENT_NULL_STATE_INDICATION"
                Case 262
					retVal = "DL_SIG_CALL_DROP_EVENT_INCOMPATIBLE_STATE"
                Case 263
                    retVal = "DL_SIG_CALL_DROP_EVENT_DISC_IND"
                Case 264
                    retVal = "DL_SIG_CALL_DROP_EVENT_DISC_WITH_ERROR"
                Case 265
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

#End Region

End Class
