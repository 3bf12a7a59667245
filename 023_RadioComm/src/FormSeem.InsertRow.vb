' Adds a blank row to the grid just above the current row by copying every existing cell into a
' temporary array, placing the empty row at the chosen index, rebinding the grid to a new source
' one row larger, and writing the cells back. It shares NumRows, arraySEEMTempData and the
' StopRowColChecking flag with the rest of the form.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Drawing.Printing

Partial Friend Class FormSeem
    Inherits System.Windows.Forms.Form


    Private Sub cmdInsertRow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsertRow.Click

        Dim RowSelected As Integer
        Dim i As Integer
        Dim k As Integer


        Try

            ' Clearing first makes the ReDim Preserve below build a fresh array rather than keep
            ' old data.
            arraySEEMTempData = Nothing

            If ValidTable = False Then
                MessageBox.Show("A valid table must already be open before a row can be deleted.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The flag stays raised for the whole rebuild and is lowered both on success and in
            ' the Catch.
            StopRowColChecking = True

            RowSelected = DataGridSEEM.CurrentRowIndex

            ' NumRows already counts the new row here, so the copy loop's NumRows - 2 is the last
            ' old row.
            NumRows = NumRows + 1
            ReDim Preserve arraySEEMTempData(5, NumRows - 1)

            k = 0
            For i = 0 To NumRows - 2
                ' Example: with 3 old rows and row 1 selected, temp rows become old 0, blank, old
                ' 1, old 2; after the blank, k runs one ahead of i.
                If i = RowSelected Then
                    arraySEEMTempData(0, k) = ""
                    arraySEEMTempData(1, k) = ""
                    arraySEEMTempData(2, k) = ""
                    arraySEEMTempData(3, k) = ""
                    arraySEEMTempData(4, k) = ""
                    arraySEEMTempData(5, k) = ""
                    k = k + 1
                End If
                arraySEEMTempData(0, k) = CStr(DataGridSEEM.Item(i, 0))
                arraySEEMTempData(1, k) = CStr(DataGridSEEM.Item(i, 1))
                arraySEEMTempData(2, k) = CStr(DataGridSEEM.Item(i, 2))
                arraySEEMTempData(3, k) = CStr(DataGridSEEM.Item(i, 3))
                arraySEEMTempData(4, k) = CStr(DataGridSEEM.Item(i, 4))
                arraySEEMTempData(5, k) = CStr(DataGridSEEM.Item(i, 5))
                k = k + 1
            Next i

            ' assign new number of rows to data table
            DataGridSEEM.DataSource = CreateDataSource(NumRows)

            ' The new data source is empty, so the saved cells are written back row by row.
            For i = 0 To NumRows - 1
                DataGridSEEM.Item(i, 0) = arraySEEMTempData(0, i)
                DataGridSEEM.Item(i, 1) = arraySEEMTempData(1, i)
                DataGridSEEM.Item(i, 2) = arraySEEMTempData(2, i)
                DataGridSEEM.Item(i, 3) = arraySEEMTempData(3, i)
                DataGridSEEM.Item(i, 4) = arraySEEMTempData(4, i)
                DataGridSEEM.Item(i, 5) = arraySEEMTempData(5, i)
            Next i

            StopRowColChecking = False

        Catch ex As Exception
            StopRowColChecking = False
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
