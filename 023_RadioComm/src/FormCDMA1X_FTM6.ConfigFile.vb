' Saves the settings on this form to a text file and loads them back, writing one "|KEY=value|"
' line per setting. The save handler reads each text box's Text, each combo box's SelectedIndex
' and the diversity check box as YES or NO, and joins them into one string. It then writes that
' string to a file the user picks through the save dialog held by FormGeneralPtr. The load handler
' reads a whole file picked through that form's open dialog, then asks UtilitiesPtr.GetTokenValue
' for each key with "|" as the delimiter and puts the results back into the same controls. The two
' handlers share only the key names and the controls, so a key must be spelled the same in both
' for a setting to survive a save and reload.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class FormCDMA1X_FTM6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole file text in memory before any dialog is shown, so the file is either
    ''' written in one PrintLine call or not touched at all. Each setting becomes one line of the
    ''' form "|KEY=value|" followed by a CR LF pair.
    ''' </summary>
    Private Sub ButtonSaveConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveConfig.Click
        Try

            Dim ResultsString As String
            Dim Filename As String

            ' Starting from an empty string lets every following line append with the same
            ' pattern, including the first key.
            ResultsString = ""
            Filename = ""

            ' Combo boxes are saved by position, not by the item text. For example, with the third
            ' band entry selected this writes "|ACQUIRE_PILOT_BAND=2|". With nothing selected,
            ' SelectedIndex is -1 and "-1" is written. Reordering the combo's items therefore
            ' changes what a saved file means.
            ResultsString = ResultsString & "|ACQUIRE_PILOT_BAND=" & comboBandClass.SelectedIndex & "|" & vbCrLf
            ResultsString = ResultsString & "|ACQUIRE_PILOT_CHANNEL=" & txtChannel.Text & "|" & vbCrLf
            ' The check box is stored as the words YES or NO rather than True or False. The load
            ' handler tests only for YES, ignoring case.
            If CheckBoxAcquirePilotDiversity.Checked = True Then
                ResultsString = ResultsString & "|ACQUIRE_PILOT_DIVERSITY=YES|" & vbCrLf
            Else
                ResultsString = ResultsString & "|ACQUIRE_PILOT_DIVERSITY=NO|" & vbCrLf
            End If
            ' Text box contents go into the file exactly as typed, with no trimming or conversion.
            ' An empty box produces a line such as "|DEMOD_EVDO_ARQ_ENABLE=|".
            ResultsString = ResultsString & "|DEMOD_EVDO_ARQ_ENABLE=" & txtArqEnable.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|DEMOD_EVDO_DRC_LOCK_PERIOD=" & txtDRCLockPeriod.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|DEMOD_EVDO_DRC_LOCK_LENGTH=" & txtDRCLockLength.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|DEMOD_EVDO_MAC_INDEX=" & txtMacIndex.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|DEMOD_EVDO_RAB_LENGTH=" & txtRABLength.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|DEMOD_EVDO_RAB_OFFSET=" & txtRABOffset.Text & "|" & vbCrLf
            ' These two Rev A MAC settings come from combo boxes, so they are stored as item
            ' indexes like the band setting above.
            ResultsString = ResultsString & "|CONFIG_REV_A_MAC_SHORT_PACKET_ENABLE=" & ComboBoxConfigRevAShortPacket.SelectedIndex & "|" & vbCrLf
            ResultsString = ResultsString & "|CONFIG_REV_A_MAC_MULTI_USER_PACKET_ENABLE=" & ComboBoxConfigRevAMultiUserPacket.SelectedIndex & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_ACLC_MASK_I_HI=" & txtAclcMaskIHi.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_ACLC_MASK_I_LO=" & txtAclcMaskILo.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_ACLC_MASK_Q_HI=" & txtAclcMaskQHi.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_ACLC_MASK_Q_LO=" & txtAclcMaskQLo.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_AC_TX_PATTERN=" & txtAcTxPattern.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_ACCESS_CYCLE_DURATION=" & txtAccessCycleDuration.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_OPEN_LOOP_ADJUST=" & txtOpenLoopAdjust.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_PROBE_INITIAL_ADJUST=" & txtProbeInitialAdjust.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_PROBE_NUM_STEP=" & txtProbeNumStep.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_POWER_STEP=" & txtPowerStep.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_PREAMBLE_LENGTH=" & txtPreambleLength.Text & "|" & vbCrLf
            ' Enhanced access, preamble slots, sector access max and terminal access max are combo
            ' boxes, saved by index. Access offset, between them, is a text box and is saved as
            ' text.
            ResultsString = ResultsString & "|MOD_RAC_ENHANCED_ACCESS=" & ComboBoxEnhancedAccess.SelectedIndex & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_PREAMBLE_SLOTS=" & ComboBoxPreambleSlots.SelectedIndex & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_ACCESS_OFFSET=" & TextBoxAccessOffset.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_SECTOR_ACCESS_MAX=" & ComboBoxSectorAccessMax.SelectedIndex & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RAC_TERM_ACCESS_MAX=" & ComboBoxTermAccessMax.SelectedIndex & "|" & vbCrLf
            ' The Rev 0 reverse traffic keys use the txt* controls, while the Rev A keys further
            ' down use the TextBoxModRTCRevA* controls. The same parameter name, such as
            ' DRC_VALUE, therefore appears twice under different prefixes.
            ResultsString = ResultsString & "|MOD_RTC_REV_O_ACK_GAIN=" & txtAckGain.Text & "|" & vbCrLf
            ' The key spells NORM while the control is named txtDataOffsetNom. Loading uses the
            ' same key string, so the two stay paired.
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DATA_OFFSET_NORM=" & txtDataOffsetNom.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DATA_OFFSET_9K6=" & txtDataOffset9K6.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DATA_OFFSET_19K2=" & txtDataOffset19K2.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DATA_OFFSET_38K4=" & txtDataOffset38K4.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DATA_OFFSET_76K8=" & txtDataOffset76K8.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DATA_OFFSET_153K6=" & txtDataOffset153K6.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DRC_VALUE=" & txtDrcValue.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DRC_COVER=" & txtDrcCover.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DRC_GAIN=" & txtDrcGain.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DRC_LENGTH=" & txtDrcLength.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_DRC_GATING=" & txtDrcGating.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_FRAME_OFFSET=" & txtFrameOffset.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RPC_ENABLE=" & txtRpcEnable.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RPC_STEP=" & txtRpcStep.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RRI=" & txtRri.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RTCLC_MASK_I_HI=" & txtRtclcMaskIHi.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RTCLC_MASK_I_LO=" & txtRtclcMaskILo.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RTCLC_MASK_Q_HI=" & txtRtclcMaskQHi.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RTCLC_MASK_Q_LO=" & txtRtclcMaskQLo.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RTC_TX_PATTERN=" & txtRtcTxPattern.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_O_RTC_TX_DUTY_CYCLE=" & txtRtcTxDutyCycle.Text & "|" & vbCrLf
            ' Rev A reverse traffic settings begin here. Every key is prefixed MOD_RTC_REV_A_ so
            ' that it does not collide with the Rev 0 entries above.
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DRC_VALUE=" & TextBoxModRTCRevADRCValue.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DRC_COVER=" & TextBoxModRTCRevADRCCover.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DRC_LENGTH=" & TextBoxModRTCRevADRCLength.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DRC_GATING=" & TextBoxModRTCRevADRCGating.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DRC_GAIN=" & TextBoxModRTCRevADRCGain.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_ACK_GAIN=" & TextBoxModRTCRevAACKGain.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DSC_VALUE=" & TextBoxModRTCRevADSCValue.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DSC_LENGTH=" & TextBoxModRTCRevADSCLength.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_DSC_GAIN=" & TextBoxModRTCRevADSCGain.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_RPC_STEP=" & TextBoxModRTCRevARPCStep.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_FRAME_OFFSET=" & TextBoxModRTCRevAFrameOffset.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_RPC_ENABLE=" & TextBoxModRTCRevARPCEnable.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_RTC_TX_PATTERN=" & TextBoxModRTCRevARTCTxPattern.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_LCM_MASK_I_HI=" & TextBoxModRTCRevALCMMaskIHi.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_LCM_MASK_I_LO=" & TextBoxModRTCRevALCMMaskILo.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_LCM_MASK_Q_HI=" & TextBoxModRTCRevALCMMaskQHi.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_LCM_MASK_Q_LO=" & TextBoxModRTCRevALCMMaskQLo.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_RRI_PAYLOAD=" & TextBoxModRTCRevARRIPayload.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_HI_CAP_LO_LAT=" & TextBoxModRTCRevAHiCapLoLatency.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_GAIN_TRANS=" & TextBoxModRTCRevAGainTransition.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_T2P_PRE_TRANS=" & TextBoxModRTCRevAT2PPreTransition.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_T2P_POST_TRANS=" & TextBoxModRTCRevAT2PPostTransition.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_ARQ_MODE=" & TextBoxModRTCRevAARQMode.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_AUX_PIL_MIN_PAYLOAD=" & TextBoxModRTCRevAAuxPILMinPayload.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_AUX_PILOT_GAIN=" & TextBoxModRTCRevAAuxPilotGain.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_RRI_GAIN_PRE_TRANS=" & TextBoxModRTCRevARRIGainPreTransition.Text & "|" & vbCrLf
            ResultsString = ResultsString & "|MOD_RTC_REV_A_RRI_GAIN_POST_TRANS=" & TextBoxModRTCRevARRIGainPostTransition.Text & "|" & vbCrLf
            ' The ACK mode is the only Rev A setting taken from a combo box, so it is written as
            ' an index. It also closes the list with its own trailing CR LF.
            ResultsString = ResultsString & "|MOD_RTC_REV_A_ACK_MODE=" & ComboBoxModRTCRevAAckMode.SelectedIndex & "|" & vbCrLf
            ' The dialog belongs to FormGeneralPtr and is reused between calls, so every property
            ' that matters is set again here rather than relying on earlier state.
            FormGeneralPtr.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            FormGeneralPtr.SaveFileDialog1.FilterIndex = 0
            FormGeneralPtr.SaveFileDialog1.DefaultExt = ".txt"
            ' Clearing FileName first is what makes the empty check below mean "cancelled".
            ' Without it, a cancel would leave the previous path in place and the file would be
            ' overwritten silently.
            FormGeneralPtr.SaveFileDialog1.FileName = ""
            FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
            ' The DialogResult is not examined. Whether to continue is decided only by the
            ' FileName read back afterwards.
            FormGeneralPtr.SaveFileDialog1.ShowDialog()
            Filename = FormGeneralPtr.SaveFileDialog1.FileName
            ' An empty name ends the handler with nothing written and no message.
            If Filename = "" Then
                Exit Sub
            Else
                ' Tracks whether file number 1 was really opened, so the error path closes only a
                ' handle that exists.
                Dim FileIsOpen As Boolean = False
                Try 'to open the file for writing 
                    ' Legacy VB file I/O with the fixed file number 1. OpenMode.Output creates the
                    ' file or truncates an existing one, so its old contents are gone once this
                    ' succeeds.
                    FileOpen(1, Filename, OpenMode.Output)
                    FileIsOpen = True
                    'Write File Contents
                    PrintLine(1, ResultsString)
                    'Close file
                    FileClose(1)
                Catch
                    ' A failure in FileOpen itself leaves FileIsOpen False, and no close is
                    ' attempted.
                    If FileIsOpen Then
                        Try
                            ' Any error from closing is swallowed so that the user still gets the
                            ' save error message below.
                            FileClose(1)
                        Catch
                        End Try
                    End If
                    ' The MsgBox result goes into the IntResponse member. With OKOnly there is
                    ' only one possible answer, and the handler exits without the generic
                    ' ErrorHandler.
                    IntResponse = MsgBox("Error while saving data to file.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
                    Exit Sub
                End Try
            End If
        Catch ex As Exception
            ' Errors outside the inner file block, such as in building the string or in the
            ' dialog, go to the shared ErrorHandler with an empty context string.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Reads a file picked by the user and copies each recognised key's value into its control, in
    ''' the same order the save handler writes them.
    ''' </summary>
    Private Sub ButtonLoadConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadConfig.Click
        Try

            Dim Filename As String = ""
            Dim FileString As String = ""
            FormGeneralPtr.OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 0
            FormGeneralPtr.OpenFileDialog1.DefaultExt = ".txt"
            ' Cleared for the same reason as in the save handler: a cancelled dialog must leave an
            ' empty name so the check below can stop.
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Read from File"
            FormGeneralPtr.OpenFileDialog1.ShowDialog()
            Filename = FormGeneralPtr.OpenFileDialog1.FileName
            ' Cancelling returns before any control is changed.
            If Filename = "" Then
                Exit Sub
            Else
                Try 'to open the file for reading 
                    ' The whole file is read into one string, and every key is later searched for
                    ' within that same string. Line order and line breaks in the file play no part
                    ' in the steps below.
                    Dim tw As StreamReader = New StreamReader(Filename) 'assign file
                    FileString = tw.ReadToEnd()
                    'transfer file
                    tw.Close()
                    'close file
                Catch
                    ' A read error reports its own message and leaves every control as it was,
                    ' because no assignment has run yet.
                    IntResponse = MsgBox("Error while reading data from file.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
                    Exit Sub
                End Try
            End If

            ' With Option Strict Off, the value returned for this key is converted implicitly to
            ' the Integer SelectedIndex. A value that cannot be converted, or an index outside the
            ' combo's item range, throws and jumps to the outer handler. -1 is accepted and clears
            ' the selection.
            comboBandClass.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "ACQUIRE_PILOT_BAND", "|")
            ' Assignments run top to bottom, so an exception partway through leaves the controls
            ' above it holding loaded values and those below it holding their old ones.
            txtChannel.Text = UtilitiesPtr.GetTokenValue(FileString, "ACQUIRE_PILOT_CHANNEL", "|")
            ' UCase makes "yes" or "Yes" count as checked. Any other value, including a missing or
            ' empty one, clears the check box.
            If UCase(UtilitiesPtr.GetTokenValue(FileString, "ACQUIRE_PILOT_DIVERSITY", "|")) = "YES" Then
                CheckBoxAcquirePilotDiversity.Checked = True
            Else
                CheckBoxAcquirePilotDiversity.Checked = False
            End If
            ' Text boxes receive the returned value without checks, so whatever text lies between
            ' the key and the next delimiter becomes the box's contents.
            txtArqEnable.Text = UtilitiesPtr.GetTokenValue(FileString, "DEMOD_EVDO_ARQ_ENABLE", "|")
            txtDRCLockPeriod.Text = UtilitiesPtr.GetTokenValue(FileString, "DEMOD_EVDO_DRC_LOCK_PERIOD", "|")
            txtDRCLockLength.Text = UtilitiesPtr.GetTokenValue(FileString, "DEMOD_EVDO_DRC_LOCK_LENGTH", "|")
            txtMacIndex.Text = UtilitiesPtr.GetTokenValue(FileString, "DEMOD_EVDO_MAC_INDEX", "|")
            txtRABLength.Text = UtilitiesPtr.GetTokenValue(FileString, "DEMOD_EVDO_RAB_LENGTH", "|")
            txtRABOffset.Text = UtilitiesPtr.GetTokenValue(FileString, "DEMOD_EVDO_RAB_OFFSET", "|")
            ' Like the band combo, these Rev A MAC combos need a numeric index within their item
            ' count, or the rest of the load is skipped.
            ComboBoxConfigRevAShortPacket.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "CONFIG_REV_A_MAC_SHORT_PACKET_ENABLE", "|")
            ComboBoxConfigRevAMultiUserPacket.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "CONFIG_REV_A_MAC_MULTI_USER_PACKET_ENABLE", "|")
            txtAclcMaskIHi.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_ACLC_MASK_I_HI", "|")
            txtAclcMaskILo.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_ACLC_MASK_I_LO", "|")
            txtAclcMaskQHi.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_ACLC_MASK_Q_HI", "|")
            txtAclcMaskQLo.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_ACLC_MASK_Q_LO", "|")
            txtAcTxPattern.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_AC_TX_PATTERN", "|")
            txtAccessCycleDuration.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_ACCESS_CYCLE_DURATION", "|")
            txtOpenLoopAdjust.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_OPEN_LOOP_ADJUST", "|")
            txtProbeInitialAdjust.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_PROBE_INITIAL_ADJUST", "|")
            txtProbeNumStep.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_PROBE_NUM_STEP", "|")
            txtPowerStep.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_POWER_STEP", "|")
            txtPreambleLength.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_PREAMBLE_LENGTH", "|")
            ' Enhanced access, preamble slots, sector access max and terminal access max are index
            ' conversions of the same kind. Each is a point where a bad file value stops the load.
            ComboBoxEnhancedAccess.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_ENHANCED_ACCESS", "|")
            ComboBoxPreambleSlots.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_PREAMBLE_SLOTS", "|")
            TextBoxAccessOffset.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_ACCESS_OFFSET", "|")
            ComboBoxSectorAccessMax.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_SECTOR_ACCESS_MAX", "|")
            ComboBoxTermAccessMax.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "MOD_RAC_TERM_ACCESS_MAX", "|")
            ' The Rev 0 reverse traffic keys are read back into the txt* controls. The key strings
            ' here must match the save handler's exactly, including the NORM spelling for the
            ' nominal data offset.
            txtAckGain.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_ACK_GAIN", "|")
            txtDataOffsetNom.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DATA_OFFSET_NORM", "|")
            txtDataOffset9K6.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DATA_OFFSET_9K6", "|")
            txtDataOffset19K2.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DATA_OFFSET_19K2", "|")
            txtDataOffset38K4.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DATA_OFFSET_38K4", "|")
            txtDataOffset76K8.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DATA_OFFSET_76K8", "|")
            txtDataOffset153K6.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DATA_OFFSET_153K6", "|")
            txtDrcValue.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DRC_VALUE", "|")
            txtDrcCover.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DRC_COVER", "|")
            txtDrcGain.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DRC_GAIN", "|")
            txtDrcLength.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DRC_LENGTH", "|")
            txtDrcGating.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_DRC_GATING", "|")
            txtFrameOffset.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_FRAME_OFFSET", "|")
            txtRpcEnable.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RPC_ENABLE", "|")
            txtRpcStep.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RPC_STEP", "|")
            txtRri.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RRI", "|")
            txtRtclcMaskIHi.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RTCLC_MASK_I_HI", "|")
            txtRtclcMaskILo.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RTCLC_MASK_I_LO", "|")
            txtRtclcMaskQHi.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RTCLC_MASK_Q_HI", "|")
            txtRtclcMaskQLo.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RTCLC_MASK_Q_LO", "|")
            txtRtcTxPattern.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RTC_TX_PATTERN", "|")
            txtRtcTxDutyCycle.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_O_RTC_TX_DUTY_CYCLE", "|")
            ' The Rev A keys fill the TextBoxModRTCRevA* controls. Because each key name carries
            ' its REV_A prefix, these values never overwrite the Rev 0 boxes above.
            TextBoxModRTCRevADRCValue.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DRC_VALUE", "|")
            TextBoxModRTCRevADRCCover.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DRC_COVER", "|")
            TextBoxModRTCRevADRCLength.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DRC_LENGTH", "|")
            TextBoxModRTCRevADRCGating.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DRC_GATING", "|")
            TextBoxModRTCRevADRCGain.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DRC_GAIN", "|")
            TextBoxModRTCRevAACKGain.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_ACK_GAIN", "|")
            TextBoxModRTCRevADSCValue.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DSC_VALUE", "|")
            TextBoxModRTCRevADSCLength.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DSC_LENGTH", "|")
            TextBoxModRTCRevADSCGain.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_DSC_GAIN", "|")
            TextBoxModRTCRevARPCStep.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_RPC_STEP", "|")
            TextBoxModRTCRevAFrameOffset.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_FRAME_OFFSET", "|")
            TextBoxModRTCRevARPCEnable.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_RPC_ENABLE", "|")
            TextBoxModRTCRevARTCTxPattern.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_RTC_TX_PATTERN", "|")
            TextBoxModRTCRevALCMMaskIHi.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_LCM_MASK_I_HI", "|")
            TextBoxModRTCRevALCMMaskILo.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_LCM_MASK_I_LO", "|")
            TextBoxModRTCRevALCMMaskQHi.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_LCM_MASK_Q_HI", "|")
            TextBoxModRTCRevALCMMaskQLo.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_LCM_MASK_Q_LO", "|")
            TextBoxModRTCRevARRIPayload.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_RRI_PAYLOAD", "|")
            TextBoxModRTCRevAHiCapLoLatency.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_HI_CAP_LO_LAT", "|")
            TextBoxModRTCRevAGainTransition.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_GAIN_TRANS", "|")
            TextBoxModRTCRevAT2PPreTransition.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_T2P_PRE_TRANS", "|")
            TextBoxModRTCRevAT2PPostTransition.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_T2P_POST_TRANS", "|")
            TextBoxModRTCRevAARQMode.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_ARQ_MODE", "|")
            TextBoxModRTCRevAAuxPILMinPayload.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_AUX_PIL_MIN_PAYLOAD", "|")
            TextBoxModRTCRevAAuxPilotGain.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_AUX_PILOT_GAIN", "|")
            TextBoxModRTCRevARRIGainPreTransition.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_RRI_GAIN_PRE_TRANS", "|")
            TextBoxModRTCRevARRIGainPostTransition.Text = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_RRI_GAIN_POST_TRANS", "|")
            ' The ACK mode combo is the last assignment. It is reached only if every earlier
            ' conversion succeeded.
            ComboBoxModRTCRevAAckMode.SelectedIndex = UtilitiesPtr.GetTokenValue(FileString, "MOD_RTC_REV_A_ACK_MODE", "|")

        Catch ex As Exception
            ' Conversion and range errors from the combo assignments end up here, as does any
            ' error raised inside GetTokenValue. By that point the controls filled so far keep
            ' their new values.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
