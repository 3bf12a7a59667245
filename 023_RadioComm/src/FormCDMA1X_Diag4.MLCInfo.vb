' Three button handlers on a diagnostic form each send one named request through CommQC and turn
' the hex reply left in HexOut into labelled lines in RichTextBoxResults. Each handler clears the
' results box and passes a request name and a hex argument string. It decodes only when AnsQC
' comes back True, and otherwise prints "Error". Decoding works on character positions, two hex
' characters per byte, with multi-byte counters passed through ByteSwap and then Hex2Dec. HexOut
' and AnsQC are form-level values that every CommQC call overwrites, and any exception goes to
' ErrorHandler.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_Diag4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Holds the flow ID that ButtonGet_FLO_PLP_DYN_Params_Click reads with Val and sends as the
    ''' argument of its request.
    ''' </summary>
    Public WithEvents TextBoxGet_FLO_PLP_DYN_ParamsFlowID As System.Windows.Forms.TextBox
#End Region

    ''' <summary>
    ''' Queries a single MLC and decodes its reply in this order: a 4-byte address, then one byte
    ''' each for transmission mode, outer code and CBS count, then sixteen 4-byte counters, then two
    ''' stream-bound flag bytes, 146 hex characters in all.
    ''' </summary>
    Private Sub ButtonGet_MLC_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_MLC_Info.Click
        Try
            RichTextBoxResults.Clear()
            ' An index of -1 means no system is chosen, so the handler returns before any ID is
            ' copied or any request is sent.
            If ComboBoxGet_MLC_InfoSystem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If
            '----------- Query the unit -----------------
            TextBoxReset_PLP_StatsMLC_ID.Text = TextBoxGet_MLC_InfoMLC_ID.Text
            ' The MLC ID typed here is also copied into the ID boxes of the other MLC panels,
            ' together with the copy on the line above. Those panels then hold the same ID as this
            ' query.
            TextBoxReset_MLC_PLP_StatsMLC_ID.Text = TextBoxGet_MLC_InfoMLC_ID.Text
            TextBoxMLC_Dynamic_ParamsMLC_ID.Text = TextBoxGet_MLC_InfoMLC_ID.Text
            TextBoxGet_MLC_PLPMLC_ID.Text = TextBoxGet_MLC_InfoMLC_ID.Text


            ' The argument is the MLC ID converted by Dec2Hex with width 1, followed by the first
            ' two characters of the selected system text. Val gives 0 for text that does not start
            ' with a number, so an empty ID box still sends a request, for ID 0.
            Call CommQC("MediaFlo_Get_MLC_Info", AnsQC, Dec2Hex(Val(TextBoxGet_MLC_InfoMLC_ID.Text), 1) & Mid(ComboBoxGet_MLC_InfoSystem.Text, 1, 2), HexOut, True)
            If AnsQC = True Then
                ' Characters 1 to 8 are the first four bytes of the reply. They are shown after
                ' ByteSwap without Hex2Dec, so the address stays in hex.
                RichTextBoxResults.AppendText("Base FFT Address: " & ByteSwap(Mid$(HexOut, 1, 8)))
                RichTextBoxResults.AppendText(vbNewLine)
                '------------------Print out Trans Mode------------------
                Select Case (Mid$(HexOut, 9, 2))
                    ' Characters 9 and 10 hold the mode byte. The match is a plain string compare,
                    ' so only the upper-case codes 00 to 0B are named, and anything else,
                    ' including lower-case "0a", prints ????.
                    Case "00"
                        RichTextBoxResults.AppendText("Trans Mode: REG QPSK 1/3")
                    Case "01"
                        RichTextBoxResults.AppendText("Trans Mode: REG QPSK 1/2")
                    Case "02"
                        RichTextBoxResults.AppendText("Trans Mode: REG 16 QAM 1/3")
                    Case "03"
                        RichTextBoxResults.AppendText("Trans Mode: REG 16 QAM 1/2")
                    Case "04"
                        RichTextBoxResults.AppendText("Trans Mode: REG 16 QAM 2/3")
                    Case "05"
                        RichTextBoxResults.AppendText("Trans Mode: REG 16 QPSK 1/5")
                    Case "06"
                        RichTextBoxResults.AppendText("Trans Mode: LAY QPSK 1/3 ER 4")
                    Case "07"
                        RichTextBoxResults.AppendText("Trans Mode: LAY QPSK 1/2 ER 4")
                    Case "08"
                        RichTextBoxResults.AppendText("Trans Mode: LAY QPSK 2/3 ER 4")
                    Case "09"
                        RichTextBoxResults.AppendText("Trans Mode: LAY QPSK 1/3 ER 6 25")
                    Case "0A"
                        RichTextBoxResults.AppendText("Trans Mode: LAY QPSK 1/2 ER 6 25")
                    Case "0B"
                        RichTextBoxResults.AppendText("Trans Mode: LAY QPSK 2/3 ER 6 25")
                    Case Else
                        RichTextBoxResults.AppendText("Trans Mode: ????")
                End Select
                RichTextBoxResults.AppendText(vbNewLine)
                '------------------Print out Outer Code------------------

                Select Case (Mid$(HexOut, 11, 2))
                    ' Characters 11 and 12 hold the outer code. No case covers 00, so 00 prints
                    ' ???? the same as any code above 07.
                    Case "01"
                        RichTextBoxResults.AppendText("Outer Code: 15/16")
                    Case "02"
                        RichTextBoxResults.AppendText("Outer Code: 7/8")
                    Case "03"
                        RichTextBoxResults.AppendText("Outer Code: 13/16")
                    Case "04"
                        RichTextBoxResults.AppendText("Outer Code: 3/4")
                    Case "05"
                        RichTextBoxResults.AppendText("Outer Code: 11/16")
                    Case "06"
                        RichTextBoxResults.AppendText("Outer Code: 5/8")
                    Case "07"
                        RichTextBoxResults.AppendText("Outer Code: REP 4")
                    Case Else
                        RichTextBoxResults.AppendText("Outer Code: ????")
                End Select
                RichTextBoxResults.AppendText(vbNewLine)
                ' Characters 13 and 14 are a single byte, so they go straight to Hex2Dec with no
                ' ByteSwap. For example, "0A" prints 10.
                RichTextBoxResults.AppendText("Num CBS in Current SF: " & (Hex2Dec(Mid$(HexOut, 13, 2), False)))
                RichTextBoxResults.AppendText(vbNewLine)
                ' Drops the 14 header characters so that the first counter starts at position 1.
                ' Every counter below then reads characters 1 to 8 and trims 8.
                HexOut = Mid$(HexOut, 15)

                ' The sixteen counters come in a fixed order: first PLPs and then CBS, within each
                ' base before enhance, then pre-RS before post-RS, then good before erasure. Each
                ' counter is 8 characters, so they take 128 characters together. Reordering these
                ' blocks would mislabel every value after the change.
                RichTextBoxResults.AppendText("Base Pre RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Base Pre RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Base Post RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Base Post RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Enahnce Pre RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Enhance Pre RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Enahnce Post RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Enhance Post RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                ' The CBS half starts here with the same base/enhance, pre/post and good/erasure
                ' order as the PLP half above.
                RichTextBoxResults.AppendText("Base Pre RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Base Pre RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Base Post RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Base Post RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Enhance Pre RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Enhance Pre RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                RichTextBoxResults.AppendText("Enhance Post RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                ' The last counter still trims its 8 characters, which leaves only the flag bytes
                ' in HexOut for the checks below.
                RichTextBoxResults.AppendText("Enhance Post RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                HexOut = Mid$(HexOut, 9)

                '------------------Print out Stream 1 Bound------------------
                Select Case (Mid$(HexOut, 1, 2))
                    ' After the 14 + 128 characters already removed, the remainder starts with two
                    ' flag bytes. Only the exact strings "00" and "01" are recognised.
                    Case "00"
                        RichTextBoxResults.AppendText("Stream 1 Bound: FALSE")
                    Case "01"
                        RichTextBoxResults.AppendText("Stream 1 Bound: TRUE")
                    Case Else
                        RichTextBoxResults.AppendText("Stream 1 Bound: ????")
                End Select
                RichTextBoxResults.AppendText(vbNewLine)
                '------------------Print out Stream 2 Bound------------------
                Select Case (Mid$(HexOut, 3, 2))
                    Case "00"
                        RichTextBoxResults.AppendText("Stream 2 Bound: FALSE")
                    Case "01"
                        RichTextBoxResults.AppendText("Stream 2 Bound: TRUE")
                    Case Else
                        RichTextBoxResults.AppendText("Stream 2 Bound: ????")
                End Select

            Else
                ' A False AnsQC leaves the box holding only this word, and HexOut is not read.
                RichTextBoxResults.AppendText("Error")
            End If

        Catch ex As Exception
            ' Errors raised by CommQC or by the decoding, such as a helper failing on a short
            ' reply, end the handler here. Any lines already appended stay in the box.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Lists every active MLC from one reply. The first byte is the record count, and each record
    ''' after it is a fixed 148 hex characters laid out like the single-MLC reply plus one trailing
    ''' system byte.
    ''' </summary>
    Private Sub ButtonGet_Active_MLC_List_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_Active_MLC_List.Click

        Try
            Dim TempResult1 As String = ""
            Dim NumActiveMLCLists As Integer = 0
            Dim MLC_Count As Integer = 0
            RichTextBoxResults.Clear()
            '----------- Query the unit -----------------

            Call CommQC("MediaFlo_Get_Active_MLC_List", AnsQC, "", HexOut, True)
            If AnsQC = True Then
                ' The count is a single byte, so it lies between 0 and 255. A count of 0 skips the
                ' loop, and nothing is printed apart from the cleared box.
                NumActiveMLCLists = Hex2Dec(Mid$(HexOut, 1, 2), False)
                HexOut = Mid$(HexOut, 3)
                For MLC_Count = 1 To NumActiveMLCLists
                    ' 148 characters is 14 header characters, plus 128 for sixteen 8-character
                    ' counters, plus 6 for three flag bytes. Each pass copies one record and cuts
                    ' it off HexOut, so the next record always starts at position 1. If the reply
                    ' is shorter than the count implies, Mid$ returns a short or empty string for
                    ' the later records.
                    TempResult1 = Mid$(HexOut, 1, 148)
                    HexOut = Mid$(HexOut, 149)
                    RichTextBoxResults.AppendText("MLC info for Count=" & MLC_Count)
                    RichTextBoxResults.AppendText(vbNewLine)
                    RichTextBoxResults.AppendText("Base FFT Address: " & ByteSwap(Mid$(TempResult1, 1, 8)))
                    RichTextBoxResults.AppendText(vbNewLine)
                    ' Unlike the single-MLC handler, mode, outer code and CBS count are printed as
                    ' raw hex with no lookup. A CBS count of "0A" therefore shows as 0A, not 10.
                    RichTextBoxResults.AppendText("Trans Mode: " & Mid$(TempResult1, 9, 2))
                    RichTextBoxResults.AppendText(vbNewLine)
                    RichTextBoxResults.AppendText("Outer Code: " & Mid$(TempResult1, 11, 2))
                    RichTextBoxResults.AppendText(vbNewLine)
                    RichTextBoxResults.AppendText("Num CBS in Curr SF: " & Mid$(TempResult1, 13, 2))
                    RichTextBoxResults.AppendText(vbNewLine)

                    ' Drops the 14 header characters of this record only, so the counter reads
                    ' below work on TempResult1 and leave HexOut alone.
                    TempResult1 = Mid$(TempResult1, 15)

                    ' The counters appear in the same order and 8-character width as in the
                    ' single-MLC reply, so the two parsers must be changed together if the layout
                    ' changes.
                    RichTextBoxResults.AppendText("Base Pre RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Base Pre RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Base Post RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Base Post RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)


                    RichTextBoxResults.AppendText("Enhance Pre RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)


                    RichTextBoxResults.AppendText("Enhance Pre RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Enahnce Post RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Enhance Post RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    ' The CBS counters start here after the eight PLP counters, with the same
                    ' ordering rules.
                    RichTextBoxResults.AppendText("Base Pre RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Base Pre RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Base Post RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Base Post RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Enhance Pre RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Enhance Pre RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Enhance Post RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    TempResult1 = Mid$(TempResult1, 9)

                    RichTextBoxResults.AppendText("Enhance Post RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid$(TempResult1, 1, 8)), False))
                    RichTextBoxResults.AppendText(vbNewLine)
                    ' After this trim, six characters remain: stream 1 bound, stream 2 bound and
                    ' system, one byte each at positions 1, 3 and 5.
                    TempResult1 = Mid$(TempResult1, 9)

                    '------------------Print out Stream 1 Bound------------------
                    Select Case (Mid$(TempResult1, 1, 2))
                        Case "00"
                            RichTextBoxResults.AppendText("Stream 1 Bound: FALSE")
                        Case "01"
                            RichTextBoxResults.AppendText("Stream 1 Bound: TRUE")
                        Case Else
                            RichTextBoxResults.AppendText("Stream 1 Bound: ????")
                    End Select
                    RichTextBoxResults.AppendText(vbNewLine)
                    '------------------Print out Stream 2 Bound------------------
                    Select Case (Mid$(TempResult1, 3, 2))
                        Case "00"
                            RichTextBoxResults.AppendText("Stream 2 Bound: FALSE")
                        Case "01"
                            RichTextBoxResults.AppendText("Stream 2 Bound: TRUE")
                        Case Else
                            RichTextBoxResults.AppendText("Stream 2 Bound: ????")
                    End Select
                    RichTextBoxResults.AppendText(vbNewLine)
                    '------------------Print out System------------------
                    Select Case (Mid$(TempResult1, 5, 2))
                        ' The system byte has no counterpart in the single-MLC reply. There, the
                        ' system is chosen in the combo box and sent with the request instead of
                        ' being read back.
                        Case "00"
                            RichTextBoxResults.AppendText("System: Wide")
                        Case "01"
                            RichTextBoxResults.AppendText("System: Local")
                        Case Else
                            RichTextBoxResults.AppendText("System: ????")
                    End Select
                    RichTextBoxResults.AppendText(vbNewLine)
                    ' The extra blank line separates one record from the next in the output.
                    RichTextBoxResults.AppendText(vbNewLine)
                Next MLC_Count
            Else
                ' A failed query prints only this word, and the record count is not read.
                RichTextBoxResults.AppendText("Error")

            End If

        Catch ex As Exception
            ' An exception part way through the loop leaves the records already printed in the
            ' box.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Reads four dynamic PLP counters for one flow. The flow ID is sent as two bytes and each
    ''' counter comes back as two bytes.
    ''' </summary>
    Private Sub ButtonGet_FLO_PLP_DYN_Params_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_FLO_PLP_DYN_Params.Click
        Try
            '----------- Query the unit -----------------
            RichTextBoxResults.Clear()

            ' The flow ID is turned into hex by Dec2Hex with width 2 and then passed through
            ' ByteSwap. ByteSwap is the same helper used on the reply counters, so the request and
            ' the reply share one byte order. Non-numeric text is sent as 0 because of Val.
            Call CommQC("MediaFlo_Get_FLO_PLP_DYN_Params", AnsQC, ByteSwap(Dec2Hex(Val(TextBoxGet_FLO_PLP_DYN_ParamsFlowID.Text), 2)), HexOut, True)

            If AnsQC = True Then
                ' Each counter is 4 hex characters, or 2 bytes, read at fixed offsets 1, 5, 9 and
                ' 13 without trimming HexOut. Each value is therefore at most 65535.
                RichTextBoxResults.AppendText("Total Good PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 1, 4)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                RichTextBoxResults.AppendText("Total Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 5, 4)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                RichTextBoxResults.AppendText("PER SF Good PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 9, 4)), False))
                RichTextBoxResults.AppendText(vbNewLine)
                ' The last value gets no trailing newline, unlike the other handlers, which end
                ' their output with one.
                RichTextBoxResults.AppendText("PER SF Erasure PLPs: " & Hex2Dec(ByteSwap(Mid$(HexOut, 13, 4)), False))
            Else
                RichTextBoxResults.AppendText("Error")

            End If

        Catch ex As Exception
            ' Exceptions from the conversion helpers or from CommQC end up here, in the same way
            ' as in the other handlers.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
