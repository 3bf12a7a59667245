' Shows the inputs for the carrier commands on this form and sends a W_CARRIER command to the
' radio. Two radio-button handlers switch the WPC_VAR controls between a write layout and a read
' layout. The write layout uses the write mask and force value, and the read layout uses the read
' mask and read values. The carrier button reads the carrier fields, checks their ranges, packs
' the option buttons into bit strings and turns each string into hex. It then joins every field
' into the form-level HexIn string and passes it to CommP2K, which also receives AnsP2K.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
#End Region
Partial Friend Class Form3GSM_WCDMA_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the write layout: it enables the write-mask and force-value inputs, disables the
    ''' read inputs and clears every field.
    ''' </summary>
    Private Sub RadioButtonWPC_VARWrite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonWPC_VARWrite.CheckedChanged
        Try
            'If loading the form then exit subroutine
            If Form3GSM_WCDMA_1Ptr Is Nothing Then Exit Sub
            ' CheckedChanged fires for the button being unchecked as well as the one being
            ' checked, so only the newly checked button does the work.
            If sender.Checked Then
                'code below enables/disables controls
                LabelWPC_VARWriteMask.Enabled = True
                TextBoxWPC_VARWriteMask.Enabled = True
                LabelWPC_VARForceValue.Enabled = True
                TextBoxWPC_VARForceValue.Enabled = True
                LabelWPC_VARReadMask.Enabled = False
                TextBoxWPC_VARReadMask.Enabled = False
                LabelWPC_VARReadValues.Enabled = False
                TextBoxWPC_VARReadValues.Enabled = False
                'reset controls
                TextBoxWPC_VARReadMask.Text = ""
                TextBoxWPC_VARWriteMask.Text = ""
                TextBoxWPC_VARForceValue.Text = ""
                TextBoxWPC_VARReadValues.Text = ""
                ' Setting SelectedIndex to -1 clears the WPC_VAR selection, so no choice made in
                ' the other mode carries over.
                ComboBoxWPC_VAR.SelectedIndex = -1
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the read layout, the mirror of the write handler: the read inputs are enabled, the
    ''' write inputs are disabled and all fields are cleared.
    ''' </summary>
    Private Sub RadioButtonWPC_VARRead_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonWPC_VARRead.CheckedChanged
        Try
            'If loading the form then exit subroutine
            If Form3GSM_WCDMA_1Ptr Is Nothing Then Exit Sub
            If sender.Checked Then
                'code below enables/disables controls
                LabelWPC_VARWriteMask.Enabled = False
                TextBoxWPC_VARWriteMask.Enabled = False
                LabelWPC_VARForceValue.Enabled = False
                TextBoxWPC_VARForceValue.Enabled = False
                LabelWPC_VARReadMask.Enabled = True
                TextBoxWPC_VARReadMask.Enabled = True
                LabelWPC_VARReadValues.Enabled = True
                TextBoxWPC_VARReadValues.Enabled = True
                'reset controls
                TextBoxWPC_VARReadMask.Text = ""
                TextBoxWPC_VARWriteMask.Text = ""
                TextBoxWPC_VARForceValue.Text = ""
                TextBoxWPC_VARReadValues.Text = ""
                ComboBoxWPC_VAR.SelectedIndex = -1
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the carrier fields, encodes them and sends W_CARRIER. Any field that fails its check
    ''' shows an error box and exits before anything is sent.
    ''' </summary>
    Private Sub ButtonW_CARRIER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonW_CARRIER.Click

        Dim sMODE As String
        Dim sTransPower As String
        Dim sMaxPower As String
        Dim sMinPower As String
        Dim sCarData As String
        Dim sAction As String
        Dim sPattern As String
        Dim sChan As String
        Dim sScram As String
        Dim sDPCCH As String
        Dim sDPDCH As String
        Dim sChanCode As String
        Dim sScraCode As String
        Dim sOptional As String
        Dim sOptional1 As String
        Dim sFreq As String

        Try
            'empty variables
            sFreq = ""
            ' Every part starts as an empty string, so an option group with no checked button adds
            ' nothing to the packed bit strings.
            sAction = ""
            sTransPower = ""
            sMaxPower = ""
            sMinPower = ""
            sCarData = ""
            sMODE = ""
            sChanCode = ""
            sScraCode = ""
            sOptional = ""
            sPattern = ""
            sChan = ""
            sScram = ""
            sOptional1 = ""
            sDPCCH = ""
            sDPDCH = ""

            'processing frequency
            sFreq = Dec2Hex(Val(TextBoxW_CARRIERFreq.Text), 2)
            ' The numeric check rejects values above 16383 (&H3FFF), such as 20000. The other two
            ' tests are plain string comparisons, so they only hold if sFreq is fixed-width
            ' uppercase hex.
            If Val(TextBoxW_CARRIERFreq.Text) > &H3FFF Or sFreq < "0000" Or sFreq > "3FFF" Then
                IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Enable encodes as 00 and Disable as 01.
            If RadioButtonW_CARRIERActionEnable.Checked = True Then sAction = "00"
            If RadioButtonW_CARRIERActionDisable.Checked = True Then sAction = "01"

            'processing data
            If Val(TextBoxW_CARRIERTransPower.Text) > 127 Or Val(TextBoxW_CARRIERTransPower.Text) < -128 Then
                IntResponse = MsgBox("Invalid Transmit Power value", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' The range -128 to 127 is checked before conversion, so a value such as 200 is
            ' rejected and never reaches Dec2Hex. The max and min power fields follow the same
            ' rule.
            sTransPower = Dec2Hex(Val(TextBoxW_CARRIERTransPower.Text), 1)

            If Val(TextBoxW_CARRIERMaxPower.Text) > 127 Or Val(TextBoxW_CARRIERMaxPower.Text) < -128 Then
                IntResponse = MsgBox("Invalid Max Power value", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            sMaxPower = Dec2Hex(Val(TextBoxW_CARRIERMaxPower.Text), 1)

            If Val(TextBoxW_CARRIERMinPower.Text) > 127 Or Val(TextBoxW_CARRIERMinPower.Text) < -128 Then
                IntResponse = MsgBox("Invalid Min Power value", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            sMinPower = Dec2Hex(Val(TextBoxW_CARRIERMinPower.Text), 1)

            ' The two leading zero bits fill out the carrier data bit string to eight bits.
            sOptional = "00"
            If RadioButtonW_CARRIERPatternAll0.Checked = True Then sPattern = "000"
            If RadioButtonW_CARRIERPatternAll1.Checked = True Then sPattern = "001"
            If RadioButtonW_CARRIERPatternPN9.Checked = True Then sPattern = "010"
            If RadioButtonW_CARRIERPatternPN15.Checked = True Then sPattern = "011"
            If RadioButtonW_CARRIERChannelizationDisable.Checked = True Then sChan = "0"
            If RadioButtonW_CARRIERChannelizationEnable.Checked = True Then sChan = "1"
            If RadioButtonW_CARRIERScramblingDisable.Checked = True Then sScram = "00"
            If RadioButtonW_CARRIERScramblingLong.Checked = True Then sScram = "01"
            If RadioButtonW_CARRIERScramblingShort.Checked = True Then sScram = "10"

            ' For example, PN9 (010) with channelization enabled (1) and long scrambling (01)
            ' gives 00010101, which is 21 as binary, or hex 15.
            sCarData = sOptional & sPattern & sChan & sScram
            sCarData = Dec2Hex(Bin2Dec(sCarData), 1)

            sOptional1 = "00"
            If RadioButtonW_CARRIERDPCCHSF0.Checked = True Then sDPCCH = "000"
            If RadioButtonW_CARRIERDPCCHSF1.Checked = True Then sDPCCH = "001"
            If RadioButtonW_CARRIERDPCCHSF5.Checked = True Then sDPCCH = "101"
            If RadioButtonW_CARRIERDPDCHSF0.Checked = True Then sDPDCH = "000"
            If RadioButtonW_CARRIERDPDCHSF1.Checked = True Then sDPDCH = "001"
            If RadioButtonW_CARRIERDPDCHSF6.Checked = True Then sDPDCH = "110"

            sMODE = sOptional1 & sDPCCH & sDPDCH
            ' For example, DPCCH SF5 (101) and DPDCH SF6 (110) after the 00 prefix give 00101110,
            ' which is 46 as binary, or hex 2E.
            sMODE = Dec2Hex(Bin2Dec(sMODE), 1)

            ' The channelization code and scrambling code are passed through EnsureStringLength
            ' with lengths 1 and 3 before they are appended.
            sChanCode = EnsureStringLength(TextBoxW_CARRIERChanCode.Text, 1, -1)
            sScraCode = EnsureStringLength(TextBoxW_CARRIERScramCode.Text, 3, -1)

            'building hex string
            HexIn = sFreq & sAction & sTransPower & sMaxPower & sMinPower & sCarData & sMODE & sChanCode & sScraCode
            ' The order of the joined fields sets the message layout: frequency, action, three
            ' powers, carrier data, mode, channelization code, then scrambling code.
            CommP2K("W_CARRIER", AnsP2K, HexIn, "", True)

        Catch ex As Exception
            ' Any exception, including one from CommP2K, goes to ErrorHandler and does not
            ' propagate out of the click handler.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
