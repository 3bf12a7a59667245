' A Windows Forms test page that drives a phone through two command channels: CommP2K sends named
' test commands with hex-string payloads, and CommQC sends Peek, Poke and dip-switch requests.
' Most button handlers build a hex payload from control values (fixed codes, the leading
' characters of a combo-box item, 32-digit binary strings or typed hex), send it, and then either
' colour an on/off button pair or write the reply back into a text box. The shared variables
' HexIn, HexOut, AnsP2K, AnsQC, InputAnswer and IntResponse carry payloads, replies and prompt
' results between a handler and the comm call. For that reason a handler fills HexIn just before a
' send and reads HexOut right after it. Combo items whose code is "99", "9999" or "FF" open an
' InputBox for manual entry, and most handlers pass exceptions to ErrorHandler.
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Partial Friend Class FormCDMA1X_P2K1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls, and assigning a
    ''' new instance to one of these variables moves its handlers to that instance.
    ''' </summary>
    Public WithEvents cmdRdelemExecute As System.Windows.Forms.Button
    Public WithEvents cmdStelemExecute As System.Windows.Forms.Button
    Public WithEvents txtDataLength As System.Windows.Forms.TextBox
    Public WithEvents txtELEMStatus As System.Windows.Forms.TextBox
    Public WithEvents txtElemData As System.Windows.Forms.TextBox
    Public WithEvents txtElemLength As System.Windows.Forms.TextBox
    Public WithEvents txtElemRecordOffset As System.Windows.Forms.TextBox
    Friend WithEvents txtElemRecordNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtElemElementID As System.Windows.Forms.TextBox
    Friend WithEvents optELEMHex As System.Windows.Forms.RadioButton
    Friend WithEvents optELEMDec As System.Windows.Forms.RadioButton
    Friend WithEvents lblDataLength As System.Windows.Forms.Label
    Friend WithEvents lblELEMStatus As System.Windows.Forms.Label
    Friend WithEvents lblElemData As System.Windows.Forms.Label
    Friend WithEvents lblElemLength As System.Windows.Forms.Label
    Friend WithEvents lblElemRecordOffset As System.Windows.Forms.Label
    Friend WithEvents lblElemRecordNumber As System.Windows.Forms.Label
    Friend WithEvents lblElemElementID As System.Windows.Forms.Label
    Friend WithEvents frmStelemRdelem As System.Windows.Forms.GroupBox
    Friend WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
    Friend WithEvents cmdGenerateTone As System.Windows.Forms.Button
    Friend WithEvents txtSecondFreq As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstFreq As System.Windows.Forms.TextBox
    Friend WithEvents opt2Freqs As System.Windows.Forms.RadioButton
    Friend WithEvents opt1Freq As System.Windows.Forms.RadioButton
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents lblFrequency2 As System.Windows.Forms.Label
    Friend WithEvents lblFrequency1 As System.Windows.Forms.Label
    Friend WithEvents LineAUDTNGEN As System.Windows.Forms.Label
    Friend WithEvents lblAUDTNGEN As System.Windows.Forms.Label
    Friend WithEvents frmAUDTNGEN As System.Windows.Forms.GroupBox
    Friend WithEvents cmd115200 As System.Windows.Forms.Button
    Friend WithEvents cmdRestart As System.Windows.Forms.Button
    Friend WithEvents frmMisc As System.Windows.Forms.GroupBox
    Friend WithEvents cmdVibOff As System.Windows.Forms.Button
    Friend WithEvents cmdVibOn As System.Windows.Forms.Button
    Friend WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAlertDisable As System.Windows.Forms.Button
    Friend WithEvents optAlertClassic As System.Windows.Forms.RadioButton
    Friend WithEvents cmdAlertEnable As System.Windows.Forms.Button
    Friend WithEvents optAlertBeep As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertBITS As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertSnaggle As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertPathAlert As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertPathSpkrPhone As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertPathPolyInternal As System.Windows.Forms.RadioButton
    Friend WithEvents frmAlertPath As System.Windows.Forms.GroupBox
    Friend WithEvents frmAlert As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGetAudLvl As System.Windows.Forms.Button
    Friend WithEvents cmdSetAudLvl As System.Windows.Forms.Button
    Friend WithEvents frmAudLvl As System.Windows.Forms.GroupBox
    Friend WithEvents chkRightChanMute As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeftChanMute As System.Windows.Forms.CheckBox
    Friend WithEvents txtAudPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdSetAudPath As System.Windows.Forms.Button
    Friend WithEvents chkMuteInputPath As System.Windows.Forms.CheckBox
    Friend WithEvents comboAudPathOutput As System.Windows.Forms.ComboBox
    Friend WithEvents frmAudPath As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSetTstDispCLI As System.Windows.Forms.Button
    Friend WithEvents txtGetDisplayConfig As System.Windows.Forms.TextBox
    Friend WithEvents cmdGetDisplayConfig As System.Windows.Forms.Button
    Friend WithEvents cmdSetTstDispMain As System.Windows.Forms.Button
    Friend WithEvents ComboTstDisp As System.Windows.Forms.ComboBox
    Friend WithEvents cmdTstDispPreset As System.Windows.Forms.Button
    Friend WithEvents frmTstDispPixels As System.Windows.Forms.GroupBox
    Friend WithEvents frmTstDisp As System.Windows.Forms.GroupBox
    Friend WithEvents txtRQ As System.Windows.Forms.TextBox
    Friend WithEvents cmdRQ As System.Windows.Forms.Button
    Friend WithEvents ComboRQ As System.Windows.Forms.ComboBox
    Friend WithEvents lblRQ As System.Windows.Forms.Label
    Friend WithEvents frmRQ As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAudLpbkDisable As System.Windows.Forms.Button
    Friend WithEvents cmdAudLpbkVocoder13K As System.Windows.Forms.Button
    Friend WithEvents frmAudLpbk As System.Windows.Forms.GroupBox
    Friend WithEvents optGpioRead As System.Windows.Forms.RadioButton
    Friend WithEvents optGpioWrite As System.Windows.Forms.RadioButton

#Region " Windows Form Designer generated code "


    Public PM6050GP1MaxBrightness As Int32
    Public PM6050GP2MaxBrightness As Int32
    Public PM6050KYBDMaxBrightness As Int32
    Public PM6050LCDMaxBrightness As Int32
