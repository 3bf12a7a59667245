' Drives an FTM test panel for CDMA 1X: each handler builds a hex argument string from the form's
' inputs, passes a command name and that string to CommQC, and then either decodes the hex reply
' into text boxes or colours the clicked button green or red. CommQC reports through shared module
' variables, AnsQC for success and HexOut for the reply, so handlers that show results read them
' right after their own call, and the next call overwrites them. Receive-path commands append
' DiversityString, which the two receiver radio buttons set and the Load handler resets to the
' primary path. Option Strict Off lets the shared group click handler near the end set BackColor
' on its untyped sender.
Option Strict Off
Option Explicit On

Imports RadioComm.RadioCommV1
Imports RadioComm.DB
Imports RadioComm.AutoTest
Imports RadioComm.ExternalMeasurementEquipment
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums

Partial Friend Class FormCDMA1X_FTM1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' WithEvents on these control fields is what lets the Handles clauses below bind the click and
	''' change handlers to them.
	''' </summary>
	Public WithEvents lblGetADC As System.Windows.Forms.Label
	Public WithEvents frmADC As System.Windows.Forms.GroupBox
	Public WithEvents frmTXWaveform As System.Windows.Forms.GroupBox
	Public WithEvents txtDVGARFLevel As System.Windows.Forms.TextBox
	Public WithEvents txtLNARFLevel As System.Windows.Forms.TextBox
	Public WithEvents frmGetCTON As System.Windows.Forms.GroupBox
	Public WithEvents txtGetCTON As System.Windows.Forms.TextBox
	Public WithEvents cmdGetCTON As System.Windows.Forms.Button
	Public WithEvents txtRxAGC2sCompliment As System.Windows.Forms.TextBox
	Public WithEvents lblRxAgc2sCompliment As System.Windows.Forms.Label
	Public WithEvents lblCN As System.Windows.Forms.Label
	Public WithEvents cmdTxAGCClose As System.Windows.Forms.Button
	Public WithEvents frmWriteTxGainAccum As System.Windows.Forms.GroupBox
	Public WithEvents lblTxGainAccum As System.Windows.Forms.Label
	Public WithEvents cmdWriteTxGainAccum As System.Windows.Forms.Button
	Public WithEvents txtWriteTxGainAccum As System.Windows.Forms.TextBox
    Public WithEvents frmTestMode As System.Windows.Forms.GroupBox
    Public WithEvents cmdPhoneTestMode As System.Windows.Forms.Button
    Public WithEvents cmdPhasingTestMode As System.Windows.Forms.Button
	Public WithEvents frmTXSweepCal As System.Windows.Forms.GroupBox
	Public WithEvents cmdTxSweepCalOff As System.Windows.Forms.Button
	Public WithEvents cmdTxSweepCalOn As System.Windows.Forms.Button
	Public WithEvents txtPDMStep As System.Windows.Forms.TextBox
	Public WithEvents lblPDMStep As System.Windows.Forms.Label
	Public WithEvents txtPDMEnd As System.Windows.Forms.TextBox
	Public WithEvents lblPDMEnd As System.Windows.Forms.Label
	Public WithEvents txtNumberHDET As System.Windows.Forms.TextBox
	Public WithEvents lblNumberHDET As System.Windows.Forms.Label
	Public WithEvents txtStepInterval As System.Windows.Forms.TextBox
	Public WithEvents lblStepInterval As System.Windows.Forms.Label
	Public WithEvents cmdTxSweepCalUserInput As System.Windows.Forms.Button
Public WithEvents cmdTxSweepCalQCDefaults As System.Windows.Forms.Button
    Public WithEvents frmGetHDETSweepTorlalio As System.Windows.Forms.GroupBox
    Public WithEvents lblNumberReadings As System.Windows.Forms.Label
    Public WithEvents txtNumberReadings As System.Windows.Forms.TextBox
    Public WithEvents lblHDETSweepParsedData As System.Windows.Forms.Label
    Public WithEvents txtHDETSweepParsedData As System.Windows.Forms.TextBox
    Public WithEvents lblHDETSweepRawData As System.Windows.Forms.Label
    Public WithEvents txtHDETSweepRawData As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This button has no handler of its own; cmdGetAllHDETFromSweep_Click lists
    ''' cmdGetAllHDETFromSweepTorlalio in its Handles clause, so both buttons run the same code.
    ''' </summary>
    Public WithEvents cmdGetAllHDETFromSweepTorlalio As System.Windows.Forms.Button
    Public WithEvents frmGetHDETSweep As System.Windows.Forms.GroupBox
    Public WithEvents lblHDETValue As System.Windows.Forms.Label
    Public WithEvents txtHDETValue As System.Windows.Forms.TextBox
    Public WithEvents lblHDETIndex As System.Windows.Forms.Label
    Public WithEvents txtHDETIndex As System.Windows.Forms.TextBox
    Public WithEvents cmdGetHDETFromSweep As System.Windows.Forms.Button
    Public WithEvents frmHDETTracking As System.Windows.Forms.GroupBox
    Public WithEvents cmdDisableHDETTracking As System.Windows.Forms.Button
    Public WithEvents txtHDETTracking As System.Windows.Forms.TextBox
    Public WithEvents cmdSetHDETTracking As System.Windows.Forms.Button
    Public WithEvents frmMisc As System.Windows.Forms.GroupBox
    Public WithEvents cmdPWROFF As System.Windows.Forms.Button
