' Builds a SEEM table in DataGridSEEM from a file, responds to edits and searches in that grid,
' switches the link's USB mode when the communication option changes, and writes the table out as
' an .hs text file. LoadGrid gathers rows into the scratch array arraySEEMTempData, copies them
' into the grid and GridCellArray, sets NumRows and ValidTable, then erases the scratch array. The
' cell-change, find and export handlers all read the grid using NumRows. The export needs
' ValidTable to be True first. FormSeemPtr, State, AllowNameChange, CompareDataLoaded and
' LastRowFound are shared fields that decide whether each handler acts.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormSeem
    Inherits System.Windows.Forms.Form


	'**************************************************************
	'*** SEEM Init Screen                                       ***
	'**************************************************************

	Private Sub LoadGrid(ByRef FileName As String, ByRef Style As String)
		' Rows are gathered 1-based in arraySEEMTempData(column, row), so row 0 is never used.
		' RowCount always points one past the last filled row. Any exception goes to ErrorHandler,
		' and the grid is then left as it was.
		Try



			Dim LineFromFile As String
			Dim Status As String
			Dim DataArray() As String
			Dim PathArray() As String
			Dim strFullText As String
			Dim strTextLines() As String
            Dim sr As System.IO.StreamReader
			Dim LoadFromFileFile_ID As String
			Dim RowCount As Integer
			Dim i As Integer
			Dim j As Integer
			Dim k As Integer
			Dim m As Integer

			LineFromFile = ""
			DataArray = Nothing
			Status = ""
			strFullText = ""
			strTextLines = Nothing
			LoadFromFileFile_ID = ""
			PathArray = Nothing
			' Both arrays are cleared so that no rows survive from an earlier load. The later
			' ReDim Preserve calls then grow the arrays from empty.
			Erase arraySEEMTempData
			Erase GridCellArray


			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


			If Style = "FromFile" Then
				' The path is split on the directory separator, and its last element is compared
				' exactly, with case, against the backup file name.
				PathArray = Split(FileName, IO.Path.DirectorySeparatorChar)

				If PathArray(UBound(PathArray)) = "Complete_QC_NV_Backup.RBU" Then

					' The dropdown list is filled only once, guarded by NV_Selections_Loaded.
					If NV_Selections_Loaded = False Then
						Call LoadNVDropDowns()
					End If
					RowCount = 1
					' Each item in the other form's combo becomes one row, and selecting it
					' changes that combo's SelectedIndex. The item text is split on a comma, and
					' the halves are swapped: "123, NV_FOO" gives name NV_FOO in column 0 and 123
					' in column 1, with index 0 and value 128. An item with no comma throws.
					For i = 0 To FormCDMA1X_FTM2Ptr.comboNVAccess.Items.Count - 1
						' ReDim Preserve can only grow the last dimension, which is why rows are
						' the second index.
						ReDim Preserve arraySEEMTempData(6, RowCount)
						FormCDMA1X_FTM2Ptr.comboNVAccess.SelectedIndex = i
						LoadFromFileFile_ID = FormCDMA1X_FTM2Ptr.comboNVAccess.Text
						PathArray = Split(LoadFromFileFile_ID, ",")

						arraySEEMTempData(0, RowCount) = Trim(PathArray(1))
						arraySEEMTempData(1, RowCount) = Trim(PathArray(0))
						arraySEEMTempData(2, RowCount) = "0"
						arraySEEMTempData(3, RowCount) = "128"
						arraySEEMTempData(4, RowCount) = ""
						arraySEEMTempData(5, RowCount) = ""
						CompareDataLoaded = False
						RowCount = RowCount + 1
					Next i
				Else

					Try
						FileOpen(1, FileName, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
					Catch
						System.Windows.Forms.MessageBox.Show("Error while attempting to open input file.", "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Stop)
						Exit Sub
					End Try

					Status = ""

					RowCount = 1
					Do Until EOF(1)
						ReDim Preserve arraySEEMTempData(6, RowCount)
						LineFromFile = LineInput(1)
						' A blank line does not advance RowCount, so the row slot already added is
						' reused by the next line.
						If Len(LineFromFile) Then
							DataArray = Split(LineFromFile, ",")
							arraySEEMTempData(0, RowCount) = DataArray(0)
							' A first field of "-999" marks the end of the data. That row is not
							' counted, because RowCount is not advanced.
							If arraySEEMTempData(0, RowCount) = "-999" Then
								Exit Do
							End If
							' Any other line whose first character is not a letter ends the load at
							' once. The grid is not rebuilt and ValidTable keeps its old value.
							If InStr(1, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", UCase(Mid(arraySEEMTempData(0, RowCount), 1, 1))) = 0 Then
								FileClose(1)
								Exit Sub
							End If
							If UBound(DataArray) < 4 Then
								FileClose(1)
							End If
							arraySEEMTempData(1, RowCount) = DataArray(1)
							Status = arraySEEMTempData(1, RowCount)
							arraySEEMTempData(2, RowCount) = DataArray(2)
							arraySEEMTempData(3, RowCount) = DataArray(3)
							arraySEEMTempData(4, RowCount) = DataArray(4)
							
							' The comparison data is read only when a line has exactly six fields.
							' Row 1 sets CompareDataLoaded, but any later line with a different
							' field count sets it back to False.
							If UBound(DataArray) = 5 Then
								arraySEEMTempData(5, RowCount) = DataArray(5)
								If (DataArray(5) = "") And (RowCount = 1) Then
									CompareDataLoaded = False
								ElseIf (DataArray(5) <> "") And (RowCount = 1) Then
									CompareDataLoaded = True
								End If
							Else
								arraySEEMTempData(5, RowCount) = ""
								CompareDataLoaded = False
							End If

							RowCount = RowCount + 1
						End If
					Loop 
					FileClose(1)
				End If
			End If

			If Style = "FromCSVFile" Then
				Try
                    sr = New System.IO.StreamReader(FileName)
				Catch
					System.Windows.Forms.MessageBox.Show("Error while attempting to open input file.", "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Stop)
					Exit Sub
				End Try
				
				RowCount = 1
				' ReadToEnd empties the reader, so this loop runs its body once at most.
				Do While sr.Peek <> -1
					strFullText = sr.ReadToEnd
				Loop 
				sr.Close()
				strTextLines = Split(strFullText, Chr(10))
				
				' Field 3 is the name, field 0 goes to column 1, field 2 is a repeat count and
				' field 1 goes to column 3. The first empty line ends the read.
				For i = 1 To UBound(strTextLines)
					If strTextLines(i) = "" Then
						Exit For
					End If
					ReDim Preserve arraySEEMTempData(6, RowCount)
					DataArray = Split(strTextLines(i), ",")
					arraySEEMTempData(0, RowCount) = Trim(DataArray(3))
					' As with the other style, a name that does not start with a letter ends the
					' load before the grid is built.
					If InStr(1, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", UCase(Mid(arraySEEMTempData(0, RowCount), 1, 1))) = 0 Then
						Exit Sub
					End If
					arraySEEMTempData(1, RowCount) = Trim(DataArray(0))
					' A count above 1 expands into that many rows with index values 1 to count.
					' For example, "500,16,3,NV_X" gives three NV_X rows with indexes 1, 2 and 3,
					' each with 500 and 16. A count of 1 or less, or one that is not a number,
					' gives a single row with index 1.
					If Val(Trim(DataArray(2))) > 1 Then
						arraySEEMTempData(2, RowCount) = "1"
						arraySEEMTempData(3, RowCount) = Trim(DataArray(1))
						arraySEEMTempData(4, RowCount) = ""
						arraySEEMTempData(5, RowCount) = ""
						For j = 2 To Val(Trim(DataArray(2)))
							' RowCount is advanced inside this loop for each extra row, and again
							' after it, so the next input line starts on a new row.
							RowCount = RowCount + 1
							ReDim Preserve arraySEEMTempData(6, RowCount)
							arraySEEMTempData(0, RowCount) = Trim(DataArray(3))
							arraySEEMTempData(1, RowCount) = Trim(DataArray(0))
							' Str puts a leading space before a positive number, and Trim removes
							' it.
							arraySEEMTempData(2, RowCount) = Trim(Str(j))
							arraySEEMTempData(3, RowCount) = Trim(DataArray(1))
							arraySEEMTempData(4, RowCount) = ""
							arraySEEMTempData(5, RowCount) = ""
						Next j
					Else
						arraySEEMTempData(2, RowCount) = "1"
						arraySEEMTempData(3, RowCount) = Trim(DataArray(1))
						arraySEEMTempData(4, RowCount) = ""
						arraySEEMTempData(5, RowCount) = ""
					End If
					RowCount = RowCount + 1
				Next i
			End If

			' RowCount is one past the last 1-based row, so subtracting 1 gives the row count.
			NumRows = RowCount - 1

			DataGridSEEM.DataSource = CreateDataSource(NumRows)

			' GridCellArray uses 0-based rows and six columns, one entry per grid cell.
			ReDim Preserve GridCellArray(NumRows - 1, 5)

			For k = 0 To NumRows - 1
				For m = 0 To 5
					' Only column 5 gets a colour, and only when it holds comparison data: Red
					' when it differs from the data in column 4, Normal otherwise. For example,
					' "0A0B" against "0A0C" gives Red.
					If (m = 5) And (arraySEEMTempData(m, k + 1) <> "") Then
                        If arraySEEMTempData(4, k + 1) <> arraySEEMTempData(5, k + 1) Then
                            GridCellArray(k, 5) = DataGridCellBackcolor.Red
                        Else
                            GridCellArray(k, 5) = DataGridCellBackcolor.Normal
                        End If
                    End If
					' k + 1 maps each 0-based grid row to its 1-based scratch row.
					DataGridSEEM.Item(k, m) = arraySEEMTempData(m, k + 1)
				Next m
			Next k

			Erase arraySEEMTempData

			DataGridSEEM.CurrentRowIndex = 0
			' ValidTable is set only when a load finishes. The graph-button check and the export
			' both depend on it.
			ValidTable = True
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub optSeemCommQC_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSeemCommQC.CheckedChanged
        Try
            ' FormSeemPtr is cleared in Formseem_Closed, so the handler does nothing once the form
            ' has closed.
            If FormSeemPtr Is Nothing Then
                Exit Sub
            End If

            ' State is set through SetState, and while it equals 1 this option's change is
            ' ignored.
            If State = 1 Then
                Exit Sub
            End If

            If (eventSender.Checked) Then
                Me.checkATMode.Text = "Check if AT$QCDMG is required first"
                frmseemreadoptions.Enabled = False
                optReadWithTable.Enabled = False
                optReadWithZeros.Enabled = False
                ' For each USB link type, the command timeout is cut to 1 before the restart
                ' command and set back to CmdTimeout after the mode switch. DisableResultsDisplay
                ' is held True for that whole stretch.
                If (CommMode = CommModeType.GNPOUSB) Or (CommMode = CommModeType.PSTUSB) Or (CommMode = CommModeType.MLINKUSB) Then
                    DisableResultsDisplay = True
                    AnsGeneral = CommP2KPtr.SetCmdTimeout(1)
                    Call CommP2K("RESTART", AnsP2K, "", "", True)
                    If CommMode = CommModeType.GNPOUSB Then
                        Call SetupUSBMode("USBMODEM")
                    ElseIf CommMode = CommModeType.PSTUSB Then
                        Call SetupUSBMode("PSTUSBMODEM")
                    ElseIf CommMode = CommModeType.MLINKUSB Then
                        Call SetupUSBMode("MLINKUSBMODEM")
                    End If
                    AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                    DisableResultsDisplay = False
                End If
            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub


    ''' <summary>
    ''' Stores the value that optSeemCommQC_CheckedChanged checks. A value of 1 makes that handler
    ''' ignore changes.
    ''' </summary>
    Public Sub SetState(ByRef FormState As Short) 'Accessor to set the state for enable/disable options based upon LC or RW
        Try

            State = FormState
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

	Private Sub Formseem_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
		Try


			' For every SubMA except the two listed, a form opened in P2K mode puts the USB mode
			' back to the plain setting that matches CommMode.
			Select Case SubMA
				Case SubMAType.i7201
					'nothing to do
				Case SubMAType.i7500a
					'nothing to do
				Case Else
					If ModeatEntry = "P2K" And CommMode = CommModeType.GNPOUSB Then
						Call SetupUSBMode("USB")
					ElseIf ModeatEntry = "P2K" And CommMode = CommModeType.PSTUSB Then
						Call SetupUSBMode("PSTUSB")
					ElseIf ModeatEntry = "P2K" And CommMode = CommModeType.MLINKUSB Then
						Call SetupUSBMode("MLINKUSB")
					End If
			End Select

			' Clearing this pointer makes both option handlers return at once from then on.
			FormSeemPtr = Nothing
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

    Private Sub optSeemCommP2K_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSeemCommP2K.CheckedChanged
        Try
            If FormSeemPtr Is Nothing Then
                Exit Sub
            End If

            ' This is the counterpart of the QC handler: it turns the read options back on and
            ' picks the plain USB mode. Unlike that handler, it does not check State or send a
            ' restart.
            If (CBool(sender.Checked)) Then
                Me.checkATMode.Text = "Check if AT+MODE=1 is required first"
                frmseemreadoptions.Enabled = True
                optReadWithTable.Enabled = True
                optReadWithZeros.Enabled = True
                If CommMode = CommModeType.GNPOUSB Then
                    Call SetupUSBMode("USB")
                ElseIf CommMode = CommModeType.PSTUSB Then
                    Call SetupUSBMode("PSTUSB")
                ElseIf CommMode = CommModeType.MLINKUSB Then
                    Call SetupUSBMode("MLINKUSB")
                End If

            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub CheckGraphingEnabled(ByVal NV_Name As String, ByVal NumberofBytes As String, ByVal Data As String, ByVal CompareData As String, ByRef YesNo As Boolean)
        Try

            ' YesNo is True only when the name contains "NV_" (with case, anywhere in the name)
            ' and the byte count is above 2. When comparison data is loaded, the data and
            ' comparison strings must also be the same length. For example, "NV_X", "4",
            ' "01020304", "01020304" gives True. If an exception occurs, YesNo keeps its old
            ' value.
            If (InStr(1, NV_Name, "NV_") > 0) And Val(NumberofBytes) > 2 Then
                If (CompareDataLoaded = True) And (Len(Data) <> Len(CompareData)) Then
                    YesNo = False
                Else
                    YesNo = True
                End If

            Else
                YesNo = False
            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub DataGridSEEM_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridSEEM.CurrentCellChanged
        Dim IsEnabled As Boolean
        Try

            ' A non-empty name in column 0 is locked unless AllowNameChange is set. A DBNull cell
            ' stays editable and clears the flag.
            If Not IsDBNull(DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, DataGridSEEM.CurrentCell.ColumnNumber)) Then
                If (DataGridSEEM.CurrentCell.ColumnNumber = 0) And (DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, DataGridSEEM.CurrentCell.ColumnNumber) <> "") And AllowNameChange = False Then
                    DataGridSEEM.ReadOnly = True
                Else
                    DataGridSEEM.ReadOnly = False
                End If

            Else
                DataGridSEEM.ReadOnly = False
                AllowNameChange = False
                Exit Sub
            End If

            ' The graph button is shown only after a finished load and while StopRowColChecking is
            ' off.
            If (ValidTable = True) And (StopRowColChecking = False) Then
                Call CheckGraphingEnabled(CStr(DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 0)), CStr(DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 3)), CStr(DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 4)), CStr(DataGridSEEM.Item(DataGridSEEM.CurrentCell.RowNumber, 5)), IsEnabled)
                If IsEnabled = True Then
                    cmdGraphData.Visible = True
                Else
                    cmdGraphData.Visible = False
                End If
            End If


            ' The rename permission is used up by the cell change that follows the button press,
            ' so each press unlocks one name edit.
            AllowNameChange = False


        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRename.Click
        Try
            AllowNameChange = True
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdFindItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFindItem.Click
        Dim FoundMatch As Boolean
        Dim i As Integer

        Try
            FoundMatch = False
            ' The previous search text is offered as the default, and an empty answer or Cancel
            ' does nothing.
            InputAnswer = InputBox("Enter NV Name to find.  Note: This search is case sensitive.  Enter text exactly as you expect to find the name in the list.", "Find Item", LastFindRequest)
            If InputAnswer = "" Then Exit Sub
            LastFindRequest = InputAnswer
            ' The search starts after LastRowFound, and once the last row has been reached it
            ' starts over from the top.
            If LastRowFound >= NumRows - 1 Then
                LastRowFound = 0
            End If
            DataGridSEEM.UnSelect(LastRowFound)

            ' There are two passes, rows after the last match to the end and then row 0 up to the
            ' last match, so every row is checked once. For example, with NumRows 10 and
            ' LastRowFound 4, rows 5 to 9 are checked, then 0 to 4. InStr here is a case-sensitive
            ' substring match.
            For i = LastRowFound + 1 To NumRows - 1
                If InStr(1, CStr(DataGridSEEM.Item(i, 0)), InputAnswer) > 0 Then
                    DataGridSEEM.CurrentRowIndex = i
                    DataGridSEEM.Select(i)
                    LastRowFound = i
                    Exit Sub
                End If
            Next i

            For i = 0 To LastRowFound

                If InStr(1, CStr(DataGridSEEM.Item(i, 0)), InputAnswer) > 0 Then
                    DataGridSEEM.CurrentRowIndex = i
                    DataGridSEEM.Select(i)
                    LastRowFound = i
                    Exit Sub
                End If

            Next i

            AnsGeneral = MsgBox("No entry found using entered search value.", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "No Entry Found")
            If NumRows > 0 Then
                DataGridSEEM.CurrentRowIndex = 0
            End If

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConverttoHS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConverttoHS.Click
        Dim ID As String
        Dim OutFile As String
        Dim NV As Integer
        Dim Index As Integer
        Dim Check As String
        Dim Start As String
        Dim DataValue As Integer
        Dim Data As String
        Dim FileString As String
        Dim CurrentRow As Integer
        Dim StrIn As String
        Dim CheckData As String

        Try
            CheckData = ""
            Data = ""
            Start = ""
            ID = ""
            FileString = "|DATA_FORMAT=hsr|" & vbCrLf
            Check = ""
            StrIn = ""
            OutFile = ""
            If ValidTable = False Then
                System.Windows.Forms.MessageBox.Show("A valid SEEM Table must be chosen first.  Either open an existing file or select the product and press 'New'.", "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Stop)
                Exit Sub
            End If
            ' Each row with a non-empty column 1 becomes the line "002F" + hex of column 1 + hex
            ' of column 2 + "0000" + data + the column 4 text. A value that is not a number makes
            ' CInt throw, and then nothing is written.
            For CurrentRow = 0 To NumRows - 1
                StrIn = CType(DataGridSEEM.Item(CurrentRow, 1), String)
                If StrIn = "" Then
                    Continue For
                End If
                NV = CInt(DataGridSEEM.Item(CurrentRow, 1))
                Index = CInt(DataGridSEEM.Item(CurrentRow, 2))
                DataValue = CInt(DataGridSEEM.Item(CurrentRow, 3))
                Start = Dec2Hex(NV, 2)
                Check = Dec2Hex(Index, 2)
                CheckData = "0000"
                ' The data part is the hex of column 3, or "0000", depending on the read option.
                ' If neither option is checked, Data keeps the previous row's value.
                If optReadWithTable.Checked = True Then
                    Data = Dec2Hex(DataValue, 2)
                End If
                If optReadWithZeros.Checked = True Then
                    Data = "0000"
                End If

                ID = CStr(DataGridSEEM.Item(CurrentRow, 4))
                ' Only the row at NumRows - 1 is written without a line break.
                If CurrentRow = NumRows - 1 Then
                    FileString = FileString & "002F" & Start & Check & CheckData & Data & ID
                Else
                    FileString = FileString & "002F" & Start & Check & CheckData & Data & ID & vbCrLf
                End If
            Next CurrentRow

            FormGeneralPtr.SaveFileDialog1.Filter = "Flex Files (*.hs)|*.hs"
            FormGeneralPtr.SaveFileDialog1.DefaultExt = ".hs"
            FormGeneralPtr.SaveFileDialog1.FileName = OutFile
            FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
            FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
            FormGeneralPtr.SaveFileDialog1.ShowDialog()

            OutFile = FormGeneralPtr.SaveFileDialog1.FileName
            ' A cancelled dialog, or a name with no directory separator, ends the export without
            ' writing anything.
            If (OutFile = "") Or InStr(1, OutFile, IO.Path.DirectorySeparatorChar) = 0 Then
                Exit Sub
            End If
            Try
                ' The StreamWriter replaces any existing file with the built text.
                Dim sr2 As New System.IO.StreamWriter(OutFile)
                sr2.Write(FileString)
                sr2.Close()

            Catch
                System.Windows.Forms.MessageBox.Show("Error while attempting to write flex file.", "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Stop)
                Exit Sub
            End Try

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