#End Region
    ''' <summary>
    ''' Last manually entered ADC channel. It is offered again as the InputBox default on the next
    ''' manual entry and starts as "00".
    ''' </summary>
    Public ReadAdcParam As String = "00"
    ''' <summary>
    ''' Last audio path word sent by cmdSetAudPath_Click, kept as the four hex characters that were
    ''' shown in txtAudPath.
    ''' </summary>
    Public AudPathNonWinPath As String = "0000"
    ''' <summary>
    ''' Four-character input path code from the leading characters of the selected item of
    ''' comboAudPathInputWinMobile, stored on each cmdSetAudPathWinMobile_Click.
    ''' </summary>
    Public AudInputPathWinPath As String = "0000"
    ''' <summary>
    ''' Four-character output path code from comboAudPathOutputWinMobile, stored alongside the input
    ''' code on each cmdSetAudPathWinMobile_Click.
    ''' </summary>
    Public AudOutputPathWinPath As String = "0000"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose(True). On the finalizer path
        ' only the base class cleanup runs.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Turns alert tone generation off and marks this button as the active one of the
    ''' enable/disable pair.
    ''' </summary>
    Private Sub cmdAlertDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAlertDisable.Click
		
		Try
			
			' The all-zero payload is 14 bytes, the same length as the fixed enable payload, so
			' the tone generator receives a full message with every field cleared.
			Call CommP2K("AUD_TN_GEN", AnsP2K, "0000000000000000000000000000", "", True)
			
			cmdAlertEnable.BackColor = ButtonColorOrig
			cmdAlertDisable.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

    ''' <summary>
    ''' Turns on a fixed alert tone through AUD_TN_GEN and highlights this button while resetting
    ''' the disable button.
    ''' </summary>
    Private Sub cmdAlertEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAlertEnable.Click
		
		Try
			
			' The fixed 14-byte payload starts with 81 and carries 7FFF, the same full-level value
			' that cmdGenerateTone_Click appends after each frequency word.
			Call CommP2K("AUD_TN_GEN", AnsP2K, "81005A837FFF0000000000000000", "", True)
			
			cmdAlertEnable.BackColor = ButtonColorGreen
			cmdAlertDisable.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

    ''' <summary>
    ''' Counterpart of cmdCarrierOn_Click: both send CARRIER with a single byte, 00 here and 01
    ''' there, and swap the green highlight between the two buttons.
    ''' </summary>
    Private Sub cmdCarrierOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCarrierOff.Click
		
		'----------------
		'turn off carrier
		'----------------
		
		Try
			
			'Send data and get ACK
			CommP2K("CARRIER", AnsP2K, "00", "", True)
			
			'change button colors
			cmdCarrierOff.BackColor = ButtonColorGreen
			cmdCarrierOn.BackColor = ButtonColorOrig
			
		Catch ex As Exception
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
			
		End Try
		
    End Sub

    ''' <summary>
    ''' The first 12 characters of the poke payload are the same ones cmdReadTxAccum_Click peeks,
    ''' and the trailing zero bytes are the data written at that location.
    ''' </summary>
    Private Sub cmdClearTxAccum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearTxAccum.Click
        Dim ex As System.Exception
        Try
            Call CommQC("Poke", AnsQC, "E40100030100000000", "", True)
        Catch ex
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends AUD_TN_LST with the tone number from txtTone and its first binary digit forced to 0.
    ''' cmdEnableTone_Click builds the same word with that digit set to 1.
    ''' </summary>
    Private Sub cmdDisableTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDisableTone.Click
		
		Dim str As String
		
		Try
			
			' Accepts 0 through 7FFF hex. Or does not short-circuit, so Hex2Dec parses the same
			' text twice, and a parse failure goes to the Catch.
			If Hex2Dec(UCase(txtTone.Text), False) > &H7FFF Or Hex2Dec(UCase(txtTone.Text), False) < 0 Then
				IntResponse = MsgBox("Max Val for Tone is 011F Hex", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If
			
			' The value goes to binary, its first binary digit is replaced with 0, and the result
			' is converted back to two-byte hex for HexIn.
			str = Dec2Bin(Hex2Dec(UCase(txtTone.Text), False))
			str = "0" & Mid(str, 2)
			HexIn = Dec2Hex(Bin2Dec(str), 2)
			Call CommP2K("AUD_TN_LST", AnsP2K, HexIn, "", True)
			
			cmdEnableTone.BackColor = ButtonColorOrig
			cmdDisableTone.BackColor = ButtonColorGreen
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

    ''' <summary>
    ''' Enable path for the tone chosen in txtTone. It uses the same range check as disable, but the
    ''' first binary digit becomes 1.
    ''' </summary>
    Private Sub cmdEnableTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEnableTone.Click
		
		Dim str As String
		
		Try
			
			If Hex2Dec(UCase(txtTone.Text), False) > &H7FFF Or Hex2Dec(UCase(txtTone.Text), False) < 0 Then
				IntResponse = MsgBox("Max Val for Tone is 011F Hex", CInt(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical), "Error")
				Exit Sub
			End If
			
			str = Dec2Bin(Hex2Dec(UCase(txtTone.Text), False))
			' Puts 1 as the leading binary digit where the disable handler puts 0. The enable word
			' also has 65536 added before the hex conversion on the next line.
			str = "1" & Mid(str, 2)
			HexIn = Dec2Hex(65536 + Bin2Dec(str), 2)
			Call CommP2K("AUD_TN_LST", AnsP2K, HexIn, "", True)
			
			cmdEnableTone.BackColor = ButtonColorGreen
			cmdDisableTone.BackColor = ButtonColorOrig
			
		Catch ex As Exception 
			
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

    ''' <summary>
    ''' Reads one ADC channel chosen from comboGetADCVal or entered by hand, and shows the reading
    ''' in txtADC.
    ''' </summary>
    Private Sub cmdGetADC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetADC.Click
            Try
                If comboGetADCVal.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Selection for ADC Channel", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                ' The channel code is the first two characters of the item text, and an item
                ' starting with "FF" asks for manual entry instead.
                Dim ADCChannelSelected As String = Mid(comboGetADCVal.Text, 1, 2)
                If ADCChannelSelected = "FF" Then
' GoTo CheckADCChannel jumps back here after a wrong length, so the prompt repeats until exactly
' two characters are entered or the box is cancelled. Cancel returns an empty string and ends the
' handler without sending.
CheckADCChannel:    InputAnswer = InputBox("Enter the ADC Channel (In Hex, Ex: 01)", "ADC Channel Manual Entry", ReadAdcParam)
                    If InputAnswer = "" Then
                        Exit Sub
                    End If
                    Dim inputLength As Integer = 0
                    inputLength = Len(InputAnswer)
                    ' Only the length is checked here. For example, "1A" is accepted and sent as
                    ' is, while "1" or "01A" brings the prompt back.
                    If inputLength = 2 Then
                        HexIn = InputAnswer
                        ' Stored so that the next manual entry starts with this channel filled in.
                        ReadAdcParam = InputAnswer
                    Else
                        IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                        GoTo CheckADCChannel
                    End If

                Else
                    HexIn = Mid(comboGetADCVal.Text, 1, 2)
                End If
                ' This page's READ_ADC test command takes the channel byte; the reading is shown
                ' in decimal.
                CommP2K("READ_ADC", AnsP2K, HexIn, HexOut, True)
                ' An empty reply leaves the previous reading in txtADC untouched.
                If HexOut <> "" Then txtADC.Text = Hex2Dec(HexOut, False)
            Catch ex As Exception
                ErrorHandler(ex, "", Nothing, Nothing)
            End Try
        End Sub

    ''' <summary>
    ''' Reads the current audio level with the AUD_LVL request byte 80 and shows it in the
    ''' UpDownAudLvl control.
    ''' </summary>
    Private Sub cmdGetAudLvl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetAudLvl.Click
        'This procedure sends the A/D message to the radio to get the current Audio Level

        Try
            CommP2K("AUD_LVL", AnsP2K, "80", HexOut, True)
            ' Setting NumericUpDown.Value outside its Minimum..Maximum throws
            ' ArgumentOutOfRangeException, so an out-of-range reply ends up in ErrorHandler
            ' instead of the control.
            UpDownAudLvl.Value = CDec(Hex2Dec(HexOut, False))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends TST_DISP sub-command 00 and shows the configuration reply, split for readability.
    ''' </summary>
    Private Sub cmdGetDisplayConfig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetDisplayConfig.Click
        Try
            Call CommP2K("TST_DISP", AnsP2K, "00", HexOut, True)
            ' A 54-character reply is split into three 18-character groups separated by spaces,
            ' and an 18-character reply is shown unsplit. Any other length leaves the text box as
            ' it was.
            If Len(HexOut) = 54 Then
                txtGetDisplayConfig.Text = Mid(HexOut, 1, 18) & " " & Mid(HexOut, 19, 18) & " " & Mid(HexOut, 37, 18)
            ElseIf Len(HexOut) = 18 Then
                txtGetDisplayConfig.Text = HexOut
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetVersion.Click
        'This procedure sends the Version Parameter message to the radio and interprets the response as ASCII to display what the software version is.

        Try
            ' SelectedIndex is -1 when no item is chosen, and typed text that matches no item also
            ' leaves it at -1.
            If ComboGetVersion.SelectedIndex = -1 Then 'Make sure something is selected
                intResponse = MsgBox("Not a Valid Selection for VERSION Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The first four characters of the item are the parameter, and "9999" marks the
            ' manual-entry item.
            Select Case Mid(ComboGetVersion.Text, 1, 4)
                Case "9999"
                    ' The loop repeats on a bad length and ends only on a valid entry (Exit Do) or
                    ' on cancel (Exit Sub).
                    Do While True 'Manual Entry for Version Parameter
                        InputAnswer = InputBox("Enter Version Parameter (2 Bytes Hex)", "Version Parameter Manual Entry", "")
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        Select Case Len(InputAnswer)
                            Case 0, 1, 2, 3, 4
                                ' Left-pads with zeros to four characters, so "1F" becomes "001F"
                                ' and "ABCD" is kept. Case 0 is never reached because an empty
                                ' entry has already exited.
                                HexIn = New String("0", 4 - Len(InputAnswer)) & InputAnswer 'Make sure that the result is four hex characters
                                Exit Do
                            Case Else
                                intResponse = MsgBox("Invalid Version Parameter Value", MsgBoxStyle.Critical, "Error")
                        End Select
                    Loop
                Case Else
                    HexIn = Mid(ComboGetVersion.Text, 1, 4) 'Preselected Version Parameter Value
            End Select
            ' Cleared before the send so that a failed or empty reply does not leave an older
            ' version string on screen.
            txtGetVersion.Text = ""
            Call CommP2K("VERSION", AnsP2K, HexIn, HexOut, True)
            If HexOut <> "" Then
                ' The reply bytes are turned into characters by Hex2Ascii, giving readable version
                ' text.
                txtGetVersion.Text = Hex2Ascii(HexOut, False)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a GPIO_TEST payload either as raw hex typed by the user or from port, operation and
    ''' 32-bit binary fields. It then shows the reply as hex or as 32 binary digits to match the
    ''' chosen entry mode.
    ''' </summary>
    Private Sub cmdGpioExecute_Click(sender As Object, e As System.EventArgs) Handles cmdGpioExecute.Click
        Try
            Dim GpioOperation As String = ""
            Dim GpioPort As String = ""
            Dim GpioPinMaskBin As String = ""
            Dim GpioPinMaskHex As String = ""
            Dim GpioPinValueHex As String = ""
            Dim GpioPinDirectionHex As String = ""
            Dim Temp As String

            '  GPIO READ FORMAT:
            '  E8 01 00  .ww zz yyyyyyyy  <Ans>
            '  GPIO WRITE FORMAT:
            '  E8 01 01  ww zz yyyyyyyy  xxxxxxxx <Ans>
            '  GPIO CONFIGURE FORMAT:
            '  E8 01 02  ..ww zz xxxxxxxxyyyyyyyy <Ans>
            '  Where
            '  xxxxxxxx (32 Bit GPIO Pin Direction Mask HEX - '0' is an Output, '1' is an Input)
            '  yyyyyyyy (32 Bit GPIO Pin Values HEX)
            '  zz (GPIO PORT TYPE Hex)
            '  ww (Command: '0' is a Read, '1' is a Write)
            '  <Ans> (Input = 00 if SUCCESS or XX if FAILED)

            If optGPIOHex.Checked = True Then
                ' In hex mode the typed text is the whole payload, so the port combo and the mask,
                ' value and direction boxes are not read.
                HexIn = txtGPIOHexData.Text
            Else

                If comboGpioPort.SelectedIndex = -1 Then
                    IntResponse = VB.MsgBox("Not a Valid Port", MsgBoxStyle.Critical, "Error")
                    Exit Try
                End If

                ' The port code is the first two characters of the item, and "99" is the
                ' manual-entry item that LoadForm puts first in the list.
                Temp = VB.Mid(comboGpioPort.Text, 1, 2)

                If Temp = "99" Then
GpioEntryPort:

                    ' Exit Try on cancel leaves the handler without sending anything, because no
                    ' statements follow the Try block.
                    InputAnswer = InputBox("Enter the Port (In Hex, Ex: 01)", "GPIO Port Manual Entry", "00")
                    If InputAnswer = "" Then Exit Try

                    ' A one-character entry is left-padded (for example "1" becomes "01"), two
                    ' characters are used as typed, and a longer entry shows an error and jumps
                    ' back to GpioEntryPort to ask again.
                    Select Case Len(InputAnswer)
                        Case < 2
                            GpioPort = New String("0"c, 2 - Len(InputAnswer)) & InputAnswer
                        Case 2
                            GpioPort = InputAnswer
                        Case Else
                            IntResponse = VB.MsgBox("Incorrect Length", MsgBoxStyle.Critical, "Error")
                            GoTo GpioEntryPort
                    End Select

                Else
                    GpioPort = VB.Mid(comboGpioPort.Text, 1, 2)

                    ' Pads a port code shorter than two characters. A two-character code gives a
                    ' zero count and is left unchanged.
                    GpioPort = New String("0"c, 2 - Len(GpioPort)) & GpioPort
                End If

                ' Read operation 00 needs only the pin mask, and the value and direction fields go
                ' out as eight zeros each.
                If optGpioRead.Checked = True Then

                    GpioOperation = "00"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Mask Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    ' The 32 binary digits go through Bin2Dec and Hex and are then left-padded to
                    ' eight hex characters. For example, 29 zeros followed by "101" give 5, then
                    ' "5", then "00000005".
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    GpioPinValueHex = "00000000"
                    GpioPinDirectionHex = "00000000"

                End If

                ' Write operation 01 needs both the mask and the pin values. GpioPinMaskBin is
                ' reused to hold the value digits once the mask has been converted.
                If optGpioWrite.Checked = True Then

                    GpioOperation = "01"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Mask Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    GpioPinMaskBin = Trim(txtGpioPinValues.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Values Bits. 32 are Required", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinValueHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinValueHex = New String("0"c, 8 - Len(GpioPinValueHex)) & GpioPinValueHex

                    GpioPinDirectionHex = "00000000"

                End If

                ' Configure operation 02 takes the mask and the direction bits and sends the value
                ' field as zeros. The same 32-digit length rule applies to both boxes.
                If optGpioConfigure.Checked = True Then

                    GpioOperation = "02"

                    GpioPinMaskBin = Trim(txtGpioPinMask.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Mask Bits. 32 are required.", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinMaskHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinMaskHex = New String("0"c, 8 - Len(GpioPinMaskHex)) & GpioPinMaskHex

                    GpioPinValueHex = "00000000"

                    GpioPinMaskBin = Trim(txtGpioPinDirection.Text)
                    If Len(GpioPinMaskBin) <> 32 Then
                        IntResponse = VB.MsgBox("Incorrect Number of Pin Direction Bits. 32 are required.", MsgBoxStyle.Critical, "Error")
                        Exit Try
                    End If
                    GpioPinDirectionHex = Hex(Bin2Dec(GpioPinMaskBin))
                    GpioPinDirectionHex = New String("0"c, 8 - Len(GpioPinDirectionHex)) & GpioPinDirectionHex

                End If

                ' The payload is two characters of operation, two of port, then eight each of
                ' mask, value and direction, for 28 characters in all. If no operation option is
                ' checked, the operation and the three fields stay empty.
                HexIn = GpioOperation & GpioPort & GpioPinMaskHex & GpioPinValueHex & GpioPinDirectionHex

            End If

            ' The port data label is enabled only when the payload's first byte is 00, the read
            ' operation. In hex mode this follows whatever the user typed first.
            If VB.Mid(HexIn, 1, 2) = "00" Then
                lblGpioPortData.Enabled = True
            Else
                lblGpioPortData.Enabled = False
            End If

            CommP2K("GPIO_TEST", AnsP2K, HexIn, HexOut, True)

            If optGPIOHex.Checked = True Then
                txtGpioPortData.Text = HexOut
            Else
                ' The reply is parsed to a number and written as binary, then cut to its last 32
                ' digits or left-padded with zeros to 32. For example, a reply of "05" gives 29
                ' zeros followed by "101".
                GpioPinMaskBin = Dec2Bin(Hex2Dec(HexOut, False))

                If Len(GpioPinMaskBin) > 32 Then
                    GpioPinMaskBin = VB.Mid(GpioPinMaskBin, Len(GpioPinMaskBin) - 31)
                ElseIf Len(GpioPinMaskBin) < 32 Then
                    GpioPinMaskBin = New String("0"c, 32 - Len(GpioPinMaskBin)) & GpioPinMaskBin
                End If
                txtGpioPortData.Text = GpioPinMaskBin
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Sends an RQ request whose first byte comes from ComboRQ or manual entry, optionally followed
    ''' by data typed in txtRQ, and puts the reply back into txtRQ.
    ''' </summary>
    Private Sub cmdRQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRQ.Click
        Try

            ' Test for a valid RQ selection
            If ComboRQ.SelectedIndex = -1 Then
                ' display error message
                IntResponse = MsgBox("Not a Valid Selection for RQ Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The RQ byte is the first two characters of the item. "99" asks for it by hand, "11"
            ' requires nine data bytes, and every other item is sent as the bare byte.
            Select Case Mid(ComboRQ.Text, 1, 2)
                Case "99"
                    Do
                        ' Parse RQ Byte and RQ Data
                        InputAnswer = InputBox("Enter RQ Parameter (1 Byte Hex)", "RQ Parameter Manual Entry", "")
                        If InputAnswer = "" Then
                            Exit Sub
                        End If
                        Select Case Len(InputAnswer)
                            ' Case 0 is never reached because an empty entry has already left the
                            ' handler. One or two characters are padded to two, for example "5"
                            ' becomes "05".
                            Case 0, 1 To 2
                                HexIn = New String("0", 2 - Len(InputAnswer)) & InputAnswer
                                Exit Do
                            Case Else
                                IntResponse = MsgBox("Invalid RQ Parameter Value", MsgBoxStyle.Critical, "Error")
                        End Select
                    Loop
                    ' For manual entry, whatever is in txtRQ is appended unchecked as the data
                    ' bytes.
                    HexIn = HexIn & txtRQ.Text
                Case "11" 'Hardcoded 9 bytes
                    HexIn = Mid(ComboRQ.Text, 1, 2)
                    HexIn = New String("0", 2 - Len(HexIn)) & HexIn
                    HexIn = HexIn & txtRQ.Text
                    ' Twenty characters are the two of the RQ byte plus eighteen data characters.
                    ' Any other length stops the send before CommP2K is called.
                    If Not Len(HexIn) = 20 Then  'RQ byte plus 9 data bytes, 20 ASCII characters (Hex) to continue.
                        IntResponse = MsgBox("Invalid RQ Data.  Data must be 9 bytes, in Hex format.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                Case Else
                    ' Other items send only the RQ byte, and anything typed in txtRQ is ignored.
                    HexIn = Mid(ComboRQ.Text, 1, 2)
                    HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            End Select
            Call CommP2K("RQ", AnsP2K, HexIn, HexOut, True)     ' Run the Unified Comm Shell
            ' The reply overwrites txtRQ, so the same box is the data input for the next send and
            ' the output of this one.
            txtRQ.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' RESTART with an empty payload, followed by Wait_Monitor(6) before control returns to the
    ''' form.
    ''' </summary>
    Private Sub cmdRESTART_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestart.Click
        CommP2K("RESTART", AnsP2K, "", "", True)
        'wait for the phone to restart
        Wait_Monitor(6)
    End Sub

    Private Sub cmdSetAudLvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetAudLvl.Click
        Try
            ' The decimal UpDown value becomes hex and is padded to two characters, so 10 becomes
            ' "A" and then "0A". A value above 255 makes the pad count negative, which throws and
            ' is reported by ErrorHandler.
            HexIn = Hex(UpDownAudLvl.Value)
            HexIn = New String("0", 2 - Len(HexIn)) & HexIn
            ' The same AUD_LVL test command that Get reads with 80.
            CommP2K("AUD_LVL", AnsP2K, HexIn, "", True)

        Catch er As Exception
            ErrorHandler(er, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends SET_RF_PWR with the UpDown value as one hex byte.
    ''' </summary>
    Private Sub cmdSetRFPower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetRFPower.Click
        Try
            'Pad Hex value with Mult. 2 "0"s but only if padding is necessary.
            Dim SetRFPwr As Short
            Dim tempSetRFPwr As String

            ' The Decimal value is converted to Short on assignment before Hex is applied. The
            ' two-character padding below has the same limit as the audio level: above FF the pad
            ' count goes negative and the Catch handles it.
            SetRFPwr = UpDownSetRFPower.Value
            tempSetRFPwr = Hex(SetRFPwr)
            HexIn = New String("0"c, 2 - Len(tempSetRFPwr)) & tempSetRFPwr
            Call CommP2K("SET_RF_PWR", AnsP2K, HexIn, "", True)

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' AUD_CTRL 00 stops vibration and 01 starts it. These two handlers have no Try, so a failing
    ''' send is not routed to ErrorHandler and the colours do not change.
    ''' </summary>
    Private Sub cmdVibOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOff.Click
        CommP2K("AUD_CTRL", AnsP2K, "00", "", True)
        cmdVibOn.BackColor = ButtonColorOrig
        cmdVibOff.BackColor = ButtonColorGreen
    End Sub

    Private Sub cmdVibOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOn.Click
        CommP2K("AUD_CTRL", AnsP2K, "01", "", True)
        cmdVibOn.BackColor = ButtonColorGreen
        cmdVibOff.BackColor = ButtonColorOrig
    End Sub

    Private Sub optGPIOBinary_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOBinary.CheckedChanged
            ' Nothing changes while FormCDMA1X_P2K1Ptr is Nothing, so Checked changes made before
            ' it is set leave the controls as they are.
            If FormCDMA1X_P2K1Ptr Is Nothing Then Exit Sub
            ' eventSender is used late-bound, so .Checked is resolved at run time on the
            ' RadioButton that raised the event.
            If eventSender.Checked Then

                ' Binary mode turns the operation choices back on, locks out the raw hex box and
                ' re-enables the port selection.
                optGpioRead.Enabled = True
                optGpioWrite.Enabled = True
                optGpioConfigure.Enabled = True

                lblGPIOHexData.Enabled = False
                txtGPIOHexData.Enabled = False

                lblGpioPortData.Enabled = True
                lblGpioPort.Enabled = True
                comboGpioPort.Enabled = True

                ' The blocks below repeat the per-operation layouts of
                ' optGpioRead/Write/Configure_CheckedChanged. Switching to binary therefore
                ' restores the boxes for whichever operation was already checked.
                If optGpioRead.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    LblGpioPinDirection.Enabled = False
                    txtGpioPinDirection.Enabled = False
                    lblGpioPinValues.Enabled = False
                    txtGpioPinValues.Enabled = False

                    txtGpioPortData.Enabled = False

                End If

                If optGpioWrite.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    LblGpioPinDirection.Enabled = False
                    txtGpioPinDirection.Enabled = False
                    lblGpioPinValues.Enabled = True
                    txtGpioPinValues.Enabled = True

                    txtGpioPortData.Enabled = True

                End If

                If optGpioConfigure.Checked = True Then
                    lblGpioPinMask.Enabled = True
                    txtGpioPinMask.Enabled = True
                    LblGpioPinDirection.Enabled = True
                    txtGpioPinDirection.Enabled = True
                    lblGpioPinValues.Enabled = False
                    txtGpioPinValues.Enabled = False

                    txtGpioPortData.Enabled = True

                End If

            End If
        End Sub

    ''' <summary>
    ''' Hex mode disables every field that is built from separate parts, leaving only txtGPIOHexData
    ''' to supply the payload. Unlike the binary handler, it runs even before FormCDMA1X_P2K1Ptr is
    ''' set.
    ''' </summary>
    Private Sub optGPIOHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPIOHex.CheckedChanged
            If eventSender.Checked Then
                optGpioRead.Enabled = False
                optGpioWrite.Enabled = False
                optGpioConfigure.Enabled = False
                lblGpioPinMask.Enabled = False
                txtGpioPinMask.Enabled = False
                LblGpioPinDirection.Enabled = False
                txtGpioPinDirection.Enabled = False
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False

                lblGpioPortData.Enabled = False
                txtGpioPortData.Enabled = False

                lblGpioPort.Enabled = True
                ' The port combo is disabled while its label stays enabled, because in hex mode
                ' the port is part of the typed payload.
                comboGpioPort.Enabled = False

                lblGPIOHexData.Enabled = True
                txtGPIOHexData.Enabled = True
            End If
        End Sub

    ''' <summary>
    ''' Configure needs the mask and direction boxes and not the values. It only reacts when this
    ''' option becomes checked, because unchecking also raises CheckedChanged.
    ''' </summary>
    Private Sub optGpioConfigure_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioConfigure.CheckedChanged
            If FormCDMA1X_P2K1Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                LblGpioPinDirection.Enabled = True
                txtGpioPinDirection.Enabled = True
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False

                lblGpioPortData.Enabled = False

            End If
        End Sub

    ''' <summary>
    ''' Read needs only the mask box, and the port data label is enabled because a read returns pin
    ''' data.
    ''' </summary>
    Private Sub optGpioRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioRead.CheckedChanged
            If FormCDMA1X_P2K1Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                LblGpioPinDirection.Enabled = False
                txtGpioPinDirection.Enabled = False
                lblGpioPinValues.Enabled = False
                txtGpioPinValues.Enabled = False
                lblGpioPortData.Enabled = True

            End If
        End Sub

    ''' <summary>
    ''' Write needs the mask and value boxes, and the port data label is disabled because no pin
    ''' data is expected back.
    ''' </summary>
    Private Sub optGpioWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGpioWrite.CheckedChanged
            If FormCDMA1X_P2K1Ptr Is Nothing Then Exit Sub
            If eventSender.Checked Then

                lblGpioPinMask.Enabled = True
                txtGpioPinMask.Enabled = True
                LblGpioPinDirection.Enabled = False
                txtGpioPinDirection.Enabled = False
                lblGpioPinValues.Enabled = True
                txtGpioPinValues.Enabled = True

                lblGpioPortData.Enabled = False

            End If
        End Sub

    ''' <summary>
    ''' Refills the port list on every Load, so repeated loads do not duplicate items. Each item's
    ''' first two characters are the port code that cmdGpioExecute_Click sends, and "99" triggers
    ''' manual entry.
    ''' </summary>
    Public Sub formCDMA1X_P2K1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Load the GPIO ports of the CDMA1X models
        Try
            comboGpioPort.Items.Clear()
            comboGpioPort.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - MSM GPIO Reg 0", "01 - MSM GPIO Reg 1", "02 - MSM GPIO Reg 2", "03 - MSM GPIO Reg 3", "04 - MSM GPIO Reg 4", "05 - MSM GPIO Reg 5", "10 - PM6650 MPP"})
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' TST_DISP sub-commands of this page: 00 get config, 01 choose display (00 main, 01 CLI,
    ''' 02 external), 02 pre defined pattern, 0B display image, 0D read, 0E write.
    ''' </summary>
    Private Sub SendTstDisp(ByVal SubCmd As String)
        ' The reply is left in HexOut, where callers such as cmdRead_Click pick it up after this
        ' returns. Exceptions are reported here instead of reaching the caller.
        Try
            CommP2K("TST_DISP", AnsP2K, SubCmd, HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTstDispMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispMain.Click
        SendTstDisp("0100")
    End Sub

    Private Sub cmdSetTstDispCLI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTstDispCLI.Click
        SendTstDisp("0101")
    End Sub

    Private Sub cmdTstDispPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTstDispPreset.Click
        If ComboTstDisp.SelectedIndex = -1 Then
            IntResponse = MsgBox("Not a Valid Selection for TST_DISP Pattern", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' Sub-command 02 followed by the pattern code taken from the first two characters of the
        ' chosen item.
        SendTstDisp("02" & Mid(ComboTstDisp.Text, 1, 2))
    End Sub

    Private Sub ButtonDisplayImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDisplayImage.Click
        If Len(TextBoxDisplayImageFilename.Text) = 0 Then
            IntResponse = MsgBox("Not a Valid Entry for Filename", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' The filename is converted by Ascii2Hex and followed by a 00 byte, which gives the device
        ' a terminated name.
        SendTstDisp("0B" & Ascii2Hex(TextBoxDisplayImageFilename.Text) & "00")
    End Sub

    ''' <summary>
    ''' Both width options share this handler. The data box allows four hex characters for 16-bit
    ''' access and two for 8-bit access.
    ''' </summary>
    Private Sub RadioButtonTSTDISP8Bit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTSTDISP8Bit.CheckedChanged, RadioButtonTSTDISP16Bit.CheckedChanged
        'The data box holds 1 byte (8 bit) or 2 bytes (16 bit)
        txtReadWriteData.MaxLength = IIf(RadioButtonTSTDISP16Bit.Checked, 4, 2)
    End Sub

    Private Sub cmdRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRead.Click
        ' The width byte is 01 for 16-bit access and 00 for 8-bit access, followed by the address
        ' exactly as typed in txtReadWriteAddress.
        Dim Width As String = IIf(RadioButtonTSTDISP16Bit.Checked, "01", "00")
        SendTstDisp("0D" & Width & txtReadWriteAddress.Text)
        ' Reads HexOut after SendTstDisp returns, so the box shows whatever reply the read
        ' produced, or the previous HexOut if none was set.
        txtReadWriteData.Text = HexOut
    End Sub

    Private Sub cmdWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWrite.Click
        Dim Width As String = IIf(RadioButtonTSTDISP16Bit.Checked, "01", "00")
        Dim Data As String = txtReadWriteData.Text
        ' Left-pads the data to four or two characters. Math.Max keeps the pad count at zero when
        ' the entry is already longer, so in 8-bit mode "5" becomes "05", and longer text is sent
        ' unshortened.
        Data = New String("0", Math.Max(0, IIf(Width = "01", 4, 2) - Len(Data))) & Data
        SendTstDisp("0E" & Width & txtReadWriteAddress.Text & Data)
    End Sub

    Private Sub ComboBoxLEDS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLEDS.SelectedIndexChanged
        'Pulse skip, duty cycle and current apply to the PM6x50 drivers only
        Dim Led As String = Mid(ComboBoxLEDS.Text, 1, 2)
        ' LED codes 05 through 08 enable the pulse skip, duty cycle, current and setup controls,
        ' and any other code disables them.
        Dim PM6x50 As Boolean = (Led = "05" Or Led = "06" Or Led = "07" Or Led = "08")
        ComboBoxLEDSPulseSkipPeriod.Enabled = PM6x50
        ComboBoxLEDSDutyCycle.Enabled = PM6x50
        ComboBoxLEDSPulseCurrent.Enabled = PM6x50
        ButtonLEDSetup.Enabled = PM6x50
    End Sub

    Private Sub ButtonLEDSOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLEDSOn.Click
        Try
            If ComboBoxLEDS.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LED", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The payload is the LED code and one byte of brightness. Val reads the leading number
            ' of the text, so an empty or non-numeric entry sends 00.
            CommP2K("LEDS", AnsP2K, Mid(ComboBoxLEDS.Text, 1, 2) & Dec2Hex(Val(TextBoxLEDSBrightness.Text), 1), "", True)
            ' The button turns green only when the reply status equals TCSuccess_NoDataP2K, and
            ' any other status turns it red.
            ButtonLEDSOn.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
            ButtonLEDSOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonLEDSOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLEDSOff.Click
        Try
            If ComboBoxLEDS.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LED", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Off uses the same LEDS command with a brightness of 00.
            CommP2K("LEDS", AnsP2K, Mid(ComboBoxLEDS.Text, 1, 2) & "00", "", True)
            ButtonLEDSOff.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
            ButtonLEDSOn.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonLEDSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLEDSetup.Click
        Try
            ' All four combos must have a selection. Or evaluates each test, and any -1 stops the
            ' send.
            If ComboBoxLEDS.SelectedIndex = -1 Or ComboBoxLEDSPulseSkipPeriod.SelectedIndex = -1 Or ComboBoxLEDSDutyCycle.SelectedIndex = -1 Or ComboBoxLEDSPulseCurrent.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LED Setup", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The payload is the LED code, the setup sub-code 02, then the two-character codes of
            ' pulse skip period, duty cycle and pulse current, ten characters in all.
            CommP2K("LEDS", AnsP2K, Mid(ComboBoxLEDS.Text, 1, 2) & "02" & Mid(ComboBoxLEDSPulseSkipPeriod.Text, 1, 2) & Mid(ComboBoxLEDSDutyCycle.Text, 1, 2) & Mid(ComboBoxLEDSPulseCurrent.Text, 1, 2), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxFunLights_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFunLights.SelectedIndexChanged
        Try
            ' SelectedIndex -1 also occurs when the selection is cleared in code, and this check
            ' keeps that from sending an empty pattern.
            If ComboBoxFunLights.SelectedIndex = -1 Then Exit Sub
            ' The fun lights pattern goes out as soon as it is chosen.
            CommP2K("FUN_LIGHTS", AnsP2K, Mid(ComboBoxFunLights.Text, 1, 2), "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPWROFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPWROFF.Click
        Try
            ' PWR_OFF has no payload.
            CommP2K("PWR_OFF", AnsP2K, "", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdRestartMini_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestartMini.Click
        Try
            ' Restart into the mini (flash) mode; the plain RESTART sends no data.
            CommP2K("RESTART", AnsP2K, "01", "", True)
            ' Waits just as the plain restart does before control returns to the form.
            Wait_Monitor(6)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmd115200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd115200.Click
        Try
            ' Asks the phone to run its test port at 115200 baud (0001C200).
            CommP2K("BAUD_RATE", AnsP2K, "0001C200", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdAudLpbkVocoder13K_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkVocoder13K.Click
        Try
            ' 0F enables the vocoder loopback, followed by the vocoder number (13K = 03).
            CommP2K("AUD_LPB", AnsP2K, "0F03", "", True)
            cmdAudLpbkVocoder13K.BackColor = ButtonColorGreen
            cmdAudLpbkDisable.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdAudLpbkDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAudLpbkDisable.Click
        Try
            ' The disable code 0E is sent with the same vocoder number 03 that the enable handler
            ' pairs with 0F.
            CommP2K("AUD_LPB", AnsP2K, "0E03", "", True)
            cmdAudLpbkVocoder13K.BackColor = ButtonColorOrig
            cmdAudLpbkDisable.BackColor = ButtonColorGreen
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdCarrierOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCarrierOn.Click
        Try
            CommP2K("CARRIER", AnsP2K, "01", "", True)
            cmdCarrierOn.BackColor = ButtonColorGreen
            cmdCarrierOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so the second frequency box and its label follow
    ''' opt2Freqs whichever one changed.
    ''' </summary>
    Private Sub opt1Freq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt1Freq.CheckedChanged, opt2Freqs.CheckedChanged
        'Only the frequencies that will be generated are shown
        txtSecondFreq.Visible = opt2Freqs.Checked
        lblFrequency2.Visible = opt2Freqs.Checked
    End Sub

    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
        txtFirstFreq.Text = ""
        txtSecondFreq.Text = ""
    End Sub

    ''' <summary>
    ''' Same message as the sibling pages: the command byte (Mod4 plus the tone count), then a
    ''' frequency word and a level for each of three tones; this page sends full level (7FFF).
    ''' </summary>
    Private Sub cmdGenerateTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGenerateTone.Click
        Dim Tones As Integer
        Dim UpdateValue As String
        Dim Box As System.Windows.Forms.TextBox
        Try
            ' The tone count is 2 only when opt2Freqs is checked. The command byte is 128 plus
            ' that count, so one tone gives 81 and two give 82.
            Tones = IIf(opt2Freqs.Checked, 2, 1)
            UpdateValue = Dec2Hex(128 + Tones, 1)
            For Each Box In New System.Windows.Forms.TextBox() {txtFirstFreq, txtSecondFreq}
                ' With one tone the loop ends before the second box, so its text is neither
                ' checked nor sent.
                If Tones = 1 And Box Is txtSecondFreq Then Exit For
                ' Each frequency entry must be one to four characters long. Val then reads its
                ' leading number, so a non-numeric entry counts as 0.
                If Len(Box.Text) > 4 Or Len(Box.Text) < 1 Then
                    IntResponse = MsgBox("Not a valid Frequency", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' The word is 32768 times the cosine of 6.283 times f/8000, with 6.283 standing
                ' for two pi. For 1000, f/8000 is 0.125 and the cosine is about 0.7071, which
                ' gives about 23170 before Dec2Hex. The level 7FFF follows each word.
                UpdateValue &= Dec2Hex(CSng(32768 * System.Math.Cos(6.283 * (CShort(Val(Box.Text)) / 8000))), 2) & "7FFF"
            Next
            ' Adds eight zero characters for each unused tone slot: sixteen with one tone and
            ' eight with two.
            UpdateValue &= New String("0", 8 * (3 - Tones))
            CommP2K("AUD_TN_GEN", AnsP2K, UpdateValue, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdStopGeneratingTone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStopGeneratingTone.Click
        Try
            ' The stop request is the short two-byte payload 0000 instead of the full tone
            ' message.
            CommP2K("AUD_TN_GEN", AnsP2K, "0000", "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetDipSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetDipSwitch.Click
        Try
            Call CommQC("GetDipSwitch", AnsQC, "0000", HexOut, True)
            ' AnsQC is tested as a truth value. On success the reply is byte-swapped before
            ' Hex2Dec, and on failure the box is cleared instead of keeping an old reading.
            If AnsQC Then
                txtGetDipSwitch.Text = CStr(Hex2Dec(Conversions.ByteSwap(HexOut)))
            Else
                txtGetDipSwitch.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetDipSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDipSwitch.Click
        Try
            ' The decimal entry goes out as two little-endian bytes.
            Call CommQC("SetDipSwitch", AnsQC, Conversions.ByteSwap(Dec2Hex(Val(txtSetDipSwitch.Text), 2)), HexOut, True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdReadTxAccum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReadTxAccum.Click
        Try
            ' Reads back the location that Clear Tx Accum pokes.
            Call CommQC("Peek", AnsQC, "E40100030100", HexOut, True)
            If AnsQC Then
                ' Only the seventh reply byte (characters 13 and 14) is shown, converted to
                ' decimal.
                txtReadTxAccum.Text = CStr(Hex2Dec(Mid(HexOut, 13, 2)))
            Else
                txtReadTxAccum.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetFlipState_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetFlipState.Click
        Try
            ' The request byte 80 reads the state. 00 means closed and 01 means open, and any
            ' other reply, including an empty one, shows UNKNOWN.
            Call CommP2K("FLIP", AnsP2K, "80", HexOut, True)
            Select Case HexOut
                Case "00" : lblFlipState.Text = "Flip State: CLOSED"
                Case "01" : lblFlipState.Text = "Flip State: OPEN"
                Case Else : lblFlipState.Text = "Flip State: UNKNOWN"
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetFlipOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetFlipOpen.Click
        Try
            ' 40 sets the flip to open and 00 sets it closed. The pressed button goes green only
            ' when the status equals TCSuccess_NoDataP2K.
            Call CommP2K("FLIP", AnsP2K, "40", "", True)
            cmdSetFlipOpen.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
            cmdSetFlipClosed.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetFlipClosed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetFlipClosed.Click
        Try
            Call CommP2K("FLIP", AnsP2K, "00", "", True)
            cmdSetFlipClosed.BackColor = IIf(AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K, ButtonColorGreen, ButtonColorRed)
            cmdSetFlipOpen.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optELEMHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optELEMHex.CheckedChanged, optELEMDec.CheckedChanged
        'Converts the entries between decimal and hex when the format changes
        Dim Box As System.Windows.Forms.TextBox
        Try
            ' Switching options raises CheckedChanged on both radio buttons, and this check limits
            ' the conversion to the one that became checked so the values are converted only once.
            If Not CType(eventSender, System.Windows.Forms.RadioButton).Checked Then Exit Sub
            For Each Box In New System.Windows.Forms.TextBox() {txtElemElementID, txtElemRecordNumber, txtElemRecordOffset, txtElemLength}
                If optELEMHex.Checked Then
                    ' Decimal to two-byte hex when Hex becomes checked, hex back to decimal
                    ' otherwise. Val of an empty box is 0.
                    Box.Text = Dec2Hex(Val(Box.Text), 2)
                Else
                    Box.Text = CStr(Hex2Dec(Box.Text))
                End If
            Next
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Element ID, record number, offset and length, each 2 bytes hex (converted from decimal
    ''' when Dec Entries is chosen).
    ''' </summary>
    Private Function ElemHeader() As String
        ' Builds the 16-character header: four fields of four hex characters each, in the order
        ' element ID, record number, record offset, length.
        Dim Result As String = ""
        Dim Box As System.Windows.Forms.TextBox
        For Each Box In New System.Windows.Forms.TextBox() {txtElemElementID, txtElemRecordNumber, txtElemRecordOffset, txtElemLength}
            If optELEMDec.Checked Then
                Result &= Dec2Hex(Val(Box.Text), 2)
            Else
                ' Hex entries are left-padded, so "1F" becomes "001F". Entries longer than four
                ' characters pass through unchanged because Math.Max stops the pad count at zero.
                Result &= New String("0", Math.Max(0, 4 - Len(Box.Text))) & Box.Text
            End If
        Next
        Return Result
    End Function

    Private Sub cmdRdelemExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRdelemExecute.Click
        Try
            Call CommP2K("RDELEM", AnsP2K, ElemHeader(), HexOut, True)
            ' The command status is shown in hex whatever the outcome, before the reply data is
            ' processed.
            txtELEMStatus.Text = Hex(AnsP2K)
            ' The first reply byte is dropped, as for the ESN and FLEX reads of the header.
            If Len(HexOut) > 2 Then HexOut = Mid(HexOut, 3)
            txtElemData.Text = HexOut
            ' The length is the number of hex characters divided by two. For example, 20
            ' characters show 10, and an odd count would show a fraction.
            txtDataLength.Text = CStr(Len(HexOut) / 2)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdStelemExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStelemExecute.Click
        Try
            ' The data text is appended to the header exactly as typed, and only the status is
            ' shown afterwards.
            Call CommP2K("STELEM", AnsP2K, ElemHeader() & txtElemData.Text, HexOut, True)
            txtELEMStatus.Text = Hex(AnsP2K)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The audio path word is 16 bits: mute bits (Tx, Rx, right, left, input path) followed by the
    ''' 4-bit output path (and input path on Win Mobile) codes of the drop-downs.
    ''' </summary>
    Private Sub cmdSetAudPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetAudPath.Click
        Try
            If comboAudPathOutput.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Output Path", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The sixteen bits are Tx, Rx, right and left mute, input path mute, seven zeros and
            ' the four-digit output code. For example, Tx and left mute with output 0011 give
            ' 1001000000000011, which is 9003.
            Dim Bits As String = IIf(chkTxMute.Checked, "1", "0") & IIf(chkRxMute.Checked, "1", "0") & IIf(chkRightChanMute.Checked, "1", "0") & IIf(chkLeftChanMute.Checked, "1", "0") & IIf(chkMuteInputPath.Checked, "1", "0") & "0000000" & Mid(comboAudPathOutput.Text, 1, 4)
            ' The word is kept in AudPathNonWinPath and also shown in txtAudPath, so the box holds
            ' exactly what was sent.
            AudPathNonWinPath = Dec2Hex(Bin2Dec(Bits), 2)
            txtAudPath.Text = AudPathNonWinPath
            CommP2K("AUD_PATH", AnsP2K, AudPathNonWinPath, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetAudPathWinMobile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetAudPathWinMobile.Click
        Try
            If comboAudPathOutputWinMobile.SelectedIndex = -1 Or comboAudPathInputWinMobile.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Audio Path", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The WinMobile word has four mute bits, four zeros, the four input digits and the
            ' four output digits. For example, Rx mute only with input 0010 and output 0001 gives
            ' 0100000000100001, which is 4021.
            AudOutputPathWinPath = Mid(comboAudPathOutputWinMobile.Text, 1, 4)
            AudInputPathWinPath = Mid(comboAudPathInputWinMobile.Text, 1, 4)
            Dim Bits As String = IIf(chkTxMuteWinMobile.Checked, "1", "0") & IIf(chkRxMuteWinMobile.Checked, "1", "0") & IIf(chkRightChanMuteWinMobile.Checked, "1", "0") & IIf(chkLeftChanMuteWinMobile.Checked, "1", "0") & "0000" & AudInputPathWinPath & AudOutputPathWinPath
            txtAudPathWinMobile.Text = Dec2Hex(Bin2Dec(Bits), 2)
            ' The value sent is read back from the text box that was filled on the line above.
            CommP2K("AUD_PATH", AnsP2K, txtAudPathWinMobile.Text, "", True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxContWaveOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxContWaveOn.Click
        Try
            ' Normal: 01; Bluetooth: 02 then the Bluetooth channel.
            If optBT.Checked Then
                If comboBTChannel.SelectedIndex = -1 Then
                    IntResponse = MsgBox("Not a Valid Selection for Bluetooth Channel", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' Val reads the leading number of the channel item, so an item starting with 39
                ' sends the byte 27.
                CommP2K("TX_CONT_WAVE", AnsP2K, "02" & Dec2Hex(Val(comboBTChannel.Text), 1), "", True)
            Else
                CommP2K("TX_CONT_WAVE", AnsP2K, "01", "", True)
            End If
            cmdTxContWaveOn.BackColor = ButtonColorGreen
            cmdTxContWaveOff.BackColor = ButtonColorOrig
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxContWaveOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxContWaveOff.Click
        Try
            ' 00 stops the continuous wave for both modes, and the highlight moves to the Off
            ' button.
            CommP2K("TX_CONT_WAVE", AnsP2K, "00", "", True)
            cmdTxContWaveOn.BackColor = ButtonColorOrig
            cmdTxContWaveOff.BackColor = ButtonColorGreen
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
