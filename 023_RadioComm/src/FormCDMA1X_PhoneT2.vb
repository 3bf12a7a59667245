' A form of diagnostic buttons for a phone radio: each handler builds a request as a hex string
' and passes it to CommQC with a command name, then reads the shared AnsQC flag and, where there
' is a reply, the shared HexOut string. HexIn, HexOut, AnsQC, IntResponse and InputAnswer are
' shared variables that every handler overwrites, so no value in them outlives the next click.
' Multi-byte numbers are zero-padded and then reordered so the low byte comes first. Browse must
' run before the handover write, because it sets HandoverFilePath and enables that button.
' Exceptions go to ErrorHandler, so a bad entry ends only the current click.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_PhoneT2
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Full path chosen with Browse and read by the handover write; it stays empty until a file is
    ''' picked, and a cancelled browse leaves it unchanged.
    ''' </summary>
    Public HandoverFilePath As String

    Public WithEvents txtFromRadio As System.Windows.Forms.TextBox
    Public WithEvents txtToRadio As System.Windows.Forms.TextBox
	Public WithEvents optSBIWrite As System.Windows.Forms.RadioButton
	Public WithEvents optSBIRead As System.Windows.Forms.RadioButton
    Public WithEvents txtSBIData As System.Windows.Forms.TextBox
    Public WithEvents txtSBIMask As System.Windows.Forms.TextBox
    Public WithEvents txtSBIRegister As System.Windows.Forms.TextBox
    Public WithEvents comboSBIDevice As System.Windows.Forms.ComboBox
	Public WithEvents txtPeekData As System.Windows.Forms.TextBox
	Public WithEvents txtPeekLen As System.Windows.Forms.TextBox
	Public WithEvents txtPeekAddress As System.Windows.Forms.TextBox
	Public WithEvents comboSetDTMF As System.Windows.Forms.ComboBox
    Public WithEvents txtNVData As System.Windows.Forms.TextBox
	
	
	''' <summary>
	''' Restart is offered only for an NV write: checking the box turns Restart on by default, and
	''' unchecking it disables and clears Restart so cmdWriteNVData never sends ChangeMode; an
	''' Indeterminate state matches neither test and changes nothing.
	''' </summary>
	Private Sub chkNVWriteRamOrNV_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNVWriteRamOrNV.CheckStateChanged
        Try
            If chkNVWriteRamOrNV.CheckState = System.Windows.Forms.CheckState.Checked Then
                chkNVWriteRestart.Enabled = True
                chkNVWriteRestart.CheckState = System.Windows.Forms.CheckState.Checked
            End If

            If chkNVWriteRamOrNV.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                chkNVWriteRestart.Enabled = False
                chkNVWriteRestart.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	''' <summary>
	''' Yes falls through to the send below and No leaves before anything reaches the radio.
	''' </summary>
	Private Sub cmdAutocycle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAutocycle.Click
		Try
			IntResponse = MsgBox("You have chosen to start AUTOCYCLE Mode.  The only way to exit AUTOCYCLE Mode is to Power Cylce the Radio.  Are you sure you want to start AUTOCYCLE Mode?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "AUTOCYCLE Mode")
			
			Select Case IntResponse
				Case MsgBoxResult.Yes
				Case MsgBoxResult.No
					Exit Sub
			End Select
			
			' A fixed payload goes out through the DVT option command with no reply buffer, and
			' AnsQC is not checked afterwards.
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "E80300000000", "", True)
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdBrowseHandoverFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseHandoverFile.Click
		
		Dim sPath As String
		
		Dim A, B As Integer
		
		Try
			
			FormGeneralPtr.OpenFileDialog1.Filter = "All Files (*.*)|*.*|RF_CAL DAT Files (*.dat)|*.dat|Text Files (*.txt)|*.txt"
			' FilterIndex counts from 1, so 3 preselects the text file filter.
			FormGeneralPtr.OpenFileDialog1.FilterIndex = 3
			FormGeneralPtr.OpenFileDialog1.FileName = ""
			FormGeneralPtr.OpenFileDialog1.Title = "Browse for File"
			FormGeneralPtr.OpenFileDialog1.ShowDialog()
			
			sPath = FormGeneralPtr.OpenFileDialog1.FileName
			' Cancel leaves FileName empty, so the path, the shown name and the write button keep
			' their earlier state.
			If sPath = "" Then
				Exit Sub
			End If
			
            HandoverFilePath = sPath

            Dim intStart As Integer = 0

            ' Finds the last separator: each pass keeps the previous hit in B and searches again
            ' one character further on, until InStr returns 0; for "C:\cal\a.txt" the hits are 3
            ' and 7, so B ends at 7 and the name shown is the 5 characters "a.txt".
            B = 0
            Do 
                B = A
                intStart = intStart + 1
                A = InStr(intStart, HandoverFilePath, IO.Path.DirectorySeparatorChar)
            Loop Until A = 0
            ' With no separator, B stays 0 and the whole path is shown.
            If B <> 0 Then
                sPath = Mid(HandoverFilePath, B + 1, Len(HandoverFilePath) - B)
            Else
                sPath = HandoverFilePath
            End If
            txtHandoverFilename.Text = sPath

            cmdWriteHandoverFile.Enabled = True
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdGetGPIO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetGPIO.Click
		
		Dim strGPIO As String
		
		Try
			
			If comboGPIO.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for GPIO", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The first two characters of the list entry are the GPIO number, left-padded to two
			' hex digits.
			strGPIO = Mid(comboGPIO.Text, 1, 2)
			strGPIO = New String("0", 2 - Len(strGPIO)) & strGPIO
			
			HexIn = strGPIO & "0001"
			
			Call CommQC("PhoneT_GetGPIO", AnsQC, HexIn, HexOut, True)
			
			If AnsQC Then
                ' Characters 5-6 of the reply hold the pin level; any value other than 00 or 01,
                ' or a failed call, blanks the label.
                Select Case Mid(HexOut, 5, 2)
                    Case "00"
                        lblGPIOState.Text = "LOW"
                    Case "01"
                        lblGPIOState.Text = "HIGH"
                    Case Else
                        lblGPIOState.Text = ""
                End Select
			Else
				lblGPIOState.Text = ""
			End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdPeek_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPeek.Click
		
		Dim strAddress, strLen As String
		Dim I As Short
		
		Try
			
			' The address may be up to 8 hex digits; a longer entry makes the padding count
			' negative, which throws and ends in ErrorHandler.
			strAddress = Trim(UCase(txtPeekAddress.Text))
			strAddress = New String("0", 8 - Len(strAddress)) & strAddress
			
			' The length is typed in decimal and sent as one hex byte, so 4 becomes "04".
			strLen = Hex(CInt(txtPeekLen.Text))
			strLen = New String("0", 2 - Len(strLen)) & strLen
			
			' The address bytes are reversed, low byte first: "1234" pads to "00001234" and goes
			' out as "34120000".
			HexIn = Mid(strAddress, 7, 2) & Mid(strAddress, 5, 2) & Mid(strAddress, 3, 2) & Mid(strAddress, 1, 2) & strLen
			
			' One "00" placeholder is appended for each byte requested.
			For I = 1 To Hex2Dec(strLen, False)
				HexIn = HexIn & "00"
			Next I
			
			Call CommQC("Peek", AnsQC, HexIn, HexOut, True)
			
			If AnsQC Then
				' Drops the first 10 hex characters of the reply, the same width as the address
				' and length fields sent.
				HexOut = Mid(HexOut, 11)
				
				' Only characters 3-4 of what remains are shown, a single byte, whatever length
				' was asked for.
				txtPeekData.Text = Mid(HexOut, 3, 2)
				
			Else
				txtPeekData.Text = "Error!"
			End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdPoke_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPoke.Click
		
		Dim strAddress, strLen, strData, strHexIn As String
		Dim blnAnsQC As Boolean
		
		Try
			
			strAddress = Trim(UCase(txtPeekAddress.Text))
			strAddress = New String("0", 8 - Len(strAddress)) & strAddress
			
			strLen = Hex(CInt(txtPeekLen.Text))
			strLen = New String("0", 2 - Len(strLen)) & strLen
			
			strData = Trim(UCase(txtPeekData.Text))
			' The data is padded to 8 hex digits and byte-reversed like the address, so "AB" goes
			' out as "AB000000" and four data bytes are always sent.
			strData = New String("0", 8 - Len(strData)) & strData
			
			strHexIn = Mid(strAddress, 7, 2) & Mid(strAddress, 5, 2) & Mid(strAddress, 3, 2) & Mid(strAddress, 1, 2) & strLen & Mid(strData, 7, 2) & Mid(strData, 5, 2) & Mid(strData, 3, 2) & Mid(strData, 1, 2)
			
			' A local flag takes the result, so the shared AnsQC keeps its earlier value.
			Call CommQC("Poke", blnAnsQC, strHexIn, "", True)
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdReadNVData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReadNVData.Click
        Dim I As Integer
        Dim intLen As Short
        Dim strNVNum, strOSH As String
        Dim II As Short

        Try

            cmdReadNVData.BackColor = ButtonColorOrig

            If comboNVAccess.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for the NV item you wish to work with.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If


            ' The text before the first comma is the NV number in decimal; an entry with no comma
            ' gives a negative Mid length, which throws and ends in ErrorHandler.
            I = InStr(1, comboNVAccess.Text, ",")

            Select Case Mid(comboNVAccess.Text, 1, I - 1)
                Case "FFFF"
                    InputAnswer = InputBox("Enter Decimal value of NV location desired to Read.", "NV Read Location Manual Entry")

                    If InputAnswer = "" Then Exit Sub

                    ' Hex() of a decimal string: 550 becomes "226", is padded to "0226" and is
                    ' sent as "2602".
                    strNVNum = Hex(InputAnswer)
                    'Get the correct address length of the NV item, fill with zeroes the first part of the four digits if necessary.
                    strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                    'reorganize the string so it is hi-low byte order.
                    strNVNum = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2)

                    InputAnswer = InputBox("Enter the number of bytes for this location. (128 bytes Max)", "NV Read Number of Bytes Manual Entry")

                    If InputAnswer = "" Then Exit Sub

                    ' Val reads the leading number of the entry and anything above 128 is capped;
                    ' this count limits only how much of the reply is shown.
                    intLen = Val(InputAnswer) : If intLen > 128 Then intLen = 128

                Case Else
                    strNVNum = Hex(Mid(comboNVAccess.Text, 1, I - 1))
                    'Get the correct address length of the NV item, fill with zeroes the first part of the four digits if necessary.
                    strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
                    'reorganize the string so it is hi-low byte order.
                    strNVNum = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2)
                    ' A listed item always shows all 128 bytes.
                    intLen = 128
            End Select


            HexIn = ""
            HexIn = strNVNum

            ' The request always reserves 128 zero bytes and ends with "0000", whatever byte count
            ' was entered.
            For II = 1 To 128
                HexIn = HexIn & "00"
            Next II

            HexIn = HexIn & "0000"


            'send the Comm to the radio
            Call CommQC("NVRead", AnsQC, HexIn, HexOut, True)

            ' On failure the old text and the plain button colour are left in place.
            If Not AnsQC Then Exit Sub

            'Modify the HexOut so the returned info can be extracted. Takes out the OP and OSH
            HexOut = Mid(HexOut, 5)

            txtNVData.Text = ""
            ' Copies the first intLen bytes, two hex characters each, from the trimmed reply.
            For II = 1 To intLen
                strOSH = CStr(Mid(HexOut, (II * 2) - 1, 2))
                txtNVData.Text = txtNVData.Text & strOSH
            Next II

            ' Green only when the reply ends in "0000", the field where the request carried its
            ' trailing "0000".
            If HexOut.EndsWith("0000") Then
                cmdReadNVData.BackColor = ButtonColorGreen
            Else
                cmdReadNVData.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
	
	Private Sub cmdSBIExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSBIExecute.Click
		
		Dim strDevice As String
		Dim strRegister As String
		Dim strMask As String
		Dim strData As String
		
		Try
			
			strDevice = ""
            strRegister = ""
            strMask = ""
            strData = ""

            If comboSBIDevice.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for SBI Device", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            HexIn = ""

            ' The first field selects read or write; with neither option checked the prefix stays
            ' empty.
            If optSBIRead.Checked Then HexIn = "0500"
            If optSBIWrite.Checked Then HexIn = "0600"

            Select Case Mid(comboSBIDevice.Text, 1, 2)
                ' Entry "99" asks for the device by hand and repeats until the answer has at most
                ' two characters; an empty answer or Cancel quits, and one character is
                ' left-padded, so "1" becomes "01".
                Case "99"
                    Do
                        InputAnswer = InputBox("Enter the Device (In Hex, Ex: 01)", "Device Manual Entry", "00")
                        If InputAnswer = "" Then Exit Sub
                        Select Case Len(InputAnswer)
                            Case Is < 2
                                strDevice = New String("0", 2 - Len(InputAnswer)) & InputAnswer
                                Exit Do
                            Case 2
                                strDevice = InputAnswer
                                Exit Do
                            Case Else
                                IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                        End Select
                    Loop
                Case Else
                    strDevice = Mid(comboSBIDevice.Text, 1, 2)
                    strDevice = New String("0", 2 - Len(strDevice)) & strDevice
            End Select

            strRegister = txtSBIRegister.Text
            strMask = txtSBIMask.Text
            If optSBIRead.Checked Then
                strData = "00"
            Else
                strData = txtSBIData.Text
            End If
            ' Fields go out in the order data, mask, register, device; register and mask are sent
            ' exactly as typed, with no padding.
            HexIn = HexIn & strData & strMask & strRegister & strDevice

            ' SBI access is sent through the same DVT option command as the fixed buttons below.
            Call CommQC("PhoneT_SetDVTOption", AnsQC, HexIn, HexOut, True)

            If optSBIRead.Checked Then
                ' The value read is built from character 8 as the high digit and characters 5-6 as
                ' the low byte, then turned to decimal: "3C" with "1" gives "13C", shown as 316;
                ' AnsQC is not checked first.
                txtSBIData.Text = CStr(Hex2Dec(Mid(HexOut, 8, 1) & Mid(HexOut, 5, 2), False))
            End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
    Private Sub cmdSendData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSendData.Click
        Try
            ' The typed hex goes out unchanged and the reply is shown even when the call failed.
            HexIn = txtToRadio.Text
            Call CommQC("RawData", AnsQC, HexIn, HexOut, True)
            txtFromRadio.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetBaudRate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetBaudRate.Click

        Dim strBaudRate As String

        Try

            If comboSetBaudRate.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Baud Rate", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            strBaudRate = Mid(comboSetBaudRate.Text, 1, 2)
            strBaudRate = New String("0", 2 - Len(strBaudRate)) & strBaudRate

            ' The rate code is the first two characters of the list entry, followed by "00".
            HexIn = strBaudRate & "00"

            Call CommQC("PhoneT_SetBaudRate", AnsQC, HexIn, "", True)

            If AnsQC Then

                ' Only codes "02", "03" and "05" change BaudRate. Any other code reopens the port at
                ' the current rate.
                Select Case Mid(comboSetBaudRate.Text, 1, 2)
                    Case "02"
                        BaudRate = 19200
                    Case "03"
                        BaudRate = 38400
                    Case "05"
                        BaudRate = 115200
                End Select

                ' The port is reopened only after the phone accepted the request, so a refused
                ' request leaves the port as it was.
                Call SetupCommPort(CommPort, BaudRate)

            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

	Private Sub cmdSetDTMF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDTMF.Click
		
		Try
			
			If comboSetDTMF.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for SetDTMF", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			' The tone code is the first two characters of the list entry, padded and followed by
			' "0001".
			HexIn = Mid(comboSetDTMF.Text, 1, 2)
			HexIn = New String("0", 2 - Len(HexIn)) & HexIn
			
			HexIn = HexIn & "0001"
			
			Call CommQC("PhoneT_SetDTMF", AnsQC, HexIn, "", True)
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOption_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOption.Click
		
		Dim strDVTOption, strDVTData As String
		
		Try
			' Option and data are typed in decimal, turned into 4 hex digits and byte-swapped:
			' 2300 becomes "8FC", then "08FC", then "FC08"; text Val can't read gives 0, and a
			' value above FFFF throws at the padding.
			strDVTOption = Hex(Val(txtDVTOption.Text))
			strDVTOption = New String("0", 4 - Len(strDVTOption)) & strDVTOption
			strDVTOption = Mid(strDVTOption, 3, 2) & Mid(strDVTOption, 1, 2)
			
			strDVTData = Hex(Val(txtDVTData.Text))
			strDVTData = New String("0", 4 - Len(strDVTData)) & strDVTData
			strDVTData = Mid(strDVTData, 3, 2) & Mid(strDVTData, 1, 2)
			
			' Four bytes of option and data, then "0000".
			HexIn = strDVTOption & strDVTData & "0000"
			
			Call CommQC("PhoneT_SetDVTOption", AnsQC, HexIn, "", True)
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	' 1xRTT developmental code
	
	Private Sub cmdSetDVTOptionBLOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionBLOff.Click
		
		Try
			' Each On/Off pair below shares the "0600" prefix of the SBI write, and its two
			' payloads differ only in the third byte.
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "060000DB0B33", "", True)
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOptionBLOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionBLOn.Click
		
		Try
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "0600DBDB0B33", "", True)
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOptionChargOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionChargOff.Click
		
		Try
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "060000FF0D33", "", True)
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOptionChargOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionChargOn.Click
		
		Try
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "0600B0FF0D33", "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOptionDispBLOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionDispBLOff.Click
		
		Try
			
			' Turn DISPLAY back LIGHT OFF w/out E2PROM change
			' POKE command using OP addr=0080, numbytes=02, ON=0201, OFF=01C3, (not necessarily same as E2PROM)
			' paired with command to make sure display bl is OFF at the end of each test.
			
			
			Call CommQC("Poke", AnsQC, "3A008002013E000000", "", True)
			' The second poke is sent only if the first succeeded.
			If AnsQC Then
				Call CommQC("Poke", AnsQC, "0400800201C3000000", "", True)
			End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOptionDispBLOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionDispBLOn.Click
		
		Try
			
			Call CommQC("Poke", AnsQC, "3A008002013E000000", "", True)
			If AnsQC Then
				' It matches the Off button except for the last byte before the trailing zeros, F3
				' here where Off has C3.
				Call CommQC("Poke", AnsQC, "0400800201F3000000", "", True)
			End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
        Exit Sub
	End Sub
	
	Private Sub cmdSetDVTOptionGPSAntCond_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionGPSAntCond.Click
		
		Try
			' The two GPS buttons differ only in the third byte, 00 or 01.
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "FC0800000000", "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOptionGPSAntRad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionGPSAntRad.Click
		
		Try
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "FC0801000000", "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	
	Private Sub cmdSetDVTOptionVibOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionVibOff.Click
		
		Try
			
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "060000BC0333", "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
		Exit Sub
		
	End Sub
	

	Private Sub cmdSetDVTOptionVibOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDVTOptionVibOn.Click
		
		Try
			Call CommQC("PhoneT_SetDVTOption", AnsQC, "0600BCBC0333", "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	Private Sub comboDVTOption_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles comboDVTOption.SelectedIndexChanged
		
		Try
			' "User Defined" takes the option number typed in; GPS Ant Switch is option 2300 (FC08), as its two buttons send.
			txtDVTOption.Enabled = (comboDVTOption.SelectedIndex = 0)
			If comboDVTOption.Text = "GPS Ant Switch" Then txtDVTOption.Text = "2300"
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' One handler serves four buttons, and eventSender tells which one was clicked.
	''' </summary>
	Private Sub cmdSetGPIOHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetGPIOHigh.Click, cmdSetGPIOLow.Click, cmdSetGPIOHighTristate.Click, cmdSetGPIOLowTristate.Click
		
		Dim strGPIO As String
		Dim comboX As System.Windows.Forms.ComboBox
		
		Try
			' The Tristate buttons set the GPIO's tristate from their own drop-down, the others its level.
			If eventSender Is cmdSetGPIOHighTristate Or eventSender Is cmdSetGPIOLowTristate Then comboX = comboGPIOTristate Else comboX = comboGPIO
			
			If comboX.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for GPIO", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			strGPIO = Mid(comboX.Text, 1, 2)
			strGPIO = New String("0", 2 - Len(strGPIO)) & strGPIO
			
			' The High buttons send level 0001 and the Low buttons 0000.
			If eventSender Is cmdSetGPIOHigh Or eventSender Is cmdSetGPIOHighTristate Then
				HexIn = strGPIO & "0001"
			Else
				HexIn = strGPIO & "0000"
			End If
			
			' The drop-down that was used decides whether the tristate command or the level
			' command is sent.
			If comboX Is comboGPIOTristate Then
				Call CommQC("PhoneT_SetGPIOTristate", AnsQC, HexIn, "", True)
			Else
				Call CommQC("PhoneT_SetGPIO", AnsQC, HexIn, "", True)
			End If
			
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Writes each NV section of the cal file chosen with Browse straight to NV, as FTM Common 1's
	''' Write does: the number in a section's "NV" lead line is the item, the lines after it its data
	''' in hex ("#" or "'" lines are comments). The handover block has no command here.
	''' </summary>
	Private Sub cmdWriteHandoverFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWriteHandoverFile.Click
		
		Dim Items As New List(Of String)
		Dim Line, strNVNum As String
		
		Try
			cmdWriteHandoverFile.BackColor = ButtonColorOrig
			' The Handover choice stops here with a status message, so nothing is sent.
			If OptHandover.Checked Then
				PrintStatus("Write to Handover Block is not available; choose Write Direct to NV.", 2)
				Exit Sub
			End If
			
			' An empty path makes ReadAllLines throw, which ends in ErrorHandler.
			For Each Line In IO.File.ReadAllLines(HandoverFilePath)
				Line = Trim(Line)
				' A line with "#" or "'" anywhere in it is skipped whole, not only from that mark
				' on.
				If Line = "" Or Line.Contains("#") Or Line.Contains("'") Then Continue For
				' A line starting "NV" or "MO" opens a new section marked with "|"; later lines
				' lose their spaces and commas and are added to the open section, and lines before
				' the first header are dropped.
				If Mid(Line, 1, 2) = "NV" Or Mid(Line, 1, 2) = "MO" Then
					Items.Add(Line & "|")
				ElseIf Items.Count > 0 Then
					Items(Items.Count - 1) = Items(Items.Count - 1) & Replace(Replace(Line, " ", ""), ",", "")
				End If
			Next
			
			' Preset to True, so a file with no NV sections finishes green.
			AnsQC = True
			For Each Line In Items
				' Takes the first run of digits in the section, normally the number in its header:
				' "NV 550|0102" gives "550".
				strNVNum = System.Text.RegularExpressions.Regex.Match(Line, "\d+").Value
				' MO sections are collected but never written, and a header without digits is
				' skipped.
				If Mid(Line, 1, 2) <> "NV" Or strNVNum = "" Then Continue For
				strNVNum = Hex(strNVNum)
				strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
				Line = Mid(Line, InStr(Line, "|") + 1)
				' Data past 256 hex characters (128 bytes) is cut off, and shorter data is
				' zero-filled up to that length.
				If Len(Line) > 256 Then Line = Mid(Line, 1, 256)
				HexIn = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2) & Line & New String("0", 256 - Len(Line)) & "0000"
				Call CommQC("NVWrite", AnsQC, HexIn, HexOut, True)
				' Stops at the first refused write, leaving AnsQC False so the button turns red.
				If Not AnsQC Then Exit For
			Next
			
			If AnsQC Then cmdWriteHandoverFile.BackColor = ButtonColorGreen Else cmdWriteHandoverFile.BackColor = ButtonColorRed
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	
	''' <summary>
	''' Writes txtNVData (hex) to the NV item chosen, padded to the 128 data bytes NVWrite carries,
	''' as FTM Common 1's Write does; with the restart box (which only an NV write offers) the phone
	''' is restarted (mode 0200) after a write that went through.
	''' </summary>
	Private Sub cmdWriteNVData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWriteNVData.Click
		
		Dim I As Integer
		Dim strNVNum, strData As String
		
		Try
			cmdWriteNVData.BackColor = ButtonColorOrig
			
			If comboNVAccess.SelectedIndex = -1 Then
				IntResponse = MsgBox("Not a Valid Selection for the NV item you wish to work with.", MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			strData = Trim(txtNVData.Text)
			I = InStr(1, comboNVAccess.Text, ",")
			
			If Mid(comboNVAccess.Text, 1, I - 1) = "FFFF" Then
				InputAnswer = InputBox("Enter Decimal value of NV location desired to Write.", "NV Write Location Manual Entry")
				If InputAnswer = "" Then Exit Sub
				' The manual number is padded to four digits further down, together with the
				' listed ones.
				strNVNum = Hex(InputAnswer)
				InputAnswer = InputBox("Enter the number of bytes for this location. (128 bytes Max)", "NV Write Number of Bytes Manual Entry")
				If InputAnswer = "" Then Exit Sub
				' The byte count entered must equal half the hex length: "0A0B" is 2 bytes.
				If Len(strData) / 2 <> Val(InputAnswer) Then
					IntResponse = MsgBox("Incorrect amount of data entered to perform the desired command.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
					Exit Sub
				End If
			Else
				strNVNum = Hex(Mid(comboNVAccess.Text, 1, I - 1))
			End If
			
			' More than 128 bytes, or an odd number of hex digits, is refused before anything is
			' sent.
			If Len(strData) > 256 Or Len(strData) Mod 2 <> 0 Then
				IntResponse = MsgBox("Incorrect amount of data entered to perform the desired command.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
			
			strNVNum = New String("0", 4 - Len(strNVNum)) & strNVNum
			HexIn = Mid(strNVNum, 3, 2) & Mid(strNVNum, 1, 2) & strData & New String("0", 256 - Len(strData)) & "0000"
			
			Call CommQC("NVWrite", AnsQC, HexIn, HexOut, True)
			' After a restart, AnsQC, and so the button colour, reflects the ChangeMode call
			' rather than the write.
			If AnsQC And chkNVWriteRestart.Checked Then Call CommQC("ChangeMode", AnsQC, "0200", "", True)
			
			If AnsQC Then cmdWriteNVData.BackColor = ButtonColorGreen Else cmdWriteNVData.BackColor = ButtonColorRed
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
	End Sub
	

End Class
