''' <summary>
''' Sets up and sends a batch command to the radio. Choosing a batch action enables or disables the
''' logging, repeat-count and data inputs, based on the first four characters of the action text.
''' Clicking the button reads the same four-character code and builds one parameter string from the
''' inputs that matter for that action. It sends the string through CommP2K under "BATCH" and shows
''' HexOut in the return box. The button handler checks the logging combo only when it is enabled,
''' so it depends on the enabled state left by the selection handler.
''' </summary>
Public Class FormCDMA1X_P2K6

    Private Sub ComboBoxBatchAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBatchAction.SelectedIndexChanged
        Try
            If ComboBoxBatchAction.SelectedIndex = -1 Then ' NO VALID SELECTION
                IntResponse = MsgBox("Not a Valid Selection for Batch Action Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Only the four-character code prefix matters here. Text that matches none of the
            ' cases leaves every control in its current enabled state.
            Select Case Mid(ComboBoxBatchAction.Text, 1, 4)
                Case "0000" ' Start Batch File
                    ComboBoxBatchLogging.Enabled = True
                    LabelBatchRepeatCount.Enabled = True
                    TextBoxBatchRepeatCount.Enabled = True
                    LabelBatchData.Enabled = True
                    TextBoxBatchData.Enabled = True
                Case "0003", "0005" '  Set for Auto Run, Execute Auto Run
                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchRepeatCount.Enabled = False
                    TextBoxBatchRepeatCount.Enabled = False
                    LabelBatchData.Enabled = True
                    TextBoxBatchData.Enabled = True
                Case "0001", "0002", "0004" ' Stop Current Batch, Get Current Batch State, Clear Auto Run File 
                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchRepeatCount.Enabled = False
                    TextBoxBatchRepeatCount.Enabled = False
                    LabelBatchData.Enabled = False
                    TextBoxBatchData.Enabled = False
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBatch.Click
        Try
            Dim strBatchActionParameter As String = ""
            Dim strBatchLoggingParameter As String = ""
            Dim strBatchRepeatCountParameter As String = ""
            Dim strPLGParameter As String = ""
            Dim strInputDataParameter As String = ""

            ' The return box is cleared before validation, so an aborted click still leaves no
            ' result from an earlier command.
            TextBoxBatchReturnData.Text = ""

            If ComboBoxBatchAction.SelectedIndex = -1 Then ' NO VALID SELECTION
                IntResponse = MsgBox("Not a Valid Selection for Batch Action Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Logging is checked only when it is enabled, which is true only after "0000" was last
            ' selected.
            If ComboBoxBatchLogging.Enabled = True Then
                If ComboBoxBatchLogging.SelectedIndex = -1 Then ' NO VALID SELECTION
                    IntResponse = MsgBox("Not a Valid Selection for Batch Logging Parameter", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            End If

            strBatchActionParameter = Mid(ComboBoxBatchAction.Text, 1, 4)

            Select Case strBatchActionParameter
                Case "0000" ' Start Batch File
                    strBatchLoggingParameter = Mid(ComboBoxBatchLogging.Text, 1, 4)
                    ' Val gives 0 for non-numeric text. Typing "10" passes 10 with width 2 to
                    ' Dec2Hex.
                    strBatchRepeatCountParameter = Dec2Hex(Val(TextBoxBatchRepeatCount.Text), 2)
                    ' Four zero hex digits follow the converted data text, ahead of the input
                    ' data.
                    strPLGParameter = Ascii2UnicodeHex(TextBoxBatchData.Text) & "0000"
                    strInputDataParameter = TextBoxBatchInputData.Text
                Case "0003", "0005" '  Set for Auto Run, Execute Auto Run
                    ' For auto-run actions, the converted data text takes the logging slot. The
                    ' string becomes the code, then that text, then "0000".
                    strBatchLoggingParameter = Ascii2UnicodeHex(TextBoxBatchData.Text) & "0000"
                    strBatchRepeatCountParameter = ""
                    strPLGParameter = ""
                    strInputDataParameter = ""
                Case "0001", "0002", "0004" ' Stop Current Batch, Get Current Batch State, Clear Auto Run File 
                    strBatchLoggingParameter = ""
                    strBatchRepeatCountParameter = ""
                    strPLGParameter = ""
                    strInputDataParameter = ""
            End Select


            Poll_After_Command = True
            ' The pieces are joined in a fixed order, so empty pieces simply drop out.
            ' Poll_After_Command stays True only for the length of this call.
            Call CommP2K("BATCH", AnsP2K, strBatchActionParameter & strBatchLoggingParameter & strBatchRepeatCountParameter & strPLGParameter & strInputDataParameter, HexOut, True)

            TextBoxBatchReturnData.Text = HexOut


            Poll_After_Command = False

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
