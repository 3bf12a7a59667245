Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic


Partial Friend Class FormCDMA1X_P2K2
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Public WithEvents cmdPrefModeGSM As System.Windows.Forms.Button
	Public WithEvents cmdPrefModeCDMA As System.Windows.Forms.Button
	Public WithEvents cmdTracActiveOfftoOn As System.Windows.Forms.Button
	Public WithEvents cmdTracActiveSTtoOn As System.Windows.Forms.Button
	Public WithEvents cmdTracActiveOfftoST As System.Windows.Forms.Button
	Public WithEvents cmdTracEncKeySet As System.Windows.Forms.Button
	Public WithEvents cmdTracEncKeyGet As System.Windows.Forms.Button
#End Region

	Private Sub cmdPrefModeGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrefModeGet.Click

		' All three mode buttons are reset first so that only the mode confirmed by this call ends
		' up green.
		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeCDMA.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeCDMA.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGSM.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeGSM.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGLOBAL.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeGLOBAL.BackColor = ButtonColorOrig
			' Sub-command "0100" reads the current mode from hex characters 3 and 4 of the reply:
			' "01" GSM, "02" CDMA, "03" GLOBAL. These are the same codes the set buttons send
			' after "00". Any other value leaves all three buttons in the original colour.
			Call CommP2K("MASWITCH", AnsP2K, "0100", HexOut, True)
			' Only AnsP2K = 6 is taken as a valid answer here.
			If AnsP2K = 6 Then
				If Mid(HexOut, 3, 2) = "01" Then
					'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGSM.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					cmdPrefModeGSM.BackColor = ButtonColorGreen
				End If
				If Mid(HexOut, 3, 2) = "02" Then
					'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeCDMA.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					cmdPrefModeCDMA.BackColor = ButtonColorGreen
				End If
				If Mid(HexOut, 3, 2) = "03" Then
					'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGLOBAL.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					cmdPrefModeGLOBAL.BackColor = ButtonColorGreen
				End If
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdPrefModeGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrefModeGSM.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeCDMA.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeCDMA.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGSM.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeGSM.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGLOBAL.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeGLOBAL.BackColor = ButtonColorOrig
			' "0001" selects GSM, matching the "01" the read handler looks for. The reply is not
			' kept; AnsP2K = 6 alone marks success.
			Call CommP2K("MASWITCH", AnsP2K, "0001", "", True)
			If AnsP2K = 6 Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGSM.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdPrefModeGSM.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTracActiveOfftoST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracActiveOfftoST.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoST.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveSTtoOn.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoOn.BackColor = ButtonColorOrig

			Call CommP2K("TRAC_ACTIVE", AnsP2K, "01", HexOut, True)

			' Only the reply "07" turns the button red; any other reply, including an empty one,
			' turns it green.
			If HexOut = "07" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoST.BackColor = ButtonColorRed
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoST.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTracActiveSTtoOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracActiveSTtoOn.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoST.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveSTtoOn.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoOn.BackColor = ButtonColorOrig

			Call CommP2K("TRAC_ACTIVE", AnsP2K, "02", HexOut, True)

			' Same rule as the Off-to-ST button: only "07" is shown red.
			If HexOut = "07" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveSTtoOn.BackColor = ButtonColorRed
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveSTtoOn.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTracActiveOfftoOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracActiveOfftoOn.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoST.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoST.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveSTtoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveSTtoOn.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracActiveOfftoOn.BackColor = ButtonColorOrig

			Call CommP2K("TRAC_ACTIVE", AnsP2K, "03", HexOut, True)

			' Same rule as the Off-to-ST button: only "07" is shown red.
			If HexOut = "07" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoOn.BackColor = ButtonColorRed
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracActiveOfftoOn.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdTracActiveOfftoOn.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTracEncKeyGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracEncKeyGet.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracEncKeyGet.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracEncKeyGet.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracEncKeySet.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracEncKeySet.BackColor = ButtonColorOrig

			Call CommP2K("TRAC_ENC_KEY", AnsP2K, "00", HexOut, True)
			' The reply is shown as returned. The Get button turns green whenever CommP2K returns
			' without an exception; the reply is not checked.
			txtTracEncKey.Text = HexOut
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracEncKeyGet.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracEncKeyGet.BackColor = ButtonColorGreen
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTracEncKeySet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracEncKeySet.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracEncKeyGet.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracEncKeyGet.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracEncKeySet.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracEncKeySet.BackColor = ButtonColorOrig

			' The key text is sent unchanged after sub-command "01", so it must already be in hex,
			' and a key read with Get can be written back as it stands. The button turns green
			' without any check of the reply.
			Call CommP2K("TRAC_ENC_KEY", AnsP2K, "01" & txtTracEncKey.Text, HexOut, True)

			'UPGRADE_WARNING: Couldn't resolve default property of object cmdTracEncKeySet.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdTracEncKeySet.BackColor = ButtonColorGreen
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTracRPCTesting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracRPCTesting.Click

		Try
			' The reply is not checked and no colour changes, so neither RPC button gives
			' feedback.
			Call CommP2K("TRAC_RPC", AnsP2K, "00", HexOut, True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTracRPCProduction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTracRPCProduction.Click

		Try
			Call CommP2K("TRAC_RPC", AnsP2K, "01", HexOut, True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub


	Private Sub cmdVerifyHOBRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyHOBRestore.Click

		Try
			txtVerifyHOBRestore.Text = ""
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdVerifyHOBRestore.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdVerifyHOBRestore.BackColor = ButtonColorOrig
			Call CommP2K("HOB", AnsP2K, "04", HexOut, True)
			txtVerifyHOBRestore.Text = HexOut
			' The check passes only when the reply is exactly "0000"; the raw reply stays in the
			' text box either way.
			If HexOut = "0000" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdVerifyHOBRestore.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdVerifyHOBRestore.BackColor = ButtonColorGreen
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdVerifyHOBRestore.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdVerifyHOBRestore.BackColor = ButtonColorRed
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonImportandProgNextestFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportandProgNextestFile.Click

		Dim FileToOpen, temptxt, address, data As String
		Dim numbyte, tempnumbyte As Short
		Dim tempdata As String
		Dim i As Integer
		Dim tempnum As String
		Dim temparray() As String

		Try
			FormGeneralPtr.OpenFileDialog1.Filter = "TXT Files (*.txt)|*.txt"
			FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
			'define default filter index
			FormGeneralPtr.OpenFileDialog1.FileName = ""
			FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
			' The dialog result is ignored; cancelling leaves FileName at the "" set above, which
			' the check below treats as no file chosen.
			FormGeneralPtr.OpenFileDialog1.ShowDialog()
			'Display the Dialog
			FileToOpen = FormGeneralPtr.OpenFileDialog1.FileName
			'Get the full path and filename
			If FileToOpen = "" Then
				Exit Sub
			End If

			Try
				' File number 1 is also used by the HOB list export, so the two must not have it
				' open at the same time.
				FileOpen(1, FileToOpen, OpenMode.Input)
			Catch ex As Exception
				IntResponse = MsgBox("Erroring trying to open file.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End Try

			Do
				temptxt = LineInput(1)

				' The loop stops only at a line containing "EOF" anywhere in it, so the file must
				' end with such a line. Reading past the end throws and goes to the outer handler.
				If InStr(1, temptxt, "EOF") > 0 Then
					Exit Do
				End If

				temparray = Split(temptxt, ",")
				address = Hex(Val(temparray(0)))
				' Val reads the location as decimal and the padding makes it four hex digits, so
				' 12 becomes "000C". Above 65535 the padding count goes negative and the String
				' constructor throws.
				address = New String("0", 4 - address.Length) & address
				numbyte = Len(temparray(1))
				data = ""
				For i = 1 To numbyte
					' Each character becomes a 16-bit word, "00" followed by the hex of its
					' character code, so "A" (65) gives "0041".
					data = data & "00" & Hex(Asc(Mid(temparray(1), i, 1)))
				Next
				tempnumbyte = Len(temparray(2))
				tempdata = ""
				For i = 1 To tempnumbyte
					tempdata = tempdata & "00" & Hex(Asc(Mid(temparray(2), i, 1)))
				Next

				' The last character of the fourth field is dropped before it is read, so "1;"
				' yields 1. Each line needs at least four comma-separated fields, and an empty
				' fourth field makes Mid throw on its negative length.
				temparray(3) = Mid(temparray(3), 1, Len(temparray(3)) - 1)
				tempnum = Hex(Val(temparray(3)))
				tempnum = New String("0", 4 - Len(tempnum)) & tempnum

				' Every field is closed by "000D", a carriage return written as a 16-bit word. For
				' the input line "12,AB,5,1;" the command data becomes
				' "000C000D00410042000D0035000D0001000D".
				HexIn = address & "000D" & data & "000D" & tempdata & "000D" & tempnum & "000D"

				Call CommP2K("WR_PBK", AnsP2K, HexIn, HexOut, True)

				' Only the reply "00" counts as written. On the first failure the import stops and
				' the file is closed; entries already sent are not undone and later lines are not
				' sent.
				If HexOut <> "00" Then
					IntResponse = MsgBox("WR_PBK command failed for location: " & temparray(0), MsgBoxStyle.Critical, "Error")
					FileClose(1)
					Exit Sub
				End If

			Loop


			FileClose(1)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub ButtonHSUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHSUSB.Click
		'UPGRADE_WARNING: Couldn't resolve default property of object ButtonHSUSB.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		ButtonHSUSB.BackColor = ButtonColorOrig
		Call CommP2K("HS_USB", AnsP2K, "", HexOut, True)
		If HexOut = "00" Then
			'UPGRADE_WARNING: Couldn't resolve default property of object ButtonHSUSB.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			ButtonHSUSB.BackColor = ButtonColorGreen
		Else
			'UPGRADE_WARNING: Couldn't resolve default property of object ButtonHSUSB.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			ButtonHSUSB.BackColor = ButtonColorRed
		End If
	End Sub

	Private Sub ButtonRetrieveHOBList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRetrieveHOBList.Click
		Dim i, NumofItems, value As Integer

		Try
			ButtonRetrieveHOBList.BackColor = ButtonColorOrig

			Call CommP2K("HOB", AnsP2K, "05", HexOut, True)

			' Answer codes 6 and 8 are both accepted, but only with a non-empty reply, since the
			' item count is read from its first four hex characters.
			If ((AnsP2K = 8) Or (AnsP2K = 6)) And (HexOut <> "") Then
				ButtonRetrieveHOBList.BackColor = ButtonColorGreen

				'first data is number of items
				NumofItems = Hex2Dec(Mid(HexOut, 1, 4), False)
				' The first 16-bit word is the item count and is decoded without ByteSwap, unlike
				' each item word below; keep that difference when changing either.
				HexOut = Mid(HexOut, 5)

				Try
					' Output mode replaces any earlier HOBList.nvm in the application path on
					' every retrieval.
					FileOpen(1, RCAppPath & "\HOBList.nvm", OpenMode.Output)
				Catch
					'UPGRADE_WARNING: Err() has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
					IntResponse = MsgBox("Error while attempting to save data: " & Err().Description, MsgBoxStyle.Critical, "Error")
					Exit Sub
				End Try

				Call PrintStatus("NEW", 0)
				Call PrintStatus("HOB Items List:", 0)
				' With a count of 0 the loop is skipped and an empty file is still written.
				For i = 1 To NumofItems
					value = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
					Call PrintStatus(value, 0)
					HexOut = Mid(HexOut, 5)
					' Each line holds the trimmed name, the decimal item number and the fixed
					' fields "0,128,", the file the closing message points the NV/SEEM form to.
					PrintLine(1, Trim(Find_Seem_Name(value)) & "," & value & ",0,128,")
				Next i
				FileClose(1)
				Call MsgBox("The HOB list has been placed in the test command results window above.  A .nvm file was created by defaut as well called HOBList.nvm and is in the RadioComm application path.  You can use the NV/SEEM form to read the contents of the radios NV from these locations if desired.", MsgBoxStyle.Information, "HOB List Retrieval")
			Else
				ButtonRetrieveHOBList.BackColor = ButtonColorRed
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdAutocyclewAWS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAutocyclewAWS.Click

		Dim NumCycles As String
		Dim CDMAChan As String
		Dim AWSChan As String
		Dim AudioGain As String
		Dim PCSChan As String
		Dim PlayerTone As String
		Dim CDMAPwr As String
		Dim AWSPwr As String
		Dim PCSPwr As String
		Dim RingerGain As String

		Try
			NumCycles = ""
			CDMAChan = ""
			AWSChan = ""
			PCSChan = ""
			PlayerTone = ""
			CDMAPwr = ""
			AWSPwr = ""
			AudioGain = ""
			PCSPwr = ""
			RingerGain = ""

			' AUTOCYCLE can only be left by power-cycling the phone, so the command is sent only
			' after the user answers Yes.
			DialogResult = MessageBox.Show("You have chosen to start AUTOCYCLE Mode.  The only way to exit AUTOCYCLE Mode is to Power Cylce the Radio.  Are you sure you want to start AUTOCYCLE Mode?", "AUTOCYCLE Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
			If DialogResult = System.Windows.Forms.DialogResult.No Then
				Exit Sub
			End If

			NumCycles = "0000"
			' Val returns 0 for blank or non-numeric text, so an empty box sends zero rather than
			' failing.
			CDMAChan = Dec2Hex(Val(txtCDMAChannel.Text), 2)
			AWSChan = Dec2Hex(Val(txtAWSChannel.Text), 2)
			PCSChan = Dec2Hex(Val(txtPCSChannel.Text), 2)
			PlayerTone = "00"
			CDMAPwr = Dec2Hex(Val(txtCDMAPWR.Text), 1)
			AWSPwr = Dec2Hex(Val(txtAWSPwr.Text), 1)
			PCSPwr = Dec2Hex(Val(txtPCSPWR.Text), 1)
			AudioGain = Dec2Hex(Val(txtAudioGain.Text), 1)
			RingerGain = Dec2Hex(Val(txtRingerGain.Text), 1)

			' The layout is positional. It runs: header and cycle count; the CDMA, PCS and AWS
			' channels, each after "0000"; the tone; the three powers in the same band order;
			' audio gain; ringer gain; zero padding between. Changing the width of any Dec2Hex
			' result shifts every later field.
			HexIn = "01000000" & NumCycles & _
			        "0000" & CDMAChan & _
			        "0000" & PCSChan & _
			        "0000" & AWSChan & _
			        "0000" & PlayerTone & CDMAPwr & PCSPwr & AWSPwr & _
			        "00" & AudioGain & _
			        "000000" & RingerGain & _
			        "0000000000"

			' The reply is not examined and no button colour is set, so the screen gives no sign
			' of success.
			Call CommP2K("AUTOCYCLE", AnsP2K, HexIn, "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdPrefModeGLOBAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrefModeGLOBAL.Click

		Try
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeCDMA.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeCDMA.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGSM.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeGSM.BackColor = ButtonColorOrig
			'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGLOBAL.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			cmdPrefModeGLOBAL.BackColor = ButtonColorOrig
			' "0003" selects GLOBAL, matching the "03" the read handler looks for.
			Call CommP2K("MASWITCH", AnsP2K, "0003", "", True)
			If AnsP2K = 6 Then
				'UPGRADE_WARNING: Couldn't resolve default property of object cmdPrefModeGLOBAL.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				cmdPrefModeGLOBAL.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdINVMClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdINVMClear.Click

		Try
			Call CommP2K("INVM", AnsP2K, "01", "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdINVMReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdINVMReset.Click

		Try
			Call CommP2K("INVM", AnsP2K, "00", "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

    Private Sub ComboSBSDY_LCK_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboSBSDY_LCK.SelectedIndexChanged
		Dim SBFeature As String
		
		' SelectedIndex is -1 when the selection is cleared, so the field states are left as they
		' were.
		If ComboSBSDY_LCK.SelectedIndex = -1 Then Exit Sub
		' The first two characters of the item text give the lock type. Any code other than 00,
		' 01, 02 or 04 leaves both controls unchanged.
		SBFeature = Mid(ComboSBSDY_LCK.Text, 1, 2)
		If SBFeature = "00" Then
			lblSBSDY_LCK.Enabled = FALSE
			txtSBSDYData.Enabled = FALSE
		ElseIf SBFeature = "01" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "02" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "04" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		End If
	End Sub

    Private Sub cmdBTExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTExecute.Click
		
		Dim TCIin, DataIn As String
		Dim InputParmByte As String
		
		Try
			
			InputParmByte = ""
			DataIn = ""
			TCIin = ""
			
			If ComboBTTCIParm.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for BT TCI Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The first two characters of the combo entry are the TCI parameter byte; "99" means
			' enter it by hand.
			Select Case VB.Mid(ComboBTTCIParm.Text, 1, 2)
				
				Case "99"
					
GetAnotherBTParm: 
					InputAnswer = InputBox("Enter BT TCI Parameter (1 Byte Hex)", "BT TCI Parameter Manual Entry")
					' An empty answer, including Cancel, abandons the command.
					If InputAnswer = "" Then Exit Sub
					If Len(InputAnswer) <> 2 Then
						IntResponse = MsgBox("Invalid BT TCI Parameter Value", MsgBoxStyle.Critical, "Error")
						' The prompt repeats until exactly two characters are entered.
						GoTo GetAnotherBTParm
					End If
					
					InputParmByte = InputAnswer
					TCIin = New String("0", 2 - Len(InputParmByte)) & InputParmByte
					
				Case Else
					TCIin = VB.Mid(ComboBTTCIParm.Text, 1, 2)
			End Select
			
			DataIn = txtBTDataToRadio.Text
			HexIn = TCIin & DataIn
			
			' Polling is requested only when the checkbox is ticked, and it is reset after the
			' reply in the same case.
			If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then Poll_After_Command = True
			
            CommP2K("BT", AnsP2K, HexIn, HexOut, True)
			
			txtBTDataFromRadio.Text = HexOut
			If chkBlueTooth.CheckState = System.Windows.Forms.CheckState.Checked Then
				txtBTPollData.Text = PollingHexData
				Poll_After_Command = False
			End If
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdAutocycle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAutocycle.Click
		' Same message as Execute w/AWS, with the AMPS channel and power in the third band slot.
		Try
			DialogResult = MessageBox.Show("You have chosen to start AUTOCYCLE Mode.  The only way to exit AUTOCYCLE Mode is to Power Cylce the Radio.  Are you sure you want to start AUTOCYCLE Mode?", "AUTOCYCLE Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
			If DialogResult = System.Windows.Forms.DialogResult.No Then
				Exit Sub
			End If
			HexIn = "01000000" & "0000" & _
			        "0000" & Dec2Hex(Val(txtCDMAChannel.Text), 2) & _
			        "0000" & Dec2Hex(Val(txtPCSChannel.Text), 2) & _
			        "0000" & Dec2Hex(Val(txtAMPSChannel.Text), 2) & _
			        "0000" & "00" & Dec2Hex(Val(txtCDMAPWR.Text), 1) & Dec2Hex(Val(txtPCSPWR.Text), 1) & Dec2Hex(Val(txtAMPSPWR.Text), 1) & _
			        "00" & Dec2Hex(Val(txtAudioGain.Text), 1) & _
			        "000000" & Dec2Hex(Val(txtRingerGain.Text), 1) & _
			        "0000000000"
			Call CommP2K("AUTOCYCLE", AnsP2K, HexIn, "", True)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdLongStat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLongStat.Click
		Try
			Call CommP2K("LONG_STAT", AnsP2K, "", HexOut, True)
			txtLongStatData.Text = HexOut
			' Only a 9-byte reply is split into the hex box and the eight bit boxes.
			If (Len(HexOut) / 2) = 9 Then
				txtLongStatHex0.Text = Mid(HexOut, 1, 2)
				Dim Boxes() As System.Windows.Forms.TextBox = {txtLongStatBin0, txtLongStatBin1, txtLongStatBin2, txtLongStatBin3, txtLongStatBin4, txtLongStatBin5, txtLongStatBin6, txtLongStatBin7}
				For i As Integer = 0 To 7
					Boxes(i).Text = Mid(Dec2Bin(CLng(Hex2Dec(Mid(HexOut, 3 + 2 * i, 2), False))), 9, 8)
				Next
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdClearLongStat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearLongStat.Click
		Try
			For Each Box As System.Windows.Forms.TextBox In New System.Windows.Forms.TextBox() {txtLongStatData, txtLongStatHex0, txtLongStatBin0, txtLongStatBin1, txtLongStatBin2, txtLongStatBin3, txtLongStatBin4, txtLongStatBin5, txtLongStatBin6, txtLongStatBin7}
				Box.Text = ""
			Next
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdI2C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdI2C.Click
		Try
			' Read (00) or write (01), slave address, register, options, length, then the data
			' on a write. A read shows the reply in the data box.
			HexIn = IIf(optWrite.Checked, "01", "00") & txtSlaveAddress.Text & txtRegister.Text & txtOptions.Text & txtLength.Text
			If optWrite.Checked Then HexIn &= txtI2CData.Text
			Call CommP2K("I2C", AnsP2K, HexIn, HexOut, True)
			If optRead.Checked Then txtI2CData.Text = HexOut
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdSBSDY_LCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSBSDY_LCK.Click
		Try
			If ComboSBSDY_LCK.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for SBSDY_LCK", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			' The lock type, then (when the code box is enabled) the decimal code as ASCII.
			HexIn = Mid(ComboSBSDY_LCK.Text, 1, 2)
			If txtSBSDYData.Enabled Then HexIn &= Ascii2Hex(txtSBSDYData.Text)
			Call CommP2K("SBSDY_LCK", AnsP2K, HexIn, HexOut, True)
			txtSBSDYStatus.Text = HexOut
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTST_MMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTST_MMC.Click
		Try
			If ComboTST_MMC.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for TST_MMC Parameter", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			HexIn = Mid(ComboTST_MMC.Text, 1, 4)
			If HexIn = "9999" Then
				InputAnswer = InputBox("Enter TST_MMC Parameter (2 Bytes Hex)", "TST_MMC Parameter Manual Entry", "")
				If InputAnswer = "" Or Len(InputAnswer) > 4 Then Exit Sub
				HexIn = New String("0", 4 - Len(InputAnswer)) & InputAnswer
			End If
			' Parameters from 0100 up write the data box; the others read into it.
			If HexIn >= "0100" Then HexIn &= txtTST_MMCData.Text
			Call CommP2K("TST_MMC", AnsP2K, HexIn, HexOut, True)
			If Mid(HexIn, 1, 4) < "0100" Then txtTST_MMCData.Text = HexOut
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub comboCameraOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboCameraOptions.SelectedIndexChanged
		' The viewfinder starts and stop need no supporting data.
		txtData.Enabled = (comboCameraOptions.SelectedIndex > 8)
		lblData.Enabled = txtData.Enabled
	End Sub

	''' <summary>
	''' Viewfinder starts are 0001 then the size (00 VGA ... 07 2048x1536), stop is 0000, the
	''' captures are 01 then the store (00 JPEG, 01 raw, 02 RAM) and the name as ASCII, user defined
	''' sends the data as typed, and the later options send their index from 02 on with the data.
	''' </summary>
	Private Sub cmdTstCamera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTstCamera.Click
		Try
			Dim Index As Integer = comboCameraOptions.SelectedIndex
			Select Case Index
				Case -1
					IntResponse = MsgBox("Not a Valid Selection for TST_CAMERA", MsgBoxStyle.Critical, "Error")
					Exit Sub
				Case 0 To 7
					HexIn = "0001" & Dec2Hex(Index, 1)
				Case 8
					HexIn = "0000"
				Case 9 To 11
					HexIn = "01" & Dec2Hex(Index - 9, 1) & Ascii2Hex(txtData.Text)
				Case 12
					HexIn = txtData.Text
				Case Else
					HexIn = Dec2Hex(Index - 11, 1) & txtData.Text
			End Select
			Call CommP2K("TST_CAMERA", AnsP2K, HexIn, HexOut, True)
			txtCamera.Text = HexOut
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdWR_PBK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWR_PBK.Click
		Try
			If ComboWR_PBK.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for Phonebook Type", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			' Location (2 bytes), type (list index), then the number and the name, each as a length
			' byte and ASCII.
			HexIn = Dec2Hex(Val(txtWR_PBKLocation.Text), 2) & Dec2Hex(ComboWR_PBK.SelectedIndex, 1) & _
			        Dec2Hex(Len(txtWR_PBKNumber.Text), 1) & Ascii2Hex(txtWR_PBKNumber.Text) & _
			        Dec2Hex(Len(txtWR_PBKName.Text), 1) & Ascii2Hex(txtWR_PBKName.Text)
			Call CommP2K("WR_PBK", AnsP2K, HexIn, "", True)
			cmdWR_PBK.BackColor = IIf(AnsP2K = 6, ButtonColorGreen, ButtonColorRed)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
