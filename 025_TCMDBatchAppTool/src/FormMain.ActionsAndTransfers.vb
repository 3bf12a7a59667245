' Drives the main form's action editor and its file transfer buttons. Choosing an action type
' moves that action's group box into the shared editing area at (185, 545), sized 715 by 155, and
' resets its fields to defaults. The box for the previous choice, remembered in
' LastActionSelection, is then sent back to its own small parking spot lower on the form.
' Accepting a row stores the edited values, renumbers, refreshes the right-hand view and reselects
' the row in both grids. The load buttons fill the grids from a PC file or from a phone file read
' through FSACPtr, and the copy and delete buttons call their helpers and then reshow the phone
' list.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on every index change, including ones made by code. The new box is brought in first
    ''' and only then is the old one parked, so a change that leaves the text the same never moves
    ''' the shown box away.
    ''' </summary>
    Private Sub ComboBoxAction_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxAction.SelectedIndexChanged

        ' Matching is on the displayed Text, so any entry not listed here falls to Case Else and
        ' shows the Raw Data box with blank fields.
        Select Case FormMainPtr.ComboBoxAction.Text
            Case "Raw Data"
                FormMainPtr.GroupBoxTabRawData.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabRawData.Size = New Size(715, 155)
                FormMainPtr.TextBoxRawAction.Text = ""
                FormMainPtr.TextBoxRawData.Text = ""
            Case "TCMD"
                FormMainPtr.GroupBoxTabTCMD.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabTCMD.Size = New Size(715, 155)
                FormMainPtr.TextBoxTCMDDataASCII.Text = ""
                FormMainPtr.TextBoxTCMDControl.Text = "0000"
                FormMainPtr.NumericUpDownTCMDTimeout.Value = (0)
                FormMainPtr.ComboBoxTCMDOpcode.Text = ""
                FormMainPtr.TextBoxTCMDDataASCII.Text = ""
                ' Setting index 0 needs the command list to hold at least one item, otherwise the
                ' assignment throws.
                ComboBoxTCMDCommand.SelectedIndex = 0
            Case "Delay"
                FormMainPtr.GroupBoxTabDelay.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabDelay.Size = New Size(715, 155)
                ' The 1000 default must lie within the NumericUpDown's Minimum and Maximum, or
                ' setting Value throws.
                FormMainPtr.NumericUpDownSleep.Value = (1000)
            Case "Log Options"
                FormMainPtr.GroupBoxTabLogOptions.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabLogOptions.Size = New Size(715, 155)
                FormMainPtr.CheckBoxLogCommands.Checked = False
                FormMainPtr.CheckBoxLogErrorResponses.Checked = False
                FormMainPtr.CheckBoxLogSuccessResponses.Checked = False
            Case "Call Nested File"
                FormMainPtr.GroupBoxTabCallNestedFile.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabCallNestedFile.Size = New Size(715, 155)
                FormMainPtr.TextBoxNestedBatchData.Text = ""
                FormMainPtr.TextBoxNestedBatchFile.Text = ""
            Case "Output Data"
                FormMainPtr.GroupBoxTabOutputData.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabOutputData.Size = New Size(715, 155)
                FormMainPtr.RadioButtonBinaryDataType.Checked = True
                FormMainPtr.TextBoxGenericFileData.Text = ""
            Case "Create Variable"
                FormMainPtr.GroupBoxTabCreateLocalVariable.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabCreateLocalVariable.Size = New Size(715, 155)
                ' The separator, header and footer are prefilled with ",", "($" and ")" so the
                ' user only edits them when a different form is wanted.
                FormMainPtr.TextBoxCreateLocalVarComma.Text = ","
                FormMainPtr.TextBoxCreateLocalVarHeader.Text = "($"
                FormMainPtr.TextBoxBufferASCII.Text = ""
                FormMainPtr.TextBoxOffsetHex.Text = ""
                FormMainPtr.TextBoxSizeHex.Text = ""
                FormMainPtr.TextBoxCreateLocalVarFooter.Text = ")"
                FormMainPtr.TextBoxNewVariableNameASCII.Text = ""
                ' When this changes the index it raises
                ' ComboBoxBufferOptions_SelectedIndexChanged, which copies the first item into
                ' TextBoxBufferASCII and replaces the blank set above. If the index is already 0,
                ' no event fires and the buffer stays blank.
                FormMainPtr.ComboBoxBufferOptions.SelectedIndex = 0
            Case "Set Variable"
                FormMainPtr.GroupBoxTabSetLocalVariable.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabSetLocalVariable.Size = New Size(715, 155)
                FormMainPtr.TextBoxSetVariableVariableName.Text = ""
                FormMainPtr.TextBoxSetVariableVariableValue.Text = ""
            Case "Return"
                FormMainPtr.GroupBoxTabReturn.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabReturn.Size = New Size(715, 155)
                FormMainPtr.TextBoxReturnData.Text = ""
            Case "Add Comment"
                FormMainPtr.GroupBoxTabAddComment.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabAddComment.Size = New Size(715, 155)
                FormMainPtr.TextBoxCommentString.Text = ""
            Case "File Descriptor"
                FormMainPtr.GroupBoxTabFileDesciptor.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabFileDesciptor.Size = New Size(715, 155)
                FormMainPtr.ComboBoxDataType.SelectedIndex = 0
                FormMainPtr.TextBoxDescription.Text = ""
                FormMainPtr.NumericUpDownResponses.Value = 0
                FormMainPtr.NumericUpDownParameters.Value = 0
                ' Template of key=value pairs joined by "|", with "?" as every value: eight keys
                ' for each of param1 to param3, then extra_info and timeout.
                FormMainPtr.RichTextBoxOptionalData.Text = "param1.name=?|param1.size=?|param1.description=?|param1.in_format=?|param1.default=?|param1.combo_box=?|param1.ranges=?|param1.mask=?|param2.name=?|param2.size=?|param2.description=?|param2.in_format=?|param2.default=?|param2.combo_box=?|param2.ranges=?|param2.mask=?|param3.name=?|param3.size=?|param3.description=?|param3.in_format=?|param3.default=?|param3.combo_box=?|param3.ranges=?|param3.mask=?|extra_info=?|timeout=?"
            Case "Define Label"
                FormMainPtr.GroupBoxTabDefineLabel.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabDefineLabel.Size = New Size(715, 155)
                FormMainPtr.TextBoxDefineLabel.Text = ""
            Case "Jump To Label"
                FormMainPtr.GroupBoxTabJumpToLabel.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabJumpToLabel.Size = New Size(715, 155)
                FormMainPtr.TextBoxJumpToLabel.Text = ""
            Case "String Compare"
                FormMainPtr.GroupBoxTabStringCompare.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabStringCompare.Size = New Size(715, 155)
                FormMainPtr.TextBoxCompString1.Text = ""
                ' Both separator boxes start as three commas.
                FormMainPtr.TextBoxCommas1.Text = ",,,"
                FormMainPtr.TextBoxCompString2.Text = ""
                FormMainPtr.TextBoxCommas2.Text = ",,,"
                FormMainPtr.TextBoxStringCompareJumpTo.Text = ""
                ' Both compare strings default to the binary data type.
                FormMainPtr.RadioButtonBinaryDataType2.Checked = True
                FormMainPtr.RadioButtonBinaryDataType3.Checked = True
            Case Else
                FormMainPtr.GroupBoxTabRawData.Location = New Point(185, 545)
                FormMainPtr.GroupBoxTabRawData.Size = New Size(715, 155)
                FormMainPtr.TextBoxRawAction.Text = ""
                FormMainPtr.TextBoxRawData.Text = ""
        End Select

        ' LastActionSelection is empty on the first choice, so nothing is parked then. For
        ' example, going from "Delay" to "TCMD" moves the TCMD box to (185, 545), then sends the
        ' Delay box back to (288, 726) at 81 by 45.
        If (LastActionSelection <> "") And (LastActionSelection <> FormMainPtr.ComboBoxAction.Text) Then

            'First, Move the Group Box to an Off the Screen Position. Then restore the group box to its starting point.
            'This prevents the accidental double click bug that was not caught by the "is accessible" test.
            Select Case LastActionSelection
                ' Each case gives one box a fixed spot and small size, so a later selection of
                ' that action always moves it up from a known place.
                Case "Raw Data"
                    FormMainPtr.GroupBoxTabRawData.Location = New Point(4, 726)
                    FormMainPtr.GroupBoxTabRawData.Size = New Size(125, 43)
                Case "TCMD"
                    FormMainPtr.GroupBoxTabTCMD.Location = New Point(135, 726)
                    FormMainPtr.GroupBoxTabTCMD.Size = New Size(150, 43)
                Case "Delay"
                    FormMainPtr.GroupBoxTabDelay.Location = New Point(288, 726)
                    FormMainPtr.GroupBoxTabDelay.Size = New Size(81, 45)
                Case "Log Options"
                    FormMainPtr.GroupBoxTabLogOptions.Location = New Point(373, 726)
                    FormMainPtr.GroupBoxTabLogOptions.Size = New Size(200, 44)
                Case "Call Nested File"
                    FormMainPtr.GroupBoxTabCallNestedFile.Location = New Point(579, 726)
                    FormMainPtr.GroupBoxTabCallNestedFile.Size = New Size(325, 43)
                Case "Output Data"
                    FormMainPtr.GroupBoxTabOutputData.Location = New Point(4, 776)
                    FormMainPtr.GroupBoxTabOutputData.Size = New Size(220, 46)
                Case "Create Variable"
                    FormMainPtr.GroupBoxTabCreateLocalVariable.Location = New Point(227, 777)
                    FormMainPtr.GroupBoxTabCreateLocalVariable.Size = New Size(245, 39)
                Case "Set Variable"
                    FormMainPtr.GroupBoxTabSetLocalVariable.Location = New Point(534, 830)
                    FormMainPtr.GroupBoxTabSetLocalVariable.Size = New Size(218, 41)
                Case "Return"
                    FormMainPtr.GroupBoxTabReturn.Location = New Point(769, 828)
                    FormMainPtr.GroupBoxTabReturn.Size = New Size(91, 41)
                Case "Add Comment"
                    FormMainPtr.GroupBoxTabAddComment.Location = New Point(478, 777)
                    FormMainPtr.GroupBoxTabAddComment.Size = New Size(177, 47)
                Case "File Descriptor"
                    FormMainPtr.GroupBoxTabFileDesciptor.Location = New Point(664, 781)
                    FormMainPtr.GroupBoxTabFileDesciptor.Size = New Size(179, 37)
                Case "Define Label"
                    FormMainPtr.GroupBoxTabDefineLabel.Location = New Point(4, 827)
                    FormMainPtr.GroupBoxTabDefineLabel.Size = New Size(155, 40)
                Case "Jump To Label"
                    FormMainPtr.GroupBoxTabJumpToLabel.Location = New Point(162, 829)
                    FormMainPtr.GroupBoxTabJumpToLabel.Size = New Size(172, 37)
                Case "String Compare"
                    FormMainPtr.GroupBoxTabStringCompare.Location = New Point(340, 827)
                    FormMainPtr.GroupBoxTabStringCompare.Size = New Size(185, 42)
                ' Mirrors the first Select's Else: unknown text parks the Raw Data box, the same
                ' one that was shown for it.
                Case Else
                    FormMainPtr.GroupBoxTabRawData.Location = New Point(4, 726)
                    FormMainPtr.GroupBoxTabRawData.Size = New Size(125, 43)
            End Select
        End If

        ' Recorded only after both Selects, so the next change knows which box to park.
        LastActionSelection = FormMainPtr.ComboBoxAction.Text

    End Sub

    ''' <summary>
    ''' Runs the accept steps in order: store the edits, renumber, then redraw, so the refreshed
    ''' view shows the renumbered rows.
    ''' </summary>
    Private Sub ButtonAcceptChangesRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcceptChanges.Click

        Try

            ' Worked out before the grids are rebuilt, so up to five rows above the edited one
            ' stay visible. Row 12 gives a top row of 7, and row 3 clamps to 0.
            Dim ScrollUpIndex As Integer = Math.Max(0, SelectedGridRow - 5)

            'this will take the current values from the control and add store the changes to the variable "DataGridRowArray".
            AcceptDataGridChanges()

            'renumber
            ReNummberTables()

            'update the right side view.
            RefreshConversionContentsTabPage()


            'this next few lines should show the changes to the user, by re-selecting the row they just edited and scroll it into view.
            FormMainPtr.DataGridViewConversionContents.ClearSelection()
            ' Column 1 of the edited row is reselected. If the rebuilt grid has fewer rows than
            ' SelectedGridRow, this indexer throws and the Catch reports it.
            FormMainPtr.DataGridViewConversionContents.Item(1, SelectedGridRow).Selected = True
            FormMainPtr.DataGridViewConversionContents.FirstDisplayedScrollingRowIndex = ScrollUpIndex

            'also select and scroll into view the data grid screen on the left (if they can see it)
            FormMainPtr.DataGridFileContents.ClearSelection()
            ' The same row index and scroll position are used in the left grid, so both grids
            ' point at the edited row.
            FormMainPtr.DataGridFileContents.Item(1, SelectedGridRow).Selected = True
            FormMainPtr.DataGridFileContents.FirstDisplayedScrollingRowIndex = ScrollUpIndex

        Catch excpt As Exception
            'an error has occured! Show me the exception!
            ErrorHandler(excpt, "")
        End Try

    End Sub

    ''' <summary>
    ''' The only test applied is that the name box is not empty. Any other name goes straight to
    ''' OpenBatchFile, and anything it throws reaches ErrorHandler.
    ''' </summary>
    Private Sub ButtonPCLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPCLoadFile.Click
        Try

            Dim CleanFileName As String = FormMainPtr.TextBoxPCFileName.Text

            'does the file name look like it will work? then do so, otherwise show a status message
            If CleanFileName <> "" Then
                OpenBatchFile(CleanFileName)
                ' The filename label is updated only if OpenBatchFile returned without throwing.
                FormMainPtr.TextBoxFilename.Text = CleanFileName
            Else
                PrintStatus("Invalid File Type")
            End If

            ' Switches to the first tab even when the name was empty and nothing was loaded.
            FormMainPtr.TabControlMain.SelectedIndex = 0

            'if they clicked it, then they mean it... so clear any deleted gridview items
            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()

        Catch excpt As Exception
            'an error has occured! Show me the exception!
            ErrorHandler(excpt, "")
        End Try


    End Sub

    Private Sub ButtonPhoneLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPhoneLoadFile.Click

        Try

            'does the file name look like it will work? then do so, otherwise show a status message
            Dim CleanFileName As String = FormMainPtr.TextBoxPhoneFileName.Text
            ' An empty name just posts a status message and skips the read.
            If CleanFileName <> "" Then
                ' Reset so a failed open cannot parse data left over from an earlier read. A
                ' failed open leaves the grids and the label as they were.
                ReadData = ""

                ' A False result from FileOpen leaves at once, skipping the tab switch and the
                ' selection clearing below.
                If FSACPtr.FileOpen(CleanFileName) Then
                    'has file?
                    ReadData = FSACPtr.FileRead()
                    ' The phone file is closed right after the read, before any parsing, so a
                    ' parse error cannot leave it open.
                    FSACPtr.FileClose()
                Else
                    PrintStatus("Unable to open phone file")
                    Exit Sub
                End If

                ' Set only after FileOpen succeeded.
                FormMainPtr.TextBoxFilename.Text = (CleanFileName & " : Loaded from Phone")

                ' Both grids are emptied before parsing, so the parsed rows replace the old ones
                ' rather than being added to them.
                FormMainPtr.DataGridFileContents.Rows.Clear()
                FormMainPtr.DataGridViewConversionContents.Rows.Clear()

                ' ReadData is a shared field, so the parsed text stays available after this
                ' handler returns.
                ParseFileContents(ReadData)

            Else
                PrintStatus("Invalid File Type")
            End If

            ' Shows the first tab after a load, or after an empty name.
            FormMainPtr.TabControlMain.SelectedIndex = 0

            'if they clicked it, then they mean it... so clear any deleted gridview items
            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()

        Catch excpt As Exception
            'an error has occured! Show me the exception!
            ErrorHandler(excpt, "")
        End Try

    End Sub

    Private Sub ButtonPhone2PC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPhone2PC.Click

        Try
            ' All transfer work is in CopyFrom_Phone2PC, and this handler only reports its
            ' exceptions.
            CopyFrom_Phone2PC()
        Catch excpt As Exception
            'an error has occured! Show me the exception!
            ErrorHandler(excpt, "")
        End Try

    End Sub

    Private Sub ButtonPC2Phone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPC2Phone.Click


        Try
            ' If the copy throws, the list refresh below is skipped and the error goes to
            ' ErrorHandler.
            CopyFrom_PC2Phone()

            ' Reuses the show-phone handler, passing this click's arguments, to reload the phone
            ' list so the copied file appears.
            ButtonShowPhone_Click(sender, e)

        Catch excpt As Exception
            'an error has occured! Show me the exception!
            ErrorHandler(excpt, "")
        End Try

    End Sub

    Private Sub ButtonPhoneDeleteFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPhoneDeleteFile.Click

        Dim PassInfo As String = "Are you sure you want to delete the file" & vbCrLf & vbCrLf _
                                   & "'" & FormMainPtr.TextBoxPhoneFileName.Text & "'" & vbCrLf & vbCrLf _
                                   & " from this phone?"

        ' Only a Yes answer deletes anything; No leaves the name box and the list untouched.
        If MsgBox(PassInfo, MsgBoxStyle.YesNo, "Confirm File Delete") = MsgBoxResult.Yes Then
            'FSAC File Delete
            IntResponse = FSACPtr.FileDelete(FormMainPtr.TextBoxPhoneFileName.Text)

            ' The name box is cleared whatever FileDelete returned, so a second click asks about
            ' an empty name.
            FormMainPtr.TextBoxPhoneFileName.Text = ""

            ' The status message is posted before the refresh starts.
            PrintStatus("Retriving Phone File List, Please Stand-by!", 3)

            'it may take several seconds for the deleted file to be taken off the list, so refresh before showing it.
            IntResponse = P2kRefresh()
            ' Reshows the list only after P2kRefresh has returned, so the listing is read after
            ' the refresh.
            ButtonShowPhone_Click(sender, e)

        End If

    End Sub

    ''' <summary>
    ''' Copies the chosen buffer option's text into the buffer box. It also runs when the Create
    ''' Variable reset sets index 0.
    ''' </summary>
    Private Sub ComboBoxBufferOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBufferOptions.SelectedIndexChanged
        FormMainPtr.TextBoxBufferASCII.Text = CStr(FormMainPtr.ComboBoxBufferOptions.SelectedItem)
    End Sub

End Class
