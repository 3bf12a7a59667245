' Provides an operator form for driving a handset over P2K commands: toggling harness GPIO lines,
' watching the DSR line, moving the antenna and RF connector, keying the carrier on a channel, and
' reading or writing a transmit-limit table. Every action calls CommP2K with a command name and a
' hex payload, then reads the status left in AnsP2K and, for reads, the reply in HexOut. Buttons
' are recoloured green, red or original so the last state chosen stays visible. Each GPIO write
' must follow a direction command for the same mask. The DSR monitor loops until cmdDSRStop_Click
' clears the shared DSRCheck flag.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
#Const EnableQMSL = 1
Partial Friend Class FormCDMA1X_P2K_Tests1
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container of designer components is disposed only on an explicit Dispose call, where
        ' Disposing is True.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents cmdPart2 As System.Windows.Forms.Button
    Public WithEvents cmdPart1 As System.Windows.Forms.Button
    Public WithEvents cmdGetAnt As System.Windows.Forms.Button
    Public WithEvents cmdGetRFConn As System.Windows.Forms.Button
    Public WithEvents cmdOption2Low6x00 As System.Windows.Forms.Button
    Public WithEvents cmdOption1Low6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDSRLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDTRLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdRILow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDCDLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdCTSLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdSWBLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdOption2High6x00 As System.Windows.Forms.Button
    Public WithEvents cmdOption1High6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDSRHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDTRHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdRIHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDCDHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdCTSHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdAntDown As System.Windows.Forms.Button
    Public WithEvents cmdAntUp As System.Windows.Forms.Button
    Public WithEvents cmdRFConnDisengaged As System.Windows.Forms.Button
    Public WithEvents cmdRFConnEngaged As System.Windows.Forms.Button
    Public WithEvents cmdSWBHigh6x00 As System.Windows.Forms.Button
    Public WithEvents lblNotice As System.Windows.Forms.Label
    Public WithEvents frm6100GPIO As System.Windows.Forms.GroupBox
    Public WithEvents cmdUninitHarness As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Loop flag shared by the DSR handlers: 1 keeps the cmdDSRStart_Click loop running, and any
    ''' other value ends it at its next check.
    ''' </summary>
    Public DSRCheck As Short

    Private Sub cmdCTSHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCTSHigh.Click
        Dim x As String

        ' Same two-step pattern as GPIO6x00, on port 00 with mask 1000. The "02" string configures
        ' the pin, then the "01" string repeats mask 1000 as the value to drive it high. The Low
        ' handler sends 0000 as the value.
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200100000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100100010000000", "", True)
        cmdCTSHigh.BackColor = ButtonColorGreen
        cmdCTSLow.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdCTSLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCTSLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200100000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100100000000000", "", True)
        cmdCTSLow.BackColor = ButtonColorGreen
        cmdCTSHigh.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdDCDHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDCDHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200010000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100010001000000", "", True)
        cmdDCDHigh.BackColor = ButtonColorGreen
        cmdDCDLow.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdDCDLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDCDLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200010000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100010000000000", "", True)
        cmdDCDLow.BackColor = ButtonColorGreen
        cmdDCDHigh.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdDSRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200040000000100", "", True)
        ' The value field equals the mask 0004, so only the DSR bit is driven high. The matching
        ' Low handler sends 0000 for the same mask.
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100040004000000", "", True)
        cmdDSRHigh.BackColor = ButtonColorGreen
        cmdDSRLow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdDSRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200040000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100040000000000", "", True)
        cmdDSRLow.BackColor = ButtonColorGreen
        cmdDSRHigh.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdDSRStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStart.Click
		Dim COMCycle As Long
		
		Try
			' The flag is set before the loop, so a Stop click handled during the loop's DoEvents
			' ends it.
			DSRCheck = 1
			cmdDSRStop.BackColor = ButtonColorOrig
			
			Do While DSRCheck = 1
				COMCycle = COMCycle + 1
				' The reply -1 (Visual Basic's True) is shown as 1, and any other value as 0.
				AnsGeneral = CommP2KPtr.COM_DSRState
				
				If AnsGeneral = -1 Then
					txtDSRState.Text = "1"
				Else
					txtDSRState.Text = "0"
				End If
				
				' COMCycle counts passes. At 20, 60, 100… the Start button turns red, and at 40,
				' 80… it turns back, so it blinks with a 40-pass period while monitoring.
				If COMCycle Mod 40 = 20 Then
					cmdDSRStart.BackColor = ButtonColorRed
				End If
				
				Wait_Monitor(0.001)
				
				If COMCycle Mod 40 = 0 Then
					cmdDSRStart.BackColor = ButtonColorOrig
				End If
				
				' DoEvents lets the Stop click be processed while this handler is still running.
				' Without it DSRCheck could never change and the loop would freeze the form.
				System.Windows.Forms.Application.DoEvents()
				
			Loop 
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
    End Sub

    Private Sub cmdDSRStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDSRStop.Click
		Try
			' Only clears the flag. The Start loop notices at its While check, so it finishes the
			' pass in progress first.
			DSRCheck = 0
			cmdDSRStart.BackColor = ButtonColorOrig
			cmdDSRStop.BackColor = ButtonColorGreen
			
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
		
    End Sub

    Private Sub cmdDTRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDTRHigh.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200080000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100080008000000", "", True)
        cmdDTRHigh.BackColor = ButtonColorGreen
        cmdDTRLow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdDTRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDTRLow.Click
        Dim x As String

        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0200080000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0100080000000000", "", True)
        cmdDTRLow.BackColor = ButtonColorGreen
        cmdDTRHigh.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdRIHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRIHigh.Click
        Dim x As String

        ' The CDMA CE bus RI line is port 01 bit 8000, as cmdRILow sends it.
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0201800000000100", "", True)
        x = "GPIO_TEST" : CommP2K(x, AnsP2K, "0101800080000000", "", True)
        cmdRIHigh.BackColor = ButtonColorGreen
        cmdRILow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdRILow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRILow.Click

        Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201800000000100", "", True)
        Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101800000000000", "", True)

        cmdRILow.BackColor = ButtonColorGreen
        cmdRIHigh.BackColor = ButtonColorOrig

    End Sub

    Private Sub cmdRESTART_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestart.Click
        CommP2K("RESTART", AnsP2K, "", "", True)
        'wait for the phone to restart
        Wait_Monitor(6)
    End Sub

    Private Sub cmdSWBHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBHigh.Click
        CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
        ' Mask 0040 on port 00, with the mask echoed as the value to set the bit high.
        CommP2K("GPIO_TEST", AnsP2K, "0100004000400000", "", True)
        cmdSWBHigh.BackColor = ButtonColorGreen
        cmdSWBLow.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdSWBLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBLow.Click

        CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
        CommP2K("GPIO_TEST", AnsP2K, "0100004000000000", "", True)
        cmdSWBLow.BackColor = ButtonColorGreen
        cmdSWBHigh.BackColor = ButtonColorOrig

    End Sub

	''' <summary>
	''' GPIO Controller (6xxx Only): each signal is one bit of GPIO_TEST port 02. As for the 5x00
	''' buttons, the pin is first configured as an output, then written high (bit set) or low.
	''' </summary>
	Private Sub GPIO6x00_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCTSHigh6x00.Click, cmdCTSLow6x00.Click, cmdDCDHigh6x00.Click, cmdDCDLow6x00.Click, cmdDSRHigh6x00.Click, cmdDSRLow6x00.Click, cmdDTRHigh6x00.Click, cmdDTRLow6x00.Click, cmdRIHigh6x00.Click, cmdRILow6x00.Click, cmdRTSHigh6x00.Click, cmdRTSLow6x00.Click, cmdSWBHigh6x00.Click, cmdSWBLow6x00.Click, cmdOption1High6x00.Click, cmdOption1Low6x00.Click, cmdOption2High6x00.Click, cmdOption2Low6x00.Click, cmdHKSWHigh6x00.Click, cmdHKSWLow6x00.Click, cmdIGNHigh6x00.Click, cmdIGNLow6x00.Click, cmdAUDINDCHigh6x00.Click, cmdAUDINDCLow6x00.Click
		' The order of this list fixes each signal's bit: index i becomes mask 2^i. Renaming or
		' reordering entries changes which line a button drives.
		Dim Signals() As String = {"CTS", "DCD", "DSR", "DTR", "RI", "RTS", "SWB", "Option1", "Option2", "HKSW", "IGN", "AUDINDC"}
		Dim Pressed As System.Windows.Forms.Button = CType(eventSender, System.Windows.Forms.Button)
		' Strips the "cmd" prefix and the "6x00" suffix. For example, "cmdDSRHigh6x00" (14
		' characters) gives Mid(name, 4, 7) = "DSRHigh", and "cmdDSRLow6x00" (13) gives "DSRLow".
		Dim Name As String = Mid(Pressed.Name, 4, Len(Pressed.Name) - 7)
		Dim High As Boolean = Name.EndsWith("High")
		' Cuts off "High" (4 characters) or "Low" (3). "DSRHigh" and "DSRLow" both yield "DSR",
		' which must match a Signals entry exactly.
		Dim Signal As String = IIf(High, Mid(Name, 1, Len(Name) - 4), Mid(Name, 1, Len(Name) - 3))
		Dim Mask As String
		Try
			' DSR is index 2, giving 2^2 = 4. AUDINDC is index 11, giving 2048 (hex 800). The
			' exponent result is a Double, passed on under Option Strict Off.
			Mask = Dec2Hex(2 ^ Array.IndexOf(Signals, Signal), 2)
			CommP2K("GPIO_TEST", AnsP2K, "0202" & Mask & "00000100", "", True)
			' For High the mask is sent again as the value, setting only that bit; for Low the
			' value is "0000". Mask therefore has to be as wide as "0000" for the command to keep
			' its layout.
			CommP2K("GPIO_TEST", AnsP2K, "0102" & Mask & IIf(High, Mask, "0000") & "0000", "", True)
			Pressed.BackColor = ButtonColorGreen
			' Looks up the opposite button by name among the group box's own Controls. If no such
			' child exists, the lookup gives Nothing and the colour assignment throws into
			' ErrorHandler after both commands were already sent.
			frm6100GPIO.Controls("cmd" & Signal & IIf(High, "Low", "High") & "6x00").BackColor = ButtonColorOrig
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' GPIO Controller (5x00 Only), option lines: port 00 bits 0001 (Option 1) and 0002
	''' (Option 2), sent like the other CE bus lines of this group.
	''' </summary>
	Private Sub cmdOption1High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption1High.Click
		CommP2K("GPIO_TEST", AnsP2K, "0200000100000100", "", True)
		' Mask 0001 is echoed as the value for high. The Low handler below sends 0000 with the
		' same mask, and Option 2 uses mask 0002 the same way.
		CommP2K("GPIO_TEST", AnsP2K, "0100000100010000", "", True)
		cmdOption1High.BackColor = ButtonColorGreen
		cmdOption1Low.BackColor = ButtonColorOrig
	End Sub

	Private Sub cmdOption1Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption1Low.Click
		CommP2K("GPIO_TEST", AnsP2K, "0200000100000100", "", True)
		CommP2K("GPIO_TEST", AnsP2K, "0100000100000000", "", True)
		cmdOption1Low.BackColor = ButtonColorGreen
		cmdOption1High.BackColor = ButtonColorOrig
	End Sub

	Private Sub cmdOption2High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption2High.Click
		CommP2K("GPIO_TEST", AnsP2K, "0200000200000100", "", True)
		CommP2K("GPIO_TEST", AnsP2K, "0100000200020000", "", True)
		cmdOption2High.BackColor = ButtonColorGreen
		cmdOption2Low.BackColor = ButtonColorOrig
	End Sub

	Private Sub cmdOption2Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOption2Low.Click
		CommP2K("GPIO_TEST", AnsP2K, "0200000200000100", "", True)
		CommP2K("GPIO_TEST", AnsP2K, "0100000200000000", "", True)
		cmdOption2Low.BackColor = ButtonColorGreen
		cmdOption2High.BackColor = ButtonColorOrig
	End Sub

	Private Sub cmdInitHarness_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInitHarness.Click
		' Configures every CE bus line of port 00 as an output.
		CommP2K("GPIO_TEST", AnsP2K, "020000FF00000100", "", True)
		' The button shows green only when CommP2K left TCSuccess_NoDataP2K in AnsP2K, and red for
		' any other status.
		cmdInitHarness.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
		cmdUninitHarness.BackColor = ButtonColorOrig
	End Sub

	Private Sub cmdUninitHarness_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUninitHarness.Click
		' Returns the CE bus lines of port 00 to inputs.
		CommP2K("GPIO_TEST", AnsP2K, "020000FF00000000", "", True)
		cmdUninitHarness.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
		cmdInitHarness.BackColor = ButtonColorOrig
	End Sub

	''' <summary>
	''' Antenna and RF connector: 01 up/engaged, 00 down/disengaged, 80 reads the state (01 or
	''' 00), shown on the Get Status button's caption.
	''' </summary>
	Private Sub AntRFConn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAntUp.Click, cmdAntDown.Click, cmdGetAnt.Click, cmdRFConnEngaged.Click, cmdRFConnDisengaged.Click, cmdGetRFConn.Click
		Dim Pressed As System.Windows.Forms.Button = CType(eventSender, System.Windows.Forms.Button)
		' Any of the three antenna buttons selects ANTENNA; the three connector buttons select
		' RF_CONN.
		Dim Cmd As String = IIf(Pressed Is cmdAntUp Or Pressed Is cmdAntDown Or Pressed Is cmdGetAnt, "ANTENNA", "RF_CONN")
		Dim Data As String
		Try
			If Pressed Is cmdAntUp Or Pressed Is cmdRFConnEngaged Then
				Data = "01"
			ElseIf Pressed Is cmdAntDown Or Pressed Is cmdRFConnDisengaged Then
				Data = "00"
			Else
				Data = "80"
			End If
			' HexOut receives the reply, but it is examined only for the "80" status reads.
			CommP2K(Cmd, AnsP2K, Data, HexOut, True)
			If Data = "80" Then
				' The reply is compared as text, so only exactly "01" or "00" produces a state
				' caption.
				Select Case HexOut
					Case "01" : Pressed.Text = IIf(Cmd = "ANTENNA", "Up", "Engaged")
					Case "00" : Pressed.Text = IIf(Cmd = "ANTENNA", "Down", "Disengaged")
					' An unexpected reply restores the default caption rather than leaving a stale
					' state.
					Case Else : Pressed.Text = "Get Status"
				End Select
			Else
				' Set commands return no data, so success is judged by the status code alone.
				Pressed.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Part 1 suspends the radio and routes audio to the CE bus; part 2 also turns the carrier
	''' on for the tests that need the transmitter.
	''' </summary>
	Private Sub cmdPart1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPart1.Click
		' Both parts resend SUSPEND and AUD_PATH, so either can be pressed first or repeated from
		' any state.
		CommP2K("SUSPEND", AnsP2K, "00", "", True)
		CommP2K("AUD_PATH", AnsP2K, "0004", "", True)
		cmdPart1.BackColor = ButtonColorGreen
		cmdPart2.BackColor = ButtonColorOrig
	End Sub

	Private Sub cmdPart2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPart2.Click
		CommP2K("SUSPEND", AnsP2K, "00", "", True)
		CommP2K("AUD_PATH", AnsP2K, "0004", "", True)
		' Only Part 2 keys the carrier; pressing Part 1 afterwards does not send a carrier-off
		' command.
		CommP2K("CARRIER", AnsP2K, "01", "", True)
		cmdPart2.BackColor = ButtonColorGreen
		cmdPart1.BackColor = ButtonColorOrig
	End Sub

	Private Sub cmdPowerSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPowerSet.Click
		' Band, then the channel as LOAD_SYN (4 hex digits and an unused tuning byte), then the
		' carrier on.
		Try
			If optPower1900.Checked Then
				CDMA_CPMode1900()
			Else
				CDMA_CPMode800()
			End If
			' Val reads the text as a number, CShort limits it to 16 bits, and Hex converts it.
			' For example, "384" gives 384, then "180". Empty text gives 0, then "0". Values above
			' 32767 overflow and go to ErrorHandler.
			HexIn = Hex(CShort(Val(txtPowerChan.Text)))
			' Left-pads to four hex digits and appends the "00" byte, so "180" becomes "018000".
			' Negative channels already give four digits, such as "FFFF" for -1.
			HexIn = New String("0"c, 4 - Len(HexIn)) & HexIn & "00"
			CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
			CommP2K("CARRIER", AnsP2K, "01", "", True)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' TX_LIM_VS_TEMP table of the chosen band (00 CDMA 800, 01 PCS, 02 800 cutback, 03 1900
	''' cutback): eight bytes, bin 0 (hot) to bin 7 (cold). 80 reads it, 00 writes it.
	''' </summary>
	Private Function TxLimBand() As String
		' The first checked option wins. "00" is the default when none of the other three is
		' checked.
		If optTxLim1900.Checked Then Return "01"
		If opt800Cutback.Checked Then Return "02"
		If opt1900Cutback.Checked Then Return "03"
		Return "00"
	End Function

	Private Function TxLimBins() As System.Windows.Forms.NumericUpDown()
		' A new array is built on each call. Its order is the bin order, so element i pairs with
		' byte i of the table.
		Return New System.Windows.Forms.NumericUpDown() {UpDownTxLim_0, UpDownTxLim_1, UpDownTxLim_2, UpDownTxLim_3, UpDownTxLim_4, UpDownTxLim_5, UpDownTxLim_6, UpDownTxLim_7}
	End Function

	Private Sub cmdTxLimRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxLimRead.Click
		Try
			CommP2K("TX_LIM_VS_TEMP", AnsP2K, "80" & TxLimBand(), HexOut, True)
			' Eight bytes are 16 hex digits. A reply of any other length leaves every box
			' unchanged without an error.
			If Len(HexOut) = 16 Then
				For i As Integer = 0 To 7
					' Bin i takes characters 1 + 2i and 2 + 2i; for example, bin 3 reads
					' Mid(HexOut, 7, 2). A value outside a box's range throws, leaving the earlier
					' bins already updated.
					TxLimBins()(i).Value = Hex2Dec(Mid(HexOut, 1 + 2 * i, 2))
				Next
			End If
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTxLimSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxLimSet.Click
		Try
			' The payload is "00" (write) plus the band code, followed by the bins in the same
			' 0-to-7 order that a read fills them.
			HexIn = "00" & TxLimBand()
			For Each Bin As System.Windows.Forms.NumericUpDown In TxLimBins()
				HexIn &= Dec2Hex(Bin.Value, 1)
			Next
			CommP2K("TX_LIM_VS_TEMP", AnsP2K, HexIn, "", True)
		Catch ex As Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Private Sub cmdTxLimBump_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxLimBumpUp.Click, cmdTxLimBumpDown.Click
		' Moves every bin one step (within the box limits), then writes the table.
		For Each Bin As System.Windows.Forms.NumericUpDown In TxLimBins()
			If eventSender Is cmdTxLimBumpUp Then
				' Each step is checked against the box's own limits, so a bin already at its limit
				' stays put instead of throwing.
				If Bin.Value < Bin.Maximum Then Bin.Value += 1
			Else
				If Bin.Value > Bin.Minimum Then Bin.Value -= 1
			End If
		Next
		' Reuses the Set handler to write all eight bins. The table is sent even when every bin
		' was already at its limit.
		cmdTxLimSet_Click(eventSender, eventArgs)
	End Sub
End Class
