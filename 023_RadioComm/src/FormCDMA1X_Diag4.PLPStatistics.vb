' Three button handlers send MediaFLO statistics commands to the device through CommQC and print
' the decoded reply into RichTextBoxResults. Each handler clears the results box and stops unless
' a system is selected in its combo box. It then sends a command name with an argument built from
' the first two characters of that selection; the two MLC commands put the MLC ID in hex in front
' of it. When AnsQC comes back True, the handler cuts the hex string left in HexOut into
' fixed-width fields, and multi-byte fields pass through ByteSwap before Hex2Dec turns them into
' decimal. AnsQC and HexOut are not declared in these handlers, so their values only belong to the
' command sent just before they are read.
Imports System.Math

Partial Public Class FormCDMA1X_Diag4
    Inherits System.Windows.Forms.Form

#Region "MediaFLO Stats"

#Region "Get OIS PLPs Stats"

    ''' <summary>
    ''' Reads the OIS PLP counters as four back-to-back fields of 8 hex characters (4 bytes) each.
    ''' The reply is consumed from the front by trimming HexOut after each field, which is why every
    ''' read uses Mid(HexOut, 1, 8).
    ''' </summary>
    Private Sub ButtonGet_OIS_PLPs_Stats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_OIS_PLPs_Stats.Click
        Try

            RichTextBoxResults.Clear()

            ' -1 means no item is selected, so the handler stops before any command is sent and
            ' leaves the results box empty.
            If ComboBoxGet_OIS_PLPs_Stats.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The argument is the first two characters of the selected item, so an entry starting
            ' "01" sends "01". The call fills AnsQC and HexOut, and HexOut is then read as hex
            ' text with two characters per byte.
            CommQC("MediaFlo_Get_OIS_PLPs_Stats", AnsQC, Mid(ComboBoxGet_OIS_PLPs_Stats.Text, 1, 2), HexOut, True)
            If AnsQC = True Then
                'Last Good PLPs
                RichTextBoxResults.AppendText("Last Good PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                ' Mid from position 9 drops the eight characters just shown, so the next field
                ' again starts at position 1. Without this trim the next label would repeat the
                ' previous value.
                HexOut = Mid(HexOut, 9)

                'Last Erasure PLPs
                RichTextBoxResults.AppendText("Last Erasure PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Total Good PLPs
                RichTextBoxResults.AppendText("Total Good PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Total Erasure PLPs
                RichTextBoxResults.AppendText("Total Erasure PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                ' The last field is not trimmed because nothing is read after it.
                RichTextBoxResults.AppendText(vbCrLf)


            Else
                ' A failed command prints only this word, while exceptions go to ErrorHandler
                ' below.
                RichTextBoxResults.AppendText("Error")

            End If
        Catch ex As Exception
            ' Any exception raised while sending or parsing is passed to ErrorHandler and never
            ' reaches the form.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "MLC Dynamic Params"

    ''' <summary>
    ''' Shows the dynamic parameters of one MLC. Unlike the PLP handlers, it reads each field at a
    ''' fixed position in HexOut without trimming, covering 36 hex characters (18 bytes) in all.
    ''' </summary>
    Private Sub ButtonMLC_Dynamic_Params_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMLC_Dynamic_Params.Click
        Try

            RichTextBoxResults.Clear()

            If ComboBoxMLC_Dynamic_ParamsSystem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Copies the MLC ID typed here into the ID boxes of the other MLC panels, so their
            ' buttons then target the same MLC.
            TextBoxReset_PLP_StatsMLC_ID.Text = TextBoxMLC_Dynamic_ParamsMLC_ID.Text
            TextBoxReset_MLC_PLP_StatsMLC_ID.Text = TextBoxMLC_Dynamic_ParamsMLC_ID.Text
            TextBoxGet_MLC_PLPMLC_ID.Text = TextBoxMLC_Dynamic_ParamsMLC_ID.Text
            TextBoxGet_MLC_InfoMLC_ID.Text = TextBoxMLC_Dynamic_ParamsMLC_ID.Text

            ' The argument is the MLC ID followed by the system code. Val turns the ID text into a
            ' number, and text that does not start with a number gives 0. Dec2Hex renders that
            ' number in hex, and the first two characters of the system selection are appended.
            CommQC("MediaFlo_MLC_Dynamic_Params", AnsQC, Dec2Hex(Val(TextBoxMLC_Dynamic_ParamsMLC_ID.Text), 1) & Mid(ComboBoxMLC_Dynamic_ParamsSystem.Text, 1, 2), HexOut, True)
            If AnsQC = True Then
                'MLC ID
                RichTextBoxResults.AppendText("MLC_ID: " & Mid(HexOut, 1, 2))
                RichTextBoxResults.AppendText(vbCrLf)

                'Base FFT Address 
                RichTextBoxResults.AppendText("Base FFT Address: " & ByteSwap(Mid(HexOut, 3, 8)))
                RichTextBoxResults.AppendText(vbCrLf)

                'Symbol Offset 
                RichTextBoxResults.AppendText("Symbol Offset: " & ByteSwap(Mid(HexOut, 11, 4)))
                RichTextBoxResults.AppendText(vbCrLf)

                'Start Slot Offset 
                RichTextBoxResults.AppendText("Start Slot Offset: " & Mid(HexOut, 15, 2))
                RichTextBoxResults.AppendText(vbCrLf)

                'Min Slot
                RichTextBoxResults.AppendText("Min Slot: " & Hex2Dec(Mid(HexOut, 17, 2), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Max Slot
                RichTextBoxResults.AppendText("Max Slot: " & Hex2Dec(Mid(HexOut, 19, 2), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Num Slots
                RichTextBoxResults.AppendText("Num Slots: " & Hex2Dec(ByteSwap(Mid(HexOut, 21, 4)), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Num CBS
                RichTextBoxResults.AppendText("Num CBS: " & Hex2Dec(Mid(HexOut, 25, 2), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Trans Mode
                Select Case Mid(HexOut, 27, 2)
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
                RichTextBoxResults.AppendText(vbCrLf)

                'Outer Code
                Select Case Mid(HexOut, 29, 2)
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
                RichTextBoxResults.AppendText(vbCrLf)

                'Stream 1 Bound
                Select Case Mid(HexOut, 31, 2)
                    Case "00"
                        RichTextBoxResults.AppendText("Stream 1 Bound: FALSE")
                    Case "01"
                        RichTextBoxResults.AppendText("Stream 1 Bound: TRUE")
                    Case Else
                        RichTextBoxResults.AppendText("Stream 1 Bound: ????")
                End Select
                RichTextBoxResults.AppendText(vbCrLf)

                'Stream 2 Bound
                Select Case Mid(HexOut, 33, 2)
                    Case "00"
                        RichTextBoxResults.AppendText("Stream 2 Bound: FALSE")
                    Case "01"
                        RichTextBoxResults.AppendText("Stream 2 Bound: TRUE")
                    Case Else
                        RichTextBoxResults.AppendText("Stream 2 Bound: ????")
                End Select
                RichTextBoxResults.AppendText(vbCrLf)

                'Keeper FFT Frame Count 
                RichTextBoxResults.AppendText("Keeper FFT Frame Count: " & Hex2Dec(Mid(HexOut, 35, 2), False))

            Else
                RichTextBoxResults.AppendText("Error")

            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

#End Region

#Region "MLC Stats"

#Region "Get MLC PLP"

    ''' <summary>
    ''' Shows pre-RS and post-RS PLP counts for the base and enhancement layers of one MLC, with a
    ''' PER after each good/erasure pair, and then eight CBS counters. All 16 fields are 8 hex
    ''' characters wide and are consumed by trimming HexOut, 128 characters in all.
    ''' </summary>
    Private Sub ButtonGet_MLC_PLP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet_MLC_PLP.Click
        Try
            ' These hold only the current good/erasure pair. Both are overwritten before each PER,
            ' so every PER uses the two counts printed just above it.
            Dim GoodCBS As Integer
            Dim ErasureCBs As Integer

            RichTextBoxResults.Clear()

            If ComboBoxGet_MLC_PLPSystem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for System", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Copies this panel's MLC ID into the other MLC panels, as the dynamic-parameters
            ' handler does.
            TextBoxReset_PLP_StatsMLC_ID.Text = TextBoxGet_MLC_PLPMLC_ID.Text
            TextBoxReset_MLC_PLP_StatsMLC_ID.Text = TextBoxGet_MLC_PLPMLC_ID.Text
            TextBoxMLC_Dynamic_ParamsMLC_ID.Text = TextBoxGet_MLC_PLPMLC_ID.Text
            TextBoxGet_MLC_InfoMLC_ID.Text = TextBoxGet_MLC_PLPMLC_ID.Text

            ' The argument is built as in the dynamic-parameters handler: the MLC ID from Val and
            ' Dec2Hex, then the first two characters of the system selection.
            CommQC("MediaFlo_Get_MLC_PLP", AnsQC, Dec2Hex(Val(TextBoxGet_MLC_PLPMLC_ID.Text), 1) & Mid(ComboBoxGet_MLC_PLPSystem.Text, 1, 2), HexOut, True)
            If AnsQC = True Then
                '***BaseBand***

                'Base Pre  Num Good PLPs 
                GoodCBS = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Base Pre RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Base Pre  Num Erasure PLPs 
                ErasureCBs = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Base Pre RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Base Pre PER 
                RichTextBoxResults.AppendText("Base Pre RS PER: " & ErasureCBs / (GoodCBS + ErasureCBs))
                RichTextBoxResults.AppendText(vbCrLf)
                ' The erasure field is trimmed only after the PER line, which needs ErasureCBs
                ' already read. Leaving out this trim would shift every later field by one
                ' position.
                HexOut = Mid(HexOut, 9)

                'Base Post Num Good PLPs 
                GoodCBS = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Base Post RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Base Post Num Erasure PLPs 
                ErasureCBs = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Base Post RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Base Post Erasure PER 
                RichTextBoxResults.AppendText("Base Post RS PER: " & ErasureCBs / (GoodCBS + ErasureCBs))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                '***Enhance***

                'Enahnce Pre  Num Good PLPs 
                GoodCBS = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Enahnce Pre RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Enhance Pre Num Erasure PLPs 
                ErasureCBs = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Enhance Pre RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Enhance Pre PER 
                RichTextBoxResults.AppendText("Enhance Pre RS PER: " & ErasureCBs / (GoodCBS + ErasureCBs))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Enahnce Post Num Good PLPs 
                GoodCBS = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Enahnce Post RS Num Good PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Enhance Post Num Erasure PLPs 
                ErasureCBs = Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)
                RichTextBoxResults.AppendText("Enhance Post RS Num Erasure PLPs: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)

                'Enhance Post Erasure PER 
                RichTextBoxResults.AppendText("Enhance Post RS PER: " & ErasureCBs / (GoodCBS + ErasureCBs))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Base Pre RS Num Good CBS 
                RichTextBoxResults.AppendText("Base Pre RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Base Pre RS Num Erasure CBS
                RichTextBoxResults.AppendText("Base Pre RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Base Post RS Num Good CBS
                RichTextBoxResults.AppendText("Base Post RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Base Post RS Num Erasure CBS
                RichTextBoxResults.AppendText("Base Post RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Enhance Pre RS Num Good CBS
                RichTextBoxResults.AppendText("Enhance Pre RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Enhance Pre RS Num Erasure CBS
                RichTextBoxResults.AppendText("Enhance Pre RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Enhance Post RS Num Good CBS
                RichTextBoxResults.AppendText("Enhance Post RS Num Good CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))
                RichTextBoxResults.AppendText(vbCrLf)
                HexOut = Mid(HexOut, 9)

                'Enhance Post RS Num Erasure CBS
                RichTextBoxResults.AppendText("Enhance Post RS Num Erasure CBS: " & Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False))

            Else
                ' A command that did not succeed prints only this word.
                RichTextBoxResults.AppendText("Error")

            End If
        Catch ex As Exception
            ' Exceptions from the command or from decoding the fields are passed to ErrorHandler
            ' and never reach the form.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#End Region

#End Region

End Class
