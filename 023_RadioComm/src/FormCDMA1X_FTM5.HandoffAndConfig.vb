' Drives a handoff command for the device under test, and stores and restores the form's
' acquisition, forward-channel, handoff and reverse-link settings as a text file of "|KEY=value|"
' tokens. The handoff handler checks the band selection and builds a hex payload from band,
' channel and loop mode. It sends the payload through CommQC and colors its button green or red
' from the reply. Save and load mirror each other: save reads every control into one string under
' fixed key names, and load reads the whole file back and looks up each key with
' UtilitiesPtr.GetTokenValue. A key renamed in one handler must therefore be renamed in the other.
' Combo boxes are stored as their SelectedIndex, text boxes as raw text, and the handoff radio
' pair as OL or RPC.
Imports System.IO

Partial Public Class FormCDMA1X_FTM5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pilot acquisition band, saved and restored by index under ACQUIRE_PILOT_BAND, so its item
    ''' order must not change between saving a file and loading it.
    ''' </summary>
    Friend WithEvents comboBandClass As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Pilot acquisition channel, stored as plain ACQUIRE_PILOT_CHANNEL text with no numeric check
    ''' on save or load.
    ''' </summary>
    Friend WithEvents txtChannel As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Sends the handoff request and reports the result only through ButtonHandoff's back color.
    ''' The color is the original one while running or after an early exit, green when the reply
    ''' echoes the request or carries a 00 status, and red otherwise.
    ''' </summary>
    Private Sub ButtonHandoff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHandoff.Click

        ' An exception from the conversion helpers or from CommQC goes to the outer Catch and on
        ' to General.ErrorHandler, which leaves the button in its original color.
        Try

            'NOTE: This function excercises the Base Station.

            'Set Local Variables
            Dim HexChData As String
            ' Band, channel and mode are built separately and then joined in that fixed order to
            ' form the command payload.
            Dim HexBandData As String
            Dim HexModeData As String


            ' reset the local variables 
            HexBandData = ""
            ' Because each part starts as an empty string, a band text that matches no case or a
            ' mode pair with nothing checked adds nothing to the payload, rather than a leftover
            ' value.
            HexChData = ""
            ' The SelectedIndex check below only proves that something is chosen. The band code
            ' comes from the combo's Text, so only CDMA, PCS and AWS produce a band field. Each is
            ' written as eight hex digits and passed through ByteSwap; PCS, for example, starts as
            ' 00000001.
            HexModeData = ""

            ' change to the default color (on each click) 
            Me.ButtonHandoff.BackColor = ButtonColorOrig

            ' check to make sure band was selected (and is valid) 
            If Me.ComboBoxHandoff.SelectedIndex = -1 Then
                ' User did not select one of the list items 
                IntResponse = MsgBox("Not a Valid Selection for Band Class.", MsgBoxStyle.Critical, "Error")
                ' The color was already reset above, so an aborted attempt does not leave the
                ' previous green or red showing. The MsgBox result goes into the shared
                ' IntResponse and is not read here.
                Exit Sub
            End If


            'Convert band class data from Combo Box to Hex
            If Me.ComboBoxHandoff.Text = "CDMA" Then
                'Convert decimal codes into Hex.
                HexBandData = ByteSwap("00000000")
            ElseIf Me.ComboBoxHandoff.Text = "PCS" Then
                'Convert decimal codes into Hex.
                HexBandData = ByteSwap("00000001")
            ElseIf Me.ComboBoxHandoff.Text = "AWS" Then
                'Convert decimal codes into Hex.
                HexBandData = ByteSwap("0000000F")
            End If

            'Check Open Loop Radio Button Code 
            If Me.RadioButtonHandoffOpenLoop.Checked = True Then
                ' Open loop is encoded as the one-byte mode value 00.
                HexModeData = "00"
            ElseIf Me.RadioButtonHandoffRPC.Checked = True Then
                ' RPC is encoded as 01, and if neither radio button is checked the mode field
                ' stays empty. The channel that follows comes from Val, which returns 0 for empty
                ' or non-numeric text, then goes through Dec2Hex with a width argument of 2 and
                ' then ByteSwap.
                HexModeData = "01"
            End If

            'Convert channel code into Hex
            HexChData = ByteSwap(Dec2Hex(Val(Me.TextBoxHandoff.Text), 2))

            ' Send and Receive Data.
            CommQC("FTM_HANDOFF", AnsQC, HexBandData & HexChData & HexModeData, HexOut, True)

            ' CommQC sets AnsQC and HexOut. If FullSendData equals FullReturnData, the attempt
            ' counts as a success. Otherwise Mid reads characters 13 and 14 of HexOut, because Mid
            ' is 1-based. With two hex digits per byte that is the seventh byte, and 00 there is
            ' taken as accepted. In a reply beginning AABBCCDDEEFF00, for example, the check reads
            ' that final 00.
            If AnsQC = True Then
                ' Compare the Send and Receive Data (If Same, then the test was successful)
                If FullSendData = FullReturnData Then
                    ' The test passed.
                    Me.ButtonHandoff.BackColor = ButtonColorGreen
                Else
                    'Check return value to see if command was accepted.
                    If Mid(HexOut, 13, 2) = "00" Then
                        'Command succeeded
                        Me.ButtonHandoff.BackColor = ButtonColorGreen
                    Else
                        'Command failed
                        Me.ButtonHandoff.BackColor = ButtonColorRed
                    End If

                End If
            Else
                ' The test failed.
                Me.ButtonHandoff.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            ' Exceptions are reported through the shared handler with an empty context string
            ' instead of a message box here.
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the whole configuration as one string before asking for a file name, so cancelling
    ''' the dialog leaves no file touched. Each entry has the form "|KEY=value|". The load handler
    ''' looks values up by key name with "|" as the delimiter, so the order written here does not
    ''' have to match the order in which load reads them.
    ''' </summary>
    Private Sub ButtonSaveConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveConfig.Click

        Try

            'Local variables
            Dim CollectedData As String
            Dim FileName As String

            'Initialize Variables
            CollectedData = ""
            FileName = ""

            ' collect the data 

            'Pilot Acquisition Settings
            CollectedData = CollectedData & "|ACQUIRE_PILOT_BAND=" & Me.comboBandClass.SelectedIndex & "|" & vbCrLf
            ' Combo boxes are saved by SelectedIndex, so a combo with nothing selected is written
            ' as -1. Loading -1 back clears the selection.
            CollectedData = CollectedData & "|ACQUIRE_PILOT_MODE=" & Me.comboACQMode.SelectedIndex & "|" & vbCrLf
            ' Text boxes are saved exactly as typed, including empty text. Only these first three
            ' entries end with vbCrLf.
            CollectedData = CollectedData & "|ACQUIRE_PILOT_CHANNEL=" & Me.txtChannel.Text & "|" & vbCrLf

            'FTM to fwd RC
            CollectedData = CollectedData & "|ASSIGN_RFC_CONFIG=" & Me.comboRadioCFGRFC.SelectedIndex & "|"
            ' From this key on, entries have no line break between them, so adjacent tokens meet
            ' as "||" and the rest of the configuration sits on one line of the file.
            CollectedData = CollectedData & "|ASSIGN_RFC_FRAME_OFFSET=" & Me.txtFrameOffsetRFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RFC_FCH_RATE=" & Me.txtFchRate.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RFC_ENABLE_RPC=" & Me.txtEnableRpc.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RFC_NUM_PREAMBLES=" & Me.txtNumPreamblesRFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RFC_TX_PATTERN=" & Me.txtTxPatternRFC.Text & "|"

            'FTM to fwd FFC
            CollectedData = CollectedData & "|ASSIGN_FFC_CONFIG=" & Me.comboRadioCFGFFC.SelectedIndex & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_WALSH=" & Me.txtFFCWalsh.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_QOF_MASK_ID=" & Me.txtQofMaskIdFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_BYPASS_LC=" & Me.txtBypassLcFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_FRAME_OFFSET=" & Me.txtFrameOffsetFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_SUBCHAN_GAIN=" & Me.txtSubChanGainFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_FFPC_ENABLE=" & Me.txtFFPCEnableFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_FPC_MODE=" & Me.txtFpcModeFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_INIT_SETPT=" & Me.txtInitSetPtFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_TARGET_FER=" & Me.txtTargetFerFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_MIN_SETPT=" & Me.txtMinSetPtFFC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FFC_MAX_SETPT=" & Me.txtMaxSetPtFFC.Text & "|"

            'FTM to fwd SCH
            CollectedData = CollectedData & "|ASSIGN_RSC_CONFIG=" & Me.comboRadioCFGRSC.SelectedIndex & "|"
            ' Forward supplemental-channel keys use the RSC prefix, and load must ask for these
            ' exact spellings.
            CollectedData = CollectedData & "|ASSIGN_RSC_SCH_RATE=" & Me.txtSchRateRSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RSC_CODING_TYPE=" & Me.txtCodingTypeRSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RSC_TX_PATTERN=" & Me.txtTxPatternRSC.Text & "|"

            'FTM to fwd FSC
            CollectedData = CollectedData & "|ASSIGN_FSC_CONFIG=" & Me.comboRadioCFGFSC.SelectedIndex & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_WALSH=" & Me.txtFSCWalsh.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_QOF_MASK_ID=" & Me.txtQofMaskIdFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_SCH_RATE=" & Me.txtSchRateFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_CODING_TYPE=" & Me.txtCodingTypeFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_FFPC_ENABLE=" & Me.txtFFPCEnableFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_FPC_MODE=" & Me.txtFpcModeFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_INIT_SETPT=" & Me.txtInitSetPtFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_TARGET_FER=" & Me.txtTargetFerFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_MIN_SETPT=" & Me.txtMinSetPtFSC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FSC_MAX_SETPT=" & Me.txtMaxSetPtFSC.Text & "|"


            'Handoff Settings
            CollectedData = CollectedData & "|HANDOFF_BAND=" & Me.ComboBoxHandoff.SelectedIndex & "|"
            ' The handoff band is saved by index, but the handoff command reads the combo's Text,
            ' so reordering ComboBoxHandoff's items changes which band a stored index brings back.
            CollectedData = CollectedData & "|HANDOFF_CHANNEL=" & Me.TextBoxHandoff.Text & "|"
            ' Collection the open loop settings 
            If Me.RadioButtonHandoffOpenLoop.Checked = True Then
                ' When neither radio button is checked, the Else branch still writes RPC, so
                ' reloading the file always checks one of the two.
                CollectedData = CollectedData & "|HANDOFF_MODE=OL|"
            Else
                CollectedData = CollectedData & "|HANDOFF_MODE=RPC|"
            End If

            'Reverse Link

            'FTM to rev FDCC
            CollectedData = CollectedData & "|ASSIGN_FDCC_CONFIG=" & Me.comboRadioCFGFDCC.SelectedIndex & "|"
            ' Reverse-link keys follow the same pattern, and each one needs a matching
            ' GetTokenValue call in ButtonLoadConfig_Click to be restored.
            CollectedData = CollectedData & "|ASSIGN_FDCC_WALSH=" & Me.txtFDCCWalsh.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_QOF_MASK_ID=" & Me.txtQofMaskIdFDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_BYPASS_LC=" & Me.txtBypassLcFDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_SO_PRI=" & Me.txtSOPri.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_SO_SEC=" & Me.txtSOSec.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_FRAME_OFFSET=" & Me.txtFrameOffsetFDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_ILPC_ENABLE=" & Me.txtILPCEnable.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_OLPC_ENABLE=" & Me.txtOLPCEnable.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_INIT_SETPT=" & Me.txtInitSetPtFDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_SUBCHAN_GAIN=" & Me.txtSubChanGainFDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_TARGET_FER=" & Me.txtTargetFerFDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_MIN_SETPT=" & Me.txtMinSetPtFDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_FDCC_MAX_SETPT=" & Me.txtMaxSetPtFDCC.Text & "|"

            'FTM to rev DCC
            CollectedData = CollectedData & "|ASSIGN_RDCC_CONFIG=" & Me.comboRadioCFGRDCC.SelectedIndex & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_FRAME_OFFSET=" & Me.txtFrameOffsetRDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_SCH_ON=" & Me.txtSchOn.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_SCH_RC=" & Me.txtSchRc.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_SCH_TURBO=" & Me.txtSchTurbo.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_SCH_LTU_SIZE=" & Me.txtSchLtuSize.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_SCH_RATE=" & Me.txtSchRateRDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_NUM_PREAMBLES=" & Me.txtNumPreamblesRDCC.Text & "|"
            CollectedData = CollectedData & "|ASSIGN_RDCC_TX_PATTERN=" & Me.txtTxPatternRDCC.Text & "|"


            'Write the file
            FormGeneralPtr.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            ' The dialog belongs to FormGeneralPtr, so its properties are set on every click
            ' rather than relying on values left by an earlier use.
            FormGeneralPtr.SaveFileDialog1.FilterIndex = 0
            FormGeneralPtr.SaveFileDialog1.DefaultExt = ".txt"
            ' Clearing FileName first is what lets the empty-name test below detect a cancelled
            ' dialog, because the ShowDialog result is not checked.
            FormGeneralPtr.SaveFileDialog1.FileName = ""
            FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
            FormGeneralPtr.SaveFileDialog1.ShowDialog()
            ' Get the file name 
            FileName = FormGeneralPtr.SaveFileDialog1.FileName

            ' Returning here discards CollectedData without writing anything.
            If FileName = "" Then
                ' This was cancelled 
                Return
            End If

            ' Save the data into a user selected file 

            Try
                ' open the file for writing 
                FileOpen(1, FileName, OpenMode.Output)

                ' write out the data 
                PrintLine(1, CollectedData)

                'close the file 
                FileClose(1)
            Catch
                ' There was an error saving data. So show error message 
                ' and exit this function.
                IntResponse = MsgBox("Error while saving data to file.", MsgBoxStyle.Critical, "Error")
                ' The inner Catch turns any open or write failure into a message box and exits, so
                ' such failures never reach General.ErrorHandler. OpenMode.Output replaces an
                ' existing file, which the overwrite prompt has already confirmed, and PrintLine
                ' adds a line terminator after the data.
                Exit Sub
            End Try

        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the chosen file in one piece and pushes each stored value into its control in the
    ''' listed order. An exception partway through, such as an index that does not convert to an
    ''' integer or lies outside a combo's item range, leaves the earlier controls updated and the
    ''' later ones unchanged, and then goes to the outer handler.
    ''' </summary>
    Private Sub ButtonLoadConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadConfig.Click
        Try

            'Local Variables
            Dim FileName As String
            ' FileReader holds the entire file text, not a reader object.
            Dim FileReader As String

            'Initialize Variables
            FileName = ""
            FileReader = ""

            'Read the File
            FormGeneralPtr.OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 0
            FormGeneralPtr.OpenFileDialog1.DefaultExt = ".txt"
            ' FileName is cleared so that the empty-name test can detect a cancel, as in the save
            ' handler.
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Read from File"
            FormGeneralPtr.OpenFileDialog1.ShowDialog()
            ' Get the file name 
            FileName = FormGeneralPtr.OpenFileDialog1.FileName

            ' Cancelling leaves every control untouched.
            If FileName = "" Then
                ' This was cancelled 
                Exit Sub
            End If
            ' Get the data from a user selected file 

            Try
                ' open the file for reading 
                Dim FileRead As New StreamReader(FileName)

                ' read out the data into the variable 
                FileReader = FileRead.ReadToEnd()

                'close the file 
                FileRead.Close()
            Catch
                ' There was an error reading data. So show error message 
                ' and exit this function.
                IntResponse = MsgBox("Error while reading data from file.", MsgBoxStyle.Critical, "Error")
                ' A read failure shows a message and exits before any control has been changed.
                Exit Sub
            End Try


            'Write Data to Windows Form

            'Pilot Acquisition Settings
            Me.comboBandClass.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ACQUIRE_PILOT_BAND", "|")
            ' SelectedIndex is an Integer, so the returned token is converted implicitly. A value
            ' of -1 clears the selection, and any other value must fall within the combo's item
            ' list.
            Me.comboACQMode.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ACQUIRE_PILOT_MODE", "|")
            ' Text boxes take the token exactly as found.
            Me.txtChannel.Text = UtilitiesPtr.GetTokenValue(FileReader, "ACQUIRE_PILOT_CHANNEL", "|")

            'FTM to fwd RC
            Me.comboRadioCFGRFC.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RFC_CONFIG", "|")
            Me.txtFrameOffsetRFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RFC_FRAME_OFFSET", "|")
            Me.txtFchRate.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RFC_FCH_RATE", "|")
            Me.txtEnableRpc.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RFC_ENABLE_RPC", "|")
            Me.txtNumPreamblesRFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RFC_NUM_PREAMBLES", "|")
            Me.txtTxPatternRFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RFC_TX_PATTERN", "|")

            'FTM to fwd FFC
            Me.comboRadioCFGFFC.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_CONFIG", "|")
            Me.txtFFCWalsh.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_WALSH", "|")
            Me.txtQofMaskIdFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_QOF_MASK_ID", "|")
            Me.txtBypassLcFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_BYPASS_LC", "|")
            Me.txtFrameOffsetFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_FRAME_OFFSET", "|")
            Me.txtSubChanGainFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_SUBCHAN_GAIN", "|")
            Me.txtFFPCEnableFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_FFPC_ENABLE", "|")
            Me.txtFpcModeFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_FPC_MODE", "|")
            Me.txtInitSetPtFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_INIT_SETPT", "|")
            Me.txtTargetFerFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_TARGET_FER", "|")
            Me.txtMinSetPtFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_MIN_SETPT", "|")
            Me.txtMaxSetPtFFC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FFC_MAX_SETPT", "|")

            'FTM to fwd SCH
            Me.comboRadioCFGRSC.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RSC_CONFIG", "|")
            ' The RSC and FSC keys load in the same grouping the save handler writes them in, one
            ' call per control.
            Me.txtSchRateRSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RSC_SCH_RATE", "|")
            Me.txtCodingTypeRSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RSC_CODING_TYPE", "|")
            Me.txtTxPatternRSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RSC_TX_PATTERN", "|")

            'FTM to fwd FSC
            Me.comboRadioCFGFSC.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_CONFIG", "|")
            Me.txtFSCWalsh.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_WALSH", "|")
            Me.txtQofMaskIdFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_QOF_MASK_ID", "|")
            Me.txtSchRateFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_SCH_RATE", "|")
            Me.txtCodingTypeFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_CODING_TYPE", "|")
            Me.txtFFPCEnableFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_FFPC_ENABLE", "|")
            Me.txtFpcModeFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_FPC_MODE", "|")
            Me.txtInitSetPtFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_INIT_SETPT", "|")
            Me.txtTargetFerFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_TARGET_FER", "|")
            Me.txtMinSetPtFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_MIN_SETPT", "|")
            Me.txtMaxSetPtFSC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FSC_MAX_SETPT", "|")

            'Handoff Settings
            Me.ComboBoxHandoff.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "HANDOFF_BAND", "|")
            ' The handoff band index is restored here, and the handoff command later turns it back
            ' into a band code through the selected item's Text.
            Me.TextBoxHandoff.Text = UtilitiesPtr.GetTokenValue(FileReader, "HANDOFF_CHANNEL", "|")
            ' UCase makes the match case-insensitive, so "ol" also selects open loop, and any
            ' value other than OL selects RPC.
            If UCase(UtilitiesPtr.GetTokenValue(FileReader, "HANDOFF_MODE", "|")) = "OL" Then
                ' Only one button is set, and WinForms radio grouping clears the other when both
                ' sit in the same container.
                Me.RadioButtonHandoffOpenLoop.Checked = True
            Else
                Me.RadioButtonHandoffRPC.Checked = True
            End If

            'Reverse Link

            'FTM to rev FDCC
            Me.comboRadioCFGFDCC.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_CONFIG", "|")
            ' The reverse-link lookups follow the save order, although lookups by key would work
            ' in any order.
            Me.txtFDCCWalsh.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_WALSH", "|")
            Me.txtQofMaskIdFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_QOF_MASK_ID", "|")
            Me.txtBypassLcFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_BYPASS_LC", "|")
            Me.txtSOPri.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_SO_PRI", "|")
            Me.txtSOSec.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_SO_SEC", "|")
            Me.txtFrameOffsetFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_FRAME_OFFSET", "|")
            Me.txtILPCEnable.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_ILPC_ENABLE", "|")
            Me.txtOLPCEnable.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_OLPC_ENABLE", "|")
            Me.txtInitSetPtFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_INIT_SETPT", "|")
            Me.txtSubChanGainFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_SUBCHAN_GAIN", "|")
            Me.txtTargetFerFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_TARGET_FER", "|")
            Me.txtMinSetPtFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_MIN_SETPT", "|")
            Me.txtMaxSetPtFDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_FDCC_MAX_SETPT", "|")

            'FTM to rev DCC
            Me.comboRadioCFGRDCC.SelectedIndex = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_CONFIG", "|")
            Me.txtFrameOffsetRDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_FRAME_OFFSET", "|")
            Me.txtSchOn.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_SCH_ON", "|")
            Me.txtSchRc.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_SCH_RC", "|")
            Me.txtSchTurbo.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_SCH_TURBO", "|")
            Me.txtSchLtuSize.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_SCH_LTU_SIZE", "|")
            Me.txtSchRateRDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_SCH_RATE", "|")
            Me.txtNumPreamblesRDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_NUM_PREAMBLES", "|")
            ' Reaching this last assignment means every earlier combo index converted and fell
            ' within range.
            Me.txtTxPatternRDCC.Text = UtilitiesPtr.GetTokenValue(FileReader, "ASSIGN_RDCC_TX_PATTERN", "|")


        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
