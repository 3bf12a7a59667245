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
			If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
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
			If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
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
			FileClose(1)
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
			If ((AnsP2K = TCStatusP2K.TCSuccess_DataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K)) And (HexOut <> "") Then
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
			If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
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
			cmdWR_PBK.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdPrefModeCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrefModeCDMA.Click

		Try
			cmdPrefModeCDMA.BackColor = ButtonColorOrig
			cmdPrefModeGSM.BackColor = ButtonColorOrig
			cmdPrefModeGLOBAL.BackColor = ButtonColorOrig
			' "0002" selects CDMA, matching the "02" the read handler looks for.
			Call CommP2K("MASWITCH", AnsP2K, "0002", "", True)
			If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
				cmdPrefModeCDMA.BackColor = ButtonColorGreen
			End If
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdHOBState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHOBState.Click
		Try
			txtHOBState.Text = ""
			' The state reply is shown as it comes back, with no pass or fail colour.
			Call CommP2K("HOB", AnsP2K, "03", HexOut, True)
			txtHOBState.Text = HexOut
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' HOB 00 saves the RF calibration to the HOB and 01 restores it from there; each passes only on a
	''' reply of exactly eight zeros. The reply is shown in the button's result box either way.
	''' </summary>
	Private Sub cmdSaveRFToHOB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveRFToHOB.Click
		Try
			txtSaveRFToHOBResults.Text = ""
			cmdSaveRFToHOB.BackColor = ButtonColorOrig
			Call CommP2K("HOB", AnsP2K, "00", HexOut, True)
			txtSaveRFToHOBResults.Text = HexOut
			cmdSaveRFToHOB.BackColor = IIf(HexOut = "00000000", ButtonColorGreen, ButtonColorRed)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdRestoreRFFromHOB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestoreRFFromHOB.Click
		Try
			txtSaveHOBToRFResults.Text = ""
			cmdRestoreRFFromHOB.BackColor = ButtonColorOrig
			Call CommP2K("HOB", AnsP2K, "01", HexOut, True)
			txtSaveHOBToRFResults.Text = HexOut
			cmdRestoreRFFromHOB.BackColor = IIf(HexOut = "00000000", ButtonColorGreen, ButtonColorRed)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdValidateBarker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdValidateBarker.Click
		Try
			txtValidateBarker.Text = ""
			cmdValidateBarker.BackColor = ButtonColorOrig
			Call CommP2K("HOB", AnsP2K, "02", HexOut, True)
			txtValidateBarker.Text = HexOut
			' This check passes on four zeros, not eight.
			cmdValidateBarker.BackColor = IIf(HexOut = "0000", ButtonColorGreen, ButtonColorRed)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdFSACExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFSACExecute.Click
		Try
			' Cleared before the command so an earlier result is not left showing if this one
			' fails.
			txtFSACOut.Text = "" ' Clear out field before excuting a command.
			
			
			If ComboFSAC.SelectedIndex = - 1 Then
				IntResponse = MsgBox("Not a Valid Selection for FSAC Command", MsgBoxStyle.Critical+MsgBoxStyle.OKOnly, "Error")
				Exit Sub
			Else
				' Case numbers follow the ComboFSAC item order; reordering the list changes which
				' command is sent.
				Select Case ComboFSAC.SelectedIndex
					
					Case 0 ' FSACOpenFile
						' The prompt only informs and does not exit, so the command is still sent
						' with whatever text is present.
						If txtFSACIn.Text = "" Then
							IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						End If
						
						If CheckBoxFSACUNICODE.Checked = False Then
							' Eight bytes come before the name: a 4-byte command 0 and a 4-byte
							' flag word. Open sends no flag; each create case sets one bit (01,
							' 02, 04 up to 40).
							HexIn = "0000000000000000" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000000" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
					Case 1 'FSACCreateFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000001" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000001" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
						
					Case 2 'FSACCreateReadOnlyFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000002" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000002" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
						
					Case 3 'FSACCreateHiddenPhoneFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000004" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000004" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 4 'FSACCreateSystemFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000008" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000008" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 5 'FSACCreateUTF8File
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000010" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000010" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 6 'FSACCreateSecurePhoneFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000020" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000020" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 7 'FSACCreateUnencryptedFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "0000000000000040" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "0000000000000040" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
						
					Case 8 'FSACReadFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter number of Bytes to Read in Dat TO Radio section. (4 Bytes in Hex) The maximum amount of information that can be read from an open file in one call to READ is 1024 bytes. Subsequent READ calls will return the next 1024 bytes until the file is read out completely. This command will return a EOF error when all of the information has been read out of a file. Response data: 0x01 = File Not Open, 0x08 = EOF error.", MsgBoxStyle.OKOnly, "Enter Number of Bytes to Read")
						' From here on the first four bytes are the command number and the rest is
						' the typed hex, passed as entered.
						HexIn = "00000001" & txtFSACIn.Text
					Case 9 'FSACWriteFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Number of Bytes to Write and Data in Data TO Radio section. Bytes 1-4 = Number of Bytes to write. Bytes 5+ = data to be written. The maximum amount of information that can be written to the phone in one call to Write is 1024 bytes. The first write to a newly open file will truncate it to zero length and overwrite it. Subsequent WRITE calls will append the new information to the end of the file. If a SEEK is preformed before the first write to an open file,the file will not be truncated to zero length but instead be overwritten at the current file position. Response Data: 0x01 = File not open.", MsgBoxStyle.OKOnly, "Enter Number of Bytes to Write and Data")
						HexIn = "00000002" & txtFSACIn.Text
					Case 10 'FSACSeekFile
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data and Size in Dat TO Radio Section. 5 Bytes total. Bytes 1-4 = Offset to move by. Byte 5 = Initial location of pointer in the file. Must be one of the following: 0x00 - Absolute offset position from the beginning of the file., 0x01 - Offset is added to the current position of the file., 0x02 - Offset is subtracted from the end position of file.", MsgBoxStyle.OKOnly, "Enter Request Data and Size")
						HexIn = "00000003" & txtFSACIn.Text
					Case 11 'FSACSyncFile
						HexIn = "00000004"
					Case 12 'FSACDeleteFile
						' Confirmation comes before the name check, so answering No sends nothing.
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OKOnly, "Enter File Name")
						If CheckBoxFSACUNICODE.Checked = False Then
							HexIn = "00000005" & Ascii2Hex(txtFSACIn.Text)
						Else
							HexIn = "00000005" & Ascii2UnicodeHex(txtFSACIn.Text)
						End If
					Case 13 'FSACClearAllFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all files.  Are you sure you want to clear all files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						' Command 6 takes one selector byte: 00 all, 01 read-only, 02 hidden, 04
						' preload/system.
						HexIn = "0000000600"
					Case 14 'FSACClearPhoneReadOnlyFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all read only files.  Are you sure you want to clear all read only files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000601"
					Case 15 'FSACClearPhoneHiddenFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all hidden files.  Are you sure you want to clear all hidden files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000602"
					Case 16 'FSACClearPhonePreloadAndSystemFiles
						DialogResult = System.Windows.Forms.MessageBox.Show("You have chosen to clear all preload/system files.  Are you sure you want to clear all preload/system files?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
						If DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
						HexIn = "0000000604"
						
					Case 17 'FSACGetFileAttributes
						HexIn = "00000007" & txtFSACIn.Text
					Case 18 'FSACSetFileAttributes
						HexIn = "00000008" & txtFSACIn.Text
					Case 19 'FSACGetNumberOfFiles
						HexIn = "00000009"
					Case 20 'FSACGetVolumeList
						HexIn = "0000000A"
					Case 21 'FSACGetPhoneVolumeInfo
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data and Size in Data TO Radio section. 2-513 Bytes. Bytes 1-2 = Owner ID, Bytes 3-513 = Volume Name. Owner ID is defined as one of the DL_FS_OWNER_T types. Volume Name should be one of the UNICODE volumes returned in the (Get File Volumes) test command. It will be formatted as a UNICODE string and is terminated with a UNICODE NULL (0x00 0x00). Only one volume name is allowed to be passed in one call. Response Data and Size: 4 Bytes - Free space in a phone volume.", MsgBoxStyle.OKOnly, "Enter Request Data and Size")
						HexIn = "0000000B" & txtFSACIn.Text
					Case 22 'FSACSetFileDateTime
						If txtFSACIn.Text = "" Then IntResponse = MsgBox("Enter Request Data in Data TO Radio section. 511 Bytes maximum.", MsgBoxStyle.OKOnly, "Enter Request Data")
						' This is always UTF-16 whatever the checkbox says, ended by a two-byte
						' null (0000).
						HexIn = "00000011" & Ascii2UnicodeHex(txtFSACIn.Text) & "0000"
				End Select
				
				' Cleared first so a call that returns nothing shows an empty result, not the
				' previous one.
				HexOut = "" ' If nothing happens during call, clears out out
				CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
				txtFSACOut.Text = HexOut
			End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdSmartExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSmartExecute.Click
		Try
			' Read (00) or write (01), then ID, file, record number, offset and length as typed, and
			' the data on a write. A read shows the reply in the data box.
			CommP2K("SMARTCARD", AnsP2K, IIf(optSmartRead.Checked, "00", "01") & txtSmartID.Text & txtSmartFile.Text & txtSmartRecNum.Text & txtSmartRecOffset.Text & txtSmartLength.Text & IIf(optSmartWrite.Checked, txtSmartData.Text, ""), HexOut, True)
			If optSmartRead.Checked Then txtSmartData.Text = HexOut
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' FACTORY_BYTE 00 reads the byte (01 In, 00 Out, shown green on its button); 01 followed by the
	''' value sets it.
	''' </summary>
	Private Sub cmdFactoryByteGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteGet.Click
		Try
			CommP2K("FACTORY_BYTE", AnsP2K, "00", HexOut, True)
			cmdFactoryByteSetIn.BackColor = IIf(HexOut = "01", ButtonColorGreen, ButtonColorOrig)
			cmdFactoryByteSetOut.BackColor = IIf(HexOut = "00", ButtonColorGreen, ButtonColorOrig)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdFactoryByteSetIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteSetIn.Click
		Try
			CommP2K("FACTORY_BYTE", AnsP2K, "0101", HexOut, True)
			cmdFactoryByteSetIn.BackColor = ButtonColorGreen
			cmdFactoryByteSetOut.BackColor = ButtonColorOrig
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdFactoryByteSetOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFactoryByteSetOut.Click
		Try
			CommP2K("FACTORY_BYTE", AnsP2K, "0100", HexOut, True)
			cmdFactoryByteSetIn.BackColor = ButtonColorOrig
			cmdFactoryByteSetOut.BackColor = ButtonColorGreen
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' No page has Flex Switch's handlers, so the command is the group's caption, and its buttons are
	''' sent as Factory Byte's are: 00 reads the flex in use (01 Factory, 00 Customer, shown green on
	''' its button), 01 followed by one of them switches to it. The group has no input of its own.
	''' </summary>
	Private Sub cmdFlexSwitchGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFlexSwitchGet.Click
		Try
			CommP2K("FLEX_SWITCH", AnsP2K, "00", HexOut, True)
			cmdFlexSwitchFactory.BackColor = IIf(HexOut = "01", ButtonColorGreen, ButtonColorOrig)
			cmdFlexSwitchCustomer.BackColor = IIf(HexOut = "00", ButtonColorGreen, ButtonColorOrig)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdFlexSwitchFactory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFlexSwitchFactory.Click, cmdFlexSwitchCustomer.Click
		Try
			CommP2K("FLEX_SWITCH", AnsP2K, IIf(eventSender Is cmdFlexSwitchFactory, "0101", "0100"), HexOut, True)
			cmdFlexSwitchFactory.BackColor = IIf(eventSender Is cmdFlexSwitchFactory, ButtonColorGreen, ButtonColorOrig)
			cmdFlexSwitchCustomer.BackColor = IIf(eventSender Is cmdFlexSwitchCustomer, ButtonColorGreen, ButtonColorOrig)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
End Class
