' Polls a buffer of captured hex text on each Timer2 tick and turns each complete frame into rows
' of a statistics table. The text is converted with Convert_From_Escape, and frames are found by
' the 16-character marker "1000140514059211". Fixed 8-character fields at fixed offsets are
' decoded into a sequence number, 41 per-row counts, 15 error counts each shared by a group of
' rows, and 221 bin values. These fill DataGridTCStats rows 0 to 40, a totals row 41 and a
' sequence row 42, and can set a pass/fail confidence label. The timer is turned off while this
' runs and turned back on at the NoMoreData label.
#Region "Imports"

Imports System
Imports System.Math
Imports Microsoft.Win32
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums

#End Region

Partial Public Class FormCDMA1X_FTM6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in passes over ModuleGlobalVariables.HexOut. It locates a marker, checks that enough
    ''' text follows it, and decodes one frame at fixed offsets. Unless a pending reset is still
    ''' being waited out, it writes the frame into DataGridTCStats. It then drops the consumed text
    ''' and looks for another marker. Only the last frame in the buffer is left visible, because
    ''' each decoded frame overwrites the same table cells. The method relies on class-level state
    ''' outside this file: SequenceNumber, ResetStats, StatsResetatSeqNumber and DataRateUsed.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Stops further ticks while one buffer is parsed, so a slow pass cannot be entered again
        ' by the next tick; every path ends at NoMoreData, where the timer is turned back on.
        Timer2.Enabled = False
        ' Receives the output of Convert_From_Escape, which then replaces HexOut as the text that
        ' is searched and decoded.
        Dim FormSource As String = ""
        Dim PosChar As Integer
        ' Used both as a loop counter and as an array and grid index; its values are whole
        ' numbers, so indexing with it reaches exact elements.
        Dim LoopIndex As Double

        ' These five values are used only by the confidence check near the end, and only when
        ' chkNotifyAtConfidence is ticked.
        Dim Max_PER_Needed As Double
        Dim P_of_Success As Double
        Dim Max_PER_Satisfied As Double
        Dim N As Integer
        Dim LookupItem As Integer

        ' Row counts are decoded from the frame header in row order, one 8-character field each,
        ' and are shown in column 1 of the matching table row.
        Dim Row0_Ct As Integer
        Dim Row1_Ct As Integer
        Dim Row2_Ct As Integer
        Dim Row3_Ct As Integer
        ' Each RowsXtoY_Err_Ct is a single error count shared by every row in its group. Each
        ' nonzero row of the group repeats it in columns 2 to 4.
        Dim Rows0to3_Err_Ct As Integer
        Dim Row4_Ct As Integer
        Dim Row5_Ct As Integer
        Dim Row6_Ct As Integer
        Dim Row7_Ct As Integer
        Dim Rows4to7_Err_Ct As Integer
        Dim Row8_Ct As Integer
        Dim Row9_Ct As Integer
        Dim Row10_Ct As Integer
        Dim Row11_Ct As Integer
        Dim Rows8to11_Err_Ct As Integer
        Dim Row12_Ct As Integer
        Dim Row13_Ct As Integer
        Dim Row14_Ct As Integer
        Dim Row15_Ct As Integer
        Dim Rows12to15_Err_Ct As Integer
        Dim Row16_Ct As Integer
        Dim Row17_Ct As Integer
        Dim Row18_Ct As Integer
        Dim Row19_Ct As Integer
        Dim Rows16to19_Err_Ct As Integer
        Dim Row20_Ct As Integer
        Dim Row21_Ct As Integer
        Dim Row22_Ct As Integer
        Dim Rows20to22_Err_Ct As Integer
        Dim Row23_Ct As Integer
        Dim Row24_Ct As Integer
        Dim Row25_Ct As Integer
        Dim Row26_Ct As Integer
        Dim Rows23to26_Err_Ct As Integer
        Dim Row27_Ct As Integer
        Dim Row28_Ct As Integer
        Dim Row29_Ct As Integer
        Dim Rows27to29_Err_Ct As Integer
        Dim Row30_Ct As Integer
        Dim Row31_Ct As Integer
        Dim Rows30to31_Err_Ct As Integer
        Dim Row32_Ct As Integer
        Dim Row33_Ct As Integer
        Dim Row34_Ct As Integer
        Dim Rows32to34_Err_Ct As Integer
        Dim Row35_Ct As Integer
        ' Rows 35, 38, 39 and 40 each have their own error count rather than a shared group count.
        Dim Row35_Err_Ct As Integer
        Dim Row36_Ct As Integer
        Dim Row37_Ct As Integer
        Dim Rows36to37_Err_Ct As Integer
        Dim Row38_Ct As Integer
        Dim Row38_Err_Ct As Integer
        Dim Row39_Ct As Integer
        Dim Row39_Err_Ct As Integer
        Dim Row40_Ct As Integer
        Dim Row40_Err_Ct As Integer

        Try
            ' Each array's upper bound matches the number of bin fields read for that row: 16 for
            ' rows 0-7, 8 for rows 8-11, 4 for rows 12-15 and 20-22, and 2 for the other rows that
            ' use bins.
            Dim Row0_Bins(15) As Integer
            Dim Row1_Bins(15) As Integer
            Dim Row2_Bins(15) As Integer
            Dim Row3_Bins(15) As Integer
            Dim Row4_Bins(15) As Integer
            Dim Row5_Bins(15) As Integer
            Dim Row6_Bins(15) As Integer
            Dim Row7_Bins(15) As Integer
            Dim Row8_Bins(7) As Integer
            Dim Row9_Bins(7) As Integer
            Dim Row10_Bins(7) As Integer
            Dim Row11_Bins(7) As Integer
            Dim Row12_Bins(3) As Integer
            Dim Row13_Bins(3) As Integer
            Dim Row14_Bins(3) As Integer
            Dim Row15_Bins(3) As Integer
            Dim Row16_Bins(1) As Integer
            Dim Row17_Bins(1) As Integer
            Dim Row18_Bins(1) As Integer
            Dim Row19_Bins(1) As Integer
            Dim Row20_Bins(3) As Integer
            Dim Row21_Bins(3) As Integer
            Dim Row22_Bins(3) As Integer
            ' Rows 23-26, 32-34, 36-38 and 40 carry one extra value instead of bins, held in a
            ' one-element array and shown in column 5.
            Dim Row23_Extra(0) As Integer
            Dim Row24_Extra(0) As Integer
            Dim Row25_Extra(0) As Integer
            Dim Row26_Extra(0) As Integer
            Dim Row27_Bins(1) As Integer
            Dim Row28_Bins(1) As Integer
            Dim Row29_Bins(1) As Integer
            Dim Row30_Bins(1) As Integer
            Dim Row31_Bins(1) As Integer
            Dim Row32_Extra(0) As Integer
            Dim Row33_Extra(0) As Integer
            Dim Row34_Extra(0) As Integer
            Dim Row35_Bins(1) As Integer
            Dim Row36_Extra(0) As Integer
            Dim Row37_Extra(0) As Integer
            Dim Row38_Extra(0) As Integer
            Dim Row39_Bins(1) As Integer
            Dim Row40_Extra(0) As Integer

            ' The result of ClearGlobalTempBuffer is kept in AnsGeneral, and only then is
            ' GetGlobalTempBuffer read into HexOut. This replaces whatever text HexOut held from
            ' an earlier tick.
            ModuleGlobalVariables.AnsGeneral = ModuleGlobalVariables.CommQCPtr.ClearGlobalTempBuffer
            ModuleGlobalVariables.HexOut = CommQCPtr.GetGlobalTempBuffer
            ' An empty read skips all parsing. The jump to NoMoreData still turns the timer back
            ' on, so polling continues.
            If ModuleGlobalVariables.HexOut <> "" Then
                ' When raw display is on, each tick's text is appended before escape conversion.
                ' After the first block, a blank line separates the blocks.
                If chkShowRawData.Checked = True Then
                    If txtRawEVDOData.Text = "" Then
                        txtRawEVDOData.AppendText(ModuleGlobalVariables.HexOut)
                    Else
                        txtRawEVDOData.AppendText(vbCrLf & vbCrLf & ModuleGlobalVariables.HexOut)
                    End If
                End If
                ' Parsing works on the converted text from here on, so every offset below counts
                ' characters of FormSource, not of the raw text shown in txtRawEVDOData.
                CommQCPtr.Convert_From_Escape(ModuleGlobalVariables.HexOut, FormSource)
                ModuleGlobalVariables.HexOut = FormSource
            Else
                GoTo NoMoreData
            End If
' Re-entered after a short frame is discarded and after each decoded frame, so one tick can work
' through several frames in the same buffer.
FindBegFrameAgain:
            ' InStr is 1-based and returns 0 when the marker is absent. In that case nothing in
            ' HexOut can be decoded and the tick ends.
            PosChar = InStr(1, ModuleGlobalVariables.HexOut, "1000140514059211")
            If PosChar = 0 Then
                GoTo NoMoreData
            End If
            ' Starting the second search at PosChar + 3 skips the marker just found, so the result
            ' is the position of the next marker, or 0 if there is none.
            If InStr(PosChar + 3, ModuleGlobalVariables.HexOut, "1000140514059211") = 0 Then
                ' With no later marker, the whole remaining text must be at least 2239 characters
                ' long before a decode is tried. Shorter text is left for the length check below
                ' to reject.
                If Len(ModuleGlobalVariables.HexOut) < 2239 Then
                    GoTo NoMoreData
                End If
            ElseIf InStr(PosChar + 3, ModuleGlobalVariables.HexOut, "1000140514059211") - PosChar + 1 < 2258 Then
                ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, InStr(PosChar + 3, ModuleGlobalVariables.HexOut, "1000140514059211"))
                GoTo FindBegFrameAgain
            End If
            ' Mid starting at PosChar + 16 keeps the marker's last character as position 1.
            ' Position k of the new text therefore equals original position PosChar + 15 + k, and
            ' field offsets below count from there.
            ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, PosChar + 16)
            ' The last field read, Row40_Extra at 2233, ends at character 2240, so any shorter
            ' text could not supply every field and the tick ends.
            If Len(ModuleGlobalVariables.HexOut) < 2240 Then
                GoTo NoMoreData
            End If

            ' Every field is 8 hex characters, or 4 bytes, passed through Conversions.ByteSwap and
            ' then Conversions.Hex2Dec. Characters 2 to 16 of the text are never read.
            SequenceNumber = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 17, 8)), False)
            ' Header fields follow one another in steps of 8 from 17 through 465, giving 57
            ' fields. The sequence number comes first, and each group's rows are followed by that
            ' group's error count.
            Row0_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 25, 8)), False)
            Row1_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 33, 8)), False)
            Row2_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 41, 8)), False)
            Row3_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 49, 8)), False)
            ' The error count for rows 0 to 3 comes after their four counts. It is reused in
            ' columns 2 to 4 of each of those rows that has a nonzero count.
            Rows0to3_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 57, 8)), False)
            Row4_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 65, 8)), False)
            Row5_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 73, 8)), False)
            Row6_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 81, 8)), False)
            Row7_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 89, 8)), False)
            Rows4to7_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 97, 8)), False)
            Row8_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 105, 8)), False)
            Row9_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 113, 8)), False)
            Row10_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 121, 8)), False)
            Row11_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 129, 8)), False)
            Rows8to11_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 137, 8)), False)
            Row12_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 145, 8)), False)
            Row13_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 153, 8)), False)
            Row14_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 161, 8)), False)
            Row15_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 169, 8)), False)
            Rows12to15_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 177, 8)), False)
            Row16_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 185, 8)), False)
            Row17_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 193, 8)), False)
            Row18_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 201, 8)), False)
            Row19_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 209, 8)), False)
            Rows16to19_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 217, 8)), False)
            Row20_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 225, 8)), False)
            Row21_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 233, 8)), False)
            Row22_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 241, 8)), False)
            ' The group for rows 20 to 22 has three rows, so its error count sits after three
            ' counts, not four.
            Rows20to22_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 249, 8)), False)
            Row23_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 257, 8)), False)
            Row24_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 265, 8)), False)
            Row25_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 273, 8)), False)
            Row26_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 281, 8)), False)
            Rows23to26_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 289, 8)), False)
            Row27_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 297, 8)), False)
            Row28_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 305, 8)), False)
            Row29_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 313, 8)), False)
            Rows27to29_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 321, 8)), False)
            Row30_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 329, 8)), False)
            Row31_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 337, 8)), False)
            Rows30to31_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 345, 8)), False)
            Row32_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 353, 8)), False)
            Row33_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 361, 8)), False)
            Row34_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 369, 8)), False)
            Rows32to34_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 377, 8)), False)
            ' From row 35 onward, several rows are followed by their own error field rather than
            ' sharing a group count.
            Row35_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 385, 8)), False)
            Row35_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 393, 8)), False)
            Row36_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 401, 8)), False)
            Row37_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 409, 8)), False)
            Rows36to37_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 417, 8)), False)
            Row38_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 425, 8)), False)
            Row38_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 433, 8)), False)
            Row39_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 441, 8)), False)
            Row39_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 449, 8)), False)
            Row40_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 457, 8)), False)
            Row40_Err_Ct = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 465, 8)), False)

            ' Bin fields begin at 473, right after the 57 header fields. Each 16-bin row takes 128
            ' characters, so row 1 starts at 473 + 128 = 601, and row 7 ends just before 1497.
            For LoopIndex = 0 To 15
                Row0_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 473 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 15
                Row1_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 601 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 15
                Row2_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 729 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 15
                Row3_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 857 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 15
                Row4_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 985 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 15
                Row5_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1113 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 15
                Row6_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1241 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 15
                Row7_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1369 + LoopIndex * 8, 8)), False)
            Next
            ' Rows 8 to 11 each hold 8 bins, or 64 characters: 1497, 1561, 1625 and 1689.
            For LoopIndex = 0 To 7
                Row8_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1497 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 7
                Row9_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1561 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 7
                Row10_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1625 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 7
                Row11_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1689 + LoopIndex * 8, 8)), False)
            Next
            ' Rows 12 to 15 each hold 4 bins, or 32 characters, starting at 1753 and ending before
            ' 1881.
            For LoopIndex = 0 To 3
                Row12_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1753 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 3
                Row13_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1785 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 3
                Row14_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1817 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 3
                Row15_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1849 + LoopIndex * 8, 8)), False)
            Next
            ' Rows 16 to 19 each hold 2 bins, or 16 characters, starting at 1881 and ending before
            ' 1945.
            For LoopIndex = 0 To 1
                Row16_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1881 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 1
                Row17_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1897 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 1
                Row18_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1913 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 1
                Row19_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1929 + LoopIndex * 8, 8)), False)
            Next
            ' Rows 20 to 22 each hold 4 bins again, starting at 1945 and ending before 2041.
            For LoopIndex = 0 To 3
                Row20_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1945 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 3
                Row21_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 1977 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 3
                Row22_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2009 + LoopIndex * 8, 8)), False)
            Next
            ' Rows 23 to 26 each contribute one value, in consecutive 8-character fields from 2041
            ' to 2072.
            Row23_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2041, 8)), False)
            Row24_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2049, 8)), False)
            Row25_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2057, 8)), False)
            Row26_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2065, 8)), False)
            ' Rows 27 to 31 each hold 2 bins, 16 characters apiece, from 2073 to 2152.
            For LoopIndex = 0 To 1
                Row27_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2073 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 1
                Row28_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2089 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 1
                Row29_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2105 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 1
                Row30_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2121 + LoopIndex * 8, 8)), False)
            Next
            For LoopIndex = 0 To 1
                Row31_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2137 + LoopIndex * 8, 8)), False)
            Next
            ' Rows 32 to 34 each contribute one value, from 2153 to 2176.
            Row32_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2153, 8)), False)
            Row33_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2161, 8)), False)
            Row34_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2169, 8)), False)
            ' Row 35 holds 2 bins, from 2177 to 2192.
            For LoopIndex = 0 To 1
                Row35_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2177 + LoopIndex * 8, 8)), False)
            Next
            ' Rows 36 to 38 each contribute one value, from 2193 to 2216.
            Row36_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2193, 8)), False)
            Row37_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2201, 8)), False)
            Row38_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2209, 8)), False)
            ' Row 39 holds 2 bins, from 2217 to 2232.
            For LoopIndex = 0 To 1
                Row39_Bins(LoopIndex) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2217 + LoopIndex * 8, 8)), False)
            Next
            ' This is the last field of the frame. It ends at character 2240, which is the minimum
            ' length checked earlier.
            Row40_Extra(0) = Conversions.Hex2Dec(Conversions.ByteSwap(Mid(ModuleGlobalVariables.HexOut, 2233, 8)), False)

            ' While a reset is pending, frames are decoded but not displayed. Display resumes only
            ' when a frame arrives whose sequence number is below StatsResetatSeqNumber. That
            ' frame clears ResetStats and is shown.
            If ResetStats = True Then
                If SequenceNumber < StatsResetatSeqNumber Then
                    ResetStats = False
                Else
                    ' Frames at or above the stored sequence number skip the whole table update
                    ' and the confidence check, but are still consumed from HexOut.
                    GoTo DoneWithStatsReset
                End If
            End If

            ' Each row follows the same pattern. Column 1 is the row count, column 2 the error
            ' count, column 3 count plus errors, and column 4 the error percentage. Bins or the
            ' extra value go in column 5 onward.
            DataGridTCStats(0, 1) = Row0_Ct
            ' A zero count zeroes columns 2 to 4 instead of computing a percentage. That row also
            ' leaves DataRateUsed unchanged.
            If Row0_Ct = 0 Then
                DataGridTCStats(0, 2) = 0
                DataGridTCStats(0, 3) = 0
                DataGridTCStats(0, 4) = 0
            Else
                DataGridTCStats(0, 2) = Rows0to3_Err_Ct
                DataGridTCStats(0, 3) = Row0_Ct + Rows0to3_Err_Ct
                ' For example, Row0_Ct = 95 and Rows0to3_Err_Ct = 5 give column 3 = 100 and column
                ' 4 = 5 / 100 * 100 = 5. The "/" operator divides as floating point.
                DataGridTCStats(0, 4) = Rows0to3_Err_Ct / (Row0_Ct + Rows0to3_Err_Ct) * 100
                ' Rows are processed in order 0 to 40, so DataRateUsed ends as the highest row
                ' with a nonzero count. If every count is zero, it keeps its value from before
                ' this frame.
                DataRateUsed = 0
            End If
            ' Column 5 holds bin 0, so column c holds bin c - 5. Sixteen bins fill columns 5 to
            ' 20.
            For LoopIndex = 5 To 20
                DataGridTCStats(0, LoopIndex) = Row0_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(1, 1) = Row1_Ct
            If Row1_Ct = 0 Then
                DataGridTCStats(1, 2) = 0
                DataGridTCStats(1, 3) = 0
                DataGridTCStats(1, 4) = 0
            Else
                DataGridTCStats(1, 2) = Rows0to3_Err_Ct
                DataGridTCStats(1, 3) = Row1_Ct + Rows0to3_Err_Ct
                DataGridTCStats(1, 4) = Rows0to3_Err_Ct / (Row1_Ct + Rows0to3_Err_Ct) * 100
                DataRateUsed = 1
            End If
            For LoopIndex = 5 To 20
                DataGridTCStats(1, LoopIndex) = Row1_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(2, 1) = Row2_Ct
            If Row2_Ct = 0 Then
                DataGridTCStats(2, 2) = 0
                DataGridTCStats(2, 3) = 0
                DataGridTCStats(2, 4) = 0
            Else
                DataGridTCStats(2, 2) = Rows0to3_Err_Ct
                DataGridTCStats(2, 3) = Row2_Ct + Rows0to3_Err_Ct
                DataGridTCStats(2, 4) = Rows0to3_Err_Ct / (Row2_Ct + Rows0to3_Err_Ct) * 100
                DataRateUsed = 2
            End If
            For LoopIndex = 5 To 20
                DataGridTCStats(2, LoopIndex) = Row2_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(3, 1) = Row3_Ct
            If Row3_Ct = 0 Then
                DataGridTCStats(3, 2) = 0
                DataGridTCStats(3, 3) = 0
                DataGridTCStats(3, 4) = 0
            Else
                DataGridTCStats(3, 2) = Rows0to3_Err_Ct
                DataGridTCStats(3, 3) = Row3_Ct + Rows0to3_Err_Ct
                DataGridTCStats(3, 4) = Rows0to3_Err_Ct / (Row3_Ct + Rows0to3_Err_Ct) * 100
                DataRateUsed = 3
            End If
            For LoopIndex = 5 To 20
                DataGridTCStats(3, LoopIndex) = Row3_Bins(LoopIndex - 5)
            Next

            ' Rows 4 to 7 repeat the same pattern, using their shared Rows4to7_Err_Ct.
            DataGridTCStats(4, 1) = Row4_Ct
            If Row4_Ct = 0 Then
                DataGridTCStats(4, 2) = 0
                DataGridTCStats(4, 3) = 0
                DataGridTCStats(4, 4) = 0
            Else
                DataGridTCStats(4, 2) = Rows4to7_Err_Ct
                DataGridTCStats(4, 3) = Row4_Ct + Rows4to7_Err_Ct
                DataGridTCStats(4, 4) = Rows4to7_Err_Ct / (Row4_Ct + Rows4to7_Err_Ct) * 100
                DataRateUsed = 4
            End If
            For LoopIndex = 5 To 20
                DataGridTCStats(4, LoopIndex) = Row4_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(5, 1) = Row5_Ct
            If Row5_Ct = 0 Then
                DataGridTCStats(5, 2) = 0
                DataGridTCStats(5, 3) = 0
                DataGridTCStats(5, 4) = 0
            Else
                DataGridTCStats(5, 2) = Rows4to7_Err_Ct
                DataGridTCStats(5, 3) = Row5_Ct + Rows4to7_Err_Ct
                DataGridTCStats(5, 4) = Rows4to7_Err_Ct / (Row5_Ct + Rows4to7_Err_Ct) * 100
                DataRateUsed = 5
            End If
            For LoopIndex = 5 To 20
                DataGridTCStats(5, LoopIndex) = Row5_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(6, 1) = Row6_Ct
            If Row6_Ct = 0 Then
                DataGridTCStats(6, 2) = 0
                DataGridTCStats(6, 3) = 0
                DataGridTCStats(6, 4) = 0
            Else
                DataGridTCStats(6, 2) = Rows4to7_Err_Ct
                DataGridTCStats(6, 3) = Row6_Ct + Rows4to7_Err_Ct
                DataGridTCStats(6, 4) = Rows4to7_Err_Ct / (Row6_Ct + Rows4to7_Err_Ct) * 100
                DataRateUsed = 6
            End If
            For LoopIndex = 5 To 20
                DataGridTCStats(6, LoopIndex) = Row6_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(7, 1) = Row7_Ct
            If Row7_Ct = 0 Then
                DataGridTCStats(7, 2) = 0
                DataGridTCStats(7, 3) = 0
                DataGridTCStats(7, 4) = 0
            Else
                DataGridTCStats(7, 2) = Rows4to7_Err_Ct
                DataGridTCStats(7, 3) = Row7_Ct + Rows4to7_Err_Ct
                DataGridTCStats(7, 4) = Rows4to7_Err_Ct / (Row7_Ct + Rows4to7_Err_Ct) * 100
                DataRateUsed = 7
            End If
            For LoopIndex = 5 To 20
                DataGridTCStats(7, LoopIndex) = Row7_Bins(LoopIndex - 5)
            Next

            ' Rows 8 to 11 have 8 bins, so only columns 5 to 12 are written. Columns 13 to 20 of
            ' these rows are never set here.
            DataGridTCStats(8, 1) = Row8_Ct
            If Row8_Ct = 0 Then
                DataGridTCStats(8, 2) = 0
                DataGridTCStats(8, 3) = 0
                DataGridTCStats(8, 4) = 0
            Else
                DataGridTCStats(8, 2) = Rows8to11_Err_Ct
                DataGridTCStats(8, 3) = Row8_Ct + Rows8to11_Err_Ct
                DataGridTCStats(8, 4) = Rows8to11_Err_Ct / (Row8_Ct + Rows8to11_Err_Ct) * 100
                DataRateUsed = 8
            End If
            For LoopIndex = 5 To 12
                DataGridTCStats(8, LoopIndex) = Row8_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(9, 1) = Row9_Ct
            If Row9_Ct = 0 Then
                DataGridTCStats(9, 2) = 0
                DataGridTCStats(9, 3) = 0
                DataGridTCStats(9, 4) = 0
            Else
                DataGridTCStats(9, 2) = Rows8to11_Err_Ct
                DataGridTCStats(9, 3) = Row9_Ct + Rows8to11_Err_Ct
                DataGridTCStats(9, 4) = Rows8to11_Err_Ct / (Row9_Ct + Rows8to11_Err_Ct) * 100
                DataRateUsed = 9
            End If
            For LoopIndex = 5 To 12
                DataGridTCStats(9, LoopIndex) = Row9_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(10, 1) = Row10_Ct
            If Row10_Ct = 0 Then
                DataGridTCStats(10, 2) = 0
                DataGridTCStats(10, 3) = 0
                DataGridTCStats(10, 4) = 0
            Else
                DataGridTCStats(10, 2) = Rows8to11_Err_Ct
                DataGridTCStats(10, 3) = Row10_Ct + Rows8to11_Err_Ct
                DataGridTCStats(10, 4) = Rows8to11_Err_Ct / (Row10_Ct + Rows8to11_Err_Ct) * 100
                DataRateUsed = 10
            End If
            For LoopIndex = 5 To 12
                DataGridTCStats(10, LoopIndex) = Row10_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(11, 1) = Row11_Ct
            If Row11_Ct = 0 Then
                DataGridTCStats(11, 2) = 0
                DataGridTCStats(11, 3) = 0
                DataGridTCStats(11, 4) = 0
            Else
                DataGridTCStats(11, 2) = Rows8to11_Err_Ct
                DataGridTCStats(11, 3) = Row11_Ct + Rows8to11_Err_Ct
                DataGridTCStats(11, 4) = Rows8to11_Err_Ct / (Row11_Ct + Rows8to11_Err_Ct) * 100
                DataRateUsed = 11
            End If
            For LoopIndex = 5 To 12
                DataGridTCStats(11, LoopIndex) = Row11_Bins(LoopIndex - 5)
            Next

            ' Rows 12 to 15 have 4 bins, written to columns 5 to 8.
            DataGridTCStats(12, 1) = Row12_Ct
            If Row12_Ct = 0 Then
                DataGridTCStats(12, 2) = 0
                DataGridTCStats(12, 3) = 0
                DataGridTCStats(12, 4) = 0
            Else
                DataGridTCStats(12, 2) = Rows12to15_Err_Ct
                DataGridTCStats(12, 3) = Row12_Ct + Rows12to15_Err_Ct
                DataGridTCStats(12, 4) = Rows12to15_Err_Ct / (Row12_Ct + Rows12to15_Err_Ct) * 100
                DataRateUsed = 12
            End If
            For LoopIndex = 5 To 8
                DataGridTCStats(12, LoopIndex) = Row12_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(13, 1) = Row13_Ct
            If Row13_Ct = 0 Then
                DataGridTCStats(13, 2) = 0
                DataGridTCStats(13, 3) = 0
                DataGridTCStats(13, 4) = 0
            Else
                DataGridTCStats(13, 2) = Rows12to15_Err_Ct
                DataGridTCStats(13, 3) = Row13_Ct + Rows12to15_Err_Ct
                DataGridTCStats(13, 4) = Rows12to15_Err_Ct / (Row13_Ct + Rows12to15_Err_Ct) * 100
                DataRateUsed = 13
            End If
            For LoopIndex = 5 To 8
                DataGridTCStats(13, LoopIndex) = Row13_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(14, 1) = Row14_Ct
            If Row14_Ct = 0 Then
                DataGridTCStats(14, 2) = 0
                DataGridTCStats(14, 3) = 0
                DataGridTCStats(14, 4) = 0
            Else
                DataGridTCStats(14, 2) = Rows12to15_Err_Ct
                DataGridTCStats(14, 3) = Row14_Ct + Rows12to15_Err_Ct
                DataGridTCStats(14, 4) = Rows12to15_Err_Ct / (Row14_Ct + Rows12to15_Err_Ct) * 100
                DataRateUsed = 14
            End If
            For LoopIndex = 5 To 8
                DataGridTCStats(14, LoopIndex) = Row14_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(15, 1) = Row15_Ct
            If Row15_Ct = 0 Then
                DataGridTCStats(15, 2) = 0
                DataGridTCStats(15, 3) = 0
                DataGridTCStats(15, 4) = 0
            Else
                DataGridTCStats(15, 2) = Rows12to15_Err_Ct
                DataGridTCStats(15, 3) = Row15_Ct + Rows12to15_Err_Ct
                DataGridTCStats(15, 4) = Rows12to15_Err_Ct / (Row15_Ct + Rows12to15_Err_Ct) * 100
                DataRateUsed = 15
            End If
            For LoopIndex = 5 To 8
                DataGridTCStats(15, LoopIndex) = Row15_Bins(LoopIndex - 5)
            Next

            ' Rows 16 to 19 have 2 bins, written to columns 5 and 6.
            DataGridTCStats(16, 1) = Row16_Ct
            If Row16_Ct = 0 Then
                DataGridTCStats(16, 2) = 0
                DataGridTCStats(16, 3) = 0
                DataGridTCStats(16, 4) = 0
            Else
                DataGridTCStats(16, 2) = Rows16to19_Err_Ct
                DataGridTCStats(16, 3) = Row16_Ct + Rows16to19_Err_Ct
                DataGridTCStats(16, 4) = Rows16to19_Err_Ct / (Row16_Ct + Rows16to19_Err_Ct) * 100
                DataRateUsed = 16
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(16, LoopIndex) = Row16_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(17, 1) = Row17_Ct
            If Row17_Ct = 0 Then
                DataGridTCStats(17, 2) = 0
                DataGridTCStats(17, 3) = 0
                DataGridTCStats(17, 4) = 0
            Else
                DataGridTCStats(17, 2) = Rows16to19_Err_Ct
                DataGridTCStats(17, 3) = Row17_Ct + Rows16to19_Err_Ct
                DataGridTCStats(17, 4) = Rows16to19_Err_Ct / (Row17_Ct + Rows16to19_Err_Ct) * 100
                DataRateUsed = 17
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(17, LoopIndex) = Row17_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(18, 1) = Row18_Ct
            If Row18_Ct = 0 Then
                DataGridTCStats(18, 2) = 0
                DataGridTCStats(18, 3) = 0
                DataGridTCStats(18, 4) = 0
            Else
                DataGridTCStats(18, 2) = Rows16to19_Err_Ct
                DataGridTCStats(18, 3) = Row18_Ct + Rows16to19_Err_Ct
                DataGridTCStats(18, 4) = Rows16to19_Err_Ct / (Row18_Ct + Rows16to19_Err_Ct) * 100
                DataRateUsed = 18
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(18, LoopIndex) = Row18_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(19, 1) = Row19_Ct
            If Row19_Ct = 0 Then
                DataGridTCStats(19, 2) = 0
                DataGridTCStats(19, 3) = 0
                DataGridTCStats(19, 4) = 0
            Else
                DataGridTCStats(19, 2) = Rows16to19_Err_Ct
                DataGridTCStats(19, 3) = Row19_Ct + Rows16to19_Err_Ct
                DataGridTCStats(19, 4) = Rows16to19_Err_Ct / (Row19_Ct + Rows16to19_Err_Ct) * 100
                DataRateUsed = 19
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(19, LoopIndex) = Row19_Bins(LoopIndex - 5)
            Next

            ' Rows 20 to 22 share Rows20to22_Err_Ct and write 4 bins to columns 5 to 8.
            DataGridTCStats(20, 1) = Row20_Ct
            If Row20_Ct = 0 Then
                DataGridTCStats(20, 2) = 0
                DataGridTCStats(20, 3) = 0
                DataGridTCStats(20, 4) = 0
            Else
                DataGridTCStats(20, 2) = Rows20to22_Err_Ct
                DataGridTCStats(20, 3) = Row20_Ct + Rows20to22_Err_Ct
                DataGridTCStats(20, 4) = Rows20to22_Err_Ct / (Row20_Ct + Rows20to22_Err_Ct) * 100
                DataRateUsed = 20
            End If
            For LoopIndex = 5 To 8
                DataGridTCStats(20, LoopIndex) = Row20_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(21, 1) = Row21_Ct
            If Row21_Ct = 0 Then
                DataGridTCStats(21, 2) = 0
                DataGridTCStats(21, 3) = 0
                DataGridTCStats(21, 4) = 0
            Else
                DataGridTCStats(21, 2) = Rows20to22_Err_Ct
                DataGridTCStats(21, 3) = Row21_Ct + Rows20to22_Err_Ct
                DataGridTCStats(21, 4) = Rows20to22_Err_Ct / (Row21_Ct + Rows20to22_Err_Ct) * 100
                DataRateUsed = 21
            End If
            For LoopIndex = 5 To 8
                DataGridTCStats(21, LoopIndex) = Row21_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(22, 1) = Row22_Ct
            If Row22_Ct = 0 Then
                DataGridTCStats(22, 2) = 0
                DataGridTCStats(22, 3) = 0
                DataGridTCStats(22, 4) = 0
            Else
                DataGridTCStats(22, 2) = Rows20to22_Err_Ct
                DataGridTCStats(22, 3) = Row22_Ct + Rows20to22_Err_Ct
                DataGridTCStats(22, 4) = Rows20to22_Err_Ct / (Row22_Ct + Rows20to22_Err_Ct) * 100
                DataRateUsed = 22
            End If
            For LoopIndex = 5 To 8
                DataGridTCStats(22, LoopIndex) = Row22_Bins(LoopIndex - 5)
            Next

            ' Rows 23 to 26 have no bins. After the usual columns 1 to 4, the single extra value
            ' goes into column 5.
            DataGridTCStats(23, 1) = Row23_Ct
            If Row23_Ct = 0 Then
                DataGridTCStats(23, 2) = 0
                DataGridTCStats(23, 3) = 0
                DataGridTCStats(23, 4) = 0
            Else
                DataGridTCStats(23, 2) = Rows23to26_Err_Ct
                DataGridTCStats(23, 3) = Row23_Ct + Rows23to26_Err_Ct
                DataGridTCStats(23, 4) = Rows23to26_Err_Ct / (Row23_Ct + Rows23to26_Err_Ct) * 100
                DataRateUsed = 23
            End If
            ' Column 5 is written whether or not the row count is zero.
            DataGridTCStats(23, 5) = Row23_Extra(0)
            DataGridTCStats(24, 1) = Row24_Ct
            If Row24_Ct = 0 Then
                DataGridTCStats(24, 2) = 0
                DataGridTCStats(24, 3) = 0
                DataGridTCStats(24, 4) = 0
            Else
                DataGridTCStats(24, 2) = Rows23to26_Err_Ct
                DataGridTCStats(24, 3) = Row24_Ct + Rows23to26_Err_Ct
                DataGridTCStats(24, 4) = Rows23to26_Err_Ct / (Row24_Ct + Rows23to26_Err_Ct) * 100
                DataRateUsed = 24
            End If
            DataGridTCStats(24, 5) = Row24_Extra(0)
            DataGridTCStats(25, 1) = Row25_Ct
            If Row25_Ct = 0 Then
                DataGridTCStats(25, 2) = 0
                DataGridTCStats(25, 3) = 0
                DataGridTCStats(25, 4) = 0
            Else
                DataGridTCStats(25, 2) = Rows23to26_Err_Ct
                DataGridTCStats(25, 3) = Row25_Ct + Rows23to26_Err_Ct
                DataGridTCStats(25, 4) = Rows23to26_Err_Ct / (Row25_Ct + Rows23to26_Err_Ct) * 100
                DataRateUsed = 25
            End If
            DataGridTCStats(25, 5) = Row25_Extra(0)
            DataGridTCStats(26, 1) = Row26_Ct
            If Row26_Ct = 0 Then
                DataGridTCStats(26, 2) = 0
                DataGridTCStats(26, 3) = 0
                DataGridTCStats(26, 4) = 0
            Else
                DataGridTCStats(26, 2) = Rows23to26_Err_Ct
                DataGridTCStats(26, 3) = Row26_Ct + Rows23to26_Err_Ct
                DataGridTCStats(26, 4) = Rows23to26_Err_Ct / (Row26_Ct + Rows23to26_Err_Ct) * 100
                DataRateUsed = 26
            End If
            DataGridTCStats(26, 5) = Row26_Extra(0)

            ' Rows 27 to 29 share Rows27to29_Err_Ct and write 2 bins to columns 5 and 6.
            DataGridTCStats(27, 1) = Row27_Ct
            If Row27_Ct = 0 Then
                DataGridTCStats(27, 2) = 0
                DataGridTCStats(27, 3) = 0
                DataGridTCStats(27, 4) = 0
            Else
                DataGridTCStats(27, 2) = Rows27to29_Err_Ct
                DataGridTCStats(27, 3) = Row27_Ct + Rows27to29_Err_Ct
                DataGridTCStats(27, 4) = Rows27to29_Err_Ct / (Row27_Ct + Rows27to29_Err_Ct) * 100
                DataRateUsed = 27
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(27, LoopIndex) = Row27_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(28, 1) = Row28_Ct
            If Row28_Ct = 0 Then
                DataGridTCStats(28, 2) = 0
                DataGridTCStats(28, 3) = 0
                DataGridTCStats(28, 4) = 0
            Else
                DataGridTCStats(28, 2) = Rows27to29_Err_Ct
                DataGridTCStats(28, 3) = Row28_Ct + Rows27to29_Err_Ct
                DataGridTCStats(28, 4) = Rows27to29_Err_Ct / (Row28_Ct + Rows27to29_Err_Ct) * 100
                DataRateUsed = 28
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(28, LoopIndex) = Row28_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(29, 1) = Row29_Ct
            If Row29_Ct = 0 Then
                DataGridTCStats(29, 2) = 0
                DataGridTCStats(29, 3) = 0
                DataGridTCStats(29, 4) = 0
            Else
                DataGridTCStats(29, 2) = Rows27to29_Err_Ct
                DataGridTCStats(29, 3) = Row29_Ct + Rows27to29_Err_Ct
                DataGridTCStats(29, 4) = Rows27to29_Err_Ct / (Row29_Ct + Rows27to29_Err_Ct) * 100
                DataRateUsed = 29
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(29, LoopIndex) = Row29_Bins(LoopIndex - 5)
            Next

            ' Rows 30 and 31 share Rows30to31_Err_Ct, a group of two.
            DataGridTCStats(30, 1) = Row30_Ct
            If Row30_Ct = 0 Then
                DataGridTCStats(30, 2) = 0
                DataGridTCStats(30, 3) = 0
                DataGridTCStats(30, 4) = 0
            Else
                DataGridTCStats(30, 2) = Rows30to31_Err_Ct
                DataGridTCStats(30, 3) = Row30_Ct + Rows30to31_Err_Ct
                DataGridTCStats(30, 4) = Rows30to31_Err_Ct / (Row30_Ct + Rows30to31_Err_Ct) * 100
                DataRateUsed = 30
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(30, LoopIndex) = Row30_Bins(LoopIndex - 5)
            Next
            DataGridTCStats(31, 1) = Row31_Ct
            If Row31_Ct = 0 Then
                DataGridTCStats(31, 2) = 0
                DataGridTCStats(31, 3) = 0
                DataGridTCStats(31, 4) = 0
            Else
                DataGridTCStats(31, 2) = Rows30to31_Err_Ct
                DataGridTCStats(31, 3) = Row31_Ct + Rows30to31_Err_Ct
                DataGridTCStats(31, 4) = Rows30to31_Err_Ct / (Row31_Ct + Rows30to31_Err_Ct) * 100
                DataRateUsed = 31
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(31, LoopIndex) = Row31_Bins(LoopIndex - 5)
            Next

            ' Rows 32 to 34 share Rows32to34_Err_Ct, and each puts one extra value in column 5.
            DataGridTCStats(32, 1) = Row32_Ct
            If Row32_Ct = 0 Then
                DataGridTCStats(32, 2) = 0
                DataGridTCStats(32, 3) = 0
                DataGridTCStats(32, 4) = 0
            Else
                DataGridTCStats(32, 2) = Rows32to34_Err_Ct
                DataGridTCStats(32, 3) = Row32_Ct + Rows32to34_Err_Ct
                DataGridTCStats(32, 4) = Rows32to34_Err_Ct / (Row32_Ct + Rows32to34_Err_Ct) * 100
                DataRateUsed = 32
            End If
            DataGridTCStats(32, 5) = Row32_Extra(0)
            DataGridTCStats(33, 1) = Row33_Ct
            If Row33_Ct = 0 Then
                DataGridTCStats(33, 2) = 0
                DataGridTCStats(33, 3) = 0
                DataGridTCStats(33, 4) = 0
            Else
                DataGridTCStats(33, 2) = Rows32to34_Err_Ct
                DataGridTCStats(33, 3) = Row33_Ct + Rows32to34_Err_Ct
                DataGridTCStats(33, 4) = Rows32to34_Err_Ct / (Row33_Ct + Rows32to34_Err_Ct) * 100
                DataRateUsed = 33
            End If
            DataGridTCStats(33, 5) = Row33_Extra(0)
            DataGridTCStats(34, 1) = Row34_Ct
            If Row34_Ct = 0 Then
                DataGridTCStats(34, 2) = 0
                DataGridTCStats(34, 3) = 0
                DataGridTCStats(34, 4) = 0
            Else
                DataGridTCStats(34, 2) = Rows32to34_Err_Ct
                DataGridTCStats(34, 3) = Row34_Ct + Rows32to34_Err_Ct
                DataGridTCStats(34, 4) = Rows32to34_Err_Ct / (Row34_Ct + Rows32to34_Err_Ct) * 100
                DataRateUsed = 34
            End If
            DataGridTCStats(34, 5) = Row34_Extra(0)

            ' Row 35 uses its own error count, so its percentage depends only on its own fields.
            DataGridTCStats(35, 1) = Row35_Ct
            If Row35_Ct = 0 Then
                DataGridTCStats(35, 2) = 0
                DataGridTCStats(35, 3) = 0
                DataGridTCStats(35, 4) = 0
            Else
                DataGridTCStats(35, 2) = Row35_Err_Ct
                DataGridTCStats(35, 3) = Row35_Ct + Row35_Err_Ct
                DataGridTCStats(35, 4) = Row35_Err_Ct / (Row35_Ct + Row35_Err_Ct) * 100
                DataRateUsed = 35
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(35, LoopIndex) = Row35_Bins(LoopIndex - 5)
            Next

            ' Rows 36 and 37 share Rows36to37_Err_Ct, and each puts one extra value in column 5.
            DataGridTCStats(36, 1) = Row36_Ct
            If Row36_Ct = 0 Then
                DataGridTCStats(36, 2) = 0
                DataGridTCStats(36, 3) = 0
                DataGridTCStats(36, 4) = 0
            Else
                DataGridTCStats(36, 2) = Rows36to37_Err_Ct
                DataGridTCStats(36, 3) = Row36_Ct + Rows36to37_Err_Ct
                DataGridTCStats(36, 4) = Rows36to37_Err_Ct / (Row36_Ct + Rows36to37_Err_Ct) * 100
                DataRateUsed = 36
            End If
            DataGridTCStats(36, 5) = Row36_Extra(0)
            DataGridTCStats(37, 1) = Row37_Ct
            If Row37_Ct = 0 Then
                DataGridTCStats(37, 2) = 0
                DataGridTCStats(37, 3) = 0
                DataGridTCStats(37, 4) = 0
            Else
                DataGridTCStats(37, 2) = Rows36to37_Err_Ct
                DataGridTCStats(37, 3) = Row37_Ct + Rows36to37_Err_Ct
                DataGridTCStats(37, 4) = Rows36to37_Err_Ct / (Row37_Ct + Rows36to37_Err_Ct) * 100
                DataRateUsed = 37
            End If
            DataGridTCStats(37, 5) = Row37_Extra(0)

            ' Row 38 uses its own error count and has a single extra value.
            DataGridTCStats(38, 1) = Row38_Ct
            If Row38_Ct = 0 Then
                DataGridTCStats(38, 2) = 0
                DataGridTCStats(38, 3) = 0
                DataGridTCStats(38, 4) = 0
            Else
                DataGridTCStats(38, 2) = Row38_Err_Ct
                DataGridTCStats(38, 3) = Row38_Ct + Row38_Err_Ct
                DataGridTCStats(38, 4) = Row38_Err_Ct / (Row38_Ct + Row38_Err_Ct) * 100
                DataRateUsed = 38
            End If
            DataGridTCStats(38, 5) = Row38_Extra(0)

            ' Row 39 uses its own error count and has 2 bins in columns 5 and 6.
            DataGridTCStats(39, 1) = Row39_Ct
            If Row39_Ct = 0 Then
                DataGridTCStats(39, 2) = 0
                DataGridTCStats(39, 3) = 0
                DataGridTCStats(39, 4) = 0
            Else
                DataGridTCStats(39, 2) = Row39_Err_Ct
                DataGridTCStats(39, 3) = Row39_Ct + Row39_Err_Ct
                DataGridTCStats(39, 4) = Row39_Err_Ct / (Row39_Ct + Row39_Err_Ct) * 100
                DataRateUsed = 39
            End If
            For LoopIndex = 5 To 6
                DataGridTCStats(39, LoopIndex) = Row39_Bins(LoopIndex - 5)
            Next

            ' Row 40 is the last row. Its extra value comes from the final field of the frame.
            DataGridTCStats(40, 1) = Row40_Ct
            If Row40_Ct = 0 Then
                DataGridTCStats(40, 2) = 0
                DataGridTCStats(40, 3) = 0
                DataGridTCStats(40, 4) = 0
            Else
                DataGridTCStats(40, 2) = Row40_Err_Ct
                DataGridTCStats(40, 3) = Row40_Ct + Row40_Err_Ct
                DataGridTCStats(40, 4) = Row40_Err_Ct / (Row40_Ct + Row40_Err_Ct) * 100
                DataRateUsed = 40
            End If
            DataGridTCStats(40, 5) = Row40_Extra(0)

            ' Row 41 holds the column sums over rows 0 to 40 for columns 1 to 3. A shared group
            ' error is added once for each nonzero row. For example, if rows 0 and 2 are nonzero
            ' and Rows0to3_Err_Ct = 5, that group adds 10 to the column 2 total.
            Dim ColumnTotal As Integer = 0
            For LoopIndex = 0 To 40
                ColumnTotal = ColumnTotal + DataGridTCStats(LoopIndex, 1)
            Next
            DataGridTCStats(41, 1) = ColumnTotal
            ColumnTotal = 0
            For LoopIndex = 0 To 40
                ColumnTotal = ColumnTotal + DataGridTCStats(LoopIndex, 2)
            Next
            DataGridTCStats(41, 2) = ColumnTotal
            ColumnTotal = 0
            For LoopIndex = 0 To 40
                ColumnTotal = ColumnTotal + DataGridTCStats(LoopIndex, 3)
            Next
            DataGridTCStats(41, 3) = ColumnTotal

            ' Row 42 column 1 shows the sequence number of the frame just displayed.
            DataGridTCStats(42, 1) = SequenceNumber
            ' The check runs on the row left in DataRateUsed. That is the highest row with a
            ' nonzero count in this frame, or an earlier value if all counts were zero.
            If chkNotifyAtConfidence.Checked = True Then
                ' Val reads the leading number of the text box and gives 0 for text that does not
                ' start with one. Entering "1" gives 0.01.
                Max_PER_Needed = Val(txtPERLimit.Text) / 100
                ' This is the percentage from column 4, not a fraction. Max_PER_Satisfied is also
                ' multiplied by 100, so both sides of the comparison are in percent.
                P_of_Success = CDbl(DataGridTCStats(DataRateUsed, 4))
                ' N is the error count shown for that row, and LookupItem below is twice it.
                N = CInt(DataGridTCStats(DataRateUsed, 2))
                ' Zero errors are treated as one, so the lookup index is at least 2 and the ratio
                ' below never has N = 0.
                If N = 0 Then N = 1
                ' Above 500 errors, a linear expression replaces ChiinvLookup. For example, limit
                ' "1" and N = 600 give LookupItem = 1200 and denominator 1.05877545 * 1200 +
                ' 20.76805704 ≈ 1291.30. The threshold is then 2 * 0.01 * (600 / 1291.30) * 100 ≈
                ' 0.929 percent.
                If N > 500 Then
                    LookupItem = N * 2
                    Max_PER_Satisfied = 2 * Max_PER_Needed * (N / (1.05877545 * LookupItem + 20.76805704)) * 100
                Else
                    ' For N from 1 to 500, ChiinvLookup is read at indices 2 to 1000. The
                    ' threshold is 2 * limit * N / ChiinvLookup(2N) * 100.
                    LookupItem = N * 2
                    Max_PER_Satisfied = 2 * Max_PER_Needed * (N / ChiinvLookup(LookupItem)) * 100
                End If
                ' A displayed error percentage at or below the threshold shows the green "met"
                ' text. Anything higher shows the red "NOT met" text.
                If P_of_Success <= Max_PER_Satisfied Then
                    lblConfidenceNotify.Text = "95% confidence met."
                    lblConfidenceNotify.BackColor = ButtonColorGreen
                Else
                    lblConfidenceNotify.Text = "95% confidence NOT met."
                    lblConfidenceNotify.BackColor = ButtonColorRed
                End If
            End If

' Reached both after a displayed frame and after a frame skipped by a pending reset. Either way
' the frame's text is removed next.
DoneWithStatsReset:
            ' Drops the first 2598 characters of the text that starts at the marker's last
            ' character, which is more than the 2240 characters decoded. When less text remains,
            ' Mid returns an empty string.
            ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, 2599)
            ' Another marker in what remains starts the next pass. The length and spacing checks
            ' at FindBegFrameAgain then decide whether it can be decoded.
            If InStr(1, ModuleGlobalVariables.HexOut, "1000140514059211") > 0 Then
                GoTo FindBegFrameAgain
            End If
            ' With no further marker, the remaining text is left in HexOut, and the next tick
            ' overwrites it with a fresh buffer read.
            GoTo NoMoreData

        Catch ex As Exception
            ' Any exception raised during reading, decoding or table updates is passed to
            ' General.ErrorHandler. Control then falls through to NoMoreData, so polling resumes.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try

' Every early exit jumps here and the Catch block falls through to it, so the timer is turned back
' on after each tick's work.
NoMoreData:
        Timer2.Enabled = True

    End Sub

End Class
