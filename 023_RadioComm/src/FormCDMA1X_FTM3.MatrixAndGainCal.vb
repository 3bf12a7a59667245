' Button handlers that turn form fields into hex-string payloads and send them through CommQC
' under FTM_GSM command names. They cover a TX calibration sweep, a TX frame-matrix entry and an
' RX gain-range calibration. Each handler joins its hex fields in a fixed order and passes them
' with the shared AnsQC flag. Any exception goes to ErrorHandler, and only the RX handler reads
' AnsQC and HexOut back to show a result.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class FormCDMA1X_FTM3
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

#Region "General: TX"
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Try
            Dim Function_name As String

            ' Start, stop and step each go through Dec2Hex with width 2 and then ByteSwap, and are
            ' joined in that order into the shared HexIn; Val turns non-numeric text into 0.
            HexIn = ByteSwap(Dec2Hex(Val(TextBoxTxSweepCalDacStart.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxTxSweepCalDacStop.Text), 2)) & ByteSwap(Dec2Hex(Val(TextBoxTxSweepCalDacStep.Text), 2))
            Function_name = "FTM_GSM_SET_TX_CAL_SWEEP"
            CommQC(Function_name, AnsQC, HexIn, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSetTxFrameMatrix_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSetTxFrameMatrix.Click
        Try
            Dim Function_name As String

            ' Both combo boxes must have a selection, or a message box is shown and no command is
            ' sent.
            If ComboBoxSetTxFrameMatrixActiveSlot.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Active Slot", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
            ElseIf ComboBoxSetTxFrameMatrixMCS.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for MCS", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
            Else
                Function_name = "FTM_GSM_SET_TX_FRAME_MATRIX"
                ' The payload is the slot, then the first two characters of the active-slot item,
                ' then the power level times ten (12.5 becomes 125) through Dec2Hex width 2 and
                ' ByteSwap, then the first two characters of the MCS item.
                CommQC(Function_name, AnsQC, Dec2Hex(Val(TextBoxSetTxFrameMatrixSlot.Text), 1) & Mid$(ComboBoxSetTxFrameMatrixActiveSlot.Text, 1, 2) & ByteSwap(Dec2Hex(Val(TextBoxSetTxFrameMatrixPowerLevel.Text) * 10, 2)) & Mid$(ComboBoxSetTxFrameMatrixMCS.Text, 1, 2), "", True)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
#End Region

#Region "RX"

    Private Sub ButtonRXGainRangeCal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRXGainRangeCal.Click
        Try
            Dim RXOnOff As String
            Dim RangeBitmask As String
            Dim Function_name As String
            RXOnOff = ""

            RichTextBoxRXGainRangeCal.Clear()
            If RadioButtonRXGainRangeCalToggleRxOn.Checked = True Then
                RXOnOff = "01"
            Else
                RXOnOff = "00"
            End If
            RangeBitmask = TextBoxRXGainRangeCalRangeBitmask.Text
            Function_name = "FTM_GSM_RX_GAIN_RANGE_CAL"
            ' The bitmask text is read as binary, so "101" becomes 5. The bitmask and the burst
            ' count each get width 1, and 64 zero characters pad the end.
            CommQC(Function_name, AnsQC, Dec2Hex(Bin2Dec(RangeBitmask), 1) & Dec2Hex(Val(TextBoxRXGainRangeCalNumBursttoAvg.Text), 1) & RXOnOff & "0000000000000000000000000000000000000000000000000000000000000000", "", True)
            If AnsQC = True Then
                ' On success, HexOut is shown from its seventh character onward.
                RichTextBoxRXGainRangeCal.AppendText(Mid$(HexOut, 7))
            Else
                RichTextBoxRXGainRangeCal.AppendText("Error")
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

#End Region

End Class
