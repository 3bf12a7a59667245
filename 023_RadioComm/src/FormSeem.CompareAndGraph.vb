' Compares the loaded SEEM table with a second NVM or RBU file, deletes the grid's current row,
' and graphs the hex data of the current row. Each handler sets the shared StopRowColChecking flag
' while it changes the grid, and clears it again on its normal exits. Compare needs ValidTable and
' NumRows from an already open table. It fills grid column 5 and the GridCellArray colors, and
' sets CompareDataLoaded, which the graph handler reads to decide whether column 5 supplies a
' second series. Compare and delete both use arraySEEMTempData as scratch rows and erase it before
' use.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Friend Class FormSeem
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a second file of the same layout, writes its chosen value column into grid column 5,
    ''' and marks each row red or normal by whether that value differs from the grid's column 4.
    ''' </summary>
    Private Sub cmdCompare_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCompare.Click


        Dim TextLine As String
        Dim FileToCompareTo As String
        Dim X As Integer
        Dim CompareData() As String
        Dim CompareString As String
        Dim I As Integer
        Try
            FileToCompareTo = ""
            TextLine = ""
            CompareData = Nothing
            CompareString = ""


            ' NumRows from the open table sets how many lines are read from the second file, so a
            ' table must be open first.
            If ValidTable = False Then
                MessageBox.Show("A valid table must already be open before a Compare can take place.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'Default file type is for NV files
            If State = 0 Then
                ' State 0 selects NVM files, and any other State value selects RBU.
                FormGeneralPtr.OpenFileDialog1.Filter = "NVM Files (*.NVM)|*.NVM"
            Else
                FormGeneralPtr.OpenFileDialog1.Filter = "RBU Files (*.RBU)|*.RBU"
            End If
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"


            FormGeneralPtr.OpenFileDialog1.ShowDialog()
            FileToCompareTo = FormGeneralPtr.OpenFileDialog1.FileName
            ' An empty FileName after the dialog closes is taken as a cancel.
            If FileToCompareTo = "" Then Exit Sub 'canceled

            Cursor.Current = Cursors.WaitCursor

            'Make sure no grid cell changes are done during this sub
            StopRowColChecking = True


            Try
                ' File number 1 is closed on the bad-name exit and after the read loop.
                FileOpen(1, FileToCompareTo, OpenMode.Input)
            Catch ex As Exception
                MessageBox.Show("Error while attempting to open file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Cursor.Current = Cursors.Default
                StopRowColChecking = False
                Exit Sub
            End Try

            'Clear temp array
            Erase arraySEEMTempData

            ' Only NumRows lines are read, so extra lines at the end of the second file are
            ' ignored.
            X = 0
            'Read in the data and store it to a temp array
            For I = 0 To (NumRows - 1)

                ' Preserve can grow only the last dimension, so the array is laid out as six
                ' fields by row and widened one row per pass.
                ReDim Preserve arraySEEMTempData(5, I)

                ' LineInput throwing at end of file, or a line with fewer than five comma fields
                ' raising an index error, lands in this Catch and ends reading.
                Try
                    'Read in one line of data
                    TextLine = LineInput(1)


                    'Read in each line of data
                    If TextLine.Length > 0 Then
                        ' An empty line leaves its slot blank and is not counted in X, so X falls
                        ' short of NumRows and the count check below stops the compare.
                        CompareData = Split(TextLine, ",")
                        arraySEEMTempData(0, I) = CompareData(0)


                        ' The first field is a name. If its first character is not a letter A to
                        ' Z, the file is taken as the wrong format and the compare ends without a
                        ' message after closing the file.
                        If (InStr(1, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", UCase(Mid(arraySEEMTempData(0, I), 1, 1))) = 0) Then
                            'File error
                            FileClose(1)
                            Cursor.Current = Cursors.Default
                            StopRowColChecking = False
                            Exit Sub
                        End If

                        If arraySEEMTempData(0, I) = "-999" Then
                            'done
                            Exit For
                        End If
                        arraySEEMTempData(1, I) = CompareData(1)
                        arraySEEMTempData(2, I) = CompareData(2)
                        arraySEEMTempData(3, I) = CompareData(3)
                        arraySEEMTempData(4, I) = CompareData(4)
                        ' The sixth field is optional. A line with exactly six fields keeps it,
                        ' and otherwise that slot is stored as empty text.
                        If UBound(CompareData) = 5 Then
                            arraySEEMTempData(5, I) = CompareData(5)
                        Else
                            arraySEEMTempData(5, I) = ""
                        End If


                        ' X counts only the rows actually filled, unlike I, which also advances
                        ' over empty lines.
                        X = X + 1


                    End If
                Catch ex As Exception
                    'No more data
                    Exit For
                End Try
            Next I

            FileClose(1)

            'Check that the compare table matches the same name and type as the one in the datagrid table 
            If X <> NumRows Then
                ' Example: a 40-row grid against a file with only 39 usable lines gives X = 39 and
                ' stops here.
                MessageBox.Show("The file you are trying to compare to has a different number of rows that is currently loaded in the window.  This might mean you are comparing 2 different file types.  " & _
                    "Cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Cursor.Current = Cursors.Default
                StopRowColChecking = False
                Exit Sub
            End If

            'Reset the color cell display 
            ReDim Preserve GridCellArray(X - 1, 5)

            'Check the rows
            For I = 0 To X - 1
                ' optReadColumn compares the other file's fifth field and optCompareColumn its
                ' sixth, both against the grid's own column 4. The compared text is then written
                ' into grid column 5 whether or not it matched.
                If optReadColumn.Checked = True Then
                    CompareString = arraySEEMTempData(4, I)

                    'Highlight any cells that are different between tables
                    If DataGridSEEM.Item(I, 4) <> CompareString Then
                        ' GridCellArray holds the color for column 5 of each row, red where the
                        ' two tables differ.
                        GridCellArray(I, 5) = DataGridCellBackcolor.Red
                    Else
                        GridCellArray(I, 5) = DataGridCellBackcolor.Normal
                    End If
                ElseIf optCompareColumn.Checked = True Then
                    CompareString = arraySEEMTempData(5, I)

                    'Highlight any cells that are different between tables
                    If DataGridSEEM.Item(I, 4) <> CompareString Then
                        GridCellArray(I, 5) = DataGridCellBackcolor.Red
                    Else
                        GridCellArray(I, 5) = DataGridCellBackcolor.Normal
                    End If
                End If

                'Update column with new data
                DataGridSEEM.Item(I, 5) = CompareString
            Next


            'Done with the temp array
            Erase arraySEEMTempData

            ' CompareDataLoaded tells the graph handler that column 5 now holds data for a second
            ' series.
            ValidTable = True
            CompareDataLoaded = True
            ' Moves the grid back to the first row once the compare is done.
            DataGridSEEM.CurrentRowIndex = 0

            Cursor.Current = Cursors.Default
            StopRowColChecking = False

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the grid's current row. It copies every other row into arraySEEMTempData, rebuilds
    ''' the data source one row shorter, then writes the kept rows back in order.
    ''' </summary>
    Private Sub cmdDeleteRow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDeleteRow.Click

        Dim CurrentRow As Integer
        Dim X As Integer
        Dim Z As Integer

        Try

            Erase arraySEEMTempData

            If ValidTable = False Then
                MessageBox.Show("A valid table must already be open before a row can be deleted.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'Check
            If NumRows <= 0 Then Exit Sub

            ' An empty table has nothing to delete, so the flag is only set once there is a row.
            StopRowColChecking = True

            'First, save current data in the table to the temp location except
            'For the current row
            'Save current row
            CurrentRow = DataGridSEEM.CurrentRowIndex
            'Subtract 1 row from the table
            NumRows = NumRows - 1
            ' The temp array is sized to the new, smaller row count.
            ReDim Preserve arraySEEMTempData(5, NumRows - 1)
            ' The loop runs over the old row count, and Z only advances on kept rows. Example: 5
            ' rows with row 2 current gives NumRows 4, X from 0 to 4, and rows 0, 1, 3 and 4 land
            ' at Z 0 to 3.
            Z = 0
            'Put data in the temp array but leave out the row that was deleted
            For X = 0 To (NumRows)
                If X <> CurrentRow Then
                    arraySEEMTempData(0, Z) = DataGridSEEM.Item(X, 0)
                    arraySEEMTempData(1, Z) = DataGridSEEM.Item(X, 1)
                    arraySEEMTempData(2, Z) = DataGridSEEM.Item(X, 2)
                    arraySEEMTempData(3, Z) = DataGridSEEM.Item(X, 3)
                    arraySEEMTempData(4, Z) = DataGridSEEM.Item(X, 4)
                    arraySEEMTempData(5, Z) = DataGridSEEM.Item(X, 5)
                    Z = Z + 1
                End If
            Next

            'Reset the datagrid (this will get rid of the current row in the table)
            DataGridSEEM.DataSource = CreateDataSource(NumRows)


            'Now set the values in the table to the values in the temp table
            For X = 0 To (NumRows - 1)

                ' The rebuilt source has NumRows empty rows, so all six columns, including the
                ' compare column, are refilled from the temp copy.
                DataGridSEEM.Item(X, 0) = arraySEEMTempData(0, X)
                DataGridSEEM.Item(X, 1) = arraySEEMTempData(1, X)
                DataGridSEEM.Item(X, 2) = arraySEEMTempData(2, X)
                DataGridSEEM.Item(X, 3) = arraySEEMTempData(3, X)
                DataGridSEEM.Item(X, 4) = arraySEEMTempData(4, X)
                DataGridSEEM.Item(X, 5) = arraySEEMTempData(5, X)

            Next

            StopRowColChecking = False

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the current row's hex text into one or two series of numbers and shows them in a new
    ''' FormGraphing window. The read data comes from column 4 and, when CompareDataLoaded is set,
    ''' the matching part of column 5. Some NV names split into several graphs, and the user picks
    ''' one.
    ''' </summary>
    Private Sub cmdGraphData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGraphData.Click

        Try

            Dim TempDec As Short
            Dim TempDec2 As Short
            Dim TempHex As String
            Dim Data() As String
            Dim Data2() As String
            Dim GraphData As String
            Dim GraphData2 As String
            Dim BackupGraphData As String
            Dim TempData As Short
            Dim TempData2 As Short
            Dim Cutter() As Short
            Dim SeemData As String
            Dim Graph As Integer
            Dim GraphTitle As String
            Dim GraphTitle2 As String
            Dim GraphTitle3 As String
            Dim GraphTitle4 As String
            Dim ReadTextBoxData As String
            Dim Position As Integer
            Dim CompareTextBoxData As String
            Dim textBoxData As DataGridFormattedTextBoxColumn
            Dim ChosenGraph As Short
            Dim I As Short
            Dim skipFirstDataByte As Boolean
            Dim ReadGraphRealData(,) As Double

            ReDim Data(3)
            ReDim Data2(3)
            GraphData = ""
            GraphData2 = ""
            TempHex = ""
            BackupGraphData = ""
            ReDim Cutter(3)
            SeemData = ""
            ReadTextBoxData = ""
            CompareTextBoxData = ""
            GraphTitle = ""
            GraphTitle2 = ""
            GraphTitle3 = ""
            GraphTitle4 = ""

            'Make sure no grid cell changes are done during this sub
            StopRowColChecking = True

            'Start
            Graph = 1
            ' skipFirstDataByte acts as a signed-byte flag: while it is True, the plotting loop
            ' turns each value above 127 negative.
            skipFirstDataByte = True

            'Set the byte size of the cut offs for MA's slopes and temps
            Cutter(1) = 2
            ' Cutter(n) is the number of hex characters per point in Data(n). Index 0 is unused
            ' because ChosenGraph starts at 1.
            Cutter(2) = 2
            Cutter(3) = 2

            'Get the NV/RBU name 
            'This will help distinguish which part of this sub needs to be accessed
            SeemData = DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 0)

            'Get which text is being selected to graph if any
            If DataGridSEEM.CurrentCell.ColumnNumber = 4 Or DataGridSEEM.CurrentCell.ColumnNumber = 5 Then
                ' When a column 4 or 5 cell is current, its edit TextBox selection decides how
                ' much of the row is graphed.
                textBoxData = DataGridSEEM.TableStyles("").GridColumnStyles(DataGridSEEM.CurrentCell.ColumnNumber)
                ReadTextBoxData = textBoxData.TextBox.SelectedText


                ' A selection equal to the whole cell graphs both full columns. Otherwise InStr
                ' finds the selected text in its own column, and the same start and length are cut
                ' from the other column. InStr returns the first occurrence, so repeated text maps
                ' to its earliest position.
                If ReadTextBoxData = DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, DataGridSEEM.CurrentCell.ColumnNumber) Then
                    'left clicked highlighted data
                    ReadTextBoxData = DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 4)
                    If CompareDataLoaded = True Then
                        CompareTextBoxData = DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 5)
                    End If
                Else
                    If DataGridSEEM.CurrentCell.ColumnNumber = 4 Then
                        ReadTextBoxData = textBoxData.TextBox.SelectedText
                        If CompareDataLoaded = True Then
                            Position = InStr(1, DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 4), ReadTextBoxData)
                            CompareTextBoxData = Mid(DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 5), Position, ReadTextBoxData.Length)
                        End If
                    Else
                        ' Selecting in column 5 takes the column 4 span from the same place, and
                        ' this branch reads column 5 without checking CompareDataLoaded.
                        CompareTextBoxData = textBoxData.TextBox.SelectedText
                        Position = InStr(1, DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 5), CompareTextBoxData)
                        ReadTextBoxData = Mid(DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 4), Position, CompareTextBoxData.Length)
                    End If
                End If
            Else
                ' With any other column current, the whole of columns 4 and 5 is used.
                ReadTextBoxData = DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 4)
                If CompareDataLoaded = True Then
                    CompareTextBoxData = DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 5)
                End If
            End If

            Select Case SeemData

                Case "NV_CDMA_TX_LIN_MASTER0", "NV_CDMA_TX_LIN_MASTER1", "NV_PCS_TX_LIN_MASTER0", "NV_PCS_TX_LIN_MASTER1"
                    'Here we need to show 3 graphs of slopes versus frequency for each gain state.

                    'Order of operations
                    Data(1) = Mid(ReadTextBoxData, 1, 2) & Mid(ReadTextBoxData, 5)
                    If CompareDataLoaded = True Then
                        Data2(1) = Mid(CompareTextBoxData, 1, 2) & Mid(CompareTextBoxData, 5)
                    End If

                    ' Graph = 2 makes the prompt below offer two choices, slopes or PDMs.
                    Graph = 2
                    GraphTitle = SeemData

                    GraphTitle2 = GraphTitle & " Slopes"
                    GraphTitle3 = GraphTitle & " PDM's"

                    ' Characters 5 onward are the slope bytes and form graph 1. Characters 1 to 2
                    ' hold the starting PDM, and characters 3 to 4 are not graphed.
                    Data(1) = Mid(ReadTextBoxData, 5)
                    If CompareDataLoaded = True Then
                        Data2(1) = Mid(CompareTextBoxData, 5)
                    End If


                    'Get the first PDM and offset
                    'Subrange Mobile Assessment

                    'start graphing for each of the 3 PDM lines.

                    ' i510x needs PDM to be inverted from the 255 dec value
                    If SubMA = SubMAType.i510x Or SubMA = SubMAType.i510x_iden Then
                        ' For the i510x sub types the starting PDM is counted down from 511.
                        ' Example: a first byte "10" gives 511 - 16 = 495.
                        TempData = (511 - Hex2Dec(Mid(ReadTextBoxData, 1, 2), False))
                        If CompareDataLoaded = True Then
                            TempData2 = (511 - Hex2Dec(Mid(CompareTextBoxData, 1, 2), False))
                        End If
                    Else
                        TempData = (Hex2Dec(Mid(ReadTextBoxData, 1, 2), False))
                        If CompareDataLoaded = True Then
                            TempData2 = (Hex2Dec(Mid(CompareTextBoxData, 1, 2), False))
                        End If
                    End If

                    GraphData = Mid(ReadTextBoxData, 5)
                    If CompareDataLoaded = True Then
                        GraphData2 = Mid(CompareTextBoxData, 5)
                    End If

                    ' Data(2) starts with the starting PDM in hex, and the loop below appends one
                    ' entry per slope step.
                    TempHex = Dec2Hex(TempData, 2)
                    If CompareDataLoaded = True Then
                        BackupGraphData = Dec2Hex(TempData2, 2)
                    End If

                    Data(2) = TempHex
                    If CompareDataLoaded = True Then
                        Data2(2) = BackupGraphData
                    End If

                    ' Each of the 36 passes takes the next two slope characters as a step, adds it
                    ' to the running PDM (or subtracts it for i510x), and appends the result.
                    ' Example: start 16 with steps 2 and 3 gives PDMs 16, 18 and 21. With the
                    ' start value, Data(2) holds 37 entries.
                    For I = 2 To 37 Step 1
                        'Use the PDM diff amount
                        TempDec = CShort(Hex2Dec(Mid(GraphData, 1, 2), False))
                        If CompareDataLoaded = True Then
                            TempDec2 = CShort(Hex2Dec(Mid(GraphData2, 1, 2), False))
                        End If

                        ' i510x needs PDM to be inverted from the 255 dec value
                        If SubMA = SubMAType.i510x Or SubMA = SubMAType.i510x_iden Then
                            TempData = (TempData - TempDec)
                            If CompareDataLoaded = True Then
                                TempData2 = (TempData2 - TempDec2)
                            End If
                        Else
                            TempData = (TempData + TempDec)
                            If CompareDataLoaded = True Then
                                TempData2 = (TempData2 + TempDec2)
                            End If
                        End If
                        TempHex = Dec2Hex(TempData, 2)

                        If CompareDataLoaded = True Then
                            BackupGraphData = Dec2Hex(TempData2, 2)
                        End If

                        Data(2) = Data(2) & TempHex

                        If CompareDataLoaded = True Then
                            Data2(2) = Data2(2) & BackupGraphData
                        End If

                        'Delete the current PDM data that was used
                        GraphData = Mid(GraphData, 3)
                        If CompareDataLoaded = True Then
                            GraphData2 = Mid(GraphData2, 3)
                        End If
                    Next I

                    ' Both graphs of this case are plotted without the negative conversion, and
                    ' the Cutter(2) change makes the plot loop read each PDM entry as four hex
                    ' characters.
                    skipFirstDataByte = False
                    'Indicate to the next part of the sub how many bytes to cut each data piece that is gotten here
                    Cutter(2) = 4


                Case "NV_TX_COMP0", "NV_TX_COMP1", "NV_PCS_TX_COMP0", "NV_PCS_TX_COMP1"
                    'There are three tables of data to be displayed here.

                    'Order of operations
                    'Temps v slopes

                    Graph = 3
                    ' The COMP value holds three blocks: characters 1 to 16 (eight 2-character
                    ' points) for graph 1, 17 to 32 for graph 3, and 33 onward for graph 2.
                    Data(1) = Mid(ReadTextBoxData, 1, 16)
                    If CompareDataLoaded = True Then
                        Data2(1) = Mid(CompareTextBoxData, 1, 16)
                    End If
                    GraphTitle = SeemData
                    ' Each title keeps the name up to "COMP", adds a label, then adds the name's
                    ' last character. Example: NV_TX_COMP0 gives NV_TX_LIN_VS_TEMP_0.
                    GraphTitle2 = Mid(GraphTitle, 1, InStr(1, GraphTitle, "COMP") - 1) _
                        & "LIN_VS_TEMP_" & Mid(GraphTitle, Len(GraphTitle))
                    Data(3) = Mid(ReadTextBoxData, 17, 16)
                    If CompareDataLoaded = True Then
                        Data2(3) = Mid(CompareTextBoxData, 17, 16)
                    End If
                    GraphTitle4 = Mid(GraphTitle, 1, InStr(1, GraphTitle, "COMP") - 1) _
                        & "SLP_VS_TEMP_" & Mid(GraphTitle, Len(GraphTitle))
                    Data(2) = Mid(ReadTextBoxData, 33)
                    If CompareDataLoaded = True Then
                        Data2(2) = Mid(CompareTextBoxData, 33)
                    End If
                    GraphTitle3 = Mid(GraphTitle, 1, InStr(1, GraphTitle, "COMP") - 1) _
                        & "COMP_VS_FREQ_" & Mid(GraphTitle, Len(GraphTitle))


                Case "NV_CDMA_TX_LIM_VS_TEMP", "NV_PCS_TX_LIM_VS_TEMP", "NV_CDMA_TX_LIM_VS_TEMP_CUTBACK", _
                    "NV_PCS_TX_LIM_VS_TEMP_CUTBACK", "NV_CDMA_EXP_HDET_VS_AGC", "NV_PCS_EXP_HDET_VS_AGC", _
                    "NV_FM_AGC_SET_VS_PWR", "NV_FM_EXP_HDET_VS_PWR", "NV_FM_ERR_SLP_VS_PWR", _
                    "NV_FM_EXP_HDET_VS_TEMP", "NV_FM_AGC_SET_VS_PWR_CUTBACK", "NV_FM_EXP_HDET_VS_PWR_CUTBACK", _
                    "NV_FM_ERR_SLP_VS_PWR_CUTBACK", "NV_FM_EXP_HDET_VS_TEMP_CUTBACK"

                    ' These tables are plotted whole and unsigned, because skipFirstDataByte is
                    ' cleared.
                    GraphTitle2 = SeemData
                    skipFirstDataByte = False


                    Data(1) = ReadTextBoxData
                    If CompareDataLoaded = True Then
                        Data2(1) = CompareTextBoxData
                    End If


                Case Else

                    ' Any other name is plotted whole, with values above 127 shown as negative.
                    GraphTitle2 = SeemData
                    Data(1) = ReadTextBoxData
                    If CompareDataLoaded = True Then
                        Data2(1) = CompareTextBoxData
                    End If

            End Select

            ' Only multi-graph names prompt. Single-graph names use Data(1) with GraphTitle2 as
            ' the title.
            If Graph > 1 Then

                Do While True

                    If Graph = 2 Then
                        'multiple graphs

                        InputAnswer = InputBox("Graph 1 is " & GraphTitle2 & "." & vbNewLine & _
                            "Graph 2 is " & GraphTitle3 & ".", "Which graph would you like to view?", CStr(1))
                        ' Cancel or an empty answer leaves without graphing, clearing
                        ' StopRowColChecking first.
                        If InputAnswer = "" Then StopRowColChecking = False : Exit Sub

                        ' InputAnswer is text matched against numbers under Option Strict Off. A
                        ' number outside the offered choices jumps to the label below, falls
                        ' through to Loop and asks again. A non-numeric answer cannot convert for
                        ' the comparison and reaches the outer Catch.
                        Select Case InputAnswer 'ChosenGraph
                            Case 1
                                ChosenGraph = 1
                                SeemData = GraphTitle2
                            Case 2
                                ChosenGraph = 2
                                SeemData = GraphTitle3
                            Case Else
                                'Try again
                                GoTo TryAgain1
                        End Select
                        Exit Do
