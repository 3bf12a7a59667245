' Button and option handlers for a radio command form: each sends one named command with a hex
' payload through CommP2K and, for queries, reads the hex reply from HexOut afterwards and shows
' it as text or a button colour. Set and query handlers for the same command differ only in
' payload, so a query's decoding table mirrors the values its set buttons send. HexOut, HexIn,
' AnsP2K, IntResponse, InputAnswer, Poll_After_Command and PollingHexData are shared variables
' used by every handler, so HexOut holds only the latest reply. Every handler wraps its work in
' Try and passes any exception to ErrorHandler with the same empty arguments.
#Region "Class: FormCommon_P2K_5"

Partial Friend Class FormCommon_P2K_5
	Inherits System.Windows.Forms.Form

#Region "BACKUP_RESTORE Query"
	
	''' <summary>
	''' Queries backup/restore state and decodes up to two reply bytes: the first gives the state,
	''' and only when it is "02" does the second give the completion result.
	''' </summary>
	Private Sub ButtonBACKUP_RESTORE_Query_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBACKUP_RESTORE_Query.Click
		
		Try
			
			Call CommP2K("BACKUP_RESTORE", AnsP2K, "01", HexOut, True) ' Query
			'Get BACKUP_RESTORE Query response string
			Dim tempstring As String = Mid(HexOut, 1, 2) 'Only 1 byte of data
			
			' Mid returns fewer characters when HexOut is short, so an empty reply matches no case
			' and the text box keeps its previous text.
			Select Case tempstring
				
				Case "00" 'No file generated since radio was powered up or reset
					TextBoxBACKUP_RESTORE.Text = "Never started"
					
				Case "01" ' Backup is active
					TextBoxBACKUP_RESTORE.Text = "Active"
					
				Case "02" ' Backup completed with response status
					' Characters 3 and 4 are the second byte; a reply of "0204" shows "File open
					' for read error", while codes above "0B" or lowercase hex leave the box
					' unchanged.
					tempstring = Mid(HexOut, 3, 2)
					Select Case tempstring
						
						Case "00"
							TextBoxBACKUP_RESTORE.Text = "Complete success"
						Case "01"
							TextBoxBACKUP_RESTORE.Text = "User arg error"
						Case "02"
							TextBoxBACKUP_RESTORE.Text = "File syntax error"
						Case "03"
							TextBoxBACKUP_RESTORE.Text = "Mem alloc error"
						Case "04"
							TextBoxBACKUP_RESTORE.Text = "File open for read error"
						Case "05"
							TextBoxBACKUP_RESTORE.Text = "File open for write error"
						Case "06"
							TextBoxBACKUP_RESTORE.Text = "Dir open error"
						Case "07"
							TextBoxBACKUP_RESTORE.Text = "Make dir error"
						Case "08"
							TextBoxBACKUP_RESTORE.Text = "File remove error"
						Case "09"
							TextBoxBACKUP_RESTORE.Text = "File stat error"
						Case "0A"
							TextBoxBACKUP_RESTORE.Text = "File change owner error"
						Case "0B"
							TextBoxBACKUP_RESTORE.Text = "File change mode error"
					End Select
			End Select
			
		Catch exc As Exception
			' An exception from CommP2K or from decoding ends up here, and the text box keeps
			' whatever it showed before.
			Call ErrorHandler(exc, "", Nothing, Nothing)
		End Try
		
	End Sub
	
#End Region
	
