' Builds the starting layout of the traffic channel statistics grid: a string-only DataTable of 21
' columns and 14 preset rows, plus a DataGridTableStyle that sizes and centres those same columns
' in DataGridTCStats. CreateDataSourceTCStatsRevO fills the table first, then builds the style and
' adds it to DataGridTCStats.TableStyles. It returns a DataView over the table, and the grid's
' data source is not assigned here. The column names are shared by three places: the DataColumn
' names, the index positions used in the row cases, and each column style's MappingName. Any
' change to a column must be made in all three.
Partial Public Class FormCDMA1X_FTM6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    'Create the data for the Traffic Channel Stats
    Private Function CreateDataSourceTCStatsRevO() As System.Collections.ICollection

        ' The table is created without a TableName. Every column holds strings, so counters and
        ' labels such as "-" can share a column without any type conversion.
        Dim dt As New DataTable
        ' The DataView is built before any columns or rows exist. This works because a DataView
        ' reads its table live, so the rows added below show through it when the view is returned.
        Dim dv As New DataView(dt)
        ' Only one DataRow variable is reused across loop passes. Each pass assigns it a fresh row
        ' from dt.NewRow before any cell is written.
        Dim dr As DataRow
        ' A single table style carries all 21 column styles, and the grid draws the table through
        ' it.
        Dim style As DataGridTableStyle
        ' One DataGridTextBoxColumn variable is declared per DataTable column. Each is configured
        ' once and then added to the style in the same left-to-right order as the table's columns.
        Dim DRCRate As DataGridTextBoxColumn
        Dim GoodCRC As DataGridTextBoxColumn
        Dim BadCRC As DataGridTextBoxColumn
        Dim Total As DataGridTextBoxColumn
        Dim PER As DataGridTextBoxColumn
        ' clmSlot1 through clmSlot16 map to the columns "Slot 1" to "Slot 16", which sit at row
        ' indexes 5 to 20.
        Dim clmSlot1 As DataGridTextBoxColumn
        Dim clmSlot2 As DataGridTextBoxColumn
        Dim clmSlot3 As DataGridTextBoxColumn
        Dim clmSlot4 As DataGridTextBoxColumn
        Dim clmSlot5 As DataGridTextBoxColumn
        Dim clmSlot6 As DataGridTextBoxColumn
        Dim clmSlot7 As DataGridTextBoxColumn
        Dim clmSlot8 As DataGridTextBoxColumn
        Dim clmSlot9 As DataGridTextBoxColumn
        Dim clmSlot10 As DataGridTextBoxColumn
        Dim clmSlot11 As DataGridTextBoxColumn
        Dim clmSlot12 As DataGridTextBoxColumn
        Dim clmSlot13 As DataGridTextBoxColumn
        Dim clmSlot14 As DataGridTextBoxColumn
        Dim clmSlot15 As DataGridTextBoxColumn
        Dim clmSlot16 As DataGridTextBoxColumn


        ' Any exception while building the table or the style goes to the Catch below. The view is
        ' still returned afterwards, holding whatever columns and rows were added before the
        ' failure.
        Try
            ' Add Columns
            dt.Columns.Add(New DataColumn("DRC Rate", GetType(String)))
            ' The column order fixes the index numbers used in the Select Case below: 0 is DRC
            ' Rate, 1 Good CRC, 2 Bad CRC, 3 Total, 4 PER %, and 5 onward are the slots.
            dt.Columns.Add(New DataColumn("Good CRC", GetType(String)))
            dt.Columns.Add(New DataColumn("Bad CRC", GetType(String)))
            dt.Columns.Add(New DataColumn("Total", GetType(String)))
            ' The column name includes a space and a percent sign. The PER column style further
            ' down must use exactly this text as its MappingName.
            dt.Columns.Add(New DataColumn("PER %", GetType(String)))
            ' Slot k is stored at index k + 4. For example, Slot 1 is dr(5) and Slot 16 is dr(20).
            dt.Columns.Add(New DataColumn("Slot 1", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 2", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 3", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 4", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 5", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 6", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 7", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 8", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 9", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 10", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 11", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 12", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 13", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 14", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 15", GetType(String)))
            dt.Columns.Add(New DataColumn("Slot 16", GetType(String)))

            ' Add Rows.

            'Normal Rows
            Dim i As Integer
            ' Fourteen passes, i = 0 to 13, give one row per case below: twelve DRC rate rows,
            ' then a "Total" row and a "Seq Num" row. Adding a rate means widening this range as
            ' well as adding a case; otherwise the new case is never reached.
            For i = 0 To 13
                ' NewRow only creates a row with this table's schema. The row is not part of dt
                ' until dt.Rows.Add at the bottom of the loop.
                dr = dt.NewRow

                ' Each case sets every one of the 21 cells. In each row, "0" marks a cell that
                ' starts as a zero counter and "-" marks a cell that does not apply to that row.
                Select Case i
                    Case 0

                        ' The first rate row is the only one with all 16 slot cells, dr(5) to
                        ' dr(20), set to "0".
                        dr(0) = "38.4"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "0"
                        dr(8) = "0"
                        dr(9) = "0"
                        dr(10) = "0"
                        dr(11) = "0"
                        dr(12) = "0"
                        dr(13) = "0"
                        dr(14) = "0"
                        dr(15) = "0"
                        dr(16) = "0"
                        dr(17) = "0"
                        dr(18) = "0"
                        dr(19) = "0"
                        ' The last index set in each case is 20, which matches the 21 columns
                        ' added above. Writing dr(21) would throw, because no such column exists.
                        dr(20) = "0"

                    Case 1
                        ' For this row the slot cells run "0" through dr(12), which is Slot 8.
                        ' Slots 9 to 16 are "-".
                        dr(0) = "76.8"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "0"
                        dr(8) = "0"
                        dr(9) = "0"
                        dr(10) = "0"
                        dr(11) = "0"
                        dr(12) = "0"
                        ' dr(13) is Slot 9 (13 − 4), so this row's "-" run starts at the ninth
                        ' slot.
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 2
                        ' Only Slots 1 to 4, dr(5) to dr(8), are "0" in this row. Slots 5 to 16
                        ' are "-".
                        dr(0) = "153.6"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "0"
                        dr(8) = "0"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 3
                        ' The "shrt" and "lng" rows share a rate number but differ in slot count.
                        ' Here Slots 1 and 2 (dr(5), dr(6)) are "0", while the "lng" row below has
                        ' four.
                        dr(0) = "307.2 shrt"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 4
                        ' Slots 1 to 4 are "0" here: dr(8) is the last zero cell, and the "-" run
                        ' starts at dr(9).
                        dr(0) = "307.2 lng"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "0"
                        dr(8) = "0"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 5
                        ' Only dr(5), which is Slot 1, is "0" for this row. Every slot from dr(6)
                        ' on is "-".
                        dr(0) = "614.4 shrt"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "-"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 6
                        ' Slots 1 and 2 are "0" in this row, one more slot than the "shrt" row
                        ' just above.
                        dr(0) = "614.4 lng"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 7
                        ' Like the row above, this row has Slots 1 and 2 set to "0" and Slots 3 to
                        ' 16 set to "-".
                        dr(0) = "921.6"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 8
                        ' This row has one zero slot cell, dr(5); the "lng" row below has two.
                        dr(0) = "1228 shrt"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "-"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 9
                        dr(0) = "1228 lng"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "0"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 10
                        ' Together with the next case, this is one of the last two rate rows, and
                        ' both have only Slot 1 set to "0". Across all twelve rate rows, the zero
                        ' slot count is 16, 8, 4, 2, 4, 1, 2, 2, 1, 2, 1, 1.
                        dr(0) = "1843"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "-"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 11
                        dr(0) = "2457"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        dr(4) = "0"
                        dr(5) = "0"
                        dr(6) = "-"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 12
                        ' The "Total" row keeps zero counters only in Good CRC, Bad CRC and Total
                        ' (dr(1) to dr(3)).
                        dr(0) = "Total"
                        dr(1) = "0"
                        dr(2) = "0"
                        dr(3) = "0"
                        ' In the Total row, PER % and all sixteen slots hold "-".
                        dr(4) = "-"
                        dr(5) = "-"
                        dr(6) = "-"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                    Case 13
                        ' The "Seq Num" row has one value cell, dr(1), which sits under the Good
                        ' CRC header. Every other cell is "-".
                        dr(0) = "Seq Num"
                        dr(1) = "0"
                        ' From Bad CRC onward, all of this row's cells are "-".
                        dr(2) = "-"
                        dr(3) = "-"
                        dr(4) = "-"
                        dr(5) = "-"
                        dr(6) = "-"
                        dr(7) = "-"
                        dr(8) = "-"
                        dr(9) = "-"
                        dr(10) = "-"
                        dr(11) = "-"
                        dr(12) = "-"
                        dr(13) = "-"
                        dr(14) = "-"
                        dr(15) = "-"
                        dr(16) = "-"
                        dr(17) = "-"
                        dr(18) = "-"
                        dr(19) = "-"
                        dr(20) = "-"

                End Select
                ' The row joins the table here. Because the Add follows the Select Case, a value
                ' of i with no matching case would still add a row whose value cells stay unset.
                dt.Rows.Add(dr)
            Next

            ' Create/Populate the grid.
            style = New DataGridTableStyle
            ' A DataGrid applies a table style to the bound list whose name equals the style's
            ' MappingName. This value must therefore agree with dt's table name, which is never
            ' set in this method.
            style.MappingName = ""
            ' With sorting turned off, a header click cannot reorder the fixed row sequence: the
            ' rate rows, then Total, then Seq Num.
            style.AllowSorting = False
            ' This height applies to every row of this table in the grid.
            style.PreferredRowHeight = 16

            'Set Column Properties

            'DRC Rate
            DRCRate = New DataGridTextBoxColumn
            ' MappingName ties this style to the DataColumn named "DRC Rate". HeaderText is only
            ' the caption shown, so the two can differ without breaking the link.
            DRCRate.MappingName = "DRC Rate"
            DRCRate.HeaderText = "DRC Rate"
            DRCRate.Alignment = HorizontalAlignment.Center
            ' The widths add up to 75 + 3 × 70 + 50 + 16 × 50 = 1135 pixels across all 21 columns.
            DRCRate.Width = 75
            style.GridColumnStyles.Add(DRCRate)

            'Good CRC
            GoodCRC = New DataGridTextBoxColumn
            GoodCRC.MappingName = "Good CRC"
            GoodCRC.HeaderText = "Good CRC"
            GoodCRC.Alignment = HorizontalAlignment.Center
            GoodCRC.Width = 70
            style.GridColumnStyles.Add(GoodCRC)

            'Bad CRC
            BadCRC = New DataGridTextBoxColumn
            BadCRC.MappingName = "Bad CRC"
            BadCRC.HeaderText = "Bad CRC"
            BadCRC.Alignment = HorizontalAlignment.Center
            BadCRC.Width = 70
            style.GridColumnStyles.Add(BadCRC)

            'Total
            Total = New DataGridTextBoxColumn
            Total.MappingName = "Total"
            Total.HeaderText = "Total"
            Total.Alignment = HorizontalAlignment.Center
            Total.Width = 70
            style.GridColumnStyles.Add(Total)

            'PER
            PER = New DataGridTextBoxColumn
            ' This must match the DataColumn name "PER %" character for character, including the
            ' space.
            PER.MappingName = "PER %"
            PER.HeaderText = "PER %"
            PER.Alignment = HorizontalAlignment.Center
            ' PER % uses the same 50-pixel width as each slot column, which is narrower than the
            ' 70 pixels given to the three count columns.
            PER.Width = 50
            style.GridColumnStyles.Add(PER)

            'Slot 1
            clmSlot1 = New DataGridTextBoxColumn
            ' The slot styles are added in the same order as the slot columns, Slot 1 to Slot 16,
            ' so the grid shows them in that order.
            clmSlot1.MappingName = "Slot 1"
            clmSlot1.HeaderText = "Slot 1"
            clmSlot1.Alignment = HorizontalAlignment.Center
            clmSlot1.Width = 50
            style.GridColumnStyles.Add(clmSlot1)

            'Slot 2
            clmSlot2 = New DataGridTextBoxColumn
            clmSlot2.MappingName = "Slot 2"
            clmSlot2.HeaderText = "Slot 2"
            clmSlot2.Alignment = HorizontalAlignment.Center
            clmSlot2.Width = 50
            style.GridColumnStyles.Add(clmSlot2)

            'Slot 3
            clmSlot3 = New DataGridTextBoxColumn
            clmSlot3.MappingName = "Slot 3"
            clmSlot3.HeaderText = "Slot 3"
            clmSlot3.Alignment = HorizontalAlignment.Center
            clmSlot3.Width = 50
            style.GridColumnStyles.Add(clmSlot3)

            'Slot 4
            clmSlot4 = New DataGridTextBoxColumn
            clmSlot4.MappingName = "Slot 4"
            clmSlot4.HeaderText = "Slot 4"
            clmSlot4.Alignment = HorizontalAlignment.Center
            clmSlot4.Width = 50
            style.GridColumnStyles.Add(clmSlot4)

            'Slot 5
            clmSlot5 = New DataGridTextBoxColumn
            clmSlot5.MappingName = "Slot 5"
            clmSlot5.HeaderText = "Slot 5"
            clmSlot5.Alignment = HorizontalAlignment.Center
            clmSlot5.Width = 50
            style.GridColumnStyles.Add(clmSlot5)

            'Slot 6
            clmSlot6 = New DataGridTextBoxColumn
            clmSlot6.MappingName = "Slot 6"
            clmSlot6.HeaderText = "Slot 6"
            clmSlot6.Alignment = HorizontalAlignment.Center
            clmSlot6.Width = 50
            style.GridColumnStyles.Add(clmSlot6)

            'Slot 7
            clmSlot7 = New DataGridTextBoxColumn
            clmSlot7.MappingName = "Slot 7"
            clmSlot7.HeaderText = "Slot 7"
            clmSlot7.Alignment = HorizontalAlignment.Center
            clmSlot7.Width = 50
            style.GridColumnStyles.Add(clmSlot7)

            'Slot 8
            clmSlot8 = New DataGridTextBoxColumn
            clmSlot8.MappingName = "Slot 8"
            clmSlot8.HeaderText = "Slot 8"
            clmSlot8.Alignment = HorizontalAlignment.Center
            clmSlot8.Width = 50
            style.GridColumnStyles.Add(clmSlot8)

            'Slot 9
            clmSlot9 = New DataGridTextBoxColumn
            clmSlot9.MappingName = "Slot 9"
            clmSlot9.HeaderText = "Slot 9"
            clmSlot9.Alignment = HorizontalAlignment.Center
            clmSlot9.Width = 50
            style.GridColumnStyles.Add(clmSlot9)

            'Slot 10
            clmSlot10 = New DataGridTextBoxColumn
            clmSlot10.MappingName = "Slot 10"
            clmSlot10.HeaderText = "Slot 10"
            clmSlot10.Alignment = HorizontalAlignment.Center
            clmSlot10.Width = 50
            style.GridColumnStyles.Add(clmSlot10)

            'Slot 11
            clmSlot11 = New DataGridTextBoxColumn
            clmSlot11.MappingName = "Slot 11"
            clmSlot11.HeaderText = "Slot 11"
            clmSlot11.Alignment = HorizontalAlignment.Center
            clmSlot11.Width = 50
            style.GridColumnStyles.Add(clmSlot11)

            'Slot 12
            clmSlot12 = New DataGridTextBoxColumn
            clmSlot12.MappingName = "Slot 12"
            clmSlot12.HeaderText = "Slot 12"
            clmSlot12.Alignment = HorizontalAlignment.Center
            clmSlot12.Width = 50
            style.GridColumnStyles.Add(clmSlot12)

            'Slot 13
            clmSlot13 = New DataGridTextBoxColumn
            clmSlot13.MappingName = "Slot 13"
            clmSlot13.HeaderText = "Slot 13"
            clmSlot13.Alignment = HorizontalAlignment.Center
            clmSlot13.Width = 50
            style.GridColumnStyles.Add(clmSlot13)

            'Slot 14
            clmSlot14 = New DataGridTextBoxColumn
            clmSlot14.MappingName = "Slot 14"
            clmSlot14.HeaderText = "Slot 14"
            clmSlot14.Alignment = HorizontalAlignment.Center
            clmSlot14.Width = 50
            style.GridColumnStyles.Add(clmSlot14)

            'Slot 15
            clmSlot15 = New DataGridTextBoxColumn
            clmSlot15.MappingName = "Slot 15"
            clmSlot15.HeaderText = "Slot 15"
            clmSlot15.Alignment = HorizontalAlignment.Center
            clmSlot15.Width = 50
            style.GridColumnStyles.Add(clmSlot15)

            'Slot 16
            clmSlot16 = New DataGridTextBoxColumn
            ' Slot 16 is the last column style added, so the 21 styles and the 21 table columns
            ' now pair up one to one.
            clmSlot16.MappingName = "Slot 16"
            clmSlot16.HeaderText = "Slot 16"
            clmSlot16.Alignment = HorizontalAlignment.Center
            clmSlot16.Width = 50
            style.GridColumnStyles.Add(clmSlot16)

            'Overall table properties
            DataGridTCStats.TableStyles.Add(style)
            ' The style becomes active on DataGridTCStats only once it is in TableStyles. This
            ' line also hides the grid's caption bar.
            DataGridTCStats.CaptionVisible = False

        Catch ex As Exception
            ' The exception goes to General.ErrorHandler with an empty second argument and Nothing
            ' for the last two. Execution then falls through to return the view.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try

        ' The DataView is returned whether or not setup succeeded. On a failure it shows only the
        ' columns and rows added before the exception.
        Return dv
    End Function

End Class
