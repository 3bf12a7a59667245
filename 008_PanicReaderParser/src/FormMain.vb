' Reads, erases and shows radio panic logs through a shared COMMP2K communication object, and lets
' a standalone user pick the link type and command format. Load finds that object, builds scaled
' status icons and, outside the RADIOCOMM host, replays the saved link and format choices through
' the same menu handlers a user would click, which also store them under the PRP registry
' settings. WndProc turns device arrival, connect and removal messages into one of five colored
' status icons, and picks the arrival color from the current CommMode. The GET_PANIC command reads
' raw memory in chunks and shows the hex as raw, length-blocked or header-parsed text. The PANIC
' command, with a four-digit sub-operation prefix, walks the per-type panic records for the 3GSM
' pane. The handlers pass request and reply hex through shared variables such as HexIn, HexOut and
' AnsP2K.
Option Strict Off
Option Explicit On
Public Class FormMain

	Public Sub New()
		InitializeComponent()
	End Sub

	Private Sub FormMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			Dim CommModeSetting As String
			Dim CmdFormatSetting As String

			PRPVersion = StripVersion

			FormMainPtr.Text = "Panic Reader/Parser v" & PRPVersion

			FormMainPtr.StartPosition = FormStartPosition.CenterScreen

			' GetObjectReference sets Found; without the COMMP2K object nothing else on the form
			' can work, so the form closes before any image or setting is touched.
			CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
			If Found = False Then
				IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				FormMainPtr.Close()
				Exit Sub
			End If

			' Each GIF is loaded from the application folder and then replaced by a 20x20 copy
			' whose original is disposed, so the files are not left open by Image.FromFile.
			ImageRed = Image.FromFile(PRPAppPath & "\Red.gif")
			ImageBlue = Image.FromFile(PRPAppPath & "\Blue.gif")
			ImageGreen = Image.FromFile(PRPAppPath & "\Green.gif")
			ImagePink = Image.FromFile(PRPAppPath & "\Pink.gif")
			ImageYellow = Image.FromFile(PRPAppPath & "\Yellow.gif")

			ImageBlue = ScaleStatusImage(ImageBlue)
			ImageRed = ScaleStatusImage(ImageRed)
			ImageGreen = ScaleStatusImage(ImageGreen)
			ImagePink = ScaleStatusImage(ImagePink)
			ImageYellow = ScaleStatusImage(ImageYellow)


			' Starts with the same red image that removal messages set, until WndProc sees an
			' arrival or connect message.
			PictureBoxRadioConnection.Image = ImageRed

			' Under the RADIOCOMM host the settings menu and connection indicator are hidden, and
			' the command format is read from the comm object instead of the PRP settings.
			If RunAs = "RADIOCOMM" Then

				MenuSettings.Visible = False
				txtStatus.Visible = False
				lblRadioConnection.Visible = False
				PictureBoxRadioConnection.Visible = False

				CmdFormat = CommP2KPtr.Command_Format
				AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

				' GetSetting returns an empty string for a missing key and Val of that is 0, so a
				' first run gives MA and SubMA of 0.
				MA = Val(GetSetting("RadioComm", "Settings", "LastMA"))
				SubMA = Val(GetSetting("RadioComm", "Settings", "LastSubMA"))

				Select Case MA
					Case MAType.CDMA1X
						' For CDMA1X radios other than the two i510x sub-types, the form is
						' prefilled with a 32550-byte read in 512-byte intervals and raw output;
						' cmdGetPanic then makes 63 full reads plus one 294-byte tail read.
						Select Case SubMA
							Case SubMAType.i510x, SubMAType.i510x_iden
							Case Else
								txtSize.Text = "32550"
								TxtInterval.Text = "512"
								optPanicDataRaw.Checked = True
						End Select
				End Select

			Else   'RunAs  is standalone

				MenuSettings.Visible = True
				txtStatus.Visible = True
				lblRadioConnection.Visible = True
				PictureBoxRadioConnection.Visible = True

				AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

				CommModeSetting = GetSetting("PRP", "Settings", "CommMode")
				CmdFormatSetting = GetSetting("PRP", "Settings", "CmdFormat")

				' Calling the click handlers directly applies SetupUSBMode, the menu checks and
				' the saved value in one place. An empty or unknown setting falls back to GNPO USB
				' and rewrites "USB", so the next start finds a known value; these strings must
				' match the ones each handler saves.
				Select Case CommModeSetting
					Case Is = "USB"
						MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs())
					Case Is = "TCPIPUSB"
						MenuGNPOBLAN_Click(FormMainPtr, New System.EventArgs())
					Case Is = "PSTUSB"
						MenuPSTUSB_Click(FormMainPtr, New System.EventArgs())
					Case Is = "PSTTCPIPUSB"
						MenuPSTBLAN_Click(FormMainPtr, New System.EventArgs())
					Case Is = "MLINKUSB"
						MenuMLinkUSB_Click(FormMainPtr, New System.EventArgs())
					Case Is = "MLINKTCPIPUSB"
						MenuMLinkBLAN_Click(FormMainPtr, New System.EventArgs())
					Case Else
						MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs())
						SaveSetting("PRP", "Settings", "CommMode", Trim("USB"))
				End Select

				' Same replay for the command format; anything other than P2K or P2K05 falls back
				' to P2K and stores it.
				Select Case CmdFormatSetting
					Case Is = "P2K"
						MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs())
					Case Is = "P2K05"
						MenuCmdFormatP2K05_Click(FormMainPtr, New System.EventArgs())
					Case Else
						MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs())
						SaveSetting("PRP", "Settings", "CmdFormat", Trim("P2K"))
				End Select

			End If
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' Returns a 20x20 thumbnail and disposes the input in Finally, even if the thumbnail call
	''' throws, so callers must not use the passed image afterwards; Load reassigns each variable to
	''' the result.
	''' </summary>
	Private Function ScaleStatusImage(ByVal Original As Image) As Image
		Try
			Return Original.GetThumbnailImage(20, 20, dummyCallBack, System.IntPtr.Zero)
		Finally
			Original.Dispose()
		End Try
	End Function
	Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
		Try
			' USB arrival messages give blue, GNPO/MLink LAN connect gives pink and PST LAN
			' enumeration gives yellow; the order of these tests decides the color when several
			' apply.
			If (m.Msg = WM_PST_MDMDEVICE_ARRIVAL) Or (m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL) Or (m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL) Then
				PictureBoxRadioConnection.Image = ImageBlue
			ElseIf (m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT) Or (m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT) Then
				PictureBoxRadioConnection.Image = ImagePink
			ElseIf m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION Then
				PictureBoxRadioConnection.Image = ImageYellow
			ElseIf (m.Msg = WM_PST_DEVICE_ARRIVAL) Or (m.Msg = WM_GNPO_DEVICE_ARRIVAL) Or (m.Msg = WM_MLINK_DEVICE_ARRIVAL) Then
				' The color for a plain device arrival depends on CommMode: green for the three
				' USB modes, yellow for the GNPO and MLink TCP/IP modes, and pink for PST TCP/IP.
				' Any other mode leaves the icon unchanged.
				If CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.MLINKUSB Then
					PictureBoxRadioConnection.Image = ImageGreen
				ElseIf CommMode = CommModeType.TCPIPUSB Or CommMode = CommModeType.MLINKTCPIPUSB Then
					PictureBoxRadioConnection.Image = ImageYellow
				ElseIf CommMode = CommModeType.PSTTCPIPUSB Then
					PictureBoxRadioConnection.Image = ImagePink
				End If
			ElseIf m.Msg = WM_GNPO_DEVICE_REMOVAL Or m.Msg = WM_PST_DEVICE_REMOVAL Or m.Msg = WM_MLINK_DEVICE_REMOVAL Then
				PictureBoxRadioConnection.Image = ImageRed
			End If
			' The base call comes after the icon update, so messages still get default window
			' handling.
			MyBase.WndProc(m)
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Each link handler sets CommMode, configures the link with SetupUSBMode and the same string
	''' it saves, and clears the other five menu checks so that one link stays checked.
	''' </summary>
	Private Sub MenuGNPOUSB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuGNPOUSB.Click
		Try

			CommMode = CommModeType.GNPOUSB
			SetupUSBMode("USB")

			MenuGNPOUSB.Checked = True
			MenuGNPOBLAN.Checked = False
			MenuPSTUSB.Checked = False
			MenuPSTBLAN.Checked = False
			MenuMLinkBLAN.Checked = False
			MenuMLinkUSB.Checked = False
			SaveSetting("PRP", "Settings", "CommMode", Trim("USB"))

		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	Private Sub MenuPSTUSB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPSTUSB.Click
		Try

			CommMode = CommModeType.PSTUSB
			SetupUSBMode("PSTUSB")

			MenuGNPOUSB.Checked = False
			MenuGNPOBLAN.Checked = False
			MenuPSTUSB.Checked = True
			MenuPSTBLAN.Checked = False
			MenuMLinkBLAN.Checked = False
			MenuMLinkUSB.Checked = False
			SaveSetting("PRP", "Settings", "CommMode", Trim("PSTUSB"))
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' The GNPO LAN menu maps to CommModeType.TCPIPUSB and the "TCPIPUSB" string, which
	''' FormMain_Load maps back to this handler.
	''' </summary>
	Private Sub MenuGNPOBLAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuGNPOBLAN.Click
		Try

			CommMode = CommModeType.TCPIPUSB
			SetupUSBMode("TCPIPUSB")

			MenuGNPOUSB.Checked = False
			MenuGNPOBLAN.Checked = True
			MenuPSTUSB.Checked = False
			MenuPSTBLAN.Checked = False
			MenuMLinkBLAN.Checked = False
			MenuMLinkUSB.Checked = False
			SaveSetting("PRP", "Settings", "CommMode", Trim("TCPIPUSB"))
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	Private Sub MenuPSTBLAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPSTBLAN.Click
		Try

			CommMode = CommModeType.PSTTCPIPUSB
			SetupUSBMode("PSTTCPIPUSB")

			MenuGNPOUSB.Checked = False
			MenuGNPOBLAN.Checked = False
			MenuPSTUSB.Checked = False
			MenuPSTBLAN.Checked = True
			MenuMLinkBLAN.Checked = False
			MenuMLinkUSB.Checked = False
			SaveSetting("PRP", "Settings", "CommMode", Trim("PSTTCPIPUSB"))
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' The format is sent to the comm object before CmdFormat, the checks and the saved value are
	''' updated.
	''' </summary>
	Private Sub MenuCmdFormatP2K_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K.Click
		Try
			AnsGeneral = CommP2KPtr.SetCommandFormat("P2K")
			CmdFormat = "P2K"
			MenuCmdFormatP2K.Checked = True
			MenuCmdFormatP2K05.Checked = False
			SaveSetting("PRP", "Settings", "CmdFormat", Trim("P2K"))
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	Private Sub MenuCmdFormatP2K05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K05.Click
		Try
			AnsGeneral = CommP2KPtr.SetCommandFormat("P2K05")
			CmdFormat = "P2K05"
			MenuCmdFormatP2K.Checked = False
			MenuCmdFormatP2K05.Checked = True
			SaveSetting("PRP", "Settings", "CmdFormat", Trim("P2K05"))
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	Private Sub MenuMLinkBLAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuMLinkBLAN.Click
		Try

			CommMode = CommModeType.MLINKTCPIPUSB
			SetupUSBMode("MLINKTCPIPUSB")

			MenuGNPOUSB.Checked = False
			MenuGNPOBLAN.Checked = False
			MenuPSTUSB.Checked = False
			MenuPSTBLAN.Checked = False
			MenuMLinkBLAN.Checked = True
			MenuMLinkUSB.Checked = False
			SaveSetting("PRP", "Settings", "CommMode", Trim("MLINKTCPIPUSB"))
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	Private Sub MenuMLinkUSB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuMLinkUSB.Click
		Try

			CommMode = CommModeType.MLINKUSB
			SetupUSBMode("MLINKUSB")

			MenuGNPOUSB.Checked = False
			MenuGNPOBLAN.Checked = False
			MenuPSTUSB.Checked = False
			MenuPSTBLAN.Checked = False
			MenuMLinkBLAN.Checked = False
			MenuMLinkUSB.Checked = True
			SaveSetting("PRP", "Settings", "CommMode", Trim("MLINKUSB"))
		Catch ex As Exception
			Dim md As String = ""
			ErrorHandler(ex, md, Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' Erases with no suffix; the BP and AP buttons below send "0000" and "0001", the same suffixes
	''' GET_PANIC appends for chkBP and chkAP.
	''' </summary>
	Private Sub cmdErsPanic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdErsPanic.Click
		CommP2K("ERS_PANIC", AnsP2K, "", "", True)
	End Sub
	Private Sub cmdErsPanicBP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdErsPanicBP.Click
		CommP2K("ERS_PANIC", AnsP2K, "0000", "", True)
	End Sub
	Private Sub cmdErsPanicAP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdErsPanicAP.Click
		CommP2K("ERS_PANIC", AnsP2K, "0001", "", True)
	End Sub
	''' <summary>
	''' Validates offset, size and interval, splits the read into interval-sized GET_PANIC requests
	''' plus one remainder request, joins the reply data after each reply's first byte, and then
	''' shows it in the chosen output format.
	''' </summary>
	Private Sub cmdGetPanic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGetPanic.Click
		Dim SizeStr As String
		Dim OffsetStr As String
		Dim Offset As Long
		Dim SizeVal As Long
		Dim iterations As Long
		Dim restcnt As Long
		Dim CurOffsetHex As String = ""
		Dim CurSizeHex As String = ""
		Dim BytesReturned As Integer
		Dim intervalStr As String
		Dim interval As Long

		Dim full As Long
		Dim blockstart As Integer
		Dim FullPanic As String
		Dim BlockedPanic As String
		Dim PanicDataDigits As String = ""
		Dim PanicCodeStr As String
		Dim TimeStampStr As String
		Dim VersionStr As String
		Dim VariantType As Long

		Dim i As Integer
		Dim j As Integer
		Dim PanicLength As String

		txtBytesReturned.Text = ""
		txtScreen.Text = ""

		Dim intOffsetCHK As Integer
		Dim intOffsetStrLen As Integer


		OffsetStr = txtOffset.Text
		intOffsetStrLen = Len(OffsetStr)
		' The check allows digits only; empty text passes and Val turns it into 0.
		For intOffsetCHK = 1 To intOffsetStrLen
			If InStr(1, "0123456789", Mid(OffsetStr, intOffsetCHK, 1)) = 0 Then
				IntResponse = MsgBox("The Offset must be in decimal format", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
		Next intOffsetCHK

		Offset = Val(OffsetStr)

		' The limit that applies depends on which address format checkbox is set: 65535 for the
		' 65k format and 4294967295 for the 42T format.
		If Offset > 65535 And chk65kFormat.Checked = True Then
			IntResponse = MsgBox("The Offset must be less than 65536", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
			Exit Sub
		End If

		If Offset > 4294967295 And chk42TFormat.Checked = True Then
			IntResponse = MsgBox("The Offset must be less than 4294967295", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
			Exit Sub
		End If

		SizeStr = txtSize.Text

		Dim intSizeCHK As Integer
		Dim intSizeStrLen As Integer
		intSizeStrLen = Len(SizeStr)
		For intSizeCHK = 1 To intSizeStrLen
			If InStr(1, "0123456789", Mid(SizeStr, intSizeCHK, 1)) = 0 Then
				IntResponse = MsgBox("The Size must be in decimal format", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
		Next intSizeCHK

		SizeVal = Val(SizeStr)

		If SizeVal > 65535 And chk65kFormat.Checked = True Then
			IntResponse = MsgBox("The Size (number of bytes being requested) must be less than 65536", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
			Exit Sub
		End If

		If SizeVal > 4294967295 And chk42TFormat.Checked = True Then
			IntResponse = MsgBox("The Size (number of bytes being requested) must be less than 4294967295", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
			Exit Sub
		End If

		intervalStr = TxtInterval.Text

		Dim intintervalCHK As Integer
		Dim intintervalStrLen As Integer
		intintervalStrLen = Len(intervalStr)
		For intintervalCHK = 1 To intintervalStrLen
			If InStr(1, "0123456789", Mid(intervalStr, intintervalCHK, 1)) = 0 Then
				IntResponse = MsgBox("The Interval (Number of Bytes to read at one time) must be in decimal format", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			End If
		Next intintervalCHK

		interval = Val(intervalStr)

		' A 0 interval means the whole size is read in one request, an interval over 4015 is
		' rejected, and an interval larger than the size is cut down to the size; the new value is
		' written back to the text box.
		Select Case interval
			Case 0
				interval = SizeVal
				TxtInterval.Text = interval
			Case Is > 4015
				IntResponse = MsgBox("The Interval (Number of Bytes to read at one time) must be less than 4015.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
				Exit Sub
			Case Is > SizeVal
				interval = SizeVal
				TxtInterval.Text = interval
		End Select

		' A zero size still makes one request of size 0 and avoids dividing by zero.
		If interval = 0 And SizeVal = 0 Then
			iterations = 1
			restcnt = 0
		Else
			' Int floors the floating division; for a size of 32550 and an interval of 512 this
			' gives 63 full reads and a remainder of 294.
			iterations = Int(SizeVal / interval)
			restcnt = SizeVal Mod interval
		End If

		Dim LastOffset As Long
		' LastOffset is the start of the final request. With offset 0, 63 full reads of 512 and a
		' remainder, it is 32256; with no remainder it is the start of the last full chunk.
		LastOffset = Offset + ((iterations - 1) * interval)
		If restcnt > 0 Then LastOffset = Offset + (iterations * interval)

		If LastOffset > 65535 And chk65kFormat.Checked = True Then
			IntResponse = MsgBox("The Offset of the last read (Offset plus Size) must be less than 65536", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
			Exit Sub
		End If

		If LastOffset > 4294967295 And chk42TFormat.Checked = True Then
			IntResponse = MsgBox("The Offset of the last read (Offset plus Size) must be less than 4294967295", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
			Exit Sub
		End If


		For i = 0 To iterations - 1
			full = Offset + (i * interval)

			' The offset and size are encoded with Dec2Hex width 2 for the 65k format or 4 for the
			' 42T format, followed by the BP "0000" or AP "0001" suffix, or no suffix when
			' chkDontUse is set.
			If chk65kFormat.Checked = True Then
				CurOffsetHex = Dec2Hex(full, 2)
			ElseIf chk42TFormat.Checked = True Then
				CurOffsetHex = Dec2Hex(full, 4)
			End If

			If chk65kFormat.Checked = True Then
				CurSizeHex = Dec2Hex(interval, 2)
			ElseIf chk42TFormat.Checked = True Then
				CurSizeHex = Dec2Hex(interval, 4)
			End If

			If chkBP.Checked = True Then
				HexIn = CurOffsetHex & CurSizeHex & "0000"
			ElseIf chkAP.Checked = True Then
				HexIn = CurOffsetHex & CurSizeHex & "0001"
			ElseIf chkDontUse.Checked = True Then
				HexIn = CurOffsetHex & CurSizeHex
			End If


			HexOut = ""

			CommP2K("GET_PANIC", BytesReturned, HexIn, HexOut, True)

			' A -10 result shows the memory message and then, since it is neither 6 nor 8, also
			' reaches the failure branch and leaves before anything is displayed.
			If BytesReturned = -10 Then 'note bytes returned is not the real bytes returned if -10
				IntResponse = MsgBox("Due to Memory Limitation of Radio. Try to retrieve less data by issuing GET_PANIC as many times as necessary.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Memory Allocation Failure")
			End If

			Select Case BytesReturned
				Case 6, 8
					'no error
				Case Else
					IntResponse = MsgBox("GET_PANIC test command failed.  Unable to continue.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
					Exit Sub
			End Select

			If HexOut <> "" Then
				' The first reply byte (two hex digits) is not panic data, so Mid from 3 drops it
				' and the byte count subtracts 1; a 1026-digit reply adds 512 bytes.
				txtBytesReturned.Text = Val(txtBytesReturned.Text) + (Len(HexOut) / 2) - 1
				If Len(HexOut) > 2 Then
					PanicDataDigits = PanicDataDigits & Mid(HexOut, 3)
				End If
			End If

		Next i

		If restcnt > 0 Then
			'offset to the next panic
			full = full + interval

			If chk65kFormat.Checked = True Then
				CurOffsetHex = Dec2Hex(full, 2)
			ElseIf chk42TFormat.Checked = True Then
				CurOffsetHex = Dec2Hex(full, 4)
			End If

			If chk65kFormat.Checked = True Then
				CurSizeHex = Dec2Hex(restcnt, 2)
			ElseIf chk42TFormat.Checked = True Then
				CurSizeHex = Dec2Hex(restcnt, 4)
			End If


			If chkBP.Checked = True Then
				HexIn = CurOffsetHex & CurSizeHex & "0000"
			ElseIf chkAP.Checked = True Then
				HexIn = CurOffsetHex & CurSizeHex & "0001"
			ElseIf chkDontUse.Checked = True Then
				HexIn = CurOffsetHex & CurSizeHex
			End If

			HexOut = ""

			CommP2K("GET_PANIC", BytesReturned, HexIn, HexOut, True)

			If BytesReturned = -10 Then 'note bytes returned is not the real bytes returned if -10
				IntResponse = MsgBox("Due to Memory Limitation of Radio. Try to retrieve less data by issuing GET_PANIC as many times as necessary.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Memory Allocation Failure")
			End If

			Select Case BytesReturned
				Case 8, 6
					'no error
				Case Else
					IntResponse = MsgBox("GET_PANIC test command failed.  Unable to continue.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
					Exit Sub
			End Select

			If HexOut <> "" Then
				txtBytesReturned.Text = Val(txtBytesReturned.Text) + (Len(HexOut) / 2) - 1
				If Len(HexOut) > 2 Then
					PanicDataDigits = PanicDataDigits & Mid(HexOut, 3)
				End If
			End If

		End If


		' Raw output shows the joined hex as it is; the other two modes split it into panics using
		' the length at the front of each one.
		If optPanicDataRaw.Checked = True Then
			txtScreen.Text = PanicDataDigits

		ElseIf optPanicDataBlockedRaw.Checked = True Then
			' Each panic starts with a 4-digit hex length in bytes that counts the header too. For
			' example, "0010" means 16 bytes, so 32 digits are shown before the string moves past
			' them.
			j = 1

			Do While PanicDataDigits <> ""
				'get the length of the panic
				PanicLength = Mid(PanicDataDigits, 1, 4)
				blockstart = Hex2Dec(PanicLength)
				' A length of "0000" would never move the string forward, and "FFFF" or a short
				' field means there is no valid header, so the rest is dumped as it is and the
				' loop ends.
				If (Len(PanicLength) <> 4) Or (PanicLength = "0000") Or (PanicLength = "FFFF") Then
					txtScreen.Text = txtScreen.Text & vbCrLf & PanicDataDigits
					Exit Do
				End If

				'get the panic's data
				BlockedPanic = Mid(PanicDataDigits, 1, CInt(blockstart * 2))

				'display the message here
				txtScreen.Text = txtScreen.Text & vbCrLf & "Panic " & CStr(j) & vbCrLf & BlockedPanic & vbCrLf

				'offset to the next panic
				VariantType = blockstart
				' Skips the whole panic, length included: the new start is twice the byte count
				' plus one.
				PanicDataDigits = Mid(PanicDataDigits, CInt((VariantType * 2) + 1))

				'increment the counter
				j = j + 1

			Loop

		ElseIf optPanicDataParsed.Checked = True Then

			' The parsed layout has a 24-digit (12-byte) header: length 4 digits, panic code 8,
			' time stamp 8 and version 4. Any field cut short dumps the remainder and stops the
			' loop.
			Do While PanicDataDigits <> ""

				'get the length of the panic
				PanicLength = Mid(PanicDataDigits, 1, 4)
				blockstart = Hex2Dec(PanicLength)
				If (Len(PanicLength) <> 4) Or (PanicLength = "0000") Or (PanicLength = "FFFF") Then
					txtScreen.Text = txtScreen.Text & vbCrLf & PanicDataDigits
					Exit Do
				End If

				'get the panic type
				PanicCodeStr = Mid(PanicDataDigits, 5, 8)
				'check its length
				If Len(PanicCodeStr) <> 8 Then
					txtScreen.Text = txtScreen.Text & vbCrLf & PanicDataDigits
					Exit Do
				End If

				'get the time stamp
				TimeStampStr = Mid(PanicDataDigits, 13, 8)
				'check its length
				If Len(TimeStampStr) <> 8 Then
					txtScreen.Text = txtScreen.Text & vbCrLf & PanicDataDigits
					Exit Do
				End If

				'get the version
				VersionStr = Mid(PanicDataDigits, 21, 4)
				'check its length
				If Len(VersionStr) <> 4 Then
					txtScreen.Text = txtScreen.Text & vbCrLf & PanicDataDigits
					Exit Do
				End If

				'get the extra data of the panic
				FullPanic = Mid(PanicDataDigits, 25, CInt(Math.Max(blockstart - 12, 0) * 2))

				'display the message here
				txtScreen.Text = txtScreen.Text & vbCrLf & "Length:  0x" & PanicLength & vbCrLf & "Panic Code:  0x" & PanicCodeStr & vbCrLf & "Time Stamp:  0x" & TimeStampStr & vbCrLf & "Version:  0x" & VersionStr & vbCrLf & "Extra Data (If Applicable):  " & FullPanic & vbCrLf

				'offset to the next panic
				VariantType = blockstart
				PanicDataDigits = Mid(PanicDataDigits, CInt((VariantType * 2) + 1))

			Loop

		End If

	End Sub
	Private Sub CmdPanicSaveToFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdPanicSaveToFile.Click
		SaveDisplayToFileRTF(FormMainPtr.txtScreen, 2, "")
	End Sub
	Private Sub cmdClearScreen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearScreen.Click
		txtScreen.Text = ""
	End Sub
	Private Sub ButtonEraseAllPanic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEraseAllPanic.Click
		' Sends the PANIC command with sub-operation "0003" and a fixed "FFFF" argument.
		CommP2K("PANIC", AnsP2K, "0003FFFF", "", True)
	End Sub
	''' <summary>
	''' Builds a PANIC "0002" data request: type and ID use Dec2Hex width 2, offset and size width
	''' 4, and Val turns non-numeric text into 0.
	''' </summary>
	Private Sub ButtonGetPanicData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetPanicData.Click
		Dim PanicTypeHex As String
		Dim PanicIDHex As String
		Dim PanicDataOffsetHex As String
		Dim PanicDataSizeHex As String

		PanicTypeHex = Dec2Hex(Val(TextBoxGetPanicDataPanicType.Text), 2)
		PanicIDHex = Dec2Hex(Val(TextBoxGetPanicDataPanicID.Text), 2)
		PanicDataOffsetHex = Dec2Hex(Val(TextBoxGetPanicDataOffset.Text), 4)
		PanicDataSizeHex = Dec2Hex(Val(TextBoxGetPanicDataSize.Text), 4)

		CommP2K("PANIC", AnsP2K, "0002" & PanicTypeHex & PanicIDHex & PanicDataOffsetHex & PanicDataSizeHex, HexOut, True)
		' A first reply byte of "00" marks success; the data starts at digit 11, after the status
		' byte and an 8-digit field.
		If Mid(HexOut, 1, 2) = "00" Then
			TextBoxGetPanicDataResult.Text = Mid(HexOut, 11)
		Else
			TextBoxGetPanicDataResult.Text = "Fail"
		End If

	End Sub
	Private Sub Button3GSMClearScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3GSMClearScreen.Click
		'clears the screen
		RichTextBox3GSMPanic.Clear()
	End Sub
	Private Sub Button3GSMSavetoFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3GSMSavetoFile.Click
		SaveDisplayToFileRTF(FormMainPtr.RichTextBox3GSMPanic, 2, "")
	End Sub

	''' <summary>
	''' Reads the status record, then for each panic type and each of its entries reads the data in
	''' chunks until a short chunk comes back, adds the file name for type 0001, and appends
	''' everything to the 3GSM pane.
	''' </summary>
	Private Sub Button3GSMGetAllPanic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3GSMGetAllPanic.Click
		Dim PanicTypeHex As String
		Dim PanicCountHex As String
		Dim PanicDataSizeHex As Integer
		Dim PanicDataOffsetHex As Integer = 0
		Dim PanicTypeHexFull As String
		Dim PanicCount As Integer
		Dim PanicDataDigits As String
		Dim PanicFileName As String = ""
		Dim TotalPanicCount As Integer
		Dim j As Integer

		PanicDataSizeHex = 1024

		RichTextBox3GSMPanic.Clear()

		'get the panic log count request
		CommP2K("PANIC", AnsP2K, "0000", HexOut, True)

		' Every PANIC reply is checked for AnsP2K = 6; any other value is treated as failure.
		If AnsP2K = 6 Then

			PanicTypeHexFull = HexOut

			TotalPanicCount = CInt(Hex2Dec(Mid(PanicTypeHexFull, 1, 4)))

			RichTextBox3GSMPanic.AppendText(vbCrLf & "Total Panic Count: " & CStr(TotalPanicCount))

			If TotalPanicCount = 0 Then
				Exit Sub
			End If

			PanicTypeHexFull = Mid(PanicTypeHexFull, 5)

			Do

				PanicTypeHex = Mid(PanicTypeHexFull, 1, 4) 'PanicType (0 - 3)
				PanicCountHex = Mid(PanicTypeHexFull, 5, 4) 'Panic Data Count (# Entries)
				' Types 0000 and 0002 are read in 500-byte chunks and all others in 1024-byte
				' chunks.
				Select Case PanicTypeHex
					Case "0000", "0002"
						PanicDataSizeHex = 500
					Case Else
						PanicDataSizeHex = 1024
				End Select
				'lets step to the next Panic Data Type
				PanicTypeHexFull = Mid(PanicTypeHexFull, 9)

				'get panic data  for each panic type in the count
				PanicCount = 0
				' The upper bound is the entry count minus one, so a count of 0 skips this type.
				' PanicCount runs alongside j as the entry index sent in each request.
				For j = 0 To CInt(Hex2Dec(PanicCountHex) - 1)
					PanicDataDigits = ""
					'get all the data
					Do
						CommP2K("PANIC", AnsP2K, "0002" & PanicTypeHex & Dec2Hex(PanicCount, 2) & Dec2Hex(PanicDataOffsetHex, 4) & Dec2Hex(PanicDataSizeHex, 4), HexOut, True)
						If (AnsP2K = 6) And (Mid(HexOut, 1, 2) = "00") Then
							PanicDataDigits = PanicDataDigits & Mid(HexOut, 11)
							' Digits 3 to 10 give the bytes returned; fewer than requested ends
							' the entry, otherwise the next chunk starts one chunk further on. For
							' example, a 1200-byte entry read in 1024-byte chunks takes a second
							' request at offset 1024 that returns 176 bytes and stops.
							If Hex2Dec(Mid(HexOut, 3, 8)) < PanicDataSizeHex Then
								Exit Do
							Else
								PanicDataOffsetHex = PanicDataOffsetHex + PanicDataSizeHex
							End If
						Else
							Me.RichTextBox3GSMPanic.AppendText(vbCrLf)
							Me.RichTextBox3GSMPanic.AppendText(vbCrLf)
							Me.RichTextBox3GSMPanic.AppendText("Failed Get Panic Data command.")
							Exit Sub
						End If
					Loop
					'get the file name if panic type equals 1
					If PanicTypeHex = "0001" Then
						PanicFileName = ""
						CommP2K("PANIC", AnsP2K, "0001" & PanicTypeHex & Dec2Hex(PanicCount, 2), HexOut, True)
						If AnsP2K = 6 Then
							If Mid(HexOut, 1, 4) = "0000" Then
							ElseIf Mid(HexOut, 1, 4) = "0001" Then
								PanicFileName = "Filename: " & Hex2Ascii(Mid(HexOut, 13), False)
							End If
						Else
							PanicFileName = "Filename: Unable to obtain."
						End If
					End If

					RichTextBox3GSMPanic.AppendText(vbCrLf)
					RichTextBox3GSMPanic.AppendText(vbCrLf)
					RichTextBox3GSMPanic.AppendText("Data for Panic Type: " & PanicTypeHex & " and Panic Count: " & CStr(PanicCount))

					If PanicTypeHex = "0001" Then
						RichTextBox3GSMPanic.AppendText(vbCrLf)
						RichTextBox3GSMPanic.AppendText(PanicFileName)
					End If
					RichTextBox3GSMPanic.AppendText(vbCrLf)
					RichTextBox3GSMPanic.AppendText(PanicDataDigits)
					PanicCount = PanicCount + 1
					' The offset is reset so that the next entry is read from its start.
					PanicDataOffsetHex = 0
				Next j

				' The walk stops when fewer than 8 digits remain, which means no full type record
				' is left.
				If (PanicTypeHexFull = "") Or (Len(PanicTypeHexFull) < 8) Then
					Exit Do
				End If
			Loop
		Else
			Me.RichTextBox3GSMPanic.AppendText(vbCrLf)
			Me.RichTextBox3GSMPanic.AppendText(vbCrLf)
			Me.RichTextBox3GSMPanic.AppendText("Failed to get Panic Status.")
			Exit Sub
		End If

	End Sub
	''' <summary>
	''' Shows the status record: the first 4 digits give how many 8-digit type/count pairs are
	''' printed, each pair taken from the front of HexOut as it is cut down.
	''' </summary>
	Private Sub ButtonGET_PANIC_STATUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGET_PANIC_STATUS.Click
		'clears the screen
		RichTextBox3GSMPanic.Clear()
		Dim PanicDataTypeCount As Integer
		Dim PanicDataTypeLoop As Integer

		'get the panic log count request
		CommP2K("PANIC", AnsP2K, "0000", HexOut, True)

		If AnsP2K = 6 Then

			PanicDataTypeCount = Hex2Dec(Mid(HexOut, 1, 4))
			HexOut = Mid(HexOut, 5)

			For PanicDataTypeLoop = 1 To PanicDataTypeCount
				RichTextBox3GSMPanic.AppendText(vbCrLf & "Panic Type " & CStr(PanicDataTypeLoop) & ": " & Mid(HexOut, 1, 4))
				RichTextBox3GSMPanic.AppendText(vbCrLf & "Panic Count " & CStr(PanicDataTypeLoop) & ": " & Mid(HexOut, 5, 4))
				HexOut = Mid(HexOut, 9)
			Next PanicDataTypeLoop

		Else
			RichTextBox3GSMPanic.AppendText("Failed to get Panic Status.")

			Exit Sub
		End If
	End Sub
	''' <summary>
	''' Walks the same status records as Button3GSMGetAllPanic, but sends one "0001" descriptor
	''' request per entry and prints its structure (block or file), its 8-digit data size, and the
	''' file name for file entries.
	''' </summary>
	Private Sub ButtonGET_PANIC_DESCRIPTORS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGET_PANIC_DESCRIPTORS.Click
		Dim PanicCountHex As String
		Dim PanicTypeHexFull As String
		Dim PanicTypeHex As String
		Dim PanicCount As Integer
		Dim PanicDescripTotal As Integer
		Dim PanicDescripLoop As Integer

		'lets make sure that the screen is cleared
		RichTextBox3GSMPanic.Clear()

		'get the panic log count request
		CommP2K("PANIC", AnsP2K, "0000", HexOut, True)

		If AnsP2K = 6 Then

			PanicTypeHexFull = HexOut

			PanicDescripTotal = CInt(Hex2Dec(Mid(PanicTypeHexFull, 1, 4)))
			RichTextBox3GSMPanic.AppendText(vbCrLf & "Total Panic Count: " & CStr(PanicDescripTotal))
			PanicTypeHexFull = Mid(PanicTypeHexFull, 5)

			Do
				PanicTypeHex = Mid(PanicTypeHexFull, 1, 4) 'PanicType (0 - 3)
				PanicCountHex = Mid(PanicTypeHexFull, 5, 4)  'Panic Data Count (# Entries)

				PanicTypeHexFull = Mid(PanicTypeHexFull, 9)

				PanicCount = 0

				For PanicDescripLoop = 0 To CInt(Hex2Dec(PanicCountHex) - 1)
					CommP2K("PANIC", AnsP2K, "0001" & PanicTypeHex & Dec2Hex(PanicCount, 2), HexOut, True)
					If AnsP2K = 6 Then
						' Structure codes other than "0000" and "0001" print nothing for that
						' entry.
						If Mid(HexOut, 1, 4) = "0000" Then
							RichTextBox3GSMPanic.AppendText(vbCrLf & "Panic Data Structure: Block")
							RichTextBox3GSMPanic.AppendText(vbCrLf & "Data Size: " & CStr(Hex2Dec(Mid(HexOut, 5, 8))) & vbCrLf)
						ElseIf Mid(HexOut, 1, 4) = "0001" Then
							RichTextBox3GSMPanic.AppendText(vbCrLf & "Panic Data Structure: File")
							RichTextBox3GSMPanic.AppendText(vbCrLf & "Data Size: " & CStr(Hex2Dec(Mid(HexOut, 5, 8))))
							RichTextBox3GSMPanic.AppendText(vbCrLf & "Filename: " & Hex2Ascii(Mid(HexOut, 13), False) & vbCrLf)
						End If
					Else
						' A failed descriptor prints the loop index and the walk goes on with the
						' next entry instead of stopping.
						RichTextBox3GSMPanic.AppendText("Failed to get Panic Descriptors for Panic Type " & CStr(PanicDescripLoop))
					End If
					PanicCount = PanicCount + 1
				Next PanicDescripLoop

				If (PanicTypeHexFull = "") Or (Len(PanicTypeHexFull) < 8) Then
					Exit Do
				End If

			Loop
		Else
			RichTextBox3GSMPanic.AppendText("Failed to get Panic Status.")
			Exit Sub
		End If
	End Sub
End Class
