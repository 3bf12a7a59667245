#Region "Imports"
Imports System.Math
Imports VB = Microsoft.VisualBasic
#End Region

Partial Friend Class FormSeem
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdSEEMStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSEEMStop.Click
		Try
			' Only raises the flag; this handler does not wait for anything to stop.
			StopFlag = 1
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Reads each item of the table from the radio into its data column, the mirror of cmdSEEMWrite:
	''' P2K reads SEEM records with RDELEM (ID, record, offset 0, the table's byte count or 0000 with
	''' the zeros option), QC reads NV items with NVRead (an inactive item shows "Not Programmed").
	''' </summary>
	Private Sub cmdSEEMRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSEEMRead.Click
		Dim CommTimeoutStored As Single
		Dim ErrorCounter As Integer
		Dim ReadOK As Boolean
		Dim SEEMFull As String
		Dim SEEMDataStoredSize As Integer
		Dim I As Integer

		Try
			If ValidTable = False Then
				MessageBox.Show("A valid SEEM Table must be chosen first.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
				Exit Sub
			End If

			CommTimeoutStored = CmdTimeout
			CmdTimeout = 10.0F
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			StopRowColChecking = True
			CmdSEEMStop.Enabled = True
			StopFlag = 0

			If optSeemCommP2K.Checked Then
				CommP2K("SUSPEND", AnsP2K, "00", "", True)
			ElseIf checkATMode.CheckState = 1 Then
				CommQC("DiagMode", AnsQC, "", HexOut, True)
			End If

			prgSEEM.Visible = True
			prgSEEM.Minimum = 0
			prgSEEM.Maximum = Max(NumRows - 1, 1)
			If State = 1 And CheckBoxDisableIndividualResults.Checked = True Then DisableResultsDisplay = True
			ReDim Preserve GridCellArray(NumRows - 1, 5)

			For I = 0 To NumRows - 1
				prgSEEM.Value = I
				If State = 1 Then DataGridSEEM.CurrentRowIndex = I
				Application.DoEvents()
				If StopFlag = 1 Then Exit For
				If CStr(DataGridSEEM.Item(I, 1)) = "" Then Continue For

				SEEMFull = Dec2Hex(Val(DataGridSEEM.Item(I, 1)), 2)
				SEEMDataStoredSize = CInt(Val(DataGridSEEM.Item(I, 3)))
				If optSeemCommP2K.Checked Then
					'ID, record (0 is 1 for P2K), offset 0000, byte count
					CommP2K("RDELEM", AnsP2K, SEEMFull & Dec2Hex(Max(1, Val(DataGridSEEM.Item(I, 2))), 2) & "0000" & IIf(optReadWithZeros.Checked, "0000", Dec2Hex(SEEMDataStoredSize, 2)), HexOut, True)
					ReadOK = (AnsP2K = IIf(CmdFormat = "P2K05", 6, 8))
					'the reply's first byte is its status
					If ReadOK Then DataGridSEEM.Item(I, 4) = Mid(HexOut, 3)
				Else
					'item low byte first, 128 data bytes, status; the reply echoes the item
					CommQC("NVRead", AnsQC, Mid(SEEMFull, 3, 2) & Mid(SEEMFull, 1, 2) & New String("0"c, 256) & "0000", HexOut, True)
					ReadOK = AnsQC
					If ReadOK Then DataGridSEEM.Item(I, 4) = IIf(HexOut.EndsWith("0000"), Mid(HexOut, 5, SEEMDataStoredSize * 2), "Not Programmed")
				End If

				If ReadOK Then
					GridCellArray(I, 4) = DataGridCellBackcolor.Normal
				Else
					ErrorCounter += 1
					GridCellArray(I, 4) = DataGridCellBackcolor.Red
					If optSEEMStopOnFail.Checked = True Then Exit For
				End If
			Next I

			If optSeemCommP2K.Checked And checkATMode.CheckState = 1 Then CommP2K("RESTART", AnsP2K, "", "", True)

			CmdTimeout = CommTimeoutStored
			AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
			prgSEEM.Visible = False
			DataGridSEEM.CurrentRowIndex = 0
			DisableResultsDisplay = False
			StopRowColChecking = False
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

			If ErrorCounter <> 0 Then
				IntResponse = MsgBox("At least one NV/SEEM read command failed during the process.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
			End If

		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

End Class
