' Runs the form's EV-DO command buttons. Each command handler reads text boxes and combo boxes,
' packs the values into a hex payload in HexIn, sends a named command through CommQC, and colors
' the clicked button green or red from AnsQC, FullSendData, FullReturnData and HexOut. HexIn,
' HexOut, AnsQC and IntResponse are shared across handlers rather than local, so each handler
' reads CommQC's results straight after its own call. Rev 0 and Rev A access setups read the same
' text boxes, and the two reverse traffic handlers record which variant was last set up in
' EVDOMode. ShowResult and Hex32 condense the result test and the 32-bit field packing that the
' Rev A handlers write out inline.
Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal

Partial Public Class FormCDMA1X_FTM6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these controls lets the Handles clauses below attach their handlers. The
    ''' access, mask and pattern boxes in this group feed both the Rev 0 and the Rev A access
    ''' channel payloads.
    ''' </summary>
    Friend WithEvents txtPreambleLength As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerStep As System.Windows.Forms.TextBox
    Friend WithEvents txtProbeNumStep As System.Windows.Forms.TextBox
    Friend WithEvents txtProbeInitialAdjust As System.Windows.Forms.TextBox
    Friend WithEvents txtOpenLoopAdjust As System.Windows.Forms.TextBox
    Friend WithEvents txtAccessCycleDuration As System.Windows.Forms.TextBox
    Friend WithEvents txtAcTxPattern As System.Windows.Forms.TextBox
    Friend WithEvents txtAclcMaskQLo As System.Windows.Forms.TextBox
    Friend WithEvents txtAclcMaskQHi As System.Windows.Forms.TextBox
    Friend WithEvents txtAclcMaskILo As System.Windows.Forms.TextBox
    Friend WithEvents txtAclcMaskIHi As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shown and hidden together with txtRawEVDOData by the raw-data checkbox.
    ''' </summary>
    Friend WithEvents lblEVDORawData As System.Windows.Forms.Label
    ''' <summary>
    ''' Label for txtPERLimit; both are visible only while confidence notification is checked.
    ''' </summary>
    Friend WithEvents lblPERLimit As System.Windows.Forms.Label
    Friend WithEvents cmdSetIdleMode As System.Windows.Forms.Button
    Friend WithEvents ComboBoxEnhancedAccess As System.Windows.Forms.ComboBox
    Friend WithEvents cmdModRACRevA As System.Windows.Forms.Button
    Friend WithEvents ComboBoxTermAccessMax As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSectorAccessMax As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPreambleSlots As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxAccessOffset As System.Windows.Forms.TextBox
    Friend WithEvents ButtonConfigRevAMAC As System.Windows.Forms.Button
    Friend WithEvents ComboBoxConfigRevAMultiUserPacket As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxConfigRevAShortPacket As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxModRTCRevARTCTxPattern As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevARPCEnable As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAFrameOffset As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADRCGating As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADRCLength As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADRCGain As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADRCCover As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADRCValue As System.Windows.Forms.TextBox
    Friend WithEvents cmdModRTCRevA As System.Windows.Forms.Button
    Friend WithEvents TextBoxModRTCRevAACKGain As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevARPCStep As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADSCGain As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADSCLength As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevADSCValue As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevALCMMaskQLo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevALCMMaskQHi As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevALCMMaskILo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevALCMMaskIHi As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevARRIGainPostTransition As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevARRIGainPreTransition As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAAuxPilotGain As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAAuxPILMinPayload As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAARQMode As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAT2PPostTransition As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAT2PPreTransition As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAGainTransition As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevAHiCapLoLatency As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModRTCRevARRIPayload As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxModRTCRevAAckMode As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonPollHDRSync As System.Windows.Forms.Button

    ''' <summary>
    ''' Shows or hides the raw EV-DO data box and its label to match the checkbox; nothing is sent
    ''' to the phone.
    ''' </summary>
    Private Sub chkShowRawData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowRawData.CheckedChanged
        Try
            ' While FormCDMA1X_FTM6Ptr is still Nothing the handler returns before touching any
            ' control, so a CheckedChanged raised before that pointer is set changes no
            ' visibility.
            If (FormCDMA1X_FTM6Ptr Is Nothing) Then Exit Sub 'Avoid Windows Error when Form

            If chkShowRawData.Checked = True Then 'Show Raw Data 

                lblEVDORawData.Visible = True
                txtRawEVDOData.Visible = True
            Else
                lblEVDORawData.Visible = False
                txtRawEVDOData.Visible = False
            End If
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Turning notification on always resets the label to the red not-met text and shows the PER
    ''' limit entry. Turning it off hides all three controls but leaves the label's text and color
    ''' as they were.
    ''' </summary>
    Private Sub chkNotifyAtConfidence_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNotifyAtConfidence.CheckedChanged
        Try
            If (FormCDMA1X_FTM6Ptr Is Nothing) Then Exit Sub 'Avoid Windows Error when Form
            If chkNotifyAtConfidence.Checked = True Then
                lblConfidenceNotify.Text = ("95% confidence NOT met.")
                lblConfidenceNotify.BackColor = ButtonColorRed
                lblConfidenceNotify.Visible = True
                lblPERLimit.Visible = True
                txtPERLimit.Visible = True
            Else
                lblConfidenceNotify.Visible = False
                lblPERLimit.Visible = False
                txtPERLimit.Visible = False
            End If
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Polls the phone for HDR sync for up to 30 seconds. It ends early on a "01" reply, which
    ''' colors the button green, or on a failed exchange, which colors it red.
    ''' </summary>
    Private Sub ButtonPollHDRSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPollHDRSync.Click
        Try
            Dim SynctimerStart As Single

            ' DateAndTime.Timer gives seconds since midnight as a Single, so the start value is
            ' kept to measure elapsed time.
            SynctimerStart = DateAndTime.Timer
            ' The color is reset before polling. If 30 seconds pass with neither a "01" reply nor
            ' a failed call, the button keeps the original color, which marks a timeout.
            ButtonPollHDRSync.BackColor = ButtonColorOrig

            ' Adding 86400 before Mod keeps the elapsed time right across midnight. Started at
            ' 86390 and now at 5, (5 - 86390 + 86400) Mod 86400 gives 15, still under the limit.
            Do While (DateAndTime.Timer - SynctimerStart + 86400) Mod 86400 < 30
                CommQC("Poll_HDR_Sync", AnsQC, "", HexOut, True)
                If AnsQC Then

                    ' Only an exact "01" in HexOut counts as synced; any other successful reply
                    ' keeps the loop polling.
                    If HexOut = "01" Then
                        ButtonPollHDRSync.BackColor = ButtonColorGreen
                        Exit Do
                    End If
                Else
                    ' A failed exchange stops polling at once instead of retrying for the rest of
                    ' the window.
                    ButtonPollHDRSync.BackColor = ButtonColorRed
                    Exit Do
                End If
                ' Wait_Monitor(2) paces the polls. The 30-second check runs only after it returns,
                ' so a last poll can start just before the limit.
                Wait_Monitor(2)
            Loop
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Sends the idle-mode command with an empty payload.
    ''' </summary>
    Private Sub cmdSetIdleMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetIdleMode.Click
        Try
            cmdSetIdleMode.BackColor = ButtonColorOrig

            CommQC("FTM_SET_IDLE_MODE", AnsQC, "", HexOut, True)

            ' Success needs AnsQC and either an exact echo, where FullSendData equals
            ' FullReturnData, or "00" in characters 13 and 14 of HexOut, the seventh two-digit
            ' pair. Any other value there turns the button red; ShowResult applies the same test.
            If AnsQC Then
                If FullSendData = FullReturnData Then
                    cmdSetIdleMode.BackColor = ButtonColorGreen
                Else
                    If Mid(HexOut, 13, 2) = "00" Then
                        cmdSetIdleMode.BackColor = ButtonColorGreen
                    Else
                        cmdSetIdleMode.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdSetIdleMode.BackColor = ButtonColorRed
            End If
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the Rev A reverse access channel payload: the same fields cmdModRAC sends, followed
    ''' by five enhanced-access fields.
    ''' </summary>
    Private Sub cmdModRACRevA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModRACRevA.Click
        Try
            Dim AcTxPatternByteSwappedHex As String
            Dim MaskIHiByteSwapped As String, MaskILoByteSwapped As String, MaskQHiByteSwapped As String, MaskQLoByteSwapped As String
            Dim AccessMaxCodeChannelIndexHex As String, EnhancedAccessesEnabledHex As String, NumPreambleSlotsHex As String
            Dim TerminalAccessMaxHex As String, SectorAccessMaxHex As String
            Dim AccessCycleDurationHex As String, OpenLoopAdjustHex As String, ProbeInitialAdjustHex As String
            Dim ProbeNumStepHex As String, PowerStepHex As String, PreambleLengthHex As String

            ' SelectedIndex -1 means nothing is chosen, and the handler exits. The button keeps
            ' its previous color because the color reset comes only after every check has passed.
            If (ComboBoxEnhancedAccess.SelectedIndex = -1) Then 'Invalid Selection
                IntResponse = MsgBox("Not a Valid Selection for Enhanced Access Enable.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The first two characters of the combo text are used directly as the hex byte, so
            ' each item in these combos must start with two hex digits such as "01".
            If Mid(ComboBoxEnhancedAccess.Text, 1, 2) = "01" Then
                EnhancedAccessesEnabledHex = "01"
                If (ComboBoxPreambleSlots.SelectedIndex = -1) Then 'Invalid Selection
                    IntResponse = MsgBox("Not a Valid Selection for Preamble Length Slots.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                NumPreambleSlotsHex = Mid(ComboBoxPreambleSlots.Text, 1, 2)

                ' Unlike the other numeric fields, the offset text goes to Dec2Hex directly rather
                ' than through Val.
                AccessMaxCodeChannelIndexHex = Dec2Hex(TextBoxAccessOffset.Text, 1)

                If (ComboBoxSectorAccessMax.SelectedIndex = -1) Then 'Invalid Selection
                    IntResponse = MsgBox("Not a Valid Selection for Sector Access Max.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                SectorAccessMaxHex = Mid(ComboBoxSectorAccessMax.Text, 1, 2)
                If (ComboBoxTermAccessMax.SelectedIndex = -1) Then 'Invalid Selection
                    IntResponse = MsgBox("Not a Valid Selection for Terminal Access Max.", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                TerminalAccessMaxHex = Mid(ComboBoxTermAccessMax.Text, 1, 2)
            Else
                ' With enhanced access off, the five enhanced fields are sent as "00" and their
                ' controls are neither read nor validated, so the payload keeps the same layout
                ' either way.
                EnhancedAccessesEnabledHex = "00"
                NumPreambleSlotsHex = "00"
                AccessMaxCodeChannelIndexHex = "00"
                SectorAccessMaxHex = "00"
                TerminalAccessMaxHex = "00"
            End If
            cmdModRACRevA.BackColor = ButtonColorOrig

            ' Each mask is left-padded to eight hex digits before ByteSwap, so "1F" becomes
            ' "0000001F". Text longer than eight characters gives New String a negative count,
            ' which throws; the Catch passes that to ErrorHandler and nothing is sent.
            MaskIHiByteSwapped = New String("0"c, 8 - Len(txtAclcMaskIHi.Text)) & (txtAclcMaskIHi.Text)
            MaskIHiByteSwapped = ByteSwap(MaskIHiByteSwapped)

            MaskILoByteSwapped = New String("0"c, 8 - Len(txtAclcMaskILo.Text)) & (txtAclcMaskILo.Text)
            MaskILoByteSwapped = ByteSwap(MaskILoByteSwapped)

            MaskQHiByteSwapped = New String("0"c, 8 - Len(txtAclcMaskQHi.Text)) & (txtAclcMaskQHi.Text)
            MaskQHiByteSwapped = ByteSwap(MaskQHiByteSwapped)

            MaskQLoByteSwapped = New String("0"c, 8 - Len(txtAclcMaskQLo.Text)) & (txtAclcMaskQLo.Text)
            MaskQLoByteSwapped = ByteSwap(MaskQLoByteSwapped)

            AcTxPatternByteSwappedHex = New String("0"c, 8 - Len(txtAcTxPattern.Text)) & (txtAcTxPattern.Text)
            AcTxPatternByteSwappedHex = ByteSwap(AcTxPatternByteSwappedHex)

            ' Val reads leading digits and returns 0 for empty or non-numeric text, so a blank box
            ' sends zero and "12abc" sends 12.
            AccessCycleDurationHex = Dec2Hex(Val(txtAccessCycleDuration.Text), 1)
            OpenLoopAdjustHex = Dec2Hex(Val(txtOpenLoopAdjust.Text), 1)
            ProbeInitialAdjustHex = Dec2Hex(Val(txtProbeInitialAdjust.Text), 1)
            ProbeNumStepHex = Dec2Hex(Val(txtProbeNumStep.Text), 1)
            PowerStepHex = Dec2Hex(Val(txtPowerStep.Text), 1)
            PreambleLengthHex = Dec2Hex(Val(txtPreambleLength.Text), 1)

            ' The concatenation order is the payload layout: four masks, the transmit pattern, six
            ' access values, then the five enhanced fields. Reordering them changes what each byte
            ' means to the phone.
            HexIn = MaskIHiByteSwapped & MaskILoByteSwapped & MaskQHiByteSwapped & MaskQLoByteSwapped & _
            AcTxPatternByteSwappedHex & AccessCycleDurationHex & _
            OpenLoopAdjustHex & ProbeInitialAdjustHex & ProbeNumStepHex & PowerStepHex & PreambleLengthHex & EnhancedAccessesEnabledHex & NumPreambleSlotsHex & _
            AccessMaxCodeChannelIndexHex & SectorAccessMaxHex & TerminalAccessMaxHex

            ' AnsQC, HexOut, FullSendData and FullReturnData are read right after the call. The
            ' green/red decision matches the idle-mode handler.
            CommQC("FTM_MOD_RAC_REVA", AnsQC, HexIn, HexOut, True)
            If AnsQC Then
                If FullSendData = FullReturnData Then
                    cmdModRACRevA.BackColor = ButtonColorGreen
                Else
                    If Mid(HexOut, 13, 2) = "00" Then
                        cmdModRACRevA.BackColor = ButtonColorGreen
                    Else
                        cmdModRACRevA.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdModRACRevA.BackColor = ButtonColorRed
            End If
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the two Rev A forward traffic MAC enable bytes, short packet first and then multi-user
    ''' packet.
    ''' </summary>
    Private Sub ButtonConfigRevAMAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConfigRevAMAC.Click
        Try
            Dim FwdTrafUserPktEnableHex As String, FwdTrafShortPktEnableHex As String

            ' Here the color is reset before validation, so an empty selection leaves the button
            ' in the original color rather than its last result.
            ButtonConfigRevAMAC.BackColor = ButtonColorOrig

            If (ComboBoxConfigRevAShortPacket.SelectedIndex = -1) Then 'Invalid Selection
                IntResponse = MsgBox("Not a Valid Selection for Short Packet Enable.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            FwdTrafShortPktEnableHex = Mid(ComboBoxConfigRevAShortPacket.Text, 1, 2)
            If (ComboBoxConfigRevAMultiUserPacket.SelectedIndex = -1) Then 'Invalid Selection
                IntResponse = MsgBox("Not a Valid Selection for Multi User Packet Enable.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            FwdTrafUserPktEnableHex = Mid(ComboBoxConfigRevAMultiUserPacket.Text, 1, 2)

            ' The payload is just the two leading hex characters of each combo's text, in the
            ' order short packet, multi-user.
            CommQC("FTM_CONFIG_REVA_MAC_FW_CC_MAC_FTC", AnsQC, FwdTrafShortPktEnableHex & FwdTrafUserPktEnableHex, HexOut, True)
            If AnsQC Then
                If FullSendData = FullReturnData Then
                    ButtonConfigRevAMAC.BackColor = ButtonColorGreen
                Else
                    If Mid(HexOut, 13, 2) = "00" Then
                        ButtonConfigRevAMAC.BackColor = ButtonColorGreen
                    Else
                        ButtonConfigRevAMAC.BackColor = ButtonColorRed
                    End If
                End If
            Else
                ButtonConfigRevAMAC.BackColor = ButtonColorRed
            End If
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the Rev A reverse traffic channel payload of 28 fields from the text boxes and the
    ''' ack mode combo.
    ''' </summary>
    Private Sub cmdModRTCRevA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModRTCRevA.Click
        Try
            Dim DRCValueHex As String, ACKGainHex As String, DRCCoverHex As String, DRCLengthHex As String
            Dim DRCGatingHex As String, DRCGainHex As String, DSCValueHex As String, DSCLengthHex As String
            Dim DSCGainHex As String, RPCStepHex As String, RTCFrameOffsetHex As String, RTCRPCEnableHex As String
            Dim RTCTxPatternHex As String, RTCLCMMaskIHi As String, RTCLCMMaskILo As String, RTCLCMMaskQHi As String
            Dim RTCLCMMaskQLo As String, RTCRRIPayload As String, RTCHIGheCapLoLatency As String, RTCUpTransGainTrans As String
            Dim T2PPostTrans As String, T2PPreTrans As String, RTCARQMode As String, RTCAuxPLENMinPayload As String
            Dim RTCAuxPilGain As String, RTCRRIPreGTrans As String, RTCRRIPostGTrans As String, AckPacketModeHex As String

            ' Only the ack mode combo is validated. Every text box passes through Val, so blank or
            ' non-numeric boxes are sent as zero.
            If (ComboBoxModRTCRevAAckMode.SelectedIndex = -1) Then 'Invalid Selection
                IntResponse = MsgBox("Not a Valid Selection for Ack Mode.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            cmdModRTCRevA.BackColor = ButtonColorOrig

            DRCValueHex = Dec2Hex(Val(TextBoxModRTCRevADRCValue.Text), 1)
            DRCCoverHex = Dec2Hex(Val(TextBoxModRTCRevADRCCover.Text), 1)
            DRCLengthHex = Dec2Hex(Val(TextBoxModRTCRevADRCLength.Text), 1)
            DRCGatingHex = Dec2Hex(Val(TextBoxModRTCRevADRCGating.Text), 1)
            DRCGainHex = Dec2Hex(Val(TextBoxModRTCRevADRCGain.Text), 1)
            ACKGainHex = Dec2Hex(Val(TextBoxModRTCRevAACKGain.Text), 1)
            DSCValueHex = Dec2Hex(Val(TextBoxModRTCRevADSCValue.Text), 1)
            DSCLengthHex = Dec2Hex(Val(TextBoxModRTCRevADSCLength.Text), 1)
            DSCGainHex = Dec2Hex(Val(TextBoxModRTCRevADSCGain.Text), 1)
            RPCStepHex = Dec2Hex(Val(TextBoxModRTCRevARPCStep.Text), 1)
            RTCFrameOffsetHex = Dec2Hex(Val(TextBoxModRTCRevAFrameOffset.Text), 1)
            RTCRPCEnableHex = Dec2Hex(Val(TextBoxModRTCRevARPCEnable.Text), 1)
            ' The transmit pattern and the four long-code masks are 32-bit fields. Each is padded
            ' to eight hex digits and passed through ByteSwap, the same steps Hex32 wraps.
            RTCTxPatternHex = New String("0"c, 8 - Len(TextBoxModRTCRevARTCTxPattern.Text)) & (TextBoxModRTCRevARTCTxPattern.Text)
            RTCTxPatternHex = ByteSwap(RTCTxPatternHex)
            RTCLCMMaskIHi = New String("0"c, 8 - Len(TextBoxModRTCRevALCMMaskIHi.Text)) & (TextBoxModRTCRevALCMMaskIHi.Text)
            RTCLCMMaskIHi = ByteSwap(RTCLCMMaskIHi)

            RTCLCMMaskILo = New String("0"c, 8 - Len(TextBoxModRTCRevALCMMaskILo.Text)) & (TextBoxModRTCRevALCMMaskILo.Text)
            RTCLCMMaskILo = ByteSwap(RTCLCMMaskILo)

            RTCLCMMaskQHi = New String("0"c, 8 - Len(TextBoxModRTCRevALCMMaskQHi.Text)) & (TextBoxModRTCRevALCMMaskQHi.Text)
            RTCLCMMaskQHi = ByteSwap(RTCLCMMaskQHi)

            RTCLCMMaskQLo = New String("0"c, 8 - Len(TextBoxModRTCRevALCMMaskQLo.Text)) & (TextBoxModRTCRevALCMMaskQLo.Text)
            RTCLCMMaskQLo = ByteSwap(RTCLCMMaskQLo)

            RTCRRIPayload = Dec2Hex(Val(TextBoxModRTCRevARRIPayload.Text), 1)
            RTCHIGheCapLoLatency = Dec2Hex(Val(TextBoxModRTCRevAHiCapLoLatency.Text), 1)
            RTCUpTransGainTrans = Dec2Hex(Val(TextBoxModRTCRevAGainTransition.Text), 1)
            T2PPreTrans = Dec2Hex(Val(TextBoxModRTCRevAT2PPreTransition.Text), 1)
            T2PPostTrans = Dec2Hex(Val(TextBoxModRTCRevAT2PPostTransition.Text), 1)
            RTCARQMode = Dec2Hex(Val(TextBoxModRTCRevAARQMode.Text), 1)
            RTCAuxPLENMinPayload = Dec2Hex(Val(TextBoxModRTCRevAAuxPILMinPayload.Text), 1)
            RTCAuxPilGain = Dec2Hex(Val(TextBoxModRTCRevAAuxPilotGain.Text), 1)
            RTCRRIPreGTrans = Dec2Hex(Val(TextBoxModRTCRevARRIGainPreTransition.Text), 1)
            RTCRRIPostGTrans = Dec2Hex(Val(TextBoxModRTCRevARRIGainPostTransition.Text), 1)
            ' The ack mode byte comes from the first two characters of the combo text and goes
            ' last in the payload.
            AckPacketModeHex = Mid(ComboBoxModRTCRevAAckMode.Text, 1, 2)


            ' Payload order: the DRC, ACK and DSC settings, the RPC and frame fields, the 32-bit
            ' pattern and masks, then the RRI, T2P, ARQ and auxiliary pilot values, with ack mode
            ' last.
            HexIn = DRCValueHex & DRCCoverHex & DRCLengthHex & DRCGatingHex & DRCGainHex & ACKGainHex & _
                    DSCValueHex & DSCLengthHex & DSCGainHex & RPCStepHex & RTCFrameOffsetHex & RTCRPCEnableHex & _
                    RTCTxPatternHex & RTCLCMMaskIHi & RTCLCMMaskILo & RTCLCMMaskQHi & RTCLCMMaskQLo & RTCRRIPayload & _
                    RTCHIGheCapLoLatency & RTCUpTransGainTrans & T2PPreTrans & T2PPostTrans & RTCARQMode & _
                    RTCAuxPLENMinPayload & RTCAuxPilGain & RTCRRIPreGTrans & _
                    RTCRRIPostGTrans & AckPacketModeHex

            CommQC("FTM_MOD_RTC_REVA", AnsQC, HexIn, HexOut, True)
            If AnsQC Then
                ' EVDOMode becomes "A" whenever the exchange succeeds, even if the status byte
                ' then turns the button red. cmdModRTC stores "O" under the same condition.
                EVDOMode = "A"
                If FullSendData = FullReturnData Then
                    cmdModRTCRevA.BackColor = ButtonColorGreen
                Else
                    If Mid(HexOut, 13, 2) = "00" Then
                        cmdModRTCRevA.BackColor = ButtonColorGreen
                    Else
                        cmdModRTCRevA.BackColor = ButtonColorRed
                    End If
                End If
            Else
                cmdModRTCRevA.BackColor = ButtonColorRed
            End If
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Marks a button green when the phone accepted its command, red otherwise, as the Rev A
    ''' buttons do.
    ''' </summary>
    Private Sub ShowResult(ByVal Button As System.Windows.Forms.Button)
        ' VB And and Or evaluate both sides, so Mid(HexOut, 13, 2) is computed even when the echo
        ' already matches. The outcome equals the nested checks written out in the Rev A handlers.
        If AnsQC And (FullSendData = FullReturnData Or Mid(HexOut, 13, 2) = "00") Then
            Button.BackColor = ButtonColorGreen
        Else
            Button.BackColor = ButtonColorRed
        End If
    End Sub

    ''' <summary>
    ''' Packs hex text as a 32-bit field by left-padding it to eight digits, then passing it through
    ''' ByteSwap. Text longer than eight characters makes New String throw, and the caller's Catch
    ''' handles it.
    ''' </summary>
    Private Function Hex32(ByVal Text As String) As String
        Return ByteSwap(New String("0"c, 8 - Len(Text)) & Text)
    End Function

    ''' <summary>
    ''' Acquires an HDR pilot on the chosen band class and channel, with a trailing diversity flag
    ''' byte: "01" when checked, "00" otherwise.
    ''' </summary>
    Private Sub cmdAcquirePilot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcquirePilot.Click
        Dim bClass As String = ""
        Try
            cmdAcquirePilot.BackColor = ButtonColorOrig
            If comboBandClass.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Band Class.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Maps band names to band class bytes. Text outside these five names leaves bClass
            ' empty, so the payload would begin with the channel bytes.
            Select Case comboBandClass.Text
                Case "CDMA" : bClass = "00"
                Case "PCS" : bClass = "01"
                Case "AWS" : bClass = "0F"
                Case "BC10" : bClass = "0A"
                Case "BC14" : bClass = "0E"
            End Select
            ' The channel is converted with a width of 2 and then passed through ByteSwap, the
            ' same step used on the 32-bit fields.
            HexIn = bClass & ByteSwap(Dec2Hex(Val(txtChannel.Text), 2))
            If CheckBoxAcquirePilotDiversity.Checked Then HexIn = HexIn & "01" Else HexIn = HexIn & "00"
            CommQC("FTM_HDR_ACQ_PILOT", AnsQC, HexIn, HexOut, True)
            ShowResult(cmdAcquirePilot)
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Serves two buttons. The sender decides which command is sent, and that same button gets its
    ''' color reset and its result.
    ''' </summary>
    Private Sub cmdAcqEVDOSystemTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcqEVDOSystemTime.Click, cmdDeassignAllEVDO.Click
        Try
            ' sender is typed Object, so BackColor and the ShowResult argument are late-bound;
            ' this compiles only with Option Strict Off.
            sender.BackColor = ButtonColorOrig
            If sender Is cmdAcqEVDOSystemTime Then
                CommQC("FTM_HDR_ACQ_SYS_TIME", AnsQC, "", HexOut, True)
            Else
                CommQC("FTM_HDR_DEASSIGN_ALL", AnsQC, "", HexOut, True)
            End If
            ShowResult(sender)
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends six one-width demodulation values in this order: MAC index, RAB length, RAB offset,
    ''' ARQ enable, DRC lock period and DRC lock length.
    ''' </summary>
    Private Sub cmdDemodEVDO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDemodEVDO.Click
        Try
            cmdDemodEVDO.BackColor = ButtonColorOrig
            HexIn = Dec2Hex(Val(txtMacIndex.Text), 1) & Dec2Hex(Val(txtRABLength.Text), 1) & Dec2Hex(Val(txtRABOffset.Text), 1) & _
                    Dec2Hex(Val(txtArqEnable.Text), 1) & Dec2Hex(Val(txtDRCLockPeriod.Text), 1) & Dec2Hex(Val(txtDRCLockLength.Text), 1)
            CommQC("FTM_HDR_DEMOD_FTC", AnsQC, HexIn, HexOut, True)
            ShowResult(cmdDemodEVDO)
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rev 0 counterpart of cmdModRACRevA: same text boxes in the same order, without the
    ''' enhanced-access fields. Edits to these boxes therefore change both commands' payloads.
    ''' </summary>
    Private Sub cmdModRAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModRAC.Click
        Try
            cmdModRAC.BackColor = ButtonColorOrig
            HexIn = Hex32(txtAclcMaskIHi.Text) & Hex32(txtAclcMaskILo.Text) & Hex32(txtAclcMaskQHi.Text) & Hex32(txtAclcMaskQLo.Text) & _
                    Hex32(txtAcTxPattern.Text) & Dec2Hex(Val(txtAccessCycleDuration.Text), 1) & Dec2Hex(Val(txtOpenLoopAdjust.Text), 1) & _
                    Dec2Hex(Val(txtProbeInitialAdjust.Text), 1) & Dec2Hex(Val(txtProbeNumStep.Text), 1) & Dec2Hex(Val(txtPowerStep.Text), 1) & _
                    Dec2Hex(Val(txtPreambleLength.Text), 1)
            CommQC("FTM_MOD_RAC", AnsQC, HexIn, HexOut, True)
            ShowResult(cmdModRAC)
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the Rev 0 reverse traffic channel; logging then gathers Rev 0 stats.
    ''' </summary>
    Private Sub cmdModRTC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModRTC.Click
        Try
            cmdModRTC.BackColor = ButtonColorOrig
            ' The payload has 22 fields: sixteen one-width decimal values, the 32-bit transmit
            ' pattern, the duty cycle, then four 32-bit masks. The duty cycle is read as hex
            ' through Hex2Dec and re-encoded, unlike the decimal boxes read with Val.
            HexIn = Dec2Hex(Val(txtDrcValue.Text), 1) & Dec2Hex(Val(txtDrcCover.Text), 1) & Dec2Hex(Val(txtDrcLength.Text), 1) & _
                    Dec2Hex(Val(txtDrcGating.Text), 1) & Dec2Hex(Val(txtDrcGain.Text), 1) & Dec2Hex(Val(txtAckGain.Text), 1) & _
                    Dec2Hex(Val(txtDataOffsetNom.Text), 1) & Dec2Hex(Val(txtDataOffset9K6.Text), 1) & Dec2Hex(Val(txtDataOffset19K2.Text), 1) & _
                    Dec2Hex(Val(txtDataOffset38K4.Text), 1) & Dec2Hex(Val(txtDataOffset76K8.Text), 1) & Dec2Hex(Val(txtDataOffset153K6.Text), 1) & _
                    Dec2Hex(Val(txtRpcStep.Text), 1) & Dec2Hex(Val(txtFrameOffset.Text), 1) & Dec2Hex(Val(txtRpcEnable.Text), 1) & Dec2Hex(Val(txtRri.Text), 1) & _
                    Hex32(txtRtcTxPattern.Text) & Dec2Hex(Hex2Dec(txtRtcTxDutyCycle.Text, False), 1) & _
                    Hex32(txtRtclcMaskIHi.Text) & Hex32(txtRtclcMaskILo.Text) & Hex32(txtRtclcMaskQHi.Text) & Hex32(txtRtclcMaskQLo.Text)
            CommQC("FTM_MOD_RTC", AnsQC, HexIn, HexOut, True)
            ' EVDOMode is set only on a successful exchange and does not depend on the green/red
            ' decision that ShowResult makes next.
            If AnsQC Then EVDOMode = "O"
            ShowResult(cmdModRTC)
        Catch tException As System.Exception
            ErrorHandler(tException, "", Nothing, Nothing)
        End Try
    End Sub

End Class
