' Builds, fills, clears and saves the six-column SEEM grid on FormSeem and sets the form up for
' either of its two modes. State 0 offers a product list and NVM or CSV files, while State 1 hides
' the SEEM-only controls and opens with a default RBU table. Every load path first rebinds the
' grid to an empty view through cmdTableClear_Click and then calls LoadGrid with a path and a
' source kind. Saving writes the current rows as comma-separated lines. The handlers share
' ValidTable, CompareDataLoaded and GridCellArray, and they raise StopRowColChecking before a bulk
' grid change and lower it once the change is done.
Imports VB = Microsoft.VisualBasic

Partial Friend Class FormSeem
    Inherits System.Windows.Forms.Form


    'There could be problems running both MLink and SEEM simulataneously.  This probably doesn't
    'really make sense to do with MLINK anyway.  Might want to create an empty module between Mlink and
    'other modes to prevent the modems from being destroyed and restarted.


    Private Sub cmdTableClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTableClear.Click
        Try

            ' Binding a view with zero rows leaves only the six column headers, so the grid shows
            ' an empty table.
            DataGridSEEM.DataSource = CreateDataSource(0)

            ' Clearing ValidTable makes cmdTableSave_Click refuse to save until some load sets it
            ' again.
            ValidTable = False
            CompareDataLoaded = False

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a table file, empties the grid, then hands the file to LoadGrid with a
    ''' source kind chosen from its name.
    ''' </summary>
    Private Sub cmdTableOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTableOpen.Click
        Try

            Dim strLoadFilename As String

            ' State selects which file types may be opened: NVM or CSV in SEEM mode, RBU
            ' otherwise.
            If State = 0 Then
                FormGeneralPtr.OpenFileDialog1.Filter = "NVM Files (*.NVM)|*.NVM|SW CSV Files (*.CSV)|*.CSV"
            Else
                FormGeneralPtr.OpenFileDialog1.Filter = "RBU Files (*.RBU)|*.RBU"
            End If

            FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
            ' Resetting FileName means a cancelled dialog leaves it empty, which the check just
            ' after the dialog relies on to quit.
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
            FormGeneralPtr.OpenFileDialog1.ShowDialog()

            strLoadFilename = FormGeneralPtr.OpenFileDialog1.FileName
            If strLoadFilename = "" Then Exit Sub

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' Stays raised for the whole clear-and-load sequence and is lowered again only after
            ' the load returns.
            StopRowColChecking = True

            'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36C-6DDEF2AB7544"'
            GridCellArray = Nothing

            ' Called directly rather than duplicated, so every load starts from the same empty
            ' grid with ValidTable and CompareDataLoaded cleared.
            cmdTableClear_Click(cmdTableClear, New System.EventArgs())

            ' CompareMethod.Text makes the match case-insensitive and it searches the whole path,
            ' so "TABLE.CSV" takes the CSV route while .NVM and .RBU names take the "FromFile"
            ' route.
            If InStr(1, strLoadFilename, ".csv", CompareMethod.Text) > 0 Then
                LoadGrid((strLoadFilename), ("FromCSVFile"))
            Else
                LoadGrid((strLoadFilename), ("FromFile"))
            End If

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            StopRowColChecking = False

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes NumRows grid rows to the chosen file, one line per row with the six cells joined by
    ''' commas.
    ''' </summary>
    Private Sub cmdTableSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTableSave.Click
        Try

            Dim strSaveFileName As String
            Dim KeepStr As String
            Dim ColIndex As Integer
            Dim RowIndex As Integer

            ' Only a table that has been opened or read counts as valid; an empty or cleared grid
            ' is never saved.
            If Not ValidTable Then
                MessageBox.Show("A valid SEEM Table must be chosen first.  Either open an existing file or read from a phone.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If State = 0 Then
                FormGeneralPtr.SaveFileDialog1.Filter = "NVM Files (*.NVM)|*.NVM"
                FormGeneralPtr.SaveFileDialog1.DefaultExt = ".NVM"
            Else
                FormGeneralPtr.SaveFileDialog1.Filter = "RBU Files (*.RBU)|*.RBU"
                FormGeneralPtr.SaveFileDialog1.DefaultExt = ".RBU"
            End If

            ' The dialog suggests ReadESN as the file name; DefaultExt supplies the extension when
            ' the user types none.
            FormGeneralPtr.SaveFileDialog1.FileName = ReadESN
            FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
            FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
            FormGeneralPtr.SaveFileDialog1.ShowDialog()

            strSaveFileName = FormGeneralPtr.SaveFileDialog1.FileName

            ' InStr returns a position and False converts to 0, so this exits when the dialog was
            ' cancelled or when the name holds no folder separator.
            If strSaveFileName = "" Or InStr(1, strSaveFileName, IO.Path.DirectorySeparatorChar) = False Then Exit Sub

            ' Raised before the file is opened and lowered once the last row is written and the
            ' file is closed.
            StopRowColChecking = True

            Try
                ' File number 1 is used here and by PrintLine and FileClose below, so all three
                ' calls refer to this one output file.
                FileOpen(1, strSaveFileName, OpenMode.Output)
            Catch
                MessageBox.Show("Error while attempting to open output file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' Rows are counted from NumRows rather than from the grid, so NumRows must match the
            ' rows actually shown.
            For RowIndex = 0 To NumRows - 1
                KeepStr = ""
                ' Each row is written as exactly six fields, from Name through Compare Data.
                For ColIndex = 0 To 5
                    KeepStr = KeepStr & DataGridSEEM.Item(RowIndex, ColIndex)
                    ' A comma follows columns 0 to 4 only, so cells A, B, C, D, E and F give
                    ' "A,B,C,D,E,F", with five commas and none at the end.
                    If ColIndex < 5 Then KeepStr = KeepStr & ","
                Next
                'UPGRADE_WARNING: PrintLine has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36C-6DDEF2AB7544"'
                PrintLine(1, KeepStr)
            Next RowIndex

            ' Closing file number 1 flushes the lines and frees the number for the next save.
            FileClose(1)

            StopRowColChecking = False

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub
    ''' <summary>
    ''' Loads the built-in table for the chosen product from a text file named after that product in
    ''' RCAppPath.
    ''' </summary>
    Private Sub comboSeem_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles comboSeem.SelectedIndexChanged

        Try
            Dim Product As String

            ' An index of -1 means nothing is selected, so there is no product name to build a
            ' path from.
            If comboSeem.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Product.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="9B7D5ADD-D8FE-4819-A36C-6DDEF2AB7544"'
            GridCellArray = Nothing

            StopRowColChecking = True

            ' Choosing a product turns on reading with that table, and it is both checked and
            ' enabled here.
            optReadWithTable.Checked = True
            optReadWithTable.Enabled = True

            Product = comboSeem.Text

            'Need to clear here to make sure totally clean - even though will probably get called when open file
            cmdTableClear_Click(cmdTableClear, New System.EventArgs())

            ' The product text becomes the file name, so "3G" loads RCAppPath\3G.txt through the
            ' same "FromFile" route as an opened file.
            LoadGrid((RCAppPath & "\" & comboSeem.Text & ".txt"), ("FromFile"))

            ' Moves focus to the read button, the usual next step once the table is loaded.
            cmdSEEMRead.Focus()

            StopRowColChecking = False

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the shared flags and then sets up the controls, the data and the USB mode for
    ''' whichever mode State selects.
    ''' </summary>
    Public Sub formSeem_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Try
            FormSeemPtr.Icon = FormMDIMainPtr.Icon

            ' Starts with no valid table and no compare data, so saving is blocked until a table
            ' is loaded.
            ValidTable = False
            DataGridSEEM.CaptionVisible = False
            StopFlag = 0
            cmdSEEMStop.Enabled = False
            StopRowColChecking = False
            CompareDataLoaded = False

            AllowNameChange = False 'Default is that Not allowed to change names - only allowed to change if from QC external file, not built-in list

            ' In SEEM mode the product list depends on Compile; CommonODMMotOnly leaves it empty,
            ' and the final Else branch offers the full list of products.
            If State = 0 Then
                'we are in SEEM Mode

                If Compile = CompileType.GSM_3G_3GSM Then
                    comboSeem.Items.Clear()
                    comboSeem.Items.Add("GSM_P2K")
                    comboSeem.Items.Add("GSM_LCA")
                    comboSeem.Items.Add("GSM_TRANSAAM")
                    comboSeem.Items.Add("3G")
                    comboSeem.Items.Add("3GSM_7201")
                ElseIf Compile = CompileType.CDMAODM Then
                    comboSeem.Items.Clear()
                    comboSeem.Items.Add("CDMA1X_5105")
                    comboSeem.Items.Add("CDMA1X_5100")
                    comboSeem.Items.Add("CDMA1X_5100_SW_RFCUTBACK")
                    comboSeem.Items.Add("CDMA1X_6100")
                    comboSeem.Items.Add("CDMA1X_6100_EBC")
                    comboSeem.Items.Add("CDMA1X_6125")
                    comboSeem.Items.Add("CDMA1X_6300")
                    comboSeem.Items.Add("CDMA1X_6500")
                    comboSeem.Items.Add("CDMA1X_6500_INTELLICEIVER")
                    comboSeem.Items.Add("CDMA1X_6x50")
                    comboSeem.Items.Add("CDMA1X_6x50_INTELLICEIVER")
                    comboSeem.Items.Add("CDMA1X_6x50_INTELLICEIVER_GSM")
                    comboSeem.Items.Add("CDMA1X_6800_6575")
                    comboSeem.Items.Add("CDMA1X_6800_6575_GSM")
                ElseIf Compile = CompileType.GSMODM Or Compile = CompileType.GSMODMBasic Then
                    comboSeem.Items.Clear()
                    comboSeem.Items.Add("GSM_P2K")
                    comboSeem.Items.Add("GSM_LCA")
                    comboSeem.Items.Add("GSM_RFMD")
                    comboSeem.Items.Add("GSM_TRANSAAM")
                ElseIf Compile = CompileType.i3GODM Then
                    comboSeem.Items.Clear()
                    comboSeem.Items.Add("3G")
                ElseIf Compile = CompileType.CommonODMMotOnly Then
                    comboSeem.Items.Clear()
                Else
                    comboSeem.Items.Clear()
                    comboSeem.Items.Add("CDMA1X_5105")
                    comboSeem.Items.Add("CDMA1X_5100")
                    comboSeem.Items.Add("CDMA1X_5100_SW_RFCUTBACK")
                    comboSeem.Items.Add("CDMA1X_6100")
                    comboSeem.Items.Add("CDMA1X_6100_EBC")
                    comboSeem.Items.Add("CDMA1X_6125")
                    comboSeem.Items.Add("CDMA1X_6300")
                    comboSeem.Items.Add("CDMA1X_6500")
                    comboSeem.Items.Add("CDMA1X_6500_INTELLICEIVER")
                    comboSeem.Items.Add("CDMA1X_6x50")
                    comboSeem.Items.Add("CDMA1X_6x50_INTELLICEIVER")
                    comboSeem.Items.Add("CDMA1X_6x50_INTELLICEIVER_GSM")
                    comboSeem.Items.Add("CDMA1X_6800_6575")
                    comboSeem.Items.Add("CDMA1X_6800_6575_GSM")
                    comboSeem.Items.Add("GSM_P2K")
                    comboSeem.Items.Add("GSM_LCA")
                    comboSeem.Items.Add("GSM_RFMD")
                    comboSeem.Items.Add("GSM_TRANSAAM")
                    comboSeem.Items.Add("3G")
                    comboSeem.Items.Add("3GSM_7201")
                End If

                FormSeemPtr.Text = "SEEM"

                lblSeem.Visible = True
                comboSeem.Visible = True
                optSeemCommP2K.Checked = True
                optSeemCommP2K.Visible = True

                checkATMode.CheckState = CheckState.Unchecked

                frmseemreadoptions.Visible = True
                Label2.Visible = True
                cmdTableClear.Visible = True
                cmdInsertRow.Visible = True
                cmdDeleteRow.Visible = True

                optSEEMStopOnFail.Checked = True

                ButtonConverttoHS.Visible = True

                LabelSPCCode.Visible = False
                TextBoxSPCCode.Visible = False
                ' The phasing checksum group is shown only when MA is i3G or i3GSM.
                If MA = MAType.i3G Or MA = MAType.i3GSM Then
                    GroupBoxPhasingChecksum.Visible = True
                Else
                    GroupBoxPhasingChecksum.Visible = False
                End If

                'Now insure QC is right for SEEM Reading
                If CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB Then
                    ' With USB comms in QC mode, the USB link is shut down and then reopened in
                    ' the mode whose menu item is checked; i7201 and i7500a are skipped.
                    If MasterMode = "QC" Then
                        Select Case SubMA
                            Case SubMAType.i7201, SubMAType.i7500a
                                'These have no mode flip flop
                            Case Else
                                SetupUSBMode("SHUTDOWN")
                                ' Waits 3 between the shutdown and the reopen so the link is down
                                ' before it is set up again.
                                Wait_Monitor(3)
                                If FormMDIMainPtr.MenuGNPOUSB.Checked Then SetupUSBMode("USB")
                                If FormMDIMainPtr.MenuPSTUSB.Checked Then SetupUSBMode("PSTUSB")
                                If FormMDIMainPtr.MenuMLinkUSB.Checked Then SetupUSBMode("MLINKUSB")
                        End Select
                    End If
                End If

                ' Records MasterMode as it stands after any switch above.
                ModeatEntry = MasterMode

            ElseIf State = 1 Then
                'We are in Backup Restore Mode
                FormSeemPtr.Text = "Radio Backup/Restore"

                lblSeem.Visible = False
                comboSeem.Visible = False
                optSeemCommQC.Checked = True
                optSeemCommP2K.Visible = False
                ' Backup/restore mode swaps the SEEM settings: QC comm, AT mode checked, continue
                ' on failure, the row editing buttons hidden and the SPC code box shown.
                checkATMode.CheckState = CheckState.Checked
                frmseemreadoptions.Visible = False
                Label2.Visible = False
                cmdTableClear.Visible = False
                cmdInsertRow.Visible = False
                cmdDeleteRow.Visible = False
                ButtonRename.Visible = False
                optSEEMContOnFail.Checked = True
                ButtonConverttoHS.Visible = False

                LabelSPCCode.Visible = True
                TextBoxSPCCode.Visible = True

                'Now load up the default table from the QC_NV_Backup.RBU file

                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                ' The default table loads straight away, so the same guard and wait cursor used by
                ' the open handler surround it here.
                StopRowColChecking = True

                ' Binding an empty view first gives LoadGrid a fresh six-column grid to fill.
                DataGridSEEM.DataSource = CreateDataSource(0)
                LoadGrid((RCAppPath & "\QC_NV_Backup.RBU"), ("FromFile"))
                ' Set after the load, so the default RBU table counts as compare data as soon as
                ' the form opens.
                CompareDataLoaded = True

                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                StopRowColChecking = False

                'Now insure right mode for this operation
                If CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB Then
                    ' This is the reverse of the SEEM case: when USB comms are not in QC mode, the
                    ' phone is restarted and the link is brought up in its modem variant.
                    If MasterMode <> "QC" Then
                        Select Case SubMA
                            Case SubMAType.i7201, SubMAType.i7500a
                                'These have no mode flip flop
                            Case Else
                                'Don't want full flip flop message - just want the quick response one from below - but have to force the disable code
                                DisableResultsDisplay = True
                                ' Drops the command timeout to 1 while the RESTART is sent; the
                                ' configured CmdTimeout is put back once the modem mode is set.
                                AnsGeneral = CommP2KPtr.SetCmdTimeout(1)
                                Comm_P2K.CommP2K("RESTART", AnsP2K, "", "", True)
                                If CommMode = CommModeType.GNPOUSB Then SetupUSBMode("USBMODEM")
                                If CommMode = CommModeType.PSTUSB Then SetupUSBMode("PSTUSBMODEM")
                                If CommMode = CommModeType.MLINKUSB Then SetupUSBMode("MLINKUSBMODEM")
                                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                                ' Display is turned back on only after the timeout has been
                                ' restored, so the whole switch runs with results hidden.
                                DisableResultsDisplay = False
                        End Select
                    End If

                End If

                ' Records MasterMode after any switch, as SEEM mode does.
                ModeatEntry = MasterMode

                CheckBoxDisableIndividualResults.Visible = True

            End If

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns a DataView over a new table with NumberofRows blank string rows in six columns. With
    ''' 0 rows only the columns exist. Each call also replaces the table style of DataGridSEEM.
    ''' </summary>
    Private Function CreateDataSource(ByVal NumberofRows As Integer) As System.Collections.ICollection
        ' A new DataTable has an empty TableName, which is what matches the empty MappingName
        ' given to the table style below.
        Dim MyDataTable As DataTable = New DataTable()
        ' The view is created before the Try block, so the function still returns it if building
        ' the columns or the style throws.
        Dim MyDataView As DataView = New DataView(MyDataTable)
        Try
            Dim MyDataRow As DataRow
            Dim RowCount As Integer

            'Create six DataTable columns of type String.
            MyDataTable.Columns.Add(New DataColumn("Name", GetType(String)))
            MyDataTable.Columns.Add(New DataColumn("SEEM ID", GetType(String)))
            MyDataTable.Columns.Add(New DataColumn("Rec #", GetType(String)))
            MyDataTable.Columns.Add(New DataColumn("Num Bytes", GetType(String)))
            MyDataTable.Columns.Add(New DataColumn("SEEM Data", GetType(String)))
            MyDataTable.Columns.Add(New DataColumn("Compare Data", GetType(String)))

            ' With NumberofRows 0 this loop does not run; with 3 it adds three rows of six empty
            ' strings.
            For RowCount = 0 To NumberofRows - 1
                MyDataRow = MyDataTable.NewRow
                MyDataRow("Name") = ""
                MyDataRow("SEEM ID") = ""
                MyDataRow("Rec #") = ""
                MyDataRow("Num Bytes") = ""
                MyDataRow("SEEM Data") = ""
                MyDataRow("Compare Data") = ""
                MyDataTable.Rows.Add(MyDataRow)
            Next RowCount

            Dim ts As New DataGridTableStyle()
            ' The empty mapping name ties this style to the unnamed table, so the widths and
            ' alignments below apply to the bound view.
            ts.MappingName = ""
            ts.AllowSorting = False

            Dim Col1Style As New DataGridTextBoxColumn()
            Col1Style.MappingName = "Name"
            ' This is the column name in the DataTable.
            Col1Style.HeaderText = "Name"
            Col1Style.Alignment = HorizontalAlignment.Center
            Col1Style.NullText = ""
            ' The six widths, 267, 57, 50, 67, 333 and 333, add up to 1107 pixels across the grid.
            Col1Style.Width = 267
            ts.GridColumnStyles.Add(Col1Style)

            Dim Col2Style As New DataGridTextBoxColumn()
            Col2Style.MappingName = "SEEM ID"
            ' This is the column name in the DataTable.
            Col2Style.HeaderText = "SEEM ID"
            Col2Style.Alignment = HorizontalAlignment.Center
            Col2Style.NullText = ""
            Col2Style.Width = 57
            ts.GridColumnStyles.Add(Col2Style)

            Dim Col3Style As New DataGridTextBoxColumn()
            Col3Style.MappingName = "Rec #"
            ' This is the column name in the DataTable.
            Col3Style.HeaderText = "Rec #"
            Col3Style.Alignment = HorizontalAlignment.Center
            Col3Style.NullText = ""
            Col3Style.Width = 50
            ts.GridColumnStyles.Add(Col3Style)

            Dim Col4Style As New DataGridTextBoxColumn()
            Col4Style.MappingName = "Num Bytes"
            ' This is the column name in the DataTable.
            Col4Style.HeaderText = "Num Bytes"
            Col4Style.Alignment = HorizontalAlignment.Center
            Col4Style.NullText = ""
            Col4Style.Width = 67
            ts.GridColumnStyles.Add(Col4Style)

            ' The two data columns use DataGridFormattedTextBoxColumn rather than the plain text
            ' column used for the first four, and they are left-aligned.
            Dim Col5Style As New DataGridFormattedTextBoxColumn()
            Col5Style.MappingName = "SEEM Data"
            ' This is the column name in the DataTable.
            Col5Style.HeaderText = "SEEM Data"
            Col5Style.Alignment = HorizontalAlignment.Left
            Col5Style.NullText = ""
            Col5Style.Width = 333
            ts.GridColumnStyles.Add(Col5Style)

            Dim Col6Style As New DataGridFormattedTextBoxColumn()
            Col6Style.MappingName = "Compare Data"
            ' This is the column name in the DataTable.
            Col6Style.HeaderText = "Compare Data"
            Col6Style.Alignment = HorizontalAlignment.Left
            Col6Style.NullText = ""
            Col6Style.Width = 333
            ts.GridColumnStyles.Add(Col6Style)

            'the style of the grid's earlier table has the same (empty) mapping name
            DataGridSEEM.TableStyles.Clear()
            DataGridSEEM.TableStyles.Add(ts)
            DataGridSEEM.CaptionVisible = False

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

        ' Assigned after the Try block, so the view returns even when an error was reported,
        ' possibly with fewer columns or rows.
        CreateDataSource = MyDataView
    End Function

End Class
