' Drives a phone's factory test mode for WCDMA bit error rate testing from a form. Each button
' handler builds a hex request string from the form's fields, sends it through CommQC under a
' named command, and then colours its own button from the reply. Every request begins with the
' same eight zero characters, followed by fields packed in a fixed order that forms the request
' layout. After CommQC returns, the handler reads the shared HexOut string and treats characters 9
' to 12 as a status, where "0000" means success. The handlers keep no state of their own beyond
' the button colours, and the code enforces no order between them.
Option Strict Off
Option Explicit On
''' <summary>
''' Every handler follows the same pattern: reset the colour, send, check the status, then colour
''' the button green or red. Any exception goes to ErrorHandler, so a send that throws leaves the
''' button at its original colour.
''' </summary>
Public Class FormCDMA1X_FTM13
    '**  Quancomm FTM-WCDMA BER Mode Functions  **
    '**  QCPST Mode 13                          **

    Private Sub ButtonStartWCDMAMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartWCDMAMode.Click
        Try
            ' Resetting first ensures that a green or red from an earlier press does not survive a
            ' press whose send throws.
            ButtonStartWCDMAMode.BackColor = ButtonColorOrig
            ' The payload is only the eight-character zero prefix, so this command carries no
            ' other fields.
            Call CommQC("FTM_WCDMA_BER_START_WCDMA_MODE", AnsQC, "00000000", HexOut, True)
            ' Mid is 1-based, so this skips the first eight hex characters (four bytes) and
            ' compares the next four. Any other value turns the button red. That includes a reply
            ' shorter than nine characters, where Mid yields an empty string.
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonStartWCDMAMode.BackColor = ButtonColorGreen
            Else
                ButtonStartWCDMAMode.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub ButtonStopWCDMAMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStopWCDMAMode.Click
        Try
            ButtonStopWCDMAMode.BackColor = ButtonColorOrig
            ' This sends the same prefix-only request as the start handler and uses the same
            ' status test.
            Call CommQC("FTM_WCDMA_BER_STOP_WCDMA_MODE", AnsQC, "00000000", HexOut, True)
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonStopWCDMAMode.BackColor = ButtonColorGreen
            Else
                ButtonStopWCDMAMode.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonAcquisition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAcquisition.Click
        Try
            ButtonAcquisition.BackColor = ButtonColorOrig
            ' After the prefix come a fixed "0001" field, the ARFCN converted by Dec2Hex and
            ' passed through ByteSwap, and then fixed zero fields. Val reads only the leading
            ' number in the text box. A blank or non-numeric entry therefore sends 0, and "12ab"
            ' sends 12, with no warning.
            Call CommQC("FTM_WCDMA_BER_ACQUISITION", AnsQC, "00000000" & "0001" & ByteSwap(Dec2Hex(Val(TextBoxAcquisitionARFCN.Text), 2)) & "00" & "0000" & "000000", HexOut, True)
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonAcquisition.BackColor = ButtonColorGreen
            Else
                ButtonAcquisition.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRMCChanSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRMCChanSetup.Click
        Try
            ' These checks run before the colour reset. If a selection is missing, the handler
            ' exits and the button still shows the result of the previous press.
            If ComboBoxRMCChanSetupRMCType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RMC Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxRMCChanSetupPCA.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PCA", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxRMCChanSetupStepSize.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Step Size", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ButtonRMCChanSetup.BackColor = ButtonColorOrig
            ' Each combo value is sent as the first two characters of the selected item's text, so
            ' every item must begin with its two-hex-digit code. Fields go in this order: RMC
            ' type, power level, scrambling code, PCA, step size, PriCPICH and channel code. Blank
            ' text boxes send zero through Val.
            Call CommQC("FTM_WCDMA_BER_RMC_DCH_SETUP", AnsQC, "00000000" & Mid(ComboBoxRMCChanSetupRMCType.Text, 1, 2) & Dec2Hex(Val(TextBoxRMCChanSetupPowerLevel.Text), 1) & ByteSwap(Dec2Hex(Val(TextBoxRMCChanSetupScramCode.Text), 4)) & Mid(ComboBoxRMCChanSetupPCA.Text, 1, 2) & Mid(ComboBoxRMCChanSetupStepSize.Text, 1, 2) & ByteSwap(Dec2Hex(Val(TextBoxRMCChanSetupPriCPICH.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxRMCChanSetupChanCode.Text), 2)), HexOut, True)
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonRMCChanSetup.BackColor = ButtonColorGreen
            Else
                ButtonRMCChanSetup.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonConfigULDLTFCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigULDLTFCS.Click
        Try
            If ComboBoxConfigULDLTFCS.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for TFCS Config", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Only the length is checked: eight characters, read as four hex bytes. The characters
            ' themselves go to ByteSwap exactly as typed.
            If Len(TextBoxConfigULDLTFCS.Text) <> 8 Then
                IntResponse = MsgBox("Not a ValidEntry for TFCS Config.  Must be 4 hex bytes.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ButtonConfigULDLTFCS.BackColor = ButtonColorOrig
            ' One selector byte taken from the combo comes before the four TFCS bytes.
            Call CommQC("FTM_WCDMA_BER_CONFIG_UL_DL_TFCS", AnsQC, "00000000" & Mid(ComboBoxConfigULDLTFCS.Text, 1, 2) & ByteSwap(TextBoxConfigULDLTFCS.Text), HexOut, True)
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonConfigULDLTFCS.BackColor = ButtonColorGreen
            Else
                ButtonConfigULDLTFCS.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRMCChanReconfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRMCChanReconfig.Click
        Try
            If ComboBoxRMCChanReconfigRMCType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for RMC Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxRMCChanReconfigPCA.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PCA", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxRMCChanReconfigStepSize.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Step Size", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The reconfig request adds two more combo-coded fields, N313 and N315. They are
            ' checked the same way as the others before anything is sent.
            If ComboBoxRMCChanReconfigN313.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for N313", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If ComboBoxRMCChanReconfigN315.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for N315", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ButtonRMCChanReconfig.BackColor = ButtonColorOrig
            ' The first seven fields match the RMC setup request in the same order. They are
            ' followed by BetaC, BetaD, power offset, N312, N313, N315, T312, T313 and ARFCN.
            ' Values built with a Dec2Hex width of 2 or 4 pass through ByteSwap, while width-1
            ' values do not. Moving a field or changing its width shifts every field after it.
            Call CommQC("FTM_WCDMA_BER_RMC_DCH_RECONFIG", AnsQC, _
            "00000000" & _
            Mid(ComboBoxRMCChanReconfigRMCType.Text, 1, 2) & _
            Dec2Hex(Val(TextBoxRMCChanReconfigPowerLevel.Text), 1) & _
            ByteSwap(Dec2Hex(Val(TextBoxRMCChanReconfigScramCode.Text), 4)) & _
            Mid(ComboBoxRMCChanReconfigPCA.Text, 1, 2) & _
            Mid(ComboBoxRMCChanReconfigStepSize.Text, 1, 2) & _
            ByteSwap(Dec2Hex(Val(TextBoxRMCChanReconfigPriCPICH.Text), 2)) & _
            ByteSwap(Dec2Hex(Val(TextBoxRMCChanReconfigChanCode.Text), 2)) & _
            Dec2Hex(Val(TextBoxRMCChanReconfigBetaC.Text), 1) & _
            Dec2Hex(Val(TextBoxRMCChanReconfigBetaD.Text), 1) & _
            ByteSwap(Dec2Hex(Val(TextBoxRMCChanReconfigPowerOffset.Text), 2)) & _
            Dec2Hex(Val(TextBoxRMCChanReconfigN312.Text), 1) & _
            Mid(ComboBoxRMCChanReconfigN313.Text, 1, 2) & _
            Mid(ComboBoxRMCChanReconfigN315.Text, 1, 2) & _
            Dec2Hex(Val(TextBoxRMCChanReconfigT312.Text), 1) & _
            Dec2Hex(Val(TextBoxRMCChanReconfigT313.Text), 1) & _
            ByteSwap(Dec2Hex(Val(TextBoxRMCChanReconfigARFCN.Text), 2)), HexOut, True)

            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonRMCChanReconfig.BackColor = ButtonColorGreen
            Else
                ButtonRMCChanReconfig.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub ButtonStartWCDMAIdleMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartWCDMAIdleMode.Click
        Try
            ButtonStartWCDMAIdleMode.BackColor = ButtonColorOrig
            ' This uses the same prefix-only request and status test as the other mode commands.
            Call CommQC("FTM_WCDMA_BER_START_WCDMA_IDLE_MODE", AnsQC, "00000000", HexOut, True)
            If Mid(HexOut, 9, 4) = "0000" Then
                ButtonStartWCDMAIdleMode.BackColor = ButtonColorGreen
            Else
                ButtonStartWCDMAIdleMode.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