#Region "BT"
    ''' <summary>
    ''' Builds the payload as a one-byte parameter followed by the raw text of TextBoxBTDataToRadio,
    ''' sends it, and shows the whole reply, with optional polling data.
    ''' </summary>
    Private Sub ButtonBT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBT.Click
        Try
            Dim TempBTParam As String
            ' Index -1 means no combo entry is chosen, so nothing is sent.
            If ComboBoxBTParam.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for BT TCI Parameter", MsgBoxStyle.Critical, "Error")
                Return
            End If

            ' Entries are read by their first two characters; an entry starting "FF" switches to
            ' manual entry instead of sending "FF".
            If Mid(ComboBoxBTParam.Text, 1, 2) = "FF" Then
                Do
                    InputAnswer = InputBox("Enter BT TCI Parameter (1 Byte Hex)", "BT TCI Parameter Manual Entry")
                    ' Cancel or a blank answer returns an empty string, which aborts without
                    ' sending anything.
                    If InputAnswer = "" Then Exit Sub
                    ' Length is the only check, so any two characters end the loop and anything
                    ' else asks again.
                    If Len(InputAnswer) <> 2 Then
                        IntResponse = MsgBox("Invalid BT TCI Parameter Value", MsgBoxStyle.Critical, "Error")
                    Else
                        Exit Do
                    End If
                Loop
                TempBTParam = InputAnswer
            Else
                ' A combo text starting "0A" gives "0A" as the parameter.
                TempBTParam = Mid(ComboBoxBTParam.Text, 1, 2)
            End If


            ' The flag is set only when the box is checked and before CommP2K runs, so it is
            ' already True while the command executes.
            If CheckBoxBTPoll.CheckState = System.Windows.Forms.CheckState.Checked Then
                Poll_After_Command = True
            End If

            'Execute command.
            Call CommP2K("BT", AnsP2K, TempBTParam & TextBoxBTDataToRadio.Text, HexOut, True)

            'Update data in TextBoxBTDataFromRadio field
            TextBoxBTDataFromRadio.Text = HexOut

            ' PollingHexData is shown only when polling was requested, and the flag is cleared so
            ' it stays True only for this command.
            If CheckBoxBTPoll.CheckState = System.Windows.Forms.CheckState.Checked Then
                TextBoxBTPollData.Text = PollingHexData
                Poll_After_Command = False
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "CTRL_ADB"
    ''' <summary>
    ''' Enable sends "0001", Disable sends "0000" and Query sends "01", so the first byte separates
    ''' set from query.
    ''' </summary>
    Private Sub ButtonCTRL_ADB_Enable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCTRL_ADB_Enable.Click

        Try
            'Enable CTRL_ADB
            Call CommP2K("CTRL_ADB", AnsP2K, "0001", HexOut, True) ' Enable
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCTRL_ADB_Disable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCTRL_ADB_Disable.Click
        Try

            'Disable CTRL_ADB
            Call CommP2K("CTRL_ADB", AnsP2K, "0000", HexOut, True) ' Disable
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCTRL_ADB_Query_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCTRL_ADB_Query.Click
        Try

            'Query CTRL_ADB
            Call CommP2K("CTRL_ADB", AnsP2K, "01", HexOut, True) ' Query

            ' The whole reply is compared, so a reply with any extra characters matches neither
            ' case and leaves the text box unchanged.
            Select Case HexOut
                Case Is = "00"
                    TextBoxCTRL_ADB.Text = "ADB Disabled"
                Case Is = "01"
                    TextBoxCTRL_ADB.Text = "ADB Enabled"
            End Select
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "DIVERSITY"

    ''' <summary>
    ''' Set commands send "01" followed by a mode byte: "00" DSP, "01" Main, "02" Diversity, "03"
    ''' Both.
    ''' </summary>
    Private Sub ButtonDIVERSITYDSP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDIVERSITYDSP.Click
        Try
            'Set Diversity to DSP
            Call CommP2K("DIVERSITY", AnsP2K, "0100", HexOut, True) ' DSP
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDIVERSITYMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDIVERSITYMain.Click
        Try

            'Set Diversity to Main
            Call CommP2K("DIVERSITY", AnsP2K, "0101", HexOut, True) ' Main
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDIVERSITYDiv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDIVERSITYDiv.Click
        Try

            'Set Diversity to Diversity
            Call CommP2K("DIVERSITY", AnsP2K, "0102", HexOut, True) ' Diversity
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonDIVERSITYBoth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDIVERSITYBoth.Click
        Try

            'Set Diversity to Both
            Call CommP2K("DIVERSITY", AnsP2K, "0103", HexOut, True) ' Both
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The query sends "00" and expects exactly one byte back holding the mode number used by the
    ''' set buttons.
    ''' </summary>
    Private Sub ButtonDIVERSITYQuery_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDIVERSITYQuery.Click
        Try

            'Query Diversity
            Call CommP2K("DIVERSITY", AnsP2K, "00", HexOut, True) ' Query

            ' A reply of "02" shows "Diversity"; any value outside "00" to "03" leaves the box
            ' unchanged.
            Select Case HexOut
                Case Is = "00"
                    TextBoxDIVERSITY.Text = "DSP"
                Case Is = "01"
                    TextBoxDIVERSITY.Text = "Main"
                Case Is = "02"
                    TextBoxDIVERSITY.Text = "Diversity"
                Case Is = "03"
                    TextBoxDIVERSITY.Text = "Both"
            End Select
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "DOCK"

    ''' <summary>
    ''' The query reply must be exactly one byte, "00" to "02"; anything else leaves the previous
    ''' text.
    ''' </summary>
    Private Sub ButtonDOCK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDOCK.Click
        Try

            'Query DOCK
            Call CommP2K("DOCK", AnsP2K, "00", HexOut, True) ' Query

            Select Case HexOut
                Case Is = "00"
                    TextBoxDOCK.Text = "None"
                Case Is = "01"
                    TextBoxDOCK.Text = "Desk"
                Case Is = "02"
                    TextBoxDOCK.Text = "Car"
            End Select
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "EFUSE"
    ''' <summary>
    ''' Each EFUSE button resets all four button colours, queries one selector byte ("00" to "03"),
    ''' and colours only itself, so at most one button shows a result at a time.
    ''' </summary>
    Private Sub ButtonEFUSEPartSecure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEFUSEPartSecure.Click
        Try
            'Reset all the button backcolor to fix when one is disable and another one is enabled
            ButtonEFUSEPartSecure.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Ship.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Prog.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEProgram.BackColor = ModuleGlobalVariables.ButtonColorOrig

            'Query EFUSE_PART_SECURE
            Call CommP2K("EFUSE", AnsP2K, "00", HexOut, True) ' Query

            ' Only an exact "01" gives green; "00", an empty reply or any longer reply all give
            ' red.
            If (HexOut = "01") Then
                ButtonEFUSEPartSecure.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonEFUSEPartSecure.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as PartSecure, with selector "01".
    ''' </summary>
    Private Sub ButtonEFUSEReady2Ship_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEFUSEReady2Ship.Click
        Try
            'Reset all the button backcolor to fix when one is disable and another one is enabled
            ButtonEFUSEPartSecure.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Ship.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Prog.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEProgram.BackColor = ModuleGlobalVariables.ButtonColorOrig

            'Query EFUSE_READY2_SHIP
            Call CommP2K("EFUSE", AnsP2K, "01", HexOut, True) ' Query

            If (HexOut = "01") Then
                ButtonEFUSEReady2Ship.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonEFUSEReady2Ship.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, with selector "02".
    ''' </summary>
    Private Sub ButtonEFUSEReady2Prog_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEFUSEReady2Prog.Click
        Try
            'Reset all the button backcolor to fix when one is disable and another one is enabled
            ButtonEFUSEPartSecure.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Ship.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Prog.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEProgram.BackColor = ModuleGlobalVariables.ButtonColorOrig

            'Query EFUSE_READY2_PROG
            Call CommP2K("EFUSE", AnsP2K, "02", HexOut, True) ' Query

            If (HexOut = "01") Then
                ButtonEFUSEReady2Prog.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonEFUSEReady2Prog.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, with selector "03".
    ''' </summary>
    Private Sub ButtonEFUSEProgram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEFUSEProgram.Click
        Try
            'Reset all the button backcolor to fix when one is disable and another one is enabled
            ButtonEFUSEPartSecure.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Ship.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEReady2Prog.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonEFUSEProgram.BackColor = ModuleGlobalVariables.ButtonColorOrig

            'Query EFUSE_PRIMARY_KEY
            Call CommP2K("EFUSE", AnsP2K, "03", HexOut, True) ' Query

            If (HexOut = "01") Then
                ButtonEFUSEProgram.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonEFUSEProgram.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "GENERIC_DSP"

    ''' <summary>
    ''' Choosing Reply enables the response box and save button and clears old response text.
    ''' </summary>
    Private Sub optGENERIC_DSPReply_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGENERIC_DSPReply.CheckedChanged
        Try

            ' Exits while FormCommon_P2K_5Ptr is Nothing, so the controls are touched only once
            ' that reference is set.
            If FormCommon_P2K_5Ptr Is Nothing Then Exit Sub
            ' eventSender is typed Object, so Checked is resolved late; only the option becoming
            ' checked acts, and the other option's unchecking event changes nothing.
            If eventSender.Checked Then
                lblGenericDSPResponse.Enabled = True
                txtGenericDSP.Enabled = True
                txtGenericDSP.Text = ""
                cmdSaveDSPData.Enabled = True
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the Reply handler: disables and clears the response box and save button when No
    ''' Reply is chosen.
    ''' </summary>
    Private Sub optGENERIC_DSPNoReply_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGENERIC_DSPNoReply.CheckedChanged
        Try

            If FormCommon_P2K_5Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then
                lblGenericDSPResponse.Enabled = False
                txtGenericDSP.Enabled = False
                txtGenericDSP.Text = ""
                cmdSaveDSPData.Enabled = False
            End If
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the response box through the FormCommon_P2K_5Ptr reference, passing 3 and an empty
    ''' string unchanged to SaveDisplayToFileRTF.
    ''' </summary>
    Private Sub cmdSaveDSPData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveDSPData.Click
        Try
            'Save display box to file
            Call SaveDisplayToFileRTF(FormCommon_P2K_5Ptr.txtGenericDSP, 3, "")

        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Builds HexIn as queue byte, then reply flag, then message text, sends it, and shows the
    ''' reply only if one was requested.
    ''' </summary>
    Private Sub cmdGENERIC_DSP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGENERIC_DSP.Click
        Dim TempQue As String
        Dim TempString As String
        Dim TempMessage As String

        Try
            'Clear strings - fix BB bug
            TempQue = ""
            TempString = ""
            TempMessage = ""

            'Check for valid input char digits
            TempQue = txtGENERIC_DSPQueSelect.Text
            ' The queue select must be exactly two characters; its hex content is not checked.
            If Len(TempQue) <> 2 Then
                IntResponse = MsgBox("Incorrect Number of Bytes for Que Select, must be 1 byte hex", MsgBoxStyle.Critical, "Error")
                Return
            End If

            'Check for "reply Yes" or "reply No". enter 0x1 or 0x0
            If optGENERIC_DSPReply.Checked = True Then
                TempString = "01"
            End If
            If optGENERIC_DSPNoReply.Checked = True Then
                TempString = "00"
            End If
            'Get contents of message
            TempMessage = txtGENERIC_DSPMessage.Text

            'Generate command string
            HexIn = TempQue & TempString & TempMessage

            Call CommP2K("GENERIC_DSP", AnsP2K, HexIn, HexOut, True)

            'Check if radio response requested and print out the results when success
            If optGENERIC_DSPReply.Checked = True Then
                ' An empty reply shows a placeholder and leaves the status area unchanged.
                If (HexOut = "") Then
                    txtGenericDSP.Text = "Nothing returned..."
                Else
                    txtGenericDSP.Text = HexOut
                    ' The status area is cleared before the success lines, so only this command's
                    ' result remains.
                    Call PrintStatus("CLEAR", 0)
                    Call PrintStatus("COMMAND: GENERIC_DSP ==>SUCCESSFUL", 1)
                    Call PrintStatus("LINEFEED", 1)
                    Call PrintStatus("Data displayed in Response window for command", 1)
                End If

            End If

        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "MAG"
    ''' <summary>
    ''' Queries with "0000" and splits the reply into three 8-character (4-byte) fields: characters
    ''' 1-8 X, 9-16 Y, 17-24 Z.
    ''' </summary>
    Private Sub ButtonMAG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonMAG.Click
        Try

            'Query MAG
            Call CommP2K("MAG", AnsP2K, "0000", HexOut, True) ' Query

            ' Mid on a reply shorter than 24 characters passes a short or empty string to Hex2Dec
            ' for the later axes.
            TextBoxMAGXAxis.Text = "X: " & Hex2Dec(Mid(HexOut, 1, 8), False) ' extract 2's complement X-axis
            TextBoxMAGYAxis.Text = "Y: " & Hex2Dec(Mid(HexOut, 9, 8), False) ' extract 2's complement Y-axis
            TextBoxMAGZAxis.Text = "Z: " & Hex2Dec(Mid(HexOut, 17, 8), False) ' extract 2's complement Z-axis
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "PROX"
    ''' <summary>
    ''' Disable sends "0000", Enable sends "0001" and Query sends "01", matching the CTRL_ADB
    ''' layout.
    ''' </summary>
    Private Sub ButtonPROXDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPROXDisable.Click
        Try

            'Disable PROX
            Call CommP2K("PROX", AnsP2K, "0000", HexOut, True) ' Disable
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonPROXEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPROXEnable.Click
        Try

            'Enable PROX
            Call CommP2K("PROX", AnsP2K, "0001", HexOut, True) ' Enable
        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Decodes the first reply byte as state; when enabled, the next four bytes are checked against
    ''' two specific values.
    ''' </summary>
    Private Sub ButtonPROXQuery_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPROXQuery.Click
        Try

            'Query PROX
            Call CommP2K("PROX", AnsP2K, "01", HexOut, True) ' Query

            ' Only the first two characters are taken, so extra reply data does not affect the
            ' state match.
            Dim TempString As String = Mid(HexOut, 1, 2)

            Select Case TempString
                Case Is = "00" 'Disabled
                    TextBoxPROX.Text = "Disabled"
                Case Is = "01" 'Enabled
                    ' Characters 3 to 10 hold four bytes; "00000000" or "FFFFFFFF" give a label,
                    ' and any other value leaves the box showing its previous text.
                    TempString = Mid(HexOut, 3, 8)
                    Select Case TempString
                        Case Is = "00000000"
                            TextBoxPROX.Text = "Enabled: Closest det"
                        Case Is = "FFFFFFFF"
                            TextBoxPROX.Text = "Enabled: Infinite det"
                    End Select
            End Select

        Catch exc As Exception
            Call ErrorHandler(exc, "", Nothing, Nothing)
        End Try
    End Sub
#End Region
End Class
#End Region
