''' <summary>
''' Holds one Layer 1 data event as a V3 header, text fields for cell values, and three typed state
''' fields whose enums are nested at the end of the class. Apart from the header type, the fields,
''' enums and decoders have the same numbers and names as the V2 record. Each decoder maps a Short
''' to a name with Select Case and touches no field, so decoders can run in any order. Passing
''' CShort of an enum field returns that member's name. A code with no case gives "UNKNOWN", and a
''' Catch branch gives an empty string.
''' </summary>
Public Class ClassLayer1DataV3
    ''' <summary>
    ''' Created with each instance, so it is present before the fields are filled unless a caller
    ''' assigns another header.
    ''' </summary>
    Public eventHeader As New ClassCommEventHeaderV3

    ' Fields
    Public L1ChannelNumber As String
    ''' <summary>
    ''' BSIC, power level, maximum CCH transmit power and the channel number above stay as unparsed
    ''' text and read as Nothing until set.
    ''' </summary>
    Public BSIC As String
    Public PowerLevel As String
    Public MaxTxPowerOnCCH As String

    ''' <summary>
    ''' A new instance holds 0 in each enum field, which decodes as ISR_NULL_STATE,
    ''' WAITING_FOR_STOP_RX_TX and TD_SIGNALLING_ONLY, so these names also appear for fields never
    ''' assigned.
    ''' </summary>
    Public TdChanstIsrState As eTdChanstIsrState
    Public TdL1DataDedicatedState As eTdL1DataDedicatedState
    ''' <summary>
    ''' Holds eTdChannelMode numbers up to 133, and TdChannelModeCode takes the same numbers.
    ''' For example, TD_SPEECH_HALF_RATE is stored as 128, and passing 128 returns its name.
    ''' </summary>
    Public TdChannelMode As eTdChannelMode
    ''' <summary>
    ''' CellId is free text and no decoder uses it.
    ''' </summary>
    Public CellId As String

    ' Properties
    Public ReadOnly Property isType() As String
        Get
            ' Returns "Layer1Data" for every instance, the same as the V1 and V2 classes, so it
            ' does not identify this version.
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
        ' Decodes eTdChanstIsrState numbers 0 to 16. The code parameter is ByRef but never
        ' assigned, so the caller's value stays the same. For example, ISR_RACH is stored as 6 and
        ' returns "ISR_RACH", and 20 returns "UNKNOWN".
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
                ' Hex from here: &HA to &H10 cover 10 to 16, in step with the enum below.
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
            ' The empty string from this branch is the only result that is neither a name nor
            ' "UNKNOWN".
            message = ""
        End Try

        Return message
    End Function

    ''' <summary>
    ''' Decodes eTdL1DataDedicatedState numbers 0 to 6. For example, IMPLEMENT_MULTIFRAME is 6 and
    ''' returns its name, and any other number gives "UNKNOWN".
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
    ''' Matches codes by the eTdChannelMode values declared below.
    ''' </summary>
    Public Function TdChannelModeCode(ByRef code As Short) As String
        ' Fourteen numbers are named. For example, TD_DATA_14400 is stored as 15 and returns
        ' "TD_DATA_14400 = 15", while 2 has no member and returns "UNKNOWN".
        Dim message As String = ""
        Try
            Select Case code
                Case 0
                    message = "TD_SIGNALLING_ONLY"
                    Exit Select
                Case 1
                    message = "TD_SPEECH_FULL_RATE"
                    Exit Select
                Case 3
                    ' From code 3 through 128 the text has a "= n" suffix after the name, so a
                    ' caller matching names exactly must strip or allow for it.
                    message = "TD_DATA_9600 = 3"
                    Exit Select
                Case 11
                    message = "TD_DATA_4800_FULL_RATE = 11"
                    Exit Select
                Case 15
                    message = "TD_DATA_14400 = 15"
                    Exit Select
                Case 19
                    message = "TD_DATA_2400_FULL_RATE = 19"
                    Exit Select
                Case 33
                    message = "TD_SPEECH_FULL_RATE_2 = 33"
                    Exit Select
                Case 65
                    message = "TD_SPEECH_FULL_RATE_3 = 65"
                    Exit Select
                Case 128
                    message = "TD_SPEECH_HALF_RATE = 128"
                    Exit Select
                ' Codes 129 to 133 give bare names, so the result equals TdChannelMode.ToString()
                ' only for these and for 0 and 1.
                Case 129
                    message = "TD_SPEECH_HALF_RATE_2"
                    Exit Select
                Case 130
                    message = "TD_SPEECH_HALF_RATE_3"
                    Exit Select
                Case 131
                    message = "TD_DATA_4800_HALF_RATE"
                    Exit Select
                Case 132
                    message = "TD_DATA_2400_HALF_RATE"
                    Exit Select
                Case 133
                    message = "TD_SIGNALLING_ONLY_HALF_RATE"
                    Exit Select
                ' Negative codes and unlisted gaps such as 4 to 10 or 134 reach this case.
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
    ''' Numbered 0 to 16 with no gaps, matching TdChanstIsrStateCode case for case.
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
    ''' Numbered 0 to 6. A member added here needs its own case in TdL1DataDedicatedStateCode, or it
    ''' decodes to "UNKNOWN".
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
