Option Strict Off
Option Explicit On
''' <summary>
''' This is the settings window for the 24 custom buttons. ArrayCustomButtons holds one row per
''' button: column 1 is the label, 2 the script path ("&lt;NONE&gt;" when cleared), 3 the command
''' set ("P2K" or "QC") and 4 the colour name. Rows are numbered from 1.
''' </summary>
Friend Class FormCustomButtonsEntry
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' This is the ArrayCustomButtons row that Set and Clear write to. It is 0 until a button's
	''' CheckedChanged handler has run.
	''' </summary>
	Dim ButtonSelected As Short
    ''' <summary>
    ''' Holds the path from the most recent browse that returned a file name. Set never reads this
    ''' field. It stores txtButtonScript.Text, so if the user types or edits a path in the box after
    ''' browsing, that text is what reaches the array.
    ''' </summary>
    Dim ScriptPath As String

	''' <summary>
	''' Lets the user pick a script in the shared open-file dialog and copies the chosen path into
	''' txtButtonScript. ButtonSelected is not read here. If the user selects another button before
	''' pressing Set, that button's handler reloads the box from its own row and the browsed path is
	''' lost.
	''' </summary>
	Private Sub cmdBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse.Click
        Try
            ' The dialog's FileName is copied here once, after the dialog closes, so the empty
            ' test and the assignment below use the same value.
            Dim Filepath As String

            ' The dialog belongs to FormGeneralPtr, so the filter, title and file name are set on
            ' every use instead of relying on what was left there.
            FormGeneralPtr.OpenFileDialog1.Filter = "Test Command Script Files (*.tcs)|*.tcs"
            ' FilterIndex counts from 1, and the filter string has only one description and
            ' pattern pair, so index 1 selects the .tcs pattern when the dialog opens.
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
            ' FileName is cleared so that cancelling the dialog leaves it empty and the Exit Sub
            ' below runs. The result of ShowDialog is not checked.
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
            ' ShowDialog is modal and returns only after the dialog closes, so FileName below
            ' holds the user's final choice.
            FormGeneralPtr.OpenFileDialog1.ShowDialog()

            Filepath = FormGeneralPtr.OpenFileDialog1.FileName
            ' If the user chooses a file, FileName holds the full path including the folder, not
            ' just the .tcs name. After Set, that full string is what column 2 of the selected row
            ' holds and what is saved as its ScriptPath value.
            If Filepath = "" Then
                ' Returning here leaves the script box untouched, so the path shown for the
                ' selected button stays as it was before browsing.
                Exit Sub
            Else
                ' Browsing only fills the text box. The path reaches ArrayCustomButtons when Set
                ' is pressed.
                ScriptPath = Filepath
                ' The box stays editable. The user can still change the path by hand before
                ' pressing Set, and Set stores the box as it is at that moment.
                txtButtonScript.Text = ScriptPath
            End If


        Catch excep As System.Exception
            ' Exceptions go to General.ErrorHandler and are not rethrown. The same pattern is used
            ' in every handler of this form.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
	End Sub

	''' <summary>
	''' This resets the selected button's row to the cleared values and redraws that button.
	''' </summary>
	Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
        ' Everything below runs inside one Try. If an array write throws, the text boxes and
        ' script type have already changed, but the button keeps its old label and colour until
        ' its handler next runs.
        Try
            ' P2K matches the "P2K" written to column 3 below. The type shown therefore agrees
            ' with the row even when no case runs and no handler reloads the controls.
            optScriptP2K.Checked = True
            ' When a case below runs, the button's handler writes the same cleared values into
            ' these boxes again from the array. When no case runs, these direct assignments are
            ' what the user sees.
            txtCustomButtonName.Text = "Blank"
            ' "<NONE>" is the cleared-script marker. If the user presses Set now, it is stored
            ' back unchanged as the row's path.
            txtButtonScript.Text = "<NONE>"

            ' The array row must be reset before the toggle below. The handler reads the row back,
            ' and it would otherwise restore the old name, script, type and colour.
            ArrayCustomButtons(ButtonSelected, 1) = "Blank"
            ' These four writes give the row the same values that Clear All uses, so on close a
            ' row cleared here is saved to the registry exactly like one cleared by Clear All.
            ArrayCustomButtons(ButtonSelected, 2) = "<NONE>"
            ' The cleared type is "P2K", matching the option checked at the start of this method.
            ArrayCustomButtons(ButtonSelected, 3) = "P2K"
            ' "Default" makes the handler paint the button with ButtonColorOrig and check
            ' optDefault.
            ArrayCustomButtons(ButtonSelected, 4) = "Default"

            ' Only rows 1 to 24 have a button. If ButtonSelected is still 0, row 0 of the array is
            ' written and no case matches.
            Select Case ButtonSelected
                ' Each case handles one row with the same three steps. Another button would need a
                ' case here, one in cmdSet_Click, one in cmdClearAll_Click and its own
                ' CheckedChanged handler.
                Case 1
                    ' The button is unchecked first because assigning True to a button that is
                    ' already checked raises no CheckedChanged. Toggling makes the handler run and
                    ' reload the text boxes, script type, BackColor and colour option from the
                    ' array.
                    optCustomButton1.Checked = False
                    ' No CheckedChanged handler sets Text, so this assignment is the only thing
                    ' that puts "Blank" on the button. The handler reads only the array, so
                    ' placing this line between the two Checked assignments does not affect what
                    ' the handler loads.
                    optCustomButton1.Text = "Blank"
                    ' Checking the button runs its handler with Checked True. The handler reloads
                    ' the text boxes and script type from the cleared row, sets ButtonSelected
                    ' back to 1 and paints the button with ButtonColorOrig, because column 4 now
                    ' holds "Default".
                    optCustomButton1.Checked = True
                Case 2
                    optCustomButton2.Checked = False
                    optCustomButton2.Text = "Blank"
                    ' For example, if button 2 was Red when Clear was pressed, row 2 now holds
                    ' "Default". This check repaints button 2 with ButtonColorOrig, and
                    ' ShowCorrectColorSelection(2) moves the colour choice from optRed to
                    ' optDefault.
                    optCustomButton2.Checked = True
                Case 3
                    optCustomButton3.Checked = False
                    optCustomButton3.Text = "Blank"
                    optCustomButton3.Checked = True
                Case 4
                    optCustomButton4.Checked = False
                    optCustomButton4.Text = "Blank"
                    optCustomButton4.Checked = True
                Case 5
                    optCustomButton5.Checked = False
                    optCustomButton5.Text = "Blank"
                    optCustomButton5.Checked = True
                Case 6
                    optCustomButton6.Checked = False
                    optCustomButton6.Text = "Blank"
                    optCustomButton6.Checked = True
                Case 7
                    optCustomButton7.Checked = False
                    optCustomButton7.Text = "Blank"
                    optCustomButton7.Checked = True
                Case 8
                    optCustomButton8.Checked = False
                    optCustomButton8.Text = "Blank"
                    optCustomButton8.Checked = True
                Case 9
                    optCustomButton9.Checked = False
                    optCustomButton9.Text = "Blank"
                    optCustomButton9.Checked = True
                Case 10
                    optCustomButton10.Checked = False
                    optCustomButton10.Text = "Blank"
                    optCustomButton10.Checked = True
                Case 11
                    optCustomButton11.Checked = False
                    optCustomButton11.Text = "Blank"
                    optCustomButton11.Checked = True
                Case 12
                    optCustomButton12.Checked = False
                    optCustomButton12.Text = "Blank"
                    optCustomButton12.Checked = True
                Case 13
                    optCustomButton13.Checked = False
                    optCustomButton13.Text = "Blank"
                    optCustomButton13.Checked = True
                Case 14
                    optCustomButton14.Checked = False
                    optCustomButton14.Text = "Blank"
                    optCustomButton14.Checked = True
                Case 15
                    optCustomButton15.Checked = False
                    optCustomButton15.Text = "Blank"
                    optCustomButton15.Checked = True
                Case 16
                    optCustomButton16.Checked = False
                    optCustomButton16.Text = "Blank"
                    optCustomButton16.Checked = True
                Case 17
                    optCustomButton17.Checked = False
                    optCustomButton17.Text = "Blank"
                    optCustomButton17.Checked = True
                Case 18
                    optCustomButton18.Checked = False
                    optCustomButton18.Text = "Blank"
                    optCustomButton18.Checked = True
                Case 19
                    optCustomButton19.Checked = False
                    optCustomButton19.Text = "Blank"
                    optCustomButton19.Checked = True
                Case 20
                    optCustomButton20.Checked = False
                    optCustomButton20.Text = "Blank"
                    optCustomButton20.Checked = True
                Case 21
                    optCustomButton21.Checked = False
                    optCustomButton21.Text = "Blank"
                    optCustomButton21.Checked = True
                Case 22
                    optCustomButton22.Checked = False
                    optCustomButton22.Text = "Blank"
                    optCustomButton22.Checked = True
                Case 23
                    optCustomButton23.Checked = False
                    optCustomButton23.Text = "Blank"
                    optCustomButton23.Checked = True
                ' Case 24 is the highest case. The handlers set ButtonSelected only to values from
                ' 1 to 24, so a row with a button is matched unless ButtonSelected is still 0.
                Case 24
                    optCustomButton24.Checked = False
                    optCustomButton24.Text = "Blank"
                    optCustomButton24.Checked = True
            End Select

        Catch excep As System.Exception
            ' An exception can arrive after only some of the row has been reset. The array row and
            ' the button can then disagree until that button is selected again.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
	End Sub

	''' <summary>
	''' This stores the editing controls into the selected button's row and redraws the button with
	''' the new label and colour.
	''' </summary>
	Private Sub cmdSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSet.Click
        ' The array is written before any button is touched. If the Select below throws, the new
        ' values are still stored and are saved when the window closes.
        Try
            ' The label is stored as typed, including an empty string, and becomes the button text
            ' below.
            ArrayCustomButtons(ButtonSelected, 1) = txtCustomButtonName.Text
            ' Column 2 takes the script box exactly as it is. A browsed path, a typed path,
            ' "<NONE>" and an empty string are all stored without change.
            ArrayCustomButtons(ButtonSelected, 2) = txtButtonScript.Text
            ' Any state other than P2K checked stores "QC".
            If optScriptP2K.Checked Then
                ' If optScriptP2K is checked, column 3 becomes "P2K". If optScriptQC is checked
                ' instead, the Else branch stores "QC".
                ArrayCustomButtons(ButtonSelected, 3) = "P2K"
            Else
                ' The handlers check optScriptQC only for the exact text "QC", so a row stored
                ' here reloads as QC the next time its button is selected.
                ArrayCustomButtons(ButtonSelected, 3) = "QC"
            End If
            ' The first checked colour option wins. If none is checked, column 4 keeps its
            ' previous value.
            If optDefault.Checked = True Then
                ' The CheckedChanged handlers and ShowCorrectColorSelection compare against these
                ' same colour names. If a spelling changes here, it must change in both places, or
                ' the button keeps its old BackColor and the old colour option stays checked.
                ArrayCustomButtons(ButtonSelected, 4) = "Default"
            ElseIf optBlue.Checked = True Then
                ' The test order here differs from the handlers and ShowCorrectColorSelection. The
                ' order does not matter, because exactly one colour option is expected to be
                ' checked.
                ArrayCustomButtons(ButtonSelected, 4) = "Blue"
            ElseIf optGreen.Checked = True Then
                ArrayCustomButtons(ButtonSelected, 4) = "Green"
            ElseIf optRed.Checked = True Then
                ArrayCustomButtons(ButtonSelected, 4) = "Red"
            ElseIf optYellow.Checked = True Then
                ArrayCustomButtons(ButtonSelected, 4) = "Yellow"
            ElseIf optCyan.Checked = True Then
                ArrayCustomButtons(ButtonSelected, 4) = "Cyan"
            ElseIf optPurple.Checked = True Then
                ArrayCustomButtons(ButtonSelected, 4) = "Purple"
            ElseIf optOrange.Checked = True Then
                ' Orange is the last option tested. A ninth colour would need an option here, a
                ' branch in every handler and one in ShowCorrectColorSelection.
                ArrayCustomButtons(ButtonSelected, 4) = "Orange"
            End If

            ' This is the same uncheck-then-check toggle as in cmdClear_Click. The handler then
            ' reloads from the values just stored, so the new colour reaches BackColor and the
            ' colour options.
            Select Case ButtonSelected
                ' Only the case equal to ButtonSelected runs. If ButtonSelected is 0, no case
                ' matches, and the values just written to row 0 appear on no button.
                Case 1
                    optCustomButton1.Checked = False
                    ' The label comes from the name box, not from column 1. Both hold the same
                    ' string here because column 1 was just written from that box. An empty name
                    ' gives a button with no text.
                    optCustomButton1.Text = txtCustomButtonName.Text
                    ' The handler reloads the editing controls from the row just written, so they
                    ' show the stored values. Its call to ShowCorrectColorSelection then checks
                    ' the colour option that matches column 4.
                    optCustomButton1.Checked = True
                Case 2
                    optCustomButton2.Checked = False
                    optCustomButton2.Text = txtCustomButtonName.Text
                    optCustomButton2.Checked = True
                Case 3
                    optCustomButton3.Checked = False
                    optCustomButton3.Text = txtCustomButtonName.Text
                    optCustomButton3.Checked = True
                Case 4
                    optCustomButton4.Checked = False
                    optCustomButton4.Text = txtCustomButtonName.Text
                    optCustomButton4.Checked = True
                ' For example, press Set with button 5 selected, the name "Tx Test" and optBlue
                ' checked. Row 5 becomes "Tx Test", the script box text, the type and "Blue". This
                ' case then relabels button 5, and its handler paints it with ButtonColorBlue.
                Case 5
                    optCustomButton5.Checked = False
                    optCustomButton5.Text = txtCustomButtonName.Text
                    optCustomButton5.Checked = True
                Case 6
                    optCustomButton6.Checked = False
                    optCustomButton6.Text = txtCustomButtonName.Text
                    optCustomButton6.Checked = True
                Case 7
                    optCustomButton7.Checked = False
                    optCustomButton7.Text = txtCustomButtonName.Text
                    optCustomButton7.Checked = True
                Case 8
                    optCustomButton8.Checked = False
                    optCustomButton8.Text = txtCustomButtonName.Text
                    optCustomButton8.Checked = True
                Case 9
                    optCustomButton9.Checked = False
                    optCustomButton9.Text = txtCustomButtonName.Text
                    optCustomButton9.Checked = True
                Case 10
                    optCustomButton10.Checked = False
                    optCustomButton10.Text = txtCustomButtonName.Text
                    optCustomButton10.Checked = True
                Case 11
                    optCustomButton11.Checked = False
                    optCustomButton11.Text = txtCustomButtonName.Text
                    optCustomButton11.Checked = True
                Case 12
                    optCustomButton12.Checked = False
                    optCustomButton12.Text = txtCustomButtonName.Text
                    optCustomButton12.Checked = True
                Case 13
                    optCustomButton13.Checked = False
                    optCustomButton13.Text = txtCustomButtonName.Text
                    optCustomButton13.Checked = True
                Case 14
                    optCustomButton14.Checked = False
                    optCustomButton14.Text = txtCustomButtonName.Text
                    optCustomButton14.Checked = True
                Case 15
                    optCustomButton15.Checked = False
                    optCustomButton15.Text = txtCustomButtonName.Text
                    optCustomButton15.Checked = True
                Case 16
                    optCustomButton16.Checked = False
                    optCustomButton16.Text = txtCustomButtonName.Text
                    optCustomButton16.Checked = True
                Case 17
                    optCustomButton17.Checked = False
                    optCustomButton17.Text = txtCustomButtonName.Text
                    optCustomButton17.Checked = True
                Case 18
                    optCustomButton18.Checked = False
                    optCustomButton18.Text = txtCustomButtonName.Text
                    optCustomButton18.Checked = True
                Case 19
                    optCustomButton19.Checked = False
                    optCustomButton19.Text = txtCustomButtonName.Text
                    optCustomButton19.Checked = True
                Case 20
                    optCustomButton20.Checked = False
                    optCustomButton20.Text = txtCustomButtonName.Text
                    optCustomButton20.Checked = True
                Case 21
                    optCustomButton21.Checked = False
                    optCustomButton21.Text = txtCustomButtonName.Text
                    optCustomButton21.Checked = True
                Case 22
                    optCustomButton22.Checked = False
                    optCustomButton22.Text = txtCustomButtonName.Text
                    optCustomButton22.Checked = True
                Case 23
                    optCustomButton23.Checked = False
                    optCustomButton23.Text = txtCustomButtonName.Text
                    optCustomButton23.Checked = True
                Case 24
                    optCustomButton24.Checked = False
                    optCustomButton24.Text = txtCustomButtonName.Text
                    ' In every case the handler sets ButtonSelected back to the same row, so
                    ' pressing Set again writes the same row again.
                    optCustomButton24.Checked = True
            End Select

        Catch excep As System.Exception
            ' If the exception comes after the array writes, the row keeps its new values and is
            ' saved on close, even though the button may still show the old label.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
	End Sub

	''' <summary>
	''' This loads row 1 into the editing controls and every row's label into its button.
	''' </summary>
	Private Sub FormCustomButtonsEntry_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	  
        ' Until the first handler below runs, ButtonSelected keeps its default of 0. Clear or Set
        ' pressed before that would write row 0, but Load itself ends with a row selected.
        Try
            ' Load reads FormCustomButtonsEntryPtr, so the pointer must already refer to this form
            ' when it is shown. Otherwise the exception goes to ErrorHandler and none of the
            ' buttons are loaded. The CheckedChanged handlers also need the pointer set, or the
            ' walk below does nothing.
            FormCustomButtonsEntryPtr.Icon = FormMDIMainPtr.Icon

            ' Load Values into text boxes
            optCustomButton1.Text = ArrayCustomButtons(1, 1)
            ' These direct loads fill the editing controls for row 1 before any handler runs. The
            ' final check of button 1 at the end of Load writes the same values again through its
            ' handler.
            txtButtonScript.Text = ArrayCustomButtons(1, 2)
            ' The button label and the name box both take column 1, so they start out equal.
            txtCustomButtonName.Text = ArrayCustomButtons(1, 1)
            ' Any type other than "QC", including an empty one, is shown as P2K.
            If ArrayCustomButtons(1, 3) = "QC" Then
                ' Only the exact text "QC" in column 3 selects QC. "P2K", an empty string or any
                ' other text falls through to P2K.
                optScriptQC.Checked = True
            Else
                optScriptP2K.Checked = True
            End If
            ' Button 1 is already checked by the designer, so assigning True again raises no
            ' CheckedChanged. ButtonSelected stays at its default here; the walk below and the
            ' line at the end set it.
            optCustomButton1.Checked = True

            ' Load label texts
            optCustomButton2.Text = ArrayCustomButtons(2, 1)
            ' All 24 option buttons sit directly on the form, so they form one group. Checking
            ' each in turn unchecks the previous one and runs the new one's CheckedChanged handler
            ' once. Only that handler sets BackColor, so this walk is what paints every button
            ' with the colour stored in column 4 of its row.
            optCustomButton2.Checked = True
            ' Each pair below uses the same order: label first, then check. Checking a button
            ' unchecks the previous one, whose handler returns because its button is no longer
            ' checked, and runs this button's handler, which loads this row into the editing
            ' controls.
            optCustomButton3.Text = ArrayCustomButtons(3, 1)
            ' For example, if row 3 holds "Cyan", this check paints button 3 with ButtonColorCyan,
            ' checks optCyan and sets ButtonSelected to 3. The next pair replaces all of that
            ' except button 3's BackColor, which stays Cyan.
            optCustomButton3.Checked = True
            optCustomButton4.Text = ArrayCustomButtons(4, 1)
            optCustomButton4.Checked = True
            ' If the array has fewer rows than the row read here, the read throws and the
            ' exception goes to ErrorHandler. Every later button keeps its designer text and
            ' colour, and button 1 is not selected again.
            optCustomButton5.Text = ArrayCustomButtons(5, 1)
            optCustomButton5.Checked = True
            optCustomButton6.Text = ArrayCustomButtons(6, 1)
            optCustomButton6.Checked = True
            optCustomButton7.Text = ArrayCustomButtons(7, 1)
            optCustomButton7.Checked = True
            optCustomButton8.Text = ArrayCustomButtons(8, 1)
            optCustomButton8.Checked = True
            optCustomButton9.Text = ArrayCustomButtons(9, 1)
            optCustomButton9.Checked = True
            optCustomButton10.Text = ArrayCustomButtons(10, 1)
            ' Each handler run in this walk also checks one colour option. The colour options
            ' therefore end on row 24's colour until the last line of Load calls the handler for
            ' row 1.
            optCustomButton10.Checked = True
            optCustomButton11.Text = ArrayCustomButtons(11, 1)
            optCustomButton11.Checked = True
            optCustomButton12.Text = ArrayCustomButtons(12, 1)
            optCustomButton12.Checked = True
            optCustomButton13.Text = ArrayCustomButtons(13, 1)
            optCustomButton13.Checked = True
            optCustomButton14.Text = ArrayCustomButtons(14, 1)
            optCustomButton14.Checked = True
            optCustomButton15.Text = ArrayCustomButtons(15, 1)
            optCustomButton15.Checked = True
            optCustomButton16.Text = ArrayCustomButtons(16, 1)
            optCustomButton16.Checked = True
            optCustomButton17.Text = ArrayCustomButtons(17, 1)
            optCustomButton17.Checked = True
            optCustomButton18.Text = ArrayCustomButtons(18, 1)
            optCustomButton18.Checked = True
            optCustomButton19.Text = ArrayCustomButtons(19, 1)
            optCustomButton19.Checked = True
            optCustomButton20.Text = ArrayCustomButtons(20, 1)
            optCustomButton20.Checked = True
            optCustomButton21.Text = ArrayCustomButtons(21, 1)
            optCustomButton21.Checked = True
            optCustomButton22.Text = ArrayCustomButtons(22, 1)
            optCustomButton22.Checked = True
            optCustomButton23.Text = ArrayCustomButtons(23, 1)
            optCustomButton23.Checked = True
            ' Row 24 is the last row read. Load reads rows 1 to 24 whatever the array's upper
            ' bound, unlike the save loop and Clear All, which both run to UBound.
            optCustomButton24.Text = ArrayCustomButtons(24, 1)
            optCustomButton24.Checked = True
            ' The walk left button 24 checked. Checking button 1 now raises its handler, which
            ' sets ButtonSelected to 1 and shows row 1's script, type and colour.
            optCustomButton1.Checked = True ' Set Focus to first button

        Catch excep As System.Exception
            ' If any step of Load throws, the form stays open with only the buttons reached so far
            ' loaded. The user can still select and edit those buttons.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
	  
	End Sub

    ''' <summary>
    ''' This saves every row to the registry when the window closes, then rebuilds the custom
    ''' buttons.
    ''' </summary>
    Private Sub FormCustombuttonsentry_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The registry is written only here. Until the window closes, Set, Clear and Clear All
        ' change only ArrayCustomButtons.
        Try

            ' The row index for the save loop, counting up from 1.
            Dim ByteCount As Integer
            ' The upper bound of the array's first dimension, read once before the loop so the
            ' loop limit cannot change while rows are saved.
            Dim ArrayUBound As Integer
            ' This is cleared before anything else, so every CheckedChanged handler returns at
            ' once from here on and does not touch controls while the form closes.
            FormCustomButtonsEntryPtr = Nothing

            ' The row count comes from the array bounds, not from the 24 buttons. Rows 1 to UBound
            ' are saved and row 0 is not. Only values stored with Set, Clear or Clear All are in
            ' the array; text typed since the last Set is not saved.
            ArrayUBound = UBound(ArrayCustomButtons, 1)

            ' Save values to registry
            For ByteCount = 1 To ArrayUBound
                ' SaveSetting writes under the current user's VB and VBA Program Settings key,
                ' application "RadioComm", section "CustomButtons". For row 3 the keys are
                ' "Button3_Name", "Button3_ScriptPath", "Button3_Type" and "Button3_Color".
                SaveSetting("RadioComm", "CustomButtons", "Button" & ByteCount & "_Name", ArrayCustomButtons(ByteCount, 1))
                ' Each row gives four values. With an upper bound of 24 the loop makes 96
                ' SaveSetting calls, all under the same application and section and each with its
                ' own key.
                SaveSetting("RadioComm", "CustomButtons", "Button" & ByteCount & "_ScriptPath", ArrayCustomButtons(ByteCount, 2))
                ' Column 3 is saved as stored. After Set, Clear or Clear All it is "P2K" or "QC".
                SaveSetting("RadioComm", "CustomButtons", "Button" & ByteCount & "_Type", ArrayCustomButtons(ByteCount, 3))
                ' Column 4 is saved as the colour name, not as a colour value. For example, an
                ' orange row 7 is written as "Orange" under Button7_Color.
                SaveSetting("RadioComm", "CustomButtons", "Button" & ByteCount & "_Color", ArrayCustomButtons(ByteCount, 4))
            Next

            ' Create new Custom Buttons
            CreateCustomButtons()

        Catch excep As System.Exception
            ' An exception from any SaveSetting ends up here. Later rows stay unsaved and
            ' CreateCustomButtons is skipped.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This handler shows row 1 in the editing controls and paints button 1. The 24 handlers below
    ''' are the same code with only the row number and control changed, so a change here must be
    ''' repeated in all of them.
    ''' </summary>
    Private Sub optCustomButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton1.CheckedChanged
        ' Holds column 4 of row 1, so the chain of comparisons below reads the array once.
        Dim Color As String
        Try

            ' The handler returns while FormCustomButtonsEntryPtr is Nothing. The Closed handler
            ' clears it, so no values are reloaded during teardown.
            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            ' The button that was just unchecked also raises CheckedChanged. Only the newly
            ' checked one does any work.
            If optCustomButton1.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(1, 2)
                ' The name box gets column 1 even though the button label already shows it. Set
                ' reads the box, so it stores the same name unless the user edits it.
                txtCustomButtonName.Text = ArrayCustomButtons(1, 1)
                ' Only the exact text "QC" selects QC. "P2K", an empty string or anything else
                ' checks optScriptP2K.
                If ArrayCustomButtons(1, 3) = "QC" Then
                    ' Set decides column 3 by reading optScriptP2K alone. Whichever type is
                    ' checked here is what Set writes back unless the user changes it.
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' This is where ButtonSelected changes (one such line in each handler). Set and
                ' Clear write to the row of whichever button became checked last.
                ButtonSelected = 1

                ' A colour string that matches none of these leaves BackColor as it was. BackColor
                ' is not reset when the button is unchecked, so each button keeps the colour it
                ' was given.
                Color = ArrayCustomButtons(1, 4)
                If Color = "Default" Then
                    ' For example, a row cleared by Clear or Clear All holds "Default", so this
                    ' branch returns button 1 to ButtonColorOrig.
                    optCustomButton1.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    ' The branch order differs from cmdSet_Click and ShowCorrectColorSelection.
                    ' This does not matter, because the eight names are distinct and at most one
                    ' can match.
                    optCustomButton1.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton1.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton1.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton1.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton1.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton1.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    ' Cyan is the last name tested. A colour name that Set does not write cannot
                    ' match any branch.
                    optCustomButton1.BackColor = ButtonColorCyan
                End If

                ' The colour option is checked after ButtonSelected is set, so pressing Set next
                ' stores this row's own colour back unchanged.
                ShowCorrectColorSelection(1)

            End If

        Catch excep As System.Exception
            ' The selection change itself stands even if this handler throws. The editing controls
            ' may then show a mix of the new row and the previously selected one.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 2.
    ''' </summary>
    Private Sub optCustomButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton2.CheckedChanged
        ' Holds column 4 of row 2 for the colour comparisons below.
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            ' This handler runs both when button 2 becomes checked and when it loses the check to
            ' another button. Only the first case passes this test, so unchecking does not reload
            ' anything.
            If optCustomButton2.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(2, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(2, 1)
                If ArrayCustomButtons(2, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' From here on, Set and Clear write row 2, until another button's handler changes
                ' ButtonSelected.
                ButtonSelected = 2

                Color = ArrayCustomButtons(2, 4)
                If Color = "Default" Then
                    optCustomButton2.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    ' For example, if row 2 holds "Red", button 2 gets ButtonColorRed, and
                    ' ShowCorrectColorSelection(2) then checks optRed.
                    optCustomButton2.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton2.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton2.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton2.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton2.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton2.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton2.BackColor = ButtonColorCyan
                End If

                ' The colour option is set after BackColor. ShowCorrectColorSelection reads column
                ' 4 from the array again rather than using the local Color.
                ShowCorrectColorSelection(2)
            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 3.
    ''' </summary>
    Private Sub optCustomButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton3.CheckedChanged
        Dim Color As String
        Try


            ' During Load the pointer is already set, so this test passes while Load walks through
            ' the buttons. After Closed clears the pointer, the handler returns here.
            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton3.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(3, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(3, 1)
                If ArrayCustomButtons(3, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' After this line, Clear for example writes "Blank", "<NONE>", "P2K" and "Default"
                ' into row 3 and toggles button 3 through case 3.
                ButtonSelected = 3
                Color = ArrayCustomButtons(3, 4)
                If Color = "Default" Then
                    optCustomButton3.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton3.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton3.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton3.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton3.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton3.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton3.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton3.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(3)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 4.
    ''' </summary>
    Private Sub optCustomButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton4.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton4.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(4, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(4, 1)
                If ArrayCustomButtons(4, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' ButtonSelected is set after the text boxes are loaded. A Set pressed later
                ' writes row 4 from whatever those boxes hold at that time.
                ButtonSelected = 4
                Color = ArrayCustomButtons(4, 4)
                If Color = "Default" Then
                    optCustomButton4.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton4.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton4.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton4.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton4.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton4.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton4.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton4.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(4)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 5.
    ''' </summary>
    Private Sub optCustomButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton5.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton5.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(5, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(5, 1)
                If ArrayCustomButtons(5, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 5
                Color = ArrayCustomButtons(5, 4)
                If Color = "Default" Then
                    optCustomButton5.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton5.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton5.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton5.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton5.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    ' For example, if row 5 holds "Green", this branch paints button 5 with
                    ' ButtonColorGreen, and optGreen is then checked. Pressing Set without changes
                    ' stores "Green" back.
                    optCustomButton5.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton5.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton5.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(5)

            End If

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 6.
    ''' </summary>
    Private Sub optCustomButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton6.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton6.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(6, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(6, 1)
                If ArrayCustomButtons(6, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 6
                Color = ArrayCustomButtons(6, 4)
                If Color = "Default" Then
                    optCustomButton6.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton6.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton6.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    ' The colour applies only to this button's BackColor. The other buttons keep
                    ' the colours their own handlers gave them during Load or a later toggle.
                    optCustomButton6.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton6.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton6.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton6.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton6.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(6)

            End If

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 7.
    ''' </summary>
    Private Sub optCustomButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton7.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton7.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(7, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(7, 1)
                If ArrayCustomButtons(7, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' For example, select button 7, check optPurple and press Set. Row 7 gets
                ' "Purple", and the toggle in Set reruns this handler, which reaches the Purple
                ' branch and paints button 7.
                ButtonSelected = 7
                Color = ArrayCustomButtons(7, 4)
                If Color = "Default" Then
                    optCustomButton7.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton7.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton7.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton7.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton7.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton7.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton7.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton7.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(7)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 8.
    ''' </summary>
    Private Sub optCustomButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton8.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton8.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(8, 2)
                ' The name box is refilled from the array, so text typed for the previously
                ' selected button is lost unless Set was pressed first.
                txtCustomButtonName.Text = ArrayCustomButtons(8, 1)
                If ArrayCustomButtons(8, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 8
                Color = ArrayCustomButtons(8, 4)
                If Color = "Default" Then
                    optCustomButton8.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton8.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton8.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton8.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton8.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton8.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton8.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton8.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(8)


            End If
            

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 9.
    ''' </summary>
    Private Sub optCustomButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton9.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton9.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(9, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(9, 1)
                ' Column 3 is compared as stored. A row whose type was written as "qc" would be
                ' shown as P2K and saved back as "P2K" by the next Set.
                If ArrayCustomButtons(9, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 9
                Color = ArrayCustomButtons(9, 4)
                If Color = "Default" Then
                    optCustomButton9.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton9.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton9.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton9.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton9.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton9.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton9.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton9.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(9)

            End If

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 10.
    ''' </summary>
    Private Sub optCustomButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton10.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton10.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(10, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(10, 1)
                If ArrayCustomButtons(10, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' Row 10 becomes the target of Set and Clear. The label of button 10 is not
                ' touched here, only its BackColor below.
                ButtonSelected = 10
                Color = ArrayCustomButtons(10, 4)
                If Color = "Default" Then
                    optCustomButton10.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton10.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton10.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton10.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton10.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton10.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton10.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton10.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(10)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 11.
    ''' </summary>
    Private Sub optCustomButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton11.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton11.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(11, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(11, 1)
                If ArrayCustomButtons(11, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 11
                Color = ArrayCustomButtons(11, 4)
                If Color = "Default" Then
                    optCustomButton11.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    ' For example, a row 11 holding "Red" gives button 11 ButtonColorRed, and
                    ' optRed becomes the checked colour option.
                    optCustomButton11.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton11.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton11.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton11.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton11.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton11.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton11.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(11)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 12.
    ''' </summary>
    Private Sub optCustomButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton12.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton12.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(12, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(12, 1)
                If ArrayCustomButtons(12, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 12
                Color = ArrayCustomButtons(12, 4)
                If Color = "Default" Then
                    optCustomButton12.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton12.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton12.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton12.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton12.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton12.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton12.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    ' An empty column 4 matches no branch. Button 12 then keeps whatever BackColor
                    ' it had, for example the designer's colour on first load.
                    optCustomButton12.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(12)

            End If

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 13.
    ''' </summary>
    Private Sub optCustomButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton13.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton13.Checked Then


                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(13, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(13, 1)
                If ArrayCustomButtons(13, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' Rows and buttons are paired by number: button 13 reads and writes only row 13 of
                ' the array.
                ButtonSelected = 13
                Color = ArrayCustomButtons(13, 4)
                If Color = "Default" Then
                    optCustomButton13.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton13.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton13.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton13.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton13.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton13.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton13.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton13.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(13)

            End If

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 14.
    ''' </summary>
    Private Sub optCustomButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton14.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton14.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(14, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(14, 1)
                If ArrayCustomButtons(14, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 14
                Color = ArrayCustomButtons(14, 4)
                If Color = "Default" Then
                    optCustomButton14.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton14.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    ' For example, with "Blue" in row 14, button 14 gets ButtonColorBlue, and
                    ' ShowCorrectColorSelection(14) checks optBlue.
                    optCustomButton14.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton14.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton14.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton14.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton14.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton14.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(14)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 15.
    ''' </summary>
    Private Sub optCustomButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton15.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton15.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(15, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(15, 1)
                If ArrayCustomButtons(15, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' ButtonSelected is a Short, and the values 1 to 24 assigned by the handlers fit
                ' it without conversion.
                ButtonSelected = 15
                Color = ArrayCustomButtons(15, 4)
                If Color = "Default" Then
                    optCustomButton15.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton15.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton15.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton15.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton15.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton15.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton15.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton15.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(15)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 16.
    ''' </summary>
    Private Sub optCustomButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton16.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton16.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(16, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(16, 1)
                If ArrayCustomButtons(16, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 16
                Color = ArrayCustomButtons(16, 4)
                If Color = "Default" Then
                    optCustomButton16.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton16.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton16.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton16.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    ' For example, with "Yellow" in row 16, button 16 turns ButtonColorYellow, and
                    ' a following Set keeps "Yellow" because optYellow is checked.
                    optCustomButton16.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton16.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton16.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton16.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(16)
            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 17.
    ''' </summary>
    Private Sub optCustomButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton17.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton17.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(17, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(17, 1)
                If ArrayCustomButtons(17, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' Set and Clear now act on row 17. The previously selected button keeps its label
                ' and colour.
                ButtonSelected = 17
                Color = ArrayCustomButtons(17, 4)
                If Color = "Default" Then
                    optCustomButton17.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton17.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton17.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton17.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton17.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton17.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton17.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton17.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(17)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 18.
    ''' </summary>
    Private Sub optCustomButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton18.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton18.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(18, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(18, 1)
                If ArrayCustomButtons(18, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' During Clear All this line runs once, when case 18 toggles button 18, and
                ' ButtonSelected moves on to 19 in the next pass.
                ButtonSelected = 18

                Color = ArrayCustomButtons(18, 4)
                If Color = "Default" Then
                    optCustomButton18.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton18.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton18.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton18.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton18.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton18.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton18.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton18.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(18)

            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 19.
    ''' </summary>
    Private Sub optCustomButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton19.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton19.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(19, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(19, 1)
                If ArrayCustomButtons(19, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 19
                Color = ArrayCustomButtons(19, 4)
                If Color = "Default" Then
                    ' The Default branch is tested first, so a cleared row 19 reaches
                    ' ButtonColorOrig after one comparison.
                    optCustomButton19.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton19.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton19.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton19.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton19.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton19.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton19.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton19.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(19)
            End If
            

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 20.
    ''' </summary>
    Private Sub optCustomButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton20.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton20.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(20, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(20, 1)
                If ArrayCustomButtons(20, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' From here, Browse followed by Set stores the browsed path in row 20.
                ButtonSelected = 20
                Color = ArrayCustomButtons(20, 4)
                If Color = "Default" Then
                    optCustomButton20.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton20.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton20.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton20.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton20.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton20.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton20.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton20.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(20)
            End If


        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 21.
    ''' </summary>
    Private Sub optCustomButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton21.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton21.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(21, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(21, 1)
                If ArrayCustomButtons(21, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' Row 21 becomes the target of the next Set or Clear.
                ButtonSelected = 21
                Color = ArrayCustomButtons(21, 4)
                If Color = "Default" Then
                    optCustomButton21.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton21.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton21.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton21.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton21.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton21.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton21.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton21.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(21)
            End If
            

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 22.
    ''' </summary>
    Private Sub optCustomButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton22.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton22.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(22, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(22, 1)
                If ArrayCustomButtons(22, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ButtonSelected = 22
                Color = ArrayCustomButtons(22, 4)
                If Color = "Default" Then
                    optCustomButton22.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton22.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton22.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton22.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton22.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    ' For example, with "Green" in row 22, button 22 turns ButtonColorGreen and
                    ' optGreen is checked.
                    optCustomButton22.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton22.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton22.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(22)
            End If
            

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 23.
    ''' </summary>
    Private Sub optCustomButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton23.CheckedChanged
        Dim Color As String
        Try

            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton23.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(23, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(23, 1)
                If ArrayCustomButtons(23, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' Row 23 is now selected, and ButtonSelected is set after the script type, so the
                ' name box and type already show row 23 when it changes.
                ButtonSelected = 23

                Color = ArrayCustomButtons(23, 4)
                If Color = "Default" Then
                    optCustomButton23.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton23.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton23.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton23.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton23.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton23.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton23.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton23.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(23)
            End If
            

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optCustomButton1_CheckedChanged, for row 24.
    ''' </summary>
    Private Sub optCustomButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCustomButton24.CheckedChanged
        Dim Color As String
        Try


            If FormCustomButtonsEntryPtr Is Nothing Then Exit Sub

            If optCustomButton24.Checked Then

                ' Load Values into text boxes
                txtButtonScript.Text = ArrayCustomButtons(24, 2)
                txtCustomButtonName.Text = ArrayCustomButtons(24, 1)
                If ArrayCustomButtons(24, 3) = "QC" Then
                    optScriptQC.Checked = True
                Else
                    optScriptP2K.Checked = True
                End If
                ' During Load this handler runs last in the walk. Until button 1 is selected
                ' again, the editing controls and ButtonSelected refer to row 24.
                ButtonSelected = 24
                Color = ArrayCustomButtons(24, 4)
                If Color = "Default" Then
                    optCustomButton24.BackColor = ButtonColorOrig
                ElseIf Color = "Red" Then
                    optCustomButton24.BackColor = ButtonColorRed
                ElseIf Color = "Blue" Then
                    optCustomButton24.BackColor = ButtonColorBlue
                ElseIf Color = "Orange" Then
                    optCustomButton24.BackColor = ButtonColorOrange
                ElseIf Color = "Yellow" Then
                    optCustomButton24.BackColor = ButtonColorYellow
                ElseIf Color = "Green" Then
                    optCustomButton24.BackColor = ButtonColorGreen
                ElseIf Color = "Purple" Then
                    optCustomButton24.BackColor = ButtonColorPurple
                ElseIf Color = "Cyan" Then
                    optCustomButton24.BackColor = ButtonColorCyan
                End If

                ShowCorrectColorSelection(24)
            End If
            

        Catch excep As System.Exception
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' This checks the colour option that matches column 4 of the given row (1 to 24). The colour
    ''' options live in frmButtonColor, a separate group, so checking one does not uncheck the
    ''' selected custom button.
    ''' </summary>
    Private Sub ShowCorrectColorSelection(ByVal Button As Integer)
        ' Holds the colour name from column 4 of the requested row.
        Dim ColorDetail As String
        Try

            ' The row comes straight from Button. Every caller passes its own fixed row from 1 to
            ' 24. A row above the array's bound throws and is caught below.
            ColorDetail = ArrayCustomButtons(Button, 4)
            ' A colour string that matches none of these leaves the previous button's option
            ' checked. Pressing Set would then store that colour for this button.
            If ColorDetail = "Red" Then
                ' Checking an option that is already checked changes nothing. Checking a different
                ' one clears the other colour options in the group.
                optRed.Checked = True
            ElseIf ColorDetail = "Default" Then
                ' "Default" maps to optDefault. In Set that option writes "Default" back, which
                ' the handlers paint as ButtonColorOrig.
                optDefault.Checked = True
            ElseIf ColorDetail = "Green" Then
                optGreen.Checked = True
            ElseIf ColorDetail = "Blue" Then
                optBlue.Checked = True
            ElseIf ColorDetail = "Yellow" Then
                optYellow.Checked = True
            ElseIf ColorDetail = "Cyan" Then
                optCyan.Checked = True
            ElseIf ColorDetail = "Purple" Then
                optPurple.Checked = True
            ElseIf ColorDetail = "Orange" Then
                ' Each option checked here matches the name that Set writes for it, so pressing
                ' Set without changes stores the same colour again.
                optOrange.Checked = True
            End If
        Catch excep As System.Exception
            ' If the array read throws, no colour option changes, and the one from the previously
            ' selected row stays checked.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This resets every row to the cleared values and redraws all 24 buttons.
    ''' </summary>
    Private Sub cmdClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearAll.Click
        ' The row index for the reset loop, counting up from 1.
        Dim ByteCount As Integer
        ' The upper bound of the array's first dimension, read once before the loop.
        Dim ArrayUBound As Integer
        Try
            ' Button 1's handler at the end loads these same values again from row 1.
            txtCustomButtonName.Text = "Blank"
            txtButtonScript.Text = "<NONE>"
            ' P2K matches the "P2K" written into every row below.
            optScriptP2K.Checked = True

            ' The loop runs to the array's upper bound, but the Select only has buttons for rows 1
            ' to 24. Rows above 24 are reset in the array only. If the bound is below 24, the
            ' remaining buttons keep their text and colour.
            ArrayUBound = UBound(ArrayCustomButtons, 1)

            ' For example, with an upper bound of 24 the loop runs 24 times. Each pass resets one
            ' row and runs one handler, so ButtonSelected ends at 24 before the final line of the
            ' method.
            For ByteCount = 1 To ArrayUBound
                ' Column 1 gets "Blank", which is also the text each case writes to its button, so
                ' label and row match.
                ArrayCustomButtons(ByteCount, 1) = "Blank"
                ' Every row's script becomes the "<NONE>" marker, so after close each ScriptPath
                ' value is saved as "<NONE>".
                ArrayCustomButtons(ByteCount, 2) = "<NONE>"
                ' Every type becomes "P2K", and each handler run in the loop checks optScriptP2K.
                ArrayCustomButtons(ByteCount, 3) = "P2K"
                ' The row must be reset before the toggle below, because each toggle runs that
                ' button's handler and repaints it with ButtonColorOrig from this "Default".
                ArrayCustomButtons(ByteCount, 4) = "Default"

                ' Each case checks its button, so after the loop button 24 holds the selection.
                Select Case ByteCount
                    ' Rows are reset and redrawn in order, one case per pass. Row 1 is handled in
                    ' the first pass.
                    Case 1
                        ' Only the button that is checked when Clear All starts raises an event
                        ' here. For the other buttons Checked is already False, and assigning
                        ' False again raises nothing.
                        optCustomButton1.Checked = False
                        optCustomButton1.Text = "Blank"
                        ' From the second pass on, checking the new button unchecks the one
                        ' checked in the previous pass. That button's handler sees Checked False
                        ' and returns.
                        optCustomButton1.Checked = True
                    Case 2
                        optCustomButton2.Checked = False
                        optCustomButton2.Text = "Blank"
                        optCustomButton2.Checked = True
                    Case 3
                        optCustomButton3.Checked = False
                        optCustomButton3.Text = "Blank"
                        optCustomButton3.Checked = True
                    Case 4
                        optCustomButton4.Checked = False
                        optCustomButton4.Text = "Blank"
                        optCustomButton4.Checked = True
                    Case 5
                        optCustomButton5.Checked = False
                        optCustomButton5.Text = "Blank"
                        optCustomButton5.Checked = True
                    Case 6
                        optCustomButton6.Checked = False
                        optCustomButton6.Text = "Blank"
                        optCustomButton6.Checked = True
                    Case 7
                        optCustomButton7.Checked = False
                        optCustomButton7.Text = "Blank"
                        optCustomButton7.Checked = True
                    Case 8
                        optCustomButton8.Checked = False
                        optCustomButton8.Text = "Blank"
                        optCustomButton8.Checked = True
                    Case 9
                        optCustomButton9.Checked = False
                        optCustomButton9.Text = "Blank"
                        optCustomButton9.Checked = True
                    Case 10
                        optCustomButton10.Checked = False
                        optCustomButton10.Text = "Blank"
                        optCustomButton10.Checked = True
                    Case 11
                        optCustomButton11.Checked = False
                        optCustomButton11.Text = "Blank"
                        optCustomButton11.Checked = True
                    Case 12
                        optCustomButton12.Checked = False
                        optCustomButton12.Text = "Blank"
                        optCustomButton12.Checked = True
                    Case 13
                        optCustomButton13.Checked = False
                        optCustomButton13.Text = "Blank"
                        optCustomButton13.Checked = True
                    Case 14
                        optCustomButton14.Checked = False
                        optCustomButton14.Text = "Blank"
                        optCustomButton14.Checked = True
                    Case 15
                        optCustomButton15.Checked = False
                        optCustomButton15.Text = "Blank"
                        optCustomButton15.Checked = True
                    Case 16
                        optCustomButton16.Checked = False
                        optCustomButton16.Text = "Blank"
                        optCustomButton16.Checked = True
                    Case 17
                        optCustomButton17.Checked = False
                        optCustomButton17.Text = "Blank"
                        optCustomButton17.Checked = True
                    Case 18
                        optCustomButton18.Checked = False
                        optCustomButton18.Text = "Blank"
                        optCustomButton18.Checked = True
                    Case 19
                        optCustomButton19.Checked = False
                        optCustomButton19.Text = "Blank"
                        optCustomButton19.Checked = True
                    Case 20
                        optCustomButton20.Checked = False
                        optCustomButton20.Text = "Blank"
                        optCustomButton20.Checked = True
                    Case 21
                        optCustomButton21.Checked = False
                        optCustomButton21.Text = "Blank"
                        optCustomButton21.Checked = True
                    Case 22
                        optCustomButton22.Checked = False
                        optCustomButton22.Text = "Blank"
                        optCustomButton22.Checked = True
                    Case 23
                        optCustomButton23.Checked = False
                        optCustomButton23.Text = "Blank"
                        optCustomButton23.Checked = True
                    Case 24
                        optCustomButton24.Checked = False
                        optCustomButton24.Text = "Blank"
                        ' This is the last case. Row 24's handler leaves the editing controls on
                        ' the cleared values and ButtonSelected at 24.
                        optCustomButton24.Checked = True
                End Select
            Next
            ' This moves the selection back to button 1. Its handler runs because button 1 was
            ' unchecked during the loop, and it sets ButtonSelected to 1.
            optCustomButton1.Checked = True
            
        Catch excep As System.Exception
            ' If the loop throws partway, the earlier rows are reset and the later rows are
            ' unchanged. The array holds that mix, and it is what Closed saves.
            General.ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub
End Class
