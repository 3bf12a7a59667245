Partial Public Class FormCDMA1X_FTM6
    Inherits System.Windows.Forms.Form

#Region "Create Data Source"

#Region "Create Data Source TC Stats (RevA)"
    ''' <summary>
    ''' Builds the 21-column, 43-row table for the RevA traffic-channel stats grid, adds a fixed
    ''' column style to DataGridTCStats, and returns a DataView over the table. Every cell starts as
    ''' the text "0" or "-". This method does not set the grid's data source.
    ''' </summary>
    Private Function CreateDataSourceTCStatsRevA() As ICollection

        ' Build columns and other table properties to be available when user
        '   first runs this procedure.

        Dim myDataRow As DataRow
        ' The table gets no TableName, and the style's MappingName below depends on that.
        Dim myDataTable As New DataTable
        ' The view is made over the still-empty table. It reflects the columns and rows added
        ' later, so it need not be rebuilt after the loop.
        Dim myDataView As New DataView(myDataTable)

        ' Every step from the first column to the caption sits in one Try, so an exception at any
        ' point skips all later steps. A failure while adding rows leaves the table short of rows
        ' and the grid with no new style. The columns have to exist before the loop starts,
        ' because a row from NewRow carries only the columns the table has when NewRow is called.
        ' Writing an index past them throws.
        Try

            ' Fields are set by position below, from myDataRow(0) to myDataRow(20), so this Add
            ' order fixes every index: 0 DRC Rate, 1 Good CRC, 2 Bad CRC, 3 Total, 4 PER %, 5..20
            ' Slot 1..16. Inserting or moving a column shifts every assignment after it.
            myDataTable.Columns.Add(New DataColumn("DRC Rate", GetType(System.String)))
            ' Every column is String. Counts are held as text, which lets "-" sit in the same
            ' column as "0".
            myDataTable.Columns.Add(New DataColumn("Good CRC", GetType(System.String)))
            ' Column names in one DataTable must be unique. A second Add with the same name
            ' throws, and here that would end the Try before any row is built. Bad CRC takes index
            ' 2.
            myDataTable.Columns.Add(New DataColumn("Bad CRC", GetType(System.String)))
            ' The Total column at index 3 is separate from the Total row added at i = 41. One is a
            ' column name and the other is a cell value in column 0, so renaming either one leaves
            ' the other as it is.
            myDataTable.Columns.Add(New DataColumn("Total", GetType(System.String)))
            ' This name holds a space and a percent sign. Any lookup by name, in code or in a
            ' DataView filter expression, has to give it exactly, and an expression needs it in
            ' square brackets. It takes index 4, the last column before the slot columns.
            myDataTable.Columns.Add(New DataColumn("PER %", GetType(System.String)))

            ' The slot columns take indexes 5..20. Sixteen is the largest slot count in the
            ' brackets, used by the DRC 0 and DRC 1 rows.
            myDataTable.Columns.Add(New DataColumn("Slot 1", GetType(System.String)))
            ' Slot k lands at index 4 + k, so Slot 2 is index 6. That index is "0" on every row
            ' whose brackets give 2 or more slots, and "-" on every row that gives 1.
            myDataTable.Columns.Add(New DataColumn("Slot 2", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 3", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 4", GetType(System.String)))
            ' Slot 5, at index 9, is the first column that the 4-slot rows of DRC 3 and DRC 5 show
            ' as "-".
            myDataTable.Columns.Add(New DataColumn("Slot 5", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 6", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 7", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 8", GetType(System.String)))
            ' Slot 9, at index 13, is the first column the 8-slot DRC 2 rows show as "-". It is
            ' "0" only on the eight 16-slot rows.
            myDataTable.Columns.Add(New DataColumn("Slot 9", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 10", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 11", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 12", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 13", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 14", GetType(System.String)))
            myDataTable.Columns.Add(New DataColumn("Slot 15", GetType(System.String)))
            ' Slot 16 is index 20, the highest index any Case writes. A column added after it
            ' would stay DBNull on every row, because no Case writes index 21.
            myDataTable.Columns.Add(New DataColumn("Slot 16", GetType(System.String)))

            '
            ' Add one row per DRC rate option, then the Total and Seq Num rows.
            Dim i As Integer
            ' The bounds match the Case list exactly: rows 0..40 are DRC rows, 41 is Total and 42
            ' is Seq Num. That makes 43 rows, and a row's position equals its i. An i with no
            ' matching Case would still add a row, with every field DBNull.
            For i = 0 To 42
                ' NewRow is called once per pass because a DataRow can join a table only once.
                ' Reusing one row object across passes would make the second Rows.Add throw. Each
                ' Case below writes all 21 indexes, 0 through 20, so no field of a listed row is
                ' left DBNull.
                myDataRow = myDataTable.NewRow()
                ' Slot rule for every DRC row: the second number in the brackets is how many slot
                ' columns start at "0", and the rest show "-". With n slots, indexes 5 to 4 + n
                ' get "0" and 5 + n to 20 get "-". For example, "DRC 2[128,8,512]" fills 5..12 and
                ' dashes 13..20.
                Select Case i
                    ' Rows are added in Case order with no sort, so this row is row 0 of the table
                    ' and the top row of the view. Moving a Case moves its row in the grid.
                    Case 0
                        ' All 16 slot columns (indexes 5..20) start at "0", matching the 16 in the
                        ' brackets. Every DRC 0 and DRC 1 row follows the same pattern.
                        myDataRow(0) = "DRC 0[128,16,1024]"
                        ' Good CRC starts as the string "0", not as a number. The column type is
                        ' String, so any arithmetic on this count has to parse the text first.
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        ' Total, at index 3, is "0" on rows 0 to 41 and "-" only on row 42, Seq
                        ' Num.
                        myDataRow(3) = "0"
                        ' PER % starts as the text "0" while Total is also "0", so no division
                        ' takes place here.
                        myDataRow(4) = "0"
                        ' Slot 1, at index 5, is "0" on all 41 DRC rows, because the smallest slot
                        ' count in any bracket is 1. Only the Total and Seq Num rows show "-"
                        ' there.
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        ' From index 13 (Slot 9) on, "0" appears only in the 16-slot rows 0 to 7.
                        ' The 8-slot rows show "-" here.
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        ' With 16 slots, 4 + 16 = 20, which is the last field, so the DRC 0 and
                        ' DRC 1 rows have no "-" at all.
                        myDataRow(20) = "0"

                    ' Case 1 differs from Case 0 only in its label: the first bracket number goes
                    ' from 128 to 256. That number plays no part in which fields get "0".
                    Case 1
                        myDataRow(0) = "DRC 0[256,16,1024]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        myDataRow(20) = "0"

                    ' The DRC 0 group takes rows 0 to 3, one row for each first bracket number:
                    ' 128, 256, 512 and 1024. All four rows have identical fields after the label.
                    Case 2
                        myDataRow(0) = "DRC 0[512,16,1024]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        myDataRow(20) = "0"

                    ' Row 3 closes the DRC 0 group. The third bracket number, 1024, is the same on
                    ' all four DRC 0 rows and, like the first, does not change the slot fill.
                    Case 3
                        myDataRow(0) = "DRC 0[1024,16,1024]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        myDataRow(20) = "0"

                    ' DRC 1 takes rows 4 to 7, with the same four first bracket numbers as DRC 0
                    ' and the same 16-slot fill. Rows 0 to 7 are the only rows in the table with
                    ' no "-".
                    Case 4
                        myDataRow(0) = "DRC 1[128,16,1024]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        myDataRow(20) = "0"

                    ' Row 5 is DRC 1 with 256 first in its brackets. Its fields after the label
                    ' match rows 0 to 7 exactly.
                    Case 5
                        myDataRow(0) = "DRC 1[256,16,1024]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        myDataRow(20) = "0"

                    ' The bracket text is only a label in column 0, and the fill below is written
                    ' out by hand. Changing the slot number inside a label does not change that
                    ' row's fill, so the two have to be kept in step by hand.
                    Case 6
                        myDataRow(0) = "DRC 1[512,16,1024]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        myDataRow(20) = "0"

                    ' Row 7 is the last row with all 16 slots at "0". From row 8 on, index 20 is
                    ' "-" in every row.
                    Case 7
                        myDataRow(0) = "DRC 1[1024,16,1024]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "0"
                        myDataRow(14) = "0"
                        myDataRow(15) = "0"
                        myDataRow(16) = "0"
                        myDataRow(17) = "0"
                        myDataRow(18) = "0"
                        myDataRow(19) = "0"
                        myDataRow(20) = "0"

                    ' Row 8 opens DRC 2, rows 8 to 11, the only group with 8 slots. Counting from
                    ' index 1, it has 12 fields of "0" after the label before the run of "-".
                    Case 8
                        myDataRow(0) = "DRC 2[128,8,512]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        ' With 8 in the brackets, Slot 1..8 (indexes 5..12) start at "0" and Slot
                        ' 9..16 (13..20) are "-". The other DRC 2 rows repeat this.
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 9 is DRC 2 with 256 first and has the same fill as row 8. Of its 20
                    ' fields after the label, 12 are "0" and 8 are "-".
                    Case 9
                        myDataRow(0) = "DRC 2[256,8,512]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 10's first and third bracket numbers are both 512, but only the middle 8
                    ' decides its fill.
                    Case 10
                        myDataRow(0) = "DRC 2[512,8,512]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 11 closes DRC 2. Its last "0" is at index 12, Slot 8, the same as rows 8
                    ' to 10.
                    Case 11
                        myDataRow(0) = "DRC 2[1024,8,512]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "0"
                        myDataRow(10) = "0"
                        myDataRow(11) = "0"
                        myDataRow(12) = "0"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 12 opens DRC 3, rows 12 to 15. Indexes 1 to 8 hold "0" and the remaining
                    ' 12 fields hold "-".
                    Case 12
                        myDataRow(0) = "DRC 3[128,4,256]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        ' With 4 in the brackets, only indexes 5..8 start at "0" and "-" begins at
                        ' 9. The remaining DRC 3 rows repeat this.
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 13 is DRC 3 with 256 first and 256 third, and its fill is the same as
                    ' row 12.
                    Case 13
                        myDataRow(0) = "DRC 3[256,4,256]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' In DRC 3 the first bracket numbers step through 128, 256, 512 and 1024, one
                    ' row each, as in DRC 0 to DRC 2.
                    Case 14
                        myDataRow(0) = "DRC 3[512,4,256]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 15 closes DRC 3. The next 4-slot rows, DRC 5, come only at rows 20 to
                    ' 22, after the 2-slot DRC 4 group.
                    Case 15
                        myDataRow(0) = "DRC 3[1024,4,256]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 16 opens DRC 4, rows 16 to 19, the first 2-slot group. Indexes 1 to 6
                    ' are "0" and the other 14 fields are "-".
                    Case 16
                        myDataRow(0) = "DRC 4[128,2,128]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        ' With 2 in the brackets, only indexes 5 and 6 start at "0" and "-" begins
                        ' at 7. The remaining DRC 4 rows repeat this.
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 17 is DRC 4 with 256 first. The third number, 128, is shared by all four
                    ' DRC 4 rows and does not affect the fill.
                    Case 17
                        myDataRow(0) = "DRC 4[256,2,128]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 18 has the same fill as rows 16, 17 and 19. Only its label differs.
                    Case 18
                        myDataRow(0) = "DRC 4[512,2,128]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 19 closes DRC 4. From here the groups differ in size: DRC 5 has three
                    ' rows and DRC 6 has four.
                    Case 19
                        myDataRow(0) = "DRC 4[1024,2,128]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 20 opens DRC 5, rows 20 to 22. Its first bracket numbers are 512, 1024
                    ' and 2048, not the 128 to 1024 run of the groups before it.
                    Case 20
                        myDataRow(0) = "DRC 5[512,4,128]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        ' The slot count follows only the second bracket number. DRC 5 rows get 4
                        ' slots, like DRC 3, even though their other numbers differ.
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 21's fields after the label are identical to row 13's. Only the label
                    ' text tells the two rows apart.
                    Case 21
                        myDataRow(0) = "DRC 5[1024,4,128]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 22 closes DRC 5 and is the last 4-slot row. From row 23 on, no row has
                    ' more than 2 slots.
                    Case 22
                        myDataRow(0) = "DRC 5[2048,4,128]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "0"
                        myDataRow(8) = "0"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 23 opens DRC 6, rows 23 to 26, the first 1-slot group. Indexes 1 to 5
                    ' are "0" and the other 15 fields are "-".
                    Case 23
                        myDataRow(0) = "DRC 6[128,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        ' With 1 in the brackets, only index 5 (Slot 1) starts at "0". The
                        ' remaining DRC 6 rows repeat this.
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 24 is DRC 6 with 256 first. Its third number, 64, is shared by every row
                    ' from 23 to 40.
                    Case 24
                        myDataRow(0) = "DRC 6[256,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 25 has the same fill as rows 23, 24 and 26.
                    Case 25
                        myDataRow(0) = "DRC 6[512,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 26 closes DRC 6. It is the last DRC group whose first bracket numbers
                    ' run 128, 256, 512 and 1024; none of the later rows starts with 128.
                    Case 26
                        myDataRow(0) = "DRC 6[1024,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 27 opens DRC 7, rows 27 to 29, with first numbers 512, 1024 and 2048.
                    Case 27
                        myDataRow(0) = "DRC 7[512,2,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        ' The slot count does not fall steadily with the DRC number: DRC 7 goes
                        ' back up to 2 after DRC 6 had 1. Each row's first "-" index has to be
                        ' read from its own brackets.
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 28 has 2 slots, so indexes 1 to 6 are "0", the same fields as the DRC 4
                    ' rows 16 to 19.
                    Case 28
                        myDataRow(0) = "DRC 7[1024,2,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 29 closes DRC 7. Its fields match rows 27 and 28 and the two DRC 8 rows
                    ' that follow.
                    Case 29
                        myDataRow(0) = "DRC 7[2048,2,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 30 opens DRC 8, which has only two rows, 30 and 31, with first numbers
                    ' 1024 and 3072.
                    Case 30
                        myDataRow(0) = "DRC 8[1024,2,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 31 is DRC 8 with 3072 first and still has 2 slots. The number 3072
                    ' appears again only in row 37, DRC 11.
                    Case 31
                        myDataRow(0) = "DRC 8[3072,2,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 32 opens DRC 9, rows 32 to 34, with first numbers 512, 1024 and 2048,
                    ' like DRC 7 but with 1 slot instead of 2.
                    Case 32
                        myDataRow(0) = "DRC 9[512,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        ' DRC 9 rows have 1 slot, so "-" again begins at index 6.
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 33's fields are identical to those of rows 23 to 26: indexes 1 to 5 are
                    ' "0" and the rest are "-".
                    Case 33
                        myDataRow(0) = "DRC 9[1024,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 34 closes DRC 9. From here on, each DRC group has at most two rows.
                    Case 34
                        myDataRow(0) = "DRC 9[2048,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 35 is the only DRC 10 row. Its first number, 4096, is shared only with
                    ' row 38.
                    Case 35
                        myDataRow(0) = "DRC 10[4096,2,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        ' DRC 10 has 2 slots, so indexes 5 and 6 start at "0".
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 36 opens DRC 11, which covers rows 36 and 37.
                    Case 36
                        myDataRow(0) = "DRC 11[1024,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        ' DRC 11 and DRC 12 rows have 1 slot each, so "-" begins at index 6.
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 37 has the same fill as row 36. Only the first bracket number in the
                    ' label differs.
                    Case 37
                        myDataRow(0) = "DRC 11[3072,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 38 is the only DRC 12 row and has 1 slot, like DRC 11.
                    Case 38
                        myDataRow(0) = "DRC 12[4096,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 39 is the only DRC 13 row and the last 2-slot row in the table.
                    Case 39
                        myDataRow(0) = "DRC 13[5120,2,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        myDataRow(6) = "0"
                        ' DRC 13 has 2 slots, so "-" begins at index 7.
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 40 is the last DRC row. Adding another rate row means renumbering the
                    ' Total and Seq Num Cases to higher values and raising the loop's upper bound
                    ' by one, or the last Case is never reached.
                    Case 40
                        myDataRow(0) = "DRC 14[5120,1,64]"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        myDataRow(4) = "0"
                        myDataRow(5) = "0"
                        ' DRC 14 has 1 slot, so "-" begins at index 6.
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 41, the first summary row, comes right after the last DRC row, so both
                    ' summary rows stay below every rate in the unsorted grid.
                    Case 41
                        ' The Total row uses "0" only for Good CRC, Bad CRC and Total. Its label
                        ' sits in the DRC Rate column.
                        myDataRow(0) = "Total"
                        myDataRow(1) = "0"
                        myDataRow(2) = "0"
                        myDataRow(3) = "0"
                        ' PER % is "-" on this row, unlike the DRC rows, where it starts at "0";
                        ' all slot columns are "-" too.
                        myDataRow(4) = "-"
                        ' Unlike any DRC row, this row shows "-" in Slot 1 (index 5) as well. No
                        ' row from 41 on has a "0" past index 3.
                        myDataRow(5) = "-"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        myDataRow(20) = "-"

                    ' Row 42, Seq Num, is the last Case and equals the loop's upper bound, so it
                    ' is the bottom row of the grid.
                    Case 42
                        ' The Seq Num row keeps its label in the DRC Rate column and carries a
                        ' single value.
                        myDataRow(0) = "Seq Num"
                        ' That value sits in the Good CRC column (index 1). Every other column on
                        ' this row is "-".
                        myDataRow(1) = "0"
                        ' Bad CRC is "-" here. This is the only row where index 2 is not "0".
                        myDataRow(2) = "-"
                        myDataRow(3) = "-"
                        myDataRow(4) = "-"
                        myDataRow(5) = "-"
                        myDataRow(6) = "-"
                        myDataRow(7) = "-"
                        myDataRow(8) = "-"
                        myDataRow(9) = "-"
                        myDataRow(10) = "-"
                        myDataRow(11) = "-"
                        myDataRow(12) = "-"
                        myDataRow(13) = "-"
                        myDataRow(14) = "-"
                        myDataRow(15) = "-"
                        myDataRow(16) = "-"
                        myDataRow(17) = "-"
                        myDataRow(18) = "-"
                        myDataRow(19) = "-"
                        ' Index 20 is "-" on both summary rows, so across the whole table it holds
                        ' "0" only on rows 0 to 7.
                        myDataRow(20) = "-"

                End Select
                ' NewRow only builds a detached row. The row joins the table, and appears in
                ' myDataView, only when it is added here.
                myDataTable.Rows.Add(myDataRow)
            Next

            '
            ' Set up formatting of grid table.
            Dim myGridTabStyle As New DataGridTableStyle
            ' MappingName has to equal the name of the table the grid shows. myDataTable is
            ' created without a TableName, so giving the table a name would leave this style
            ' unused, and the grid would build default columns instead.
            myGridTabStyle.MappingName = ""
            ' Sorting is off. Every column holds text, so a sort would put "10" before "9" and
            ' break the fixed order of DRC rows, then Total, then Seq Num.
            myGridTabStyle.AllowSorting = False
            ' At 43 rows, a 16-pixel row height comes to about 688 pixels of rows below the
            ' header.
            myGridTabStyle.PreferredRowHeight = 16

            ' One variable serves all 21 column styles. Each block starts with New because the
            ' previous object is already in GridColumnStyles. Setting its properties again would
            ' reshape the column just added instead of making a new one.
            Dim TextCol As DataGridTextBoxColumn

            ' Each style names its DataColumn through MappingName, which must match the column
            ' name exactly, including the space in "PER %".
            TextCol = New DataGridTextBoxColumn()
            ' With a table style in place, the grid shows only the columns listed in
            ' GridColumnStyles, in the order they are added. Here that order follows the table's
            ' column order.
            TextCol.MappingName = "DRC Rate"
            ' HeaderText is only the caption drawn above the column. It can differ from
            ' MappingName without changing which DataColumn the column shows.
            TextCol.HeaderText = "DRC Rate"
            ' Center alignment is set on every one of the 21 styles, so "0" and "-" line up the
            ' same way in each column.
            TextCol.Alignment = HorizontalAlignment.Center
            ' The widths add up to 125 + 3 × 70 + 17 × 50 = 1185 pixels, not counting the row
            ' header.
            TextCol.Width = 125
            ' Any table column left without a matching style here does not appear in the grid. So
            ' all 21 blocks together have to cover the 21 table columns.
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            ' Good CRC also shows the Seq Num row's single value, so its 70 pixels hold both the
            ' counts and that value.
            TextCol.MappingName = "Good CRC"
            TextCol.HeaderText = "Good CRC"
            TextCol.Alignment = HorizontalAlignment.Center
            ' The three count columns share the width 70. DRC Rate, at 125, is the widest column;
            ' its longest labels, such as "DRC 0[1024,16,1024]", have 19 characters.
            TextCol.Width = 70
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Bad CRC"
            TextCol.HeaderText = "Bad CRC"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 70
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Total"
            TextCol.HeaderText = "Total"
            TextCol.Alignment = HorizontalAlignment.Center
            ' This style maps to the column named Total at index 3, not to the Total row at i =
            ' 41.
            TextCol.Width = 70
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "PER %"
            TextCol.HeaderText = "PER %"
            TextCol.Alignment = HorizontalAlignment.Center
            ' PER % is 50 pixels wide, the same as the slot columns and narrower than the 70 of
            ' the count columns before it.
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            ' The Slot 1 to Slot 16 styles follow. Each maps to the column at index 4 + k, and
            ' together their 16 × 50 = 800 pixels are about two thirds of the grid's 1185.
            TextCol.MappingName = "Slot 1"
            TextCol.HeaderText = "Slot 1"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            ' Slot 2 shows "0" on 30 of the 41 DRC rows. The 11 one-slot rows show "-".
            TextCol.MappingName = "Slot 2"
            TextCol.HeaderText = "Slot 2"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            ' Slot 3 and Slot 4 show "0" on 19 DRC rows, those with 4, 8 or 16 slots.
            TextCol.MappingName = "Slot 3"
            TextCol.HeaderText = "Slot 3"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 4"
            TextCol.HeaderText = "Slot 4"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            ' Slots 5 to 8 show "0" on 12 rows, the ones with 8 or 16 slots.
            TextCol.MappingName = "Slot 5"
            TextCol.HeaderText = "Slot 5"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 6"
            TextCol.HeaderText = "Slot 6"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 7"
            TextCol.HeaderText = "Slot 7"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 8"
            TextCol.HeaderText = "Slot 8"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            ' Slots 9 to 16 show "0" only on the 8 rows with 16 slots, rows 0 to 7.
            TextCol.MappingName = "Slot 9"
            TextCol.HeaderText = "Slot 9"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 10"
            TextCol.HeaderText = "Slot 10"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 11"
            TextCol.HeaderText = "Slot 11"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 12"
            TextCol.HeaderText = "Slot 12"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 13"
            TextCol.HeaderText = "Slot 13"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 14"
            TextCol.HeaderText = "Slot 14"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 15"
            TextCol.HeaderText = "Slot 15"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            TextCol = New DataGridTextBoxColumn()
            TextCol.MappingName = "Slot 16"
            ' Slot 16 is the last style. Its Add brings the count to 21, one for each table
            ' column, before the whole table style is handed to the grid.
            TextCol.HeaderText = "Slot 16"
            TextCol.Alignment = HorizontalAlignment.Center
            TextCol.Width = 50
            myGridTabStyle.GridColumnStyles.Add(TextCol)

            ' Associate this Style with the Grid
            DataGridTCStats.TableStyles.Add(myGridTabStyle)
            ' The TableStyles.Add just above throws if the grid already holds a style with the
            ' same MappingName. A second call on the same grid therefore jumps to the Catch and
            ' skips this line, and the view is still returned.
            DataGridTCStats.CaptionVisible = False

        Catch ex As Exception
            ' The exception is handed on here and not rethrown, so the caller always gets a view.
            ' It cannot tell a full table from a partly built one.
            General.ErrorHandler(ex, "", Nothing, Nothing)

        End Try
        ' myDataView is created before the Try, so this never returns Nothing. After an exception
        ' it holds whatever columns and rows were built up to that point, possibly none.
        Return myDataView
    End Function
#End Region

#End Region

End Class
