' Builds a Motorola P2K test-command string from a hex opcode and hex data typed into the form,
' and can also decode a pasted command header. In serial mode the calculate handler fills a
' 1-based byte array in frame order: sync bytes, packet length, status, the packed opcode/length
' word, the data length, the data, and a two-byte checksum. It then joins the bytes as hex. In USB
' mode it only prefixes the padded opcode to the data. The load handler picks the mode from the
' main window's menu state, and the CheckedChanged handlers show the checksum box only in serial
' mode.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class FormP2KCommandCalc
	Inherits System.Windows.Forms.Form
	Public NumDataBytes As Integer
	
	Private Sub cmdCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculate.Click
		Try
			Dim CalcData(8250) As Short
			Dim Holder3, Dec2Bin_Renamed, OpLocAddress, Holder4, HexChkSum As String
			Dim LenChkSum, LocChkSum, TotalCheckSum, Pktlen, i, DataLength As Integer
			Dim OpCode As String

			OpCode = txtOpCode.Text
			' Left-pads the opcode to four hex digits, so "12" becomes "0012"; a longer entry
			' makes a negative count, and the resulting exception is passed to ErrorHandler.
			OpCode = New String(CChar("0"), 4 - Len(OpCode)) & OpCode
            If OptSerial.Checked = True Then
                ' Two hex characters per byte; an odd-length entry gives a fractional quotient
                ' that the Integer assignment rounds, so 7 characters gives 4 bytes.
                NumDataBytes = Len(TextBoxLargeStringEntry.Text) / 2
                For i = 1 To NumDataBytes
                    Holder4 = Mid$(TextBoxLargeStringEntry.Text, (i * 2) - 1, 2)
                    ' Data bytes start at index 15, after the 14 header slots, so the array holds
                    ' at most 8234 data bytes before the checksum slots overflow it.
                    CalcData(14 + i) = Hex2Dec(Holder4, False)
                Next i
                'Put the sync bytes in the array
                CalcData(1) = &HAA
                CalcData(2) = &HB0
                'Variable Command OpCode
                CalcData(3) = &H30
                '2 Byte length of the Command OpCode
                CalcData(4) = 0
                ' Length counts the 8 bytes from index 7 through 14 plus the data; for example,
                ' 300 data bytes give 308, split into 1 and 52.
                Pktlen = 8 + NumDataBytes
                CalcData(5) = Pktlen \ 256
                CalcData(6) = Pktlen Mod 256
                'Custom Test  Command Structure
                '(2 Bytes)
                '(12 Bits)
                '(2 Bytes)
                '(2 Bytes)
                '(2 Bytes)
                'Custom Cmd Status
                CalcData(7) = 0
                CalcData(8) = 0
                'Cmd Encoding
                'Get Command Op code with padding
                'Get location(address) 
                OpLocAddress = Dec2Bin(Hex2Dec(OpCode, False))
                'Get length of data
                Holder3 = (Dec2Bin(DataLength))
                ' Joins four bits taken from the length's binary string with twelve bits from the
                ' opcode's to make one 16-bit word, which is then split into two bytes.
                Dec2Bin_Renamed = (Mid$(Holder3, 13, 4) & Mid$(OpLocAddress, 5, 12))
                CalcData(9) = Bin2Dec((Mid$(Dec2Bin_Renamed, 1, 8)))
                CalcData(10) = Bin2Dec((Mid$(Dec2Bin_Renamed, 9, 8)))

                CalcData(11) = NumDataBytes \ 256
                CalcData(12) = NumDataBytes Mod 256
                CalcData(13) = 0
                CalcData(14) = 0
                'CheckSum and End Seq
                LocChkSum = 16 + NumDataBytes
                ' Summed before the checksum slots are filled, so they still count as zero; the
                ' two sync bytes are left out of the sum.
                TotalCheckSum = sum(CalcData) - CalcData(1) - CalcData(2)
                HexChkSum = Dec2Hex(TotalCheckSum, 2)
                LenChkSum = Len(HexChkSum)
                txtCheckSum.Text = HexChkSum
                ' Takes the last four hex digits of the checksum text as high byte then low byte.
                CalcData(LocChkSum - 1) = Hex2Dec(Mid$(HexChkSum, LenChkSum - 3, 2), False)
                CalcData(LocChkSum) = Hex2Dec(Mid$(HexChkSum, LenChkSum - 1, 2), False)
                'Combine data into output string
                Holder4 = ""
                For i = 1 To LocChkSum
                    Holder3 = Dec2Hex(CalcData(i), 1)
                    Holder4 = Holder4 + Holder3
                Next i
            Else 'USB format
                Holder4 = OpCode & TextBoxLargeStringEntry.Text
            End If
            If chkcopydatawhendone.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Each target form receives the result only if its shared pointer is currently
                ' set.
                If Not Form3G_6Ptr Is Nothing Then Form3G_6Ptr.txtRawOut.Text = Holder4
                If Not Form3GSM_GSM_3Ptr Is Nothing Then Form3GSM_GSM_3Ptr.txtRawOut.Text = Holder4
                If Not FormCDMA1X_P2K3Ptr Is Nothing Then FormCDMA1X_P2K3Ptr.txtRawOut.Text = Holder4
                If Not FormGSM_2Ptr Is Nothing Then FormGSM_2Ptr.txtRawOut.Text = Holder4
                Me.Close()
                Exit Sub
            Else
                txtDataString.Text = Holder4
            End If
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)

		End Try
	End Sub
	
	Private Sub FormP2KCommandCalc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			FormP2KCommandCalcPtr.Icon = FormMDIMainPtr.Icon
			' Any of the three USB menu choices selects USB mode; otherwise serial is the default.
			If FormMDIMainPtr.MenuGNPOUSB.Checked Or FormMDIMainPtr.MenuPSTUSB.Checked Or FormMDIMainPtr.MenuMLinkUSB.Checked Then
				optUSB.Checked = True
			Else
				OptSerial.Checked = True
			End If

			txtOpCode.Text = "000"
			txtOpCode.MaxLength = 3
			' The Field Format is used in recent phones.
			If FormMDIMainPtr.MenuCmdFormatP2K05.Checked = True Then
				OptSerial.Visible = False
				optUSB.Checked = True
				optUSB.Visible = False
				txtOpCode.MaxLength = 4
				txtOpCode.Text = "0000"
			End If
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub Formp2kcommandcalc_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
		' Clearing the shared pointer lets other code see that this form is gone.
		FormP2KCommandCalcPtr = Nothing
	End Sub
	
	Private Sub OptSerial_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptSerial.CheckedChanged
		Try
			' Does nothing while the shared form pointer is unset.
			If FormP2KCommandCalcPtr Is Nothing Then Exit Sub
			If OptSerial.Checked = True Then
				lblChecksum.Visible = True
				txtCheckSum.Visible = True
			End If

		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)

		End Try
	End Sub
	
	Private Sub optUSB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optUSB.CheckedChanged
		Try
			If FormP2KCommandCalcPtr Is Nothing Then Exit Sub
			If optUSB.Checked = True Then
				lblChecksum.Visible = False
				txtCheckSum.Visible = False
			End If
			
			Exit Sub
			
		Catch excep As System.Exception
			ErrorHandler(excep, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	Private Sub ButtonDecodeTestCommandHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDecodeTestCommandHeader.Click
		RichTextBoxHeaderParsing.Clear()
		' Length is counted in bytes: 16 hex characters select the P2K header layout and 24 select
		' P2K05.
		If (Len(TextBoxTestCommandHeaderInput.Text) / 2) = 8 Then
			ParseTestCommandheader("P2K", TextBoxTestCommandHeaderInput.Text, True)
		ElseIf (Len(TextBoxTestCommandHeaderInput.Text) / 2) = 12 Then
			ParseTestCommandheader("P2K05", TextBoxTestCommandHeaderInput.Text, True)
		Else
			RichTextBoxHeaderParsing.AppendText("Unknown test command header format.")
		End If
	End Sub
End Class