TryAgain1:

                    ElseIf Graph = 3 Then
                        'multiple graphs

                        InputAnswer = InputBox("Graph 1 is " & GraphTitle2 & "." & vbNewLine & _
                            "Graph 2 is " & GraphTitle3 & "." & vbNewLine & _
                            "Graph 3 is " & GraphTitle4 & ".", "Which graph would you like to view?", CStr(2))
                        ' For the three COMP graphs the prompt's default answer is 2, the
                        ' COMP_VS_FREQ graph.
                        If InputAnswer = "" Then StopRowColChecking = False : Exit Sub

                        Select Case InputAnswer 'ChosenGraph
                            Case 1
                                ChosenGraph = 1
                                SeemData = GraphTitle2
                            Case 2
                                ChosenGraph = 2
                                SeemData = GraphTitle3
                            Case 3
                                ChosenGraph = 3
                                SeemData = GraphTitle4
                            Case Else
                                'Try again
                                GoTo TryAgain2
                        End Select
                        Exit Do
TryAgain2:

                    Else
                        Exit Do
                    End If
                Loop
            Else
                SeemData = GraphTitle2
                ChosenGraph = 1
            End If


            'OK, now let's graph it.


            'Close any graph that is still open
            If Not FormGraphingPtr Is Nothing Then
                ' Only one graph window is kept: the earlier one is closed before a new MDI child
                ' is created.
                FormGraphingPtr.Close()
            End If

            'Create form for graph
            FormGraphingPtr = New FormGraphing
            FormGraphingPtr.MdiParent = FormMDIMainPtr
            FormGraphingPtr.StartPosition = FormStartPosition.CenterScreen
            FormGraphingPtr.Show()

            ' Point count is the data length over the cut width, e.g. 74 hex characters cut 2 at a
            ' time give 37 points. Integer division drops a trailing partial point.
            TempDec = CShort(Len(Data(ChosenGraph)) \ Cutter(ChosenGraph))
            ' Row 0 holds the read series and row 1 the compare series, with one column per point.
            ReDim ReadGraphRealData(1, (TempDec - 1))
            For I = 0 To (TempDec - 1)

                ' Each pass reads from the front of the string, and the end of the pass strips
                ' those characters, so Data(ChosenGraph) shrinks one point at a time.
                ReadTextBoxData = Mid(Data(ChosenGraph), 1, Cutter(ChosenGraph))
                If CompareDataLoaded = True Then
                    CompareTextBoxData = Mid(Data2(ChosenGraph), 1, Cutter(ChosenGraph))
                End If

                ' Example with signing on: "F6" is 246, which is above 127, so it is plotted as
                ' 246 - 256 = -10.
                ReadGraphRealData(0, I) = Hex2Dec(ReadTextBoxData, False)

                'Check if number is a negative number in the 2's complement
                If ReadGraphRealData(0, I) > 127 And skipFirstDataByte Then
                    ReadGraphRealData(0, I) = ReadGraphRealData(0, I) - 256
                End If
                'Check the same for the compare data
                If CompareDataLoaded = True Then
                    ReadGraphRealData(1, I) = Hex2Dec(CompareTextBoxData, False)

                    'Check if number is a negative number in the 2's complement
                    If ReadGraphRealData(1, I) > 127 And skipFirstDataByte Then
                        ReadGraphRealData(1, I) = ReadGraphRealData(1, I) - 256
                    End If
                Else
                    ' Without compare data, the second series stays flat at zero.
                    ReadGraphRealData(1, I) = 0
                End If

                'Remove the portion of the data loaded into the array
                Data(ChosenGraph) = Mid(Data(ChosenGraph), (Cutter(ChosenGraph) + 1))
                If CompareDataLoaded = True Then
                    Data2(ChosenGraph) = Mid(Data2(ChosenGraph), (Cutter(ChosenGraph) + 1))
                End If

            Next

            ' The graph form is reset, titled with the chosen graph name and given the two-row
            ' array. The subset labels name the rows in array order, read data first.
            FormGraphingPtr.NewGraph()
            FormGraphingPtr.SetGraphTitles(SeemData, "", "")
            FormGraphingPtr.SetGraphData(ReadGraphRealData)
            FormGraphingPtr.ShowLegend(True)
            FormGraphingPtr.SetGraphSubsetLabels("Read Data|Compare Data")
            FormGraphingPtr.ShowGraph()

            StopRowColChecking = False

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