''' <summary>
''' The three secondary chain buttons send 00, 01 or 02 from their handlers below.
''' </summary>
Public WithEvents GroupBoxFTM_SET_SECONDARY_CHAIN As System.Windows.Forms.GroupBox
Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDisabled As System.Windows.Forms.Button
Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDiversity As System.Windows.Forms.Button
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINOffset As System.Windows.Forms.Button

    ''' <summary>
    ''' Reads the receive AGC word and shows it three ways. The reply's first two bytes come low
    ''' byte first, so hex digits 3-4 are put ahead of 1-2; a HexOut starting BC02 gives 02BC, which
    ''' is 700.
    ''' </summary>
    Private Sub cmdGetCAGCRX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetCAGCRX.Click
        Try
            Call CommQC("FTM_GET_RX_AGC" & DiversityString, AnsQC, "0000", HexOut, True)
            If AnsQC = True Then
                txtCAGCRX.Text = Hex2Dec(Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2), False)

                ' Values above 511 are taken as negative 10-bit numbers: 700 - 1024 gives -324,
                ' while 300 stays 300.
                If Val(txtCAGCRX.Text) > 511 Then
                    txtRxAGC2sCompliment.Text = Val(txtCAGCRX.Text) - 1024
                Else
                    txtRxAGC2sCompliment.Text = txtCAGCRX.Text
                End If

                ' The normalized value shifts the raw word by 512, half of 1024: 300 becomes 812
                ' and 700 becomes 188, so the lower and upper halves trade places.
                If Val(txtCAGCRX.Text) >= 0 And Val(txtCAGCRX.Text) <= 511 Then
                    txtRxAGCNrmlzd.Text = Val(txtCAGCRX.Text) + 512
                Else
                    txtRxAGCNrmlzd.Text = Val(txtCAGCRX.Text) - 512
                End If
            Else
                ' On a failed exchange all three boxes are cleared, so no stale reading stays on
                ' screen.
                txtCAGCRX.Text = ""
                txtRxAGC2sCompliment.Text = ""
                txtRxAGCNrmlzd.Text = ""
            End If
        Catch ex As Exception
            ' Each handler passes exceptions to ErrorHandler with empty extra arguments. An entry
            ' that a conversion such as CInt cannot parse therefore ends the click before the
            ' command is sent.
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetSynthLockState_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetSynthLockState.Click
        Try
            ' The synth lock reply is a single byte, taken from the first two hex digits.
            Call CommQC("FTM_GET_SYNTH_LOCK", AnsQC, "00", HexOut, True)
            If AnsQC = True Then
                txtGetSynthLockState.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
            Else
                txtGetSynthLockState.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetLNARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetLNARange.Click
        Try
            ' SelectedIndex is -1 when nothing is chosen; the user is told, and no command goes
            ' out.
            If comboLNARange.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for LNA Range", MsgBoxStyle.Critical, "Error")
            Else
                ' The chosen index becomes the first byte, followed by a zero byte, so index 2
                ' sends 0200. The DiversityString suffix picks the primary or secondary receive
                ' path.
                Select Case comboLNARange.SelectedIndex
                    Case 0 : HexIn = "0000"
                    Case 1 : HexIn = "0100"
                    Case 2 : HexIn = "0200"
                    Case 3 : HexIn = "0300"
                    Case 4 : HexIn = "0400"
                End Select
                Call CommQC("FTM_SET_LNA_RANGE" & DiversityString, AnsQC, HexIn, "", True)
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetPARange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetPARange.Click
        Try
            If comboPARange.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PA Range", MsgBoxStyle.Critical, "Error")
            Else
                ' Uses the same index-to-byte scheme as the LNA range, with four choices and no
                ' DiversityString suffix.
                Select Case comboPARange.SelectedIndex
                    Case 0 : HexIn = "0000"
                    Case 1 : HexIn = "0100"
                    Case 2 : HexIn = "0200"
                    Case 3 : HexIn = "0300"
                End Select
                Call CommQC("FTM_SET_PA_RANGE", AnsQC, HexIn, "", True)
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTRKLo.Click
        Try
            ' The track bar is moved to the spinner's value first, so both controls agree before
            ' the command is sent.
            TrackBarTRKLo.Value = UpDownSetTRKLo.Value
            ' The first word, 0400, selects the PDM this button drives; cmdGetTRKLo_Click reads it
            ' back with the same word. The value follows as a two-byte field passed through
            ' ByteSwap, the same reordering the getters do by hand with Mid.
            HexIn = "0400" & ByteSwap(Dec2Hex(UpDownSetTRKLo.Value, 2))
            Call CommQC("FTM_SET_PDM", AnsQC, HexIn, "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetTxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetTxAGC.Click
        Try
            TrackBarTxAGC.Value = UpDownSetTxAGC.Value
            ' This is the same FTM_SET_PDM command as the TRK Lo setter, but the first word 0200
            ' selects a different PDM. cmdWriteTxGainAccum_Click writes through this same word.
            HexIn = "0200" & ByteSwap(Dec2Hex(UpDownSetTxAGC.Value, 2))
            Call CommQC("FTM_SET_PDM", AnsQC, HexIn, "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetCDMAIM2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetCDMAIM2.Click
        Try
            Call CommQC("FTM_GET_IM2" & DiversityString, AnsQC, "000000", HexOut, True)
            If AnsQC = True Then
                txtTestGetCDMAIM2I.Text = Hex2Dec(Mid(HexOut, 3, 2), False)
                txtTestGetCDMAIM2Q.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
                txtTestGetCDMAIM2G.Text = Hex2Dec(Mid(HexOut, 5, 2), False)
                txtTestGetCDMAIM2S.Text = ""
            Else
                txtTestGetCDMAIM2I.Text = ""
                txtTestGetCDMAIM2Q.Text = ""
                txtTestGetCDMAIM2G.Text = ""
                txtTestGetCDMAIM2S.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetDVGAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetDVGAOffset.Click
        Dim IN1 As Integer
        Try
            ' The RF level typed in is turned into the number the command takes by (level + 106) *
            ' 12 - 512. For -90 that is 16 * 12 - 512 = -320, and for -63.5 it is 42.5 * 12 - 512
            ' = -2. Fix cuts toward zero before CInt, so no rounding takes place.
            IN1 = CInt(Fix((Val(txtDVGARFLevel.Text) + 106) * 12 - 512))
            HexIn = ByteSwap(Dec2Hex(IN1, 2))
            Call CommQC("FTM_GET_DVGA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                ' The whole reply is byte-swapped and read as one unsigned number.
                txtTestGetDVGAOffset.Text = Hex2Dec(ByteSwap(HexOut), False)
            Else
                txtTestGetDVGAOffset.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetLNAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetLNAOffset.Click
        Dim IN1 As Double
        Try
            ' The request is the LNA offset index word followed by the receive-level word, each
            ' two bytes and byte-swapped. CInt throws on a non-numeric index, and ErrorHandler
            ' catches it before anything is sent.
            HexIn = ByteSwap(Dec2Hex(CInt(txtTestGetLNAOffsetIndex.Text), 2))
            ' This uses the same level formula as the DVGA reading. IN1 is a Double here, but Fix
            ' has already removed the fraction.
            IN1 = Fix((Val(txtLNARFLevel.Text) + 106) * 12 - 512)
            HexIn = HexIn & ByteSwap(Dec2Hex(IN1, 2))
            Call CommQC("FTM_GET_LNA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                ' The offset comes back as the second word of the reply, hex digits 5-8, low byte
                ' first.
                txtTestGetLNAOffsetValue.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtTestGetLNAOffsetValue.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestSetDVGAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestSetDVGAOffset.Click
        Try
            ' Val reads the leading numeric part of the text and gives 0 when there is none, so a
            ' blank box sends an offset of 0.
            HexIn = ByteSwap(Dec2Hex(Val(txtTestSetDVGAOffset.Text), 2))
            Call CommQC("FTM_SET_DVGA_OFFSET" & DiversityString, AnsQC, HexIn, HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestSetLNAOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestSetLNAOffset.Click
        Try
            ' Sends the index word, then the value word, each byte-swapped. CInt rejects text that
            ' is not a number, unlike the Val used by the DVGA setter.
            Call CommQC("FTM_SET_LNA_OFFSET" & DiversityString, AnsQC, ByteSwap(Dec2Hex(CInt(txtTestSetLNAOffsetIndex.Text), 2)) & ByteSwap(Dec2Hex(CInt(txtTestSetLNAOffsetValue.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTXOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOff.Click
        Try
            ' On success the On and Off buttons show which state was set. On failure both go back
            ' to the original colour, so neither claims a state.
            Call CommQC("FTM_SET_TX_OFF", AnsQC, "", "", True)
            If AnsQC = True Then
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorGreen
            Else
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTXOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTXOn.Click
        Try
            Call CommQC("FTM_SET_TX_ON", AnsQC, "", "", True)
            If AnsQC = True Then
                cmdTXOn.BackColor = ButtonColorGreen
                cmdTXOff.BackColor = ButtonColorOrig
            Else
                cmdTXOn.BackColor = ButtonColorOrig
                cmdTXOff.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdWaveformCDMA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWaveformCDMA.Click
        Try
            ' This button and the CW button send the same command and differ only in the argument
            ' byte, 00 here and 01 there. Their colours work like the TX On/Off pair.
            Call CommQC("FTM_SETUP_UPLINK_WAVEFORM_CW", AnsQC, "00", "", True)
            If AnsQC = True Then
                cmdWaveformCDMA.BackColor = ButtonColorGreen
                cmdWaveformCW.BackColor = ButtonColorOrig
            Else
                cmdWaveformCDMA.BackColor = ButtonColorOrig
                cmdWaveformCW.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdWaveformCW_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWaveformCW.Click
        Try
            Call CommQC("FTM_SETUP_UPLINK_WAVEFORM_CW", AnsQC, "01", "", True)
            If AnsQC = True Then
                cmdWaveformCDMA.BackColor = ButtonColorOrig
                cmdWaveformCW.BackColor = ButtonColorGreen
            Else
                cmdWaveformCDMA.BackColor = ButtonColorOrig
                cmdWaveformCW.BackColor = ButtonColorOrig
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub UpDownSetTxAGC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTxAGC.ValueChanged
        Try
            ' While the module's form pointer is Nothing, spinner changes send nothing, so values
            ' set before the pointer is assigned do not reach the phone.
            If FormCDMA1X_FTM1Ptr Is Nothing Then Exit Sub
            ' TrackBarChange is True only while a track bar scroll is copying its value into this
            ' spinner; in that case no command is sent from here.
            If TrackBarChange = False Then
                ' Otherwise the spinner change acts as a click on the set button, which also moves
                ' the track bar to match.
                cmdSetTxAGC_Click(cmdSetTxAGC, New System.EventArgs())
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub UpDownSetTRKLo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDownSetTRKLo.ValueChanged
        Try
            If FormCDMA1X_FTM1Ptr Is Nothing Then Exit Sub
            If TrackBarChange = False Then
                cmdSetTRKLo_Click(cmdSetTRKLo, New System.EventArgs())
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub TrackBarTxAGC_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTxAGC.Scroll
        Try
            ' The flag is raised around the copy so the spinner's ValueChanged handler sends
            ' nothing. A scroll therefore only moves the spinner, and the value is sent when the
            ' set button is clicked or the spinner itself is changed.
            TrackBarChange = True
            UpDownSetTxAGC.Value = TrackBarTxAGC.Value
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub TrackBarTRKLo_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTRKLo.Scroll
        Try
            TrackBarChange = True
            UpDownSetTRKLo.Value = TrackBarTRKLo.Value
            TrackBarChange = False
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetCTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetCTON.Click
        Try
            ' The reply is four bytes, low byte first. Reversing them and dividing by 10 gives the
            ' shown value: E8030000 becomes 000003E8, which is 1000, shown as 100.
            Call CommQC("FTM_GET_CTON" & DiversityString, AnsQC, "00000000", HexOut, True)
            If AnsQC = True Then
                txtGetCTON.Text = Hex2Dec((Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2)), False) / 10
            Else
                txtGetCTON.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxSweepCalUserInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSweepCalUserInput.Click
        Try
            ' The user sweep configuration is the step interval word followed by the HDET count
            ' word, both byte-swapped and read from their text boxes with Val.
            Call CommQC("FTM_CONFIG_TX_CAL_SWEEP", AnsQC, ByteSwap(Dec2Hex(Val(txtStepInterval.Text), 2)) & ByteSwap(Dec2Hex(Val(txtNumberHDET.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxSweepCalOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSweepCalOn.Click
        Try
            ' 01 starts the sweep, and cmdTxSweepCalOff_Click sends 00 to stop it.
            Call CommQC("FTM_TX_CAL_SWEEP", AnsQC, "01", HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdSetHDETTracking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetHDETTracking.Click
        Try
            ' Enabling sends the word 0100 followed by the byte-swapped value from the text box.
            ' Disabling, below, sends four zero bytes instead. CDbl throws on text that is not a
            ' number.
            Call CommQC("FTM_SET_HDET_TRACKING", AnsQC, "0100" & ByteSwap(Dec2Hex(CDbl(txtHDETTracking.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdDisableHDETTracking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisableHDETTracking.Click
        Try
            Call CommQC("FTM_SET_HDET_TRACKING", AnsQC, "00000000", HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetHDETFromSweep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetHDETFromSweep.Click
        Try
            ' The request is the byte-swapped sweep index word followed by a zero word. The HDET
            ' value is read from the second word of the reply, hex digits 5-8, after ByteSwap.
            Call CommQC("FTM_GET_HDET_FROM_TX_CAL_SWEEP", AnsQC, ByteSwap(Dec2Hex(CDbl(txtHDETIndex.Text), 2)) & "0000", HexOut, True)
            txtHDETValue.Text = Hex2Dec(ByteSwap(Mid(HexOut, 5, 4)), False)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetAllHDETFromSweep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetAllHDETFromSweep.Click, cmdGetAllHDETFromSweepTorlalio.Click
        Try

            ' The request carries 64 zero hex digits, 32 bytes. The raw reply is copied to its box
            ' before parsing, because the loop below consumes HexOut.
            Comm_QC.CommQC("FTM_GET_ALL_HDET_FROM_TX_CAL_SWEEP", ModuleGlobalVariables.AnsQC, "0000000000000000000000000000000000000000000000000000000000000000", ModuleGlobalVariables.HexOut, True)

            txtHDETSweepRawData.Text = ModuleGlobalVariables.HexOut
            txtHDETSweepParsedData.Text = ""

            ' Each pass takes the first two hex digits, divides that byte by 256 and rounds to two
            ' places (80 gives 0.5, C0 gives 0.75), then drops those digits. The loop ends when
            ' HexOut is empty, leaving the shared HexOut empty and a trailing comma and space in
            ' the text.
            While ModuleGlobalVariables.HexOut <> ""
                txtHDETSweepParsedData.Text = txtHDETSweepParsedData.Text & CStr(System.Math.Round(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 1, 2), False) / 256, 2)) & ", "
                ModuleGlobalVariables.HexOut = Mid(ModuleGlobalVariables.HexOut, 3)
            End While

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonFTM_SET_SECONDARY_CHAINDisabled_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINDisabled.Click
        Try

            ' Both buttons are reset before sending, so only the button of the last command shows
            ' its outcome: green when AnsQC is True, red when it is False.
            ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorOrig

            Comm_QC.CommQC("FTM_SET_SECONDARY_CHAIN", ModuleGlobalVariables.AnsQC, "00", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonFTM_SET_SECONDARY_CHAINDiversity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINDiversity.Click
        Try

            ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorOrig

            ' 01 selects diversity; otherwise this works like the Disabled handler.
            Comm_QC.CommQC("FTM_SET_SECONDARY_CHAIN", ModuleGlobalVariables.AnsQC, "01", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub cmdTestGetCDMAIM2WSupp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetCDMAIM2WSupp.Click
        Try

            ' The suppression variant reads five bytes: the same I, Q and G bytes as the plain IM2
            ' reading, plus an S word at hex digits 7-10, read low byte first.
            Comm_QC.CommQC("FTM_GET_IM2_WITH_SUPPRESSION" & ModuleGlobalVariables.DiversityString, ModuleGlobalVariables.AnsQC, "0000000000", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                txtTestGetCDMAIM2I.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 3, 2), False))
                txtTestGetCDMAIM2Q.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 1, 2), False))
                txtTestGetCDMAIM2G.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 5, 2), False))
                txtTestGetCDMAIM2S.Text = CStr(Conversions.Hex2Dec(Mid(ModuleGlobalVariables.HexOut, 9, 2) & Mid(ModuleGlobalVariables.HexOut, 7, 2), False))
            Else
                txtTestGetCDMAIM2I.Text = ""
                txtTestGetCDMAIM2Q.Text = ""
                txtTestGetCDMAIM2G.Text = ""
                txtTestGetCDMAIM2S.Text = ""
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.Click
        Try

            ' This follows the same reset-send-colour pattern as the secondary chain buttons, for
            ' the test call mode command with 00.
            ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.BackColor = ModuleGlobalVariables.ButtonColorOrig

            Comm_QC.CommQC("FTM_SECONDARY_CHAIN_TEST_CALL_MODE", ModuleGlobalVariables.AnsQC, "00", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.Click
        Try

            ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled.BackColor = ModuleGlobalVariables.ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.BackColor = ModuleGlobalVariables.ButtonColorOrig

            ' 01 enables the call mode; only this button changes colour after the send.
            Comm_QC.CommQC("FTM_SECONDARY_CHAIN_TEST_CALL_MODE", ModuleGlobalVariables.AnsQC, "01", ModuleGlobalVariables.HexOut, True)

            If (ModuleGlobalVariables.AnsQC) Then
                ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.BackColor = ModuleGlobalVariables.ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled.BackColor = ModuleGlobalVariables.ButtonColorRed
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonTxSweepCalSetStepSize_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTxSweepCalSetStepSize.Click
        Try

            ' The step size goes out through Dec2Hex with width 1 and no ByteSwap, unlike the
            ' two-byte fields elsewhere.
            Comm_QC.CommQC("FTM_SET_TX_SWEEP_SIZE", ModuleGlobalVariables.AnsQC, Conversions.Dec2Hex(Val(txtPDMStep.Text), 1), ModuleGlobalVariables.HexOut, True)

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub RadioButtonPrimaryReceiver_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonPrimaryReceiver.CheckedChanged
        Try

            ' Changes that arrive while the form pointer is Nothing are ignored; the Load handler
            ' sets DiversityString itself for that case.
            If (ModuleGlobalVariables.FormCDMA1X_FTM1Ptr Is Nothing) Then
                Exit Sub
            End If

            ' Only the radio button being checked acts, since CheckedChanged also fires on the one
            ' being cleared. An empty suffix selects the primary path commands.
            If RadioButtonPrimaryReceiver.Checked Then
                ModuleGlobalVariables.DiversityString = ""
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub RadioButtonSecondaryReceiver_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButtonSecondaryReceiver.CheckedChanged
        Try

            If (ModuleGlobalVariables.FormCDMA1X_FTM1Ptr Is Nothing) Then
                Exit Sub
            End If

            If RadioButtonSecondaryReceiver.Checked Then
                ' _SECPATH is appended to each receive command name built with DiversityString, so
                ' those commands go to the secondary path.
                ModuleGlobalVariables.DiversityString = "_SECPATH"
            End If

        Catch excep As System.Exception
            ErrorHandler(excep, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub FormCDMA1X_FTM1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Checking the primary radio button raises its CheckedChanged handler, which exits
            ' early while the form pointer is Nothing. The suffix is therefore also cleared
            ' directly here.
            RadioButtonPrimaryReceiver.Checked = True
            DiversityString = ""
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetADC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetADC.Click
        Try
            If comboGetADCVal.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for ADC Channel", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If
            ' The channel is the first two characters of the combo text; an entry starting with FF
            ' asks for the channel by hand.
            Dim ADCChannelSelected As String = Mid(comboGetADCVal.Text, 1, 2)
            If ADCChannelSelected = "FF" Then
' The prompt repeats until the user enters exactly two characters or gives an empty answer, which
' cancels. Only the length is checked. GetADCParam keeps the last accepted entry as the next
' default.
CheckADCChannel: InputAnswer = InputBox("Enter the ADC Channel (In Hex, Ex: 01)", "ADC Channel Manual Entry", GetADCParam)
                If InputAnswer = "" Then
                    Exit Sub
                End If
                If Len(InputAnswer) = 2 Then
                    HexIn = InputAnswer
                    GetADCParam = InputAnswer
                Else
                    IntResponse = MsgBox("Incorrect Length", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    GoTo CheckADCChannel
                End If
            Else
                HexIn = ADCChannelSelected
            End If
            ' The channel byte is followed by three zero bytes. The reading comes back in hex
            ' digits 5-8, low byte first, and on failure the box keeps its old text.
            CommQC("FTM_GET_ADC_VAL", AnsQC, (HexIn + "000000"), HexOut, True)
            If AnsQC Then txtADC.Text = (Hex2Dec(Mid(HexOut, 7, 2) + Mid(HexOut, 5, 2), False))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetTRKLo.Click
        Try
            ' 04 selects the same PDM that cmdSetTRKLo_Click writes. The value is the second word
            ' of the reply, digits 5-8, low byte first.
            Call CommQC("FTM_GET_PDM", AnsQC, "04000000", HexOut, True)
            If AnsQC Then
                txtGetTRKLo.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetTRKLo.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTRKLoClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTRKLoClose.Click
        Try
            ' The close commands carry no argument, and no reply is read.
            CommQC("FTM_PDM_CLOSE_TRK_LO", AnsQC, "", "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxAGCClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTxAGCClose.Click
        Try
            CommQC("FTM_PDM_CLOSE_TX_AGC", AnsQC, "", "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTxSweepCalOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSweepCalOff.Click
        Try
            Call CommQC("FTM_TX_CAL_SWEEP", AnsQC, "00", HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the sweep configuration with no parameters, so the phone keeps its own defaults.
    ''' </summary>
    Private Sub cmdTxSweepCalQCDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxSweepCalQCDefaults.Click
        Try
            Call CommQC("FTM_CONFIG_TX_CAL_SWEEP", AnsQC, "", HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonSetTxSweepCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetTxSweepCal.Click
        Try
            ' The PDM end value is sent as one byte-swapped word read with Val.
            Call CommQC("FTM_SET_TX_SWEEP_CAL", AnsQC, ByteSwap(Dec2Hex(Val(txtPDMEnd.Text), 2)), HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetFMIQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetFMIQ.Click
        Try
            ' Two words come back, A in digits 1-4 and B in 5-8, each low byte first.
            Call CommQC("FTM_GET_FM_IQ", AnsQC, "00000000", HexOut, True)
            If AnsQC = True Then
                txtFMIQA.Text = Hex2Dec(Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2), False)
                txtFMIQB.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtFMIQA.Text = ""
                txtFMIQB.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetDVGAOffsetEnhanced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetDVGAOffsetEnhanced.Click
        Dim IN1 As Integer
        Try
            ' This uses the same level formula as the plain DVGA reading. The request then adds
            ' delta, window size and maximum sample words, four byte-swapped words in all.
            IN1 = CInt(Fix((Val(txtDVGARFLevelEnhanced.Text) + 106) * 12 - 512))
            HexIn = ByteSwap(Dec2Hex(IN1, 2)) & ByteSwap(Dec2Hex(Val(txtDVGADeltaEnhanced.Text), 2)) & ByteSwap(Dec2Hex(Val(txtDVGAWindowSizeEnhanced.Text), 2)) & ByteSwap(Dec2Hex(Val(txtDVGAMaxSamplesEnhanced.Text), 2))
            Call CommQC("FTM_GET_DVGA_OFFSET_ENHANCED" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                ' Only the first reply word is the offset; it is byte-swapped before conversion.
                txtTestGetDVGAOffsetEnhanced.Text = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
            Else
                txtTestGetDVGAOffsetEnhanced.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdTestGetLNAOffsetEnhanced_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestGetLNAOffsetEnhanced.Click
        Dim IN1 As Double
        Try
            HexIn = ByteSwap(Dec2Hex(CInt(txtTestGetLNAOffsetIndexEnhanced.Text), 2))
            ' The enhanced request is five words: index, the level from the same formula, delta,
            ' window size and maximum samples. The offset is read from the second reply word, as
            ' in the plain LNA reading.
            IN1 = Fix((Val(txtLNARFLevelEnhanced.Text) + 106) * 12 - 512)
            HexIn = HexIn & ByteSwap(Dec2Hex(IN1, 2)) & ByteSwap(Dec2Hex(Val(txtTestGetLNAOffsetDeltaEnhanced.Text), 2)) & ByteSwap(Dec2Hex(Val(txtTestGetLNAOffsetWindowSizeEnhanced.Text), 2)) & ByteSwap(Dec2Hex(Val(txtTestGetLNAOffsetMaxSamplesEnhanced.Text), 2))
            Call CommQC("FTM_GET_LNA_OFFSET_ENHANCED" & DiversityString, AnsQC, HexIn, HexOut, True)
            If AnsQC = True Then
                txtTestGetLNAOffsetValueEnhanced.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtTestGetLNAOffsetValueEnhanced.Text = ""
            End If
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdWriteTxGainAccum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWriteTxGainAccum.Click
        Try
            ' Writes the same PDM word, 0200, as the Tx AGC setter, but leaves the spinner and
            ' track bar untouched.
            Call CommQC("FTM_SET_PDM", AnsQC, "0200" & ByteSwap(Dec2Hex(Val(txtWriteTxGainAccum.Text), 2)), "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The FTM mode NV item (453) read by FTM Common 1's NV FTM Mode button: 01 = FTM (phasing)
    ''' mode, 00 = normal phone mode; the phone takes it on its next restart.
    ''' </summary>
    Private Sub cmdPhasingTestMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPhasingTestMode.Click, cmdPhoneTestMode.Click
        Try
            ' The button that raised the event picks the last byte; the bytes before it are the
            ' same for both buttons.
            If eventSender Is cmdPhasingTestMode Then HexIn = "C50101" Else HexIn = "C50100"
            ' The 258 zero digits pad the request to 264 hex digits, 132 bytes.
            HexIn = HexIn & New String("0", 258)
            Call CommQC("NVWrite", AnsQC, HexIn, HexOut, True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdPWROFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPWROFF.Click
        Try
            ' 0600 is the mode argument, and no reply is read.
            Call CommQC("ChangeMode", AnsQC, "0600", "", True)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFTM_SET_SECONDARY_CHAINOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFTM_SET_SECONDARY_CHAINOffset.Click
        Try
            ' All three secondary chain buttons are reset, then 02 is sent and only this button is
            ' coloured.
            ButtonFTM_SET_SECONDARY_CHAINDisabled.BackColor = ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINDiversity.BackColor = ButtonColorOrig
            ButtonFTM_SET_SECONDARY_CHAINOffset.BackColor = ButtonColorOrig
            CommQC("FTM_SET_SECONDARY_CHAIN", AnsQC, "02", HexOut, True)
            If AnsQC Then
                ButtonFTM_SET_SECONDARY_CHAINOffset.BackColor = ButtonColorGreen
            Else
                ButtonFTM_SET_SECONDARY_CHAINOffset.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The two buttons of each of these groups send the group's command with 00 or 01 and turn
    ''' green (or red) like the secondary chain buttons.
    ''' </summary>
    Private Sub ButtonAP_BP_SW_AP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAP_BP_SW_AP.Click, ButtonAP_BP_SW_BP.Click, ButtonSetCalStateInactive.Click, ButtonSetCalStateActive.Click, ButtonSelectRxAntennaPrimary.Click, ButtonSelectRxAntennaSecondary.Click, ButtonSetTxWaveformCDMA.Click, ButtonSetTxWaveformCW.Click
        ' Cmd and Other are filled only by the sender checks below. In each pair the first button
        ' sends 00 and the second 01, and Other is the partner whose colour is reset.
        Dim Cmd As String = ""
        Dim Other As System.Windows.Forms.Button = Nothing
        Try
            If eventSender Is ButtonAP_BP_SW_AP Then Cmd = "AP_BP_SW" : HexIn = "00" : Other = ButtonAP_BP_SW_BP
            If eventSender Is ButtonAP_BP_SW_BP Then Cmd = "AP_BP_SW" : HexIn = "01" : Other = ButtonAP_BP_SW_AP
            If eventSender Is ButtonSetCalStateInactive Then Cmd = "FTM_SET_CALIBRATION_STATE" : HexIn = "00" : Other = ButtonSetCalStateActive
            If eventSender Is ButtonSetCalStateActive Then Cmd = "FTM_SET_CALIBRATION_STATE" : HexIn = "01" : Other = ButtonSetCalStateInactive
            If eventSender Is ButtonSelectRxAntennaPrimary Then Cmd = "FTM_SELECT_RX_ANTENNA" : HexIn = "00" : Other = ButtonSelectRxAntennaSecondary
            If eventSender Is ButtonSelectRxAntennaSecondary Then Cmd = "FTM_SELECT_RX_ANTENNA" : HexIn = "01" : Other = ButtonSelectRxAntennaPrimary
            ' The waveform buttons also send the CW offset chosen (0 or 19.2 kHz).
            If eventSender Is ButtonSetTxWaveformCDMA Then Cmd = "FTM_SET_TX_WAVEFORM" : HexIn = "00" : Other = ButtonSetTxWaveformCW
            If eventSender Is ButtonSetTxWaveformCW Then Cmd = "FTM_SET_TX_WAVEFORM" : HexIn = "01" : Other = ButtonSetTxWaveformCDMA
            ' CW with the 19.2 kHz radio button checked sends 0101; CDMA with it cleared sends
            ' 0000.
            If Cmd = "FTM_SET_TX_WAVEFORM" Then HexIn = HexIn & IIf(RadioButtonSetTxWaveform192khz.Checked, "01", "00")

            ' eventSender is typed Object, so setting BackColor on it is late bound, which Option
            ' Strict Off allows.
            eventSender.BackColor = ButtonColorOrig
            Other.BackColor = ButtonColorOrig
            CommQC(Cmd, AnsQC, HexIn, HexOut, True)
            If AnsQC Then
                eventSender.BackColor = ButtonColorGreen
            Else
                eventSender.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonGetRawHDET_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonGetRawHDET.Click
        Try
            ' Raw HDET comes back as the first reply word, which is byte-swapped before
            ' conversion.
            CommQC("FTM_GET_HDET", AnsQC, "0000", HexOut, True)
            If AnsQC Then
                TextBoxGetRawHDET.Text = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)), False)
            Else
                TextBoxGetRawHDET.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
