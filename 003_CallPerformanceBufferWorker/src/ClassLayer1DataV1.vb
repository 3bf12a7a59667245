''' <summary>
''' Holds one Layer 1 data event as a header object plus public text fields, and turns numeric state
''' and channel mode codes into their names. Each decoder is a standalone Select Case lookup on a
''' Short. No decoder reads or writes a field or any other state, so the methods can be called in
''' any order on any instance. The class has no enum fields, so the codes reach the decoders only as
''' arguments. Each decoder returns "UNKNOWN" for a code it does not list, and an empty string from
''' its Catch branch.
''' </summary>
Public Class ClassLayer1DataV1
    ''' <summary>
    ''' Created with each instance, so it is set before any field is filled unless a caller replaces
    ''' it; its type is the V1 header, matching this class.
    ''' </summary>
    Public eventHeader As New ClassCommEventHeaderV1

    ' Fields
    Public L1ChannelNumber As String
    ''' <summary>
    ''' BSIC, PowerLevel and the channel number above are kept as text with no parsing or range
    ''' check here, and stay Nothing until a caller assigns them.
    ''' </summary>
    Public BSIC As String
    Public PowerLevel As String

    ' Properties
    Public ReadOnly Property isType() As String
        Get
            ' The result is "Layer1Data" for every instance, and the V2 and V3 classes return the
            ' same text, so it names the record kind but not the class version holding it.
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
        ' Maps codes 0 to 16 to state names. The code parameter is ByRef but never assigned, so
        ' the caller's variable is left as it was. For example, 12 returns "ISR_TCH_FULL_RATE",
        ' and 17 or any negative value falls to "UNKNOWN".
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
                ' From 10 on, the cases are written in hex: &HA is 10, &HF is 15 and &H10 is 16.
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
            ' An empty string comes only from this Catch, so a caller can tell it apart from
            ' "UNKNOWN", which marks a code with no case.
            message = ""
        End Try

        Return message
    End Function

    ''' <summary>
    ''' Maps dedicated state codes 0 to 6 to names in the same way. For example, 3 gives
    ''' "SYNCH_HANDOVER" and 7 gives "UNKNOWN".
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
    ''' Maps a channel mode code to its name, matched on the protocol value (the eTdChannelMode
    ''' values of the later versions, 0 to 133).
    ''' </summary>
    Public Function TdChannelModeCode(ByRef code As Short) As String
        ' Only fourteen codes have names and the gaps between them are not filled. For example, 2,
        ' or any of 4 through 10, gives "UNKNOWN", while 11 gives "TD_DATA_4800_FULL_RATE = 11".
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
                    ' For codes 3 to 128 the returned text has a "= n" suffix after the name. A
                    ' caller comparing against a bare name must allow for it.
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
                ' Any Short outside the fourteen listed values, negatives included, lands here.
                Case Else
                    message = "UNKNOWN"
                    Exit Select
            End Select
        Catch ex As Exception
            message = ""
        End Try

        Return message
    End Function

End Class
