''' <summary>
''' Holds one Layer 1 data event as a V2 header, text fields for cell values, and three typed state
''' fields whose enums are nested at the end of the class. The three decoders turn a Short back into
''' a name by Select Case. They test the same numbers the enums declare, so passing CShort of a
''' field returns the matching member's name. No decoder reads or writes a field, so calls need no
''' order. A code with no case gives "UNKNOWN", and a Catch branch gives an empty string.
''' </summary>
Public Class ClassLayer1DataV2
    ''' <summary>
    ''' Built with each instance, so it exists before any field is filled unless a caller replaces
    ''' it.
    ''' </summary>
    Public eventHeader As New ClassCommEventHeaderV2

    ' Fields
    Public L1ChannelNumber As String
    ''' <summary>
    ''' These text fields (channel number, BSIC, power level and the maximum CCH transmit power) are
    ''' stored as given, with no parsing, and stay Nothing until assigned.
    ''' </summary>
    Public BSIC As String
    Public PowerLevel As String
    Public MaxTxPowerOnCCH As String

    ''' <summary>
    ''' An unassigned enum field holds 0. Here that reads as ISR_NULL_STATE, and on the next line as
    ''' WAITING_FOR_STOP_RX_TX, so a decoded zero name cannot tell a real state from a field never
    ''' set.
    ''' </summary>
    Public TdChanstIsrState As eTdChanstIsrState
    Public TdL1DataDedicatedState As eTdL1DataDedicatedState
    ''' <summary>
    ''' Stored values are eTdChannelMode numbers (0, 1, 3, 11 ... 133), and TdChannelModeCode
    ''' matches those same values, so CShort(TdChannelMode) decodes to the matching mode.
    ''' </summary>
    Public TdChannelMode As eTdChannelMode
    ''' <summary>
    ''' CellId is plain text like the fields above and is not tied to any of the enums.
    ''' </summary>
    Public CellId As String

    ' Properties
    Public ReadOnly Property isType() As String
        Get
            ' Always "Layer1Data", the same text as the V1 and V3 classes, so the version must be
            ' told from the object's type, not from this property.
            Dim message As String = ""
            Try
                message = "Layer1Data"

            Catch ex As Exception
                message = ""
            End Try

            Return message
        End Get
    End Property

    ' Methods
    Public Function TdChanstIsrStateCode(ByRef code As Short) As String
        ' Takes the eTdChanstIsrState numbers 0 to 16, for example CShort(TdChanstIsrState). The
        ' code parameter is ByRef but never assigned. For example, ISR_SDCCH8 is stored as 15,
        ' matches Case &HF and returns "ISR_SDCCH8".
        Dim message As String = ""
        Try
            Select Case code
                Case 0
                    message = "ISR_NULL_STATE"
                    Exit Select
                Case 1
                    message = "SR_MTEST"
                    Exit Select
                Case 2
                    message = "ISR_SELECT"
                    Exit Select
                Case 3
                    message = "ISR_FULL_BCCH"
                    Exit Select
                Case 4
                    message = "ISR_IDLE"
                    Exit Select
                Case 5
                    message = "ISR_FULL_BCCH_CCCH"
                    Exit Select
                Case 6
                    message = "ISR_RACH"
                    Exit Select
                Case 7
                    message = "ISR_RESEL"
                    Exit Select
                Case 8
                    message = "ISR_PRACH"
                    Exit Select
                Case 9
                    message = "ISR_PBCCH"
                    Exit Select
                ' Hex cases equal the enum numbers: &HA is 10, so ISR_PBCCH_PCCCH = 10 decodes
                ' here.
                Case &HA
                    message = "ISR_PBCCH_PCCCH"
                    Exit Select
                Case &HB
                    message = "ISR_PLMN"
                    Exit Select
                Case &HC
                    message = "ISR_TCH_FULL_RATE"
                    Exit Select
                Case &HD
                    message = "ISR_TCH_HALF_RATE"
                    Exit Select
                Case &HE
                    message = "ISR_SDCCH4"
                    Exit Select
                Case &HF
                    message = "ISR_SDCCH8"
                    Exit Select
                Case &H10
                    message = "ISR_GPRS_TBF"
                    Exit Select
                Case Else
                    message = "UNKNOWN"
                    Exit Select
            End Select
        Catch ex As Exception
            ' Only this branch yields an empty string, which keeps it distinct from "UNKNOWN" for
            ' unmatched codes.
            message = ""
        End Try

        Return message
    End Function

    ''' <summary>
    ''' Same lookup for eTdL1DataDedicatedState values 0 to 6. An enum field can still hold an
    ''' undeclared number, and a value such as 7 returns "UNKNOWN".
    ''' </summary>
    Public Function TdL1DataDedicatedStateCode(ByRef code As Short) As String
        Dim message As String = ""
        Try
            Select Case code
                Case 0
                    message = "WAITING_FOR_STOP_RX_TX"
                    Exit Select
                Case 1
                    message = "WAITING_FOR_INIT"
                    Exit Select
                Case 2
                    message = "INIT_MULTIFRAME"
                    Exit Select
                Case 3
                    message = "SYNCH_HANDOVER"
                    Exit Select
                Case 4
                    message = "NON_SYNCH_HANDOVER"
                    Exit Select
                Case 5
                    message = "STOP_NON_SYNCH_HANDOVER"
                    Exit Select
                Case 6
                    message = "IMPLEMENT_MULTIFRAME"
                    Exit Select
                Case Else
                    message = "UNKNOWN"
                    Exit Select
            End Select
        Catch ex As Exception
            message = ""
        End Try

        Return message
    End Function

    ''' <summary>
    ''' Matches codes as the eTdChannelMode values below.
    ''' </summary>
    Public Function TdChannelModeCode(ByRef code As Short) As String
        Dim message As String = ""
        Try
            ' The hex cases below equal the enum values: &HB is 11, &H13 is 19, &H21 is 33, &H41
            ' is 65, and &H80 to &H85 are 128 to 133.
            Select Case code
                Case 0
                    message = "TD_SIGNALLING_ONLY"
                    Exit Select
                Case 1
                    message = "TD_SPEECH_FULL_RATE"
                    Exit Select
                Case 3
                    ' Codes 3 to 128 return text with a "= n" suffix, so the result is not
                    ' always a bare enum name.
                    message = "TD_DATA_9600 = 3"
                    Exit Select
                Case &HB
                    message = "TD_DATA_4800_FULL_RATE = 11"
                    Exit Select
                Case &HF
                    message = "TD_DATA_14400 = 15"
                    Exit Select
                Case &H13
                    message = "TD_DATA_2400_FULL_RATE = 19"
                    Exit Select
                Case &H21
                    message = "TD_SPEECH_FULL_RATE_2 = 33"
                    Exit Select
                Case &H41
                    message = "TD_SPEECH_FULL_RATE_3 = 65"
                    Exit Select
                Case &H80
                    message = "TD_SPEECH_HALF_RATE = 128"
                    Exit Select
                ' From &H81 (129) up the text is the bare name, so the result equals
                ' TdChannelMode.ToString() only for 0, 1 and 129 to 133.
                Case &H81
                    message = "TD_SPEECH_HALF_RATE_2"
                    Exit Select
                Case &H82
                    message = "TD_SPEECH_HALF_RATE_3"
                    Exit Select
                Case &H83
                    message = "TD_DATA_4800_HALF_RATE"
                    Exit Select
                Case &H84
                    message = "TD_DATA_2400_HALF_RATE"
                    Exit Select
                Case &H85
                    message = "TD_SIGNALLING_ONLY_HALF_RATE"
                    Exit Select
                ' Codes with no member, such as 2 or 4 through 10, end here.
                Case Else
                    message = "UNKNOWN"
                    Exit Select
            End Select
        Catch ex As Exception
            message = ""
        End Try

        Return message
    End Function

    ' Nested Types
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

    ''' <summary>
    ''' Numbered 0 to 16 with no gaps, the same numbers TdChanstIsrStateCode tests one by one.
    ''' </summary>
    Public Enum eTdChanstIsrState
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
    ''' Numbered 0 to 6, matching TdL1DataDedicatedStateCode case by case. A member added here needs
    ''' a matching case there, or its value decodes to "UNKNOWN".
    ''' </summary>
    Public Enum eTdL1DataDedicatedState
        WAITING_FOR_STOP_RX_TX = 0
        WAITING_FOR_INIT = 1
        INIT_MULTIFRAME = 2
        SYNCH_HANDOVER = 3
        NON_SYNCH_HANDOVER = 4
        STOP_NON_SYNCH_HANDOVER = 5
        IMPLEMENT_MULTIFRAME = 6
    End Enum
End Class
