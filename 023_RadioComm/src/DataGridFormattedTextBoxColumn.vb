' Paints a DataGrid text column whose cells in the grid's last column get a white, red or green
' background, read from the shared two-dimensional GridCellArray by row and column. The column's
' own index is looked up on the first paint and kept, and every path ends in the base Paint.
Option Strict Off
Option Explicit On


Public Class DataGridFormattedTextBoxColumn
    Inherits DataGridTextBoxColumn

    ''' <summary>
    ''' -2 means not yet resolved. IndexOf returns -1 when this style is not in the collection, so
    ''' the value stays -2 and the lookup is retried on the next paint.
    ''' </summary>
    Private column As Integer


    Sub New()
        column = -2
    End Sub

    Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal Bounds As Rectangle, ByVal [Source] As CurrencyManager, ByVal RowNum As Integer, ByVal BackBrush As Brush, ByVal ForeBrush As Brush, ByVal AlignToRight As Boolean)
        Try
            If GridCellArray Is Nothing Then
                MyBase.Paint(g, Bounds, [Source], RowNum, BackBrush, ForeBrush, AlignToRight)
                Exit Sub
            End If

            Try
                Dim dataGrid As DataGrid = Me.DataGridTableStyle.DataGrid
                Dim totalCol As Integer

                If column = -2 Then
                    Dim index As Integer = Me.DataGridTableStyle.GridColumnStyles.IndexOf(Me)
                    If index > -1 Then
                        column = index
                    End If
                End If

                ' This is the upper bound of the second dimension, which is the last column index.
                ' For an array dimensioned (9, 3) it is 3, so only the style at index 3 gets
                ' coloured.
                totalCol = UBound(GridCellArray, 2)


                If column <> totalCol Then 'Only make changes to last column in grid
                    Exit Try
                End If

                ' A value matching none of the three keeps the brush passed in. A RowNum past the
                ' first dimension throws, the empty Catch swallows it, and the cell is still
                ' painted with the default brush.
                If GridCellArray(RowNum, totalCol) = DataGridCellBackcolor.Normal Then
                    BackBrush = Brushes.White
                ElseIf GridCellArray(RowNum, totalCol) = DataGridCellBackcolor.Red Then
                    BackBrush = Brushes.Red
                ElseIf GridCellArray(RowNum, totalCol) = DataGridCellBackcolor.Green Then
                    BackBrush = Brushes.Green
                End If


            Catch ex As Exception

            Finally
                MyBase.Paint(g, Bounds, [Source], RowNum, BackBrush, ForeBrush, AlignToRight)
            End Try


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
