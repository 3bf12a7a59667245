' Event handlers on a Windows Forms dialog turn control values into hexadecimal command strings,
' send them with CommP2K under a named command together with AnsP2K, and show the reply. Each
' button handler validates its inputs first and returns after a MsgBox on the first bad value.
' When inputs are valid, it concatenates fixed-width fields into a payload string. The form fields
' HexIn, HexOut, IntResponse and InputAnswer are shared by all handlers, so a reply in HexOut is
' read straight after the call that filled it. Two SelectedIndexChanged handlers prepare the mask
' and TX UARFCN boxes that the WPC_VAR and WUPD_COMP buttons later read. Any exception is passed
' to ErrorHandler instead of reaching the form.
Option Strict Off
Option Explicit On
Partial Friend Class Form3GSM_WCDMA_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the WSCMP payload as frequency, then action, then AFC DAC, then synch timeout, and
    ''' splits a reply longer than three characters into a status and an AFC DAC value.
    ''' </summary>
    Private Sub ButtonWSCMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWSCMP.Click

        Try

            Dim strFreq As String
            Dim strAction As String
            Dim strAFCDAC As String
            Dim strSynchTimeout As String
            Dim lngSynchTimeout As Integer


            If ComboBoxWSCMP.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WSCMP Action.", MsgBoxStyle.Critical, "Error")
            Else

                ' Val gives 0 for text that does not start with a number, so an empty or
                ' non-numeric box becomes frequency 0 and passes the range check.
                strFreq = Dec2Hex(Val(TextBoxWSCMPFreq.Text), 2)

                ' strFreq is compared with "0000" and "3FFF" as a string, character by character,
                ' which relies on Dec2Hex producing a fixed width of upper-case digits; the Val
                ' test guards the numeric upper bound separately.
                If Val(TextBoxWSCMPFreq.Text) > &H3FFF Or strFreq < "0000" Or strFreq > "3FFF" Then
                    IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
                Else

                    ' Every combo entry starts with a two-character hex code, and only that code
                    ' goes on the wire.
                    strAction = Mid(ComboBoxWSCMP.Text, 1, 2)

                    'If Action is "Disable" then skip other inputs
                    If strAction = "FF" Then
                        ' With action FF, the payload is only frequency plus "FF", because both
                        ' trailing fields are empty strings.
                        strAFCDAC = ""
                        strSynchTimeout = ""
                    Else
                        strAFCDAC = "00"
                        lngSynchTimeout = Val(TextBoxWSCMPSynchTimeout.Text)

                        ' For example, 1000 passes and is sent as Dec2Hex(1000, 2), while 300 or
                        ' 70000 stops the command before anything is sent.
                        If lngSynchTimeout < 320 Or lngSynchTimeout > 65535 Then
                            IntResponse = MsgBox("Invalid Synch Timeout.  Must be between 320 and 65535 mS.", MsgBoxStyle.Critical, "Error")
                            Exit Sub
                        Else
                            strSynchTimeout = Dec2Hex(lngSynchTimeout, 2)

                        End If

                    End If

                    CommP2K("WSCMP", AnsP2K, strFreq & strAction & strAFCDAC & strSynchTimeout, HexOut, True)

                    ' A reply of three characters or fewer is ignored, which leaves the previous
                    ' response and AFC DAC text on screen.
                    If Len(HexOut) > 3 Then
                        TextBoxWSCMPResponse.Text = Mid(HexOut, 1, 2)
                        ' Every character after the two-character status is treated as one hex
                        ' number and shown in decimal.
                        TextBoxWSCMPAFCDAC.Text = Hex2Dec(Mid(HexOut, 3), False)
                    End If

                End If

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Keeps the TX UARFCN box in step with the chosen update type, so ButtonWUPD_COMP_Click reads
    ''' a value only when the user could type one.
    ''' </summary>
    Private Sub ComboBoxWUPD_COMP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxWUPD_COMP.SelectedIndexChanged

        Try

            Dim strUPD As String

            If ComboBoxWUPD_COMP.SelectedIndex = -1 Then
                'Do nothing
            Else

                strUPD = Mid(ComboBoxWUPD_COMP.Text, 1, 2)  'UPD Compute Type
                ' Codes outside this list leave the label and box as they were, including their
                ' text.
                Select Case strUPD

                    'Enable TX_UARFCN for Update DPCH Timing Only and Update All Parms
                    Case "01", "FF", "99"
                        LabelWUPD_COMPTXFREQ.Enabled = True
                        TextBoxWUPD_TXUARFCN.Enabled = True
                        ' Clearing the box on every change stops a stale UARFCN from an earlier
                        ' selection being sent.
                        TextBoxWUPD_TXUARFCN.Text = ""

                    Case "02"

                        LabelWUPD_COMPTXFREQ.Enabled = False
                        TextBoxWUPD_TXUARFCN.Enabled = False
                        TextBoxWUPD_TXUARFCN.Text = ""

                End Select

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Sends the one-byte update code, a fixed "00" byte, and the TX UARFCN only when the code has
    ''' the flag tested below, then shows the raw reply.
    ''' </summary>
    Private Sub ButtonWUPD_COMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWUPD_COMP.Click

        Try

            Dim strTXUARFCN As String
            Dim strUpdateParms As String
            Dim strUPD As String
            Dim intStrLen As Integer

            If ComboBoxWUPD_COMP.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for WUPD_COMP Update Bitmask", MsgBoxStyle.Critical, "Error")
            Else
                strUpdateParms = Mid(ComboBoxWUPD_COMP.Text, 1, 2)  'UPD Compute Type
                ' Code 99 means the update byte is typed by hand instead of taken from the list.
                If strUpdateParms = "99" Then
                    'Entry of tasks by the user as integer is preferable, but for flexibility I allow here hex
                    Do
                        InputAnswer = InputBox("Enter WUPD_COMP Parameter (1 Byte Hex)", "WUPD_COMP Parameter Manual Entry", "")
                        ' InputBox returns an empty string on Cancel, so an empty entry and Cancel
                        ' both abort without sending.
                        If InputAnswer = "" Then Exit Sub 'Cancel was entered
                        intStrLen = Len(InputAnswer)
                        ' Only the length is checked, so any two characters are accepted even if
                        ' they are not hex digits.
                        If intStrLen <> 2 Then
                            IntResponse = MsgBox("Invalid WUPD_COMP Parameter Value", MsgBoxStyle.Critical, "Error")
                        Else
                            strUPD = InputAnswer
                            Exit Do
                        End If
                    Loop
                Else
                    strUPD = Mid(ComboBoxWUPD_COMP.Text, 1, 2)  'UPD Compute Type
                End If
                ' The code is converted to a number and then to a binary string, and the 16th
                ' character of that string decides whether a TX UARFCN field follows.
                If Mid(Dec2Bin(Hex2Dec(strUPD, False)), 16, 1) = "1" Then

                    'Bit 7 (Act Dur) = 1, so TX_UARFCN must be entered from TextBoxWUPD_TXUARFCN
                    strTXUARFCN = Dec2Hex(Val(TextBoxWUPD_TXUARFCN.Text), 2)

                    'IDLE Frequency = 0xFFFF therefore 0xFFFE = 65534 (3FFF = 16383 for lo range)
                    If Val(TextBoxWUPD_TXUARFCN.Text) > &H3FFF Or strTXUARFCN < "0000" Or strTXUARFCN > "3FFF" Then
                        IntResponse = MsgBox("Not a Valid Entry for TX UARFCN for WUPD_COMP", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                Else
                    strTXUARFCN = ""
                End If
                ' When the flag is clear, strTXUARFCN is empty, so the payload is just the code
                ' byte and "00".
                HexIn = strUPD & "00" & strTXUARFCN
                CommP2K("WUPD_COMP", AnsP2K, HexIn, HexOut, True)
                TextBoxWUPD_Response.Text = HexOut
            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Fills the read or write mask box with a single-bit mask for the chosen variable ID, which
    ''' ButtonWPC_VAR_Click later sends.
    ''' </summary>
    Private Sub ComboBoxWPC_VAR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxWPC_VAR.SelectedIndexChanged

        Try

            Dim strVarID As String
            Dim strMask As String


            If ComboBoxWPC_VAR.SelectedIndex = -1 Then
                'Do nothing
            Else


                strVarID = Mid(ComboBoxWPC_VAR.Text, 1, 2) 'Find this entry in the sheet

                ' The IDs are matched as two-character strings, and the cases jump over 14 to 16,
                ' 19 and 21; any unlisted ID sets an empty mask.
                Select Case strVarID
                    Case "05"
                        strMask = "00000020"
                    Case "06"
                        strMask = "00000040"
                    Case "07"
                        strMask = "00000080"
                    Case "08"
                        strMask = "00000100"
                    Case "09"
                        strMask = "00000200"
                    Case "10"
                        strMask = "00000400"
                    Case "11"
                        strMask = "00000800"
                    Case "12"
                        strMask = "00001000"
                    Case "13"
                        strMask = "00002000"
                    Case "17"
                        strMask = "00020000"
                    Case "18"
                        strMask = "00040000"
                    Case "20"
                        strMask = "00100000"
                    Case "22"
                        strMask = "00400000"
                    Case "23"
                        strMask = "00800000"
                    Case Else
                        strMask = ""
                End Select

                ' If both radio buttons are unchecked, the mask is computed but written nowhere.
                If RadioButtonWPC_VARRead.Checked = True Then
                    TextBoxWPC_VARReadMask.Text = strMask
                End If

                If RadioButtonWPC_VARWrite.Checked = True Then
                    TextBoxWPC_VARWriteMask.Text = strMask
                End If

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Sends read mask, write mask and force values, where the count of set bits in the write mask
    ''' fixes how many four-character force values must be given.
    ''' </summary>
    Private Sub ButtonWPC_VAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWPC_VAR.Click

        Try

            Dim strReadMask As String
            Dim strWriteMask As String
            Dim intTest As Int16
            Dim strNumVal As String
            Dim intDec As Integer
            Dim intBin As String
            Dim intChar As Integer

            strReadMask = EnsureStringLength(TextBoxWPC_VARReadMask.Text, 4, -1)
            strWriteMask = EnsureStringLength(TextBoxWPC_VARWriteMask.Text, 4, -1)

            ' intBin holds a binary string despite its name, and only its first 32 characters are
            ' examined below.
            intDec = Hex2Dec(strWriteMask, False)
            intBin = Dec2Bin(intDec)

            'Use the Bin string to find how many number values are needed to be entered depending on the number of one's in the Write Mask
            intTest = 0
            ' Mid returns an empty string past the end of the text, so a shorter binary string
            ' simply counts fewer ones.
            For intChar = 1 To 32
                If Mid(intBin, intChar, 1) = "1" Then intTest = intTest + 1
            Next intChar

            strNumVal = TextBoxWPC_VARForceValue.Text
            ' For example, a binary write mask with two "1" characters needs exactly 8 characters
            ' of force values, and a mask with none needs an empty box.
            If Len(strNumVal) <> intTest * 4 Then
                IntResponse = MsgBox("Incorrect Number of Force Values", MsgBoxStyle.Critical, "Error")
                Exit Sub
            Else
                HexIn = strReadMask & strWriteMask & strNumVal
            End If


            CommP2K("WPC_VAR", AnsP2K, HexIn, HexOut, True)
            TextBoxWPC_VARReadValues.Text = HexOut

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Packs mode, link and algorithm into one flags value, then sends flags, pattern code and step
    ''' size as a single command without reading any reply.
    ''' </summary>
    Private Sub ButtonWPC_TPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWPC_TPC.Click

        Try

            Dim strSId As String
            Dim strPattern As String
            Dim strFlags As String
            Dim strValue As String


            If ComboBoxWPC_TPC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Pattern", MsgBoxStyle.Critical, "Error")
            Else

                ' The flags are built as four binary digits: mode (0 for single shot), link (0 for
                ' uplink), then two algorithm bits.
                If RadioButtonWPC_TPCModeSingleShot.Checked = True Then
                    strSId = "0"
                Else
                    strSId = "1"
                End If

                If RadioButtonWPC_TPCLinkIndicatorUplink.Checked = True Then
                    strPattern = "0"
                Else
                    strPattern = "1"
                End If


                If RadioButtonWPC_TPCAlgorithmAlgorithm1.Checked = True Then
                    strFlags = "01"
                Else
                    strFlags = "10"
                End If

                'Convert from binary to hex
                strFlags = Bin2Dec(strSId & strPattern & strFlags)
                strFlags = Dec2Hex(CInt(strFlags), 1)

                strValue = Mid(ComboBoxWPC_TPC.Text, 1, 2)
                'left zero pad to make 2 bytes
                strValue = New String("0", 2 - Len(strValue)) & strValue

                ' strPattern is reused here to hold the step size text.
                strPattern = TextBoxWPC_TPCStepSize.Text
                ' Comparing a String with a number converts the text to Double, so empty or
                ' non-numeric text raises an exception that goes to ErrorHandler rather than to
                ' this message.
                If strPattern < 0 Or strPattern > 255 Then
                    IntResponse = MsgBox("Invalid Step Size Value", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                Else
                    strPattern = Dec2Hex(CInt(strPattern), 1)
                    HexIn = strFlags & strValue & strPattern
                End If

                CommP2K("WPC_TPC", AnsP2K, HexIn, "", True)

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Checks that all six combos have a selection and that the frequency is in range, then sends
    ''' frequency followed by the six two-character codes.
    ''' </summary>
    Private Sub ButtonWOPCHAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWOPCHAN.Click

        Try

            Dim strFreq As String
            Dim strAction As String
            Dim strType As String
            Dim strL1Stats As String
            Dim strTFCI As String
            Dim strCoding As String
            Dim strCompMode As String

            'Check Validity of Paramters
            If ComboBoxWOPCHANAction.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Action Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANTFCI.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for TFCI Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Channel Type Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANCoding.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Coding Method Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANL1StatsType.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Layer 1 Stats Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If ComboBoxWOPCHANCompressedMode.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for Compressed Mode Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            strFreq = Dec2Hex(Val(TextBoxWOPCHANFreq.Text), 2)

            If Val(TextBoxWOPCHANFreq.Text) > &H3FFF Or strFreq < "0000" Or strFreq > "3FFF" Then
                IntResponse = MsgBox("Invalid Freq ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            strAction = Mid(ComboBoxWOPCHANAction.Text, 1, 2)
            strType = Mid(ComboBoxWOPCHANType.Text, 1, 2)
            strL1Stats = Mid(ComboBoxWOPCHANL1StatsType.Text, 1, 2)
            strTFCI = Mid(ComboBoxWOPCHANTFCI.Text, 1, 2)
            strCoding = Mid(ComboBoxWOPCHANCoding.Text, 1, 2)
            strCompMode = Mid(ComboBoxWOPCHANCompressedMode.Text, 1, 2)

            ' The action code is compared as a string, so for channel types 00 and 03 only actions
            ' "00" and "01" pass and, for example, "02" is rejected.
            If (strType = "00" Or strType = "03") AndAlso strAction > "01" Then
                IntResponse = MsgBox("Not a Valid Action for the selected Channel Type", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            HexIn = strFreq & strAction & strType & strL1Stats & strTFCI & strCoding & strCompMode
            CommP2K("WOPCHAN", AnsP2K, HexIn, HexOut, True)

            ' Unlike WSCMP, the AFC DAC part of the reply is shown as raw hex, not converted to
            ' decimal.
            If Len(HexOut) > 3 Then
                TextBoxWOPCHANStatus.Text = Mid(HexOut, 1, 2)
                TextBoxWOPCHANAFC_DAC.Text = Mid(HexOut, 3)
            End If


        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Sends a W_PHASE request built from a flags byte, element ID, record number and record count,
    ''' and adds a length and inline data for the write actions. For an NVM read, it formats the
    ''' returned data into rows.
    ''' </summary>
    Private Sub ButtonW_PHASE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonW_PHASE.Click

        Try

            Dim strFlags As String
            Dim strElementID As String
            Dim strRecordNumber As String
            Dim strNumberRecords As String
            Dim strLength As String
            Dim strData As String

            Dim intLine As Integer
            Dim intLineLength As Integer
            Dim intTest As Integer
            Dim intWriteChar As Integer
            Dim strWriteLine As String
            Dim strwrite As String

            Dim strTemp As String
            Dim intLoop As Integer
            Dim intPacketSize As Integer
            Dim intNumBytes As Integer
            Dim strTempPacket As String
            Dim intNumPackets As Integer
            Dim intStrLen As Integer

            strElementID = ""
            strRecordNumber = ""
            strNumberRecords = ""
            strLength = ""
            strFlags = ""
            strData = ""
            strLength = ""
            strTemp = ""
            strwrite = ""
            strWriteLine = ""
            strTempPacket = ""

            If ComboBoxW_PHASE.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Element", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Each action radio supplies a four-bit code that forms the high half of the flags
            ' byte.
            If RadioButtonW_PHASEActionNVMRead.Checked = True Then
                strTemp = "0000"
            End If

            If RadioButtonW_PHASEActionDSPWrite.Checked = True Then
                strTemp = "0001"
            End If

            If RadioButtonW_PHASEActionNVMWrite.Checked = True Then
                strTemp = "0010"
            End If

            If RadioButtonW_PHASEActionDSPTableWrite.Checked = True Then
                strTemp = "0011"
            End If

            intTest = Val(Mid(ComboBoxW_PHASE.Text, 1, 2))

            ' Characters 13 to 16 of the binary form of the combo's number become the low four
            ' bits of the flags byte.
            strwrite = Dec2Bin(intTest)

            strwrite = Mid(strwrite, 13, 4)
            ' For example, NVM write ("0010") with low bits "0101" gives binary 00100101, which is
            ' 37 and is sent as one byte.
            strFlags = Dec2Hex(Bin2Dec(strTemp & strwrite), 1)  'Reduce elementID to one byte (Max is 9 9 for GSM and MOBILE for CDMA)

            strElementID = Dec2Hex(Val(TextBoxW_PHASEElementID.Text), 1)
            strRecordNumber = Dec2Hex(Val(TextBoxW_PHASERecordNumber.Text), 1)
            strNumberRecords = Dec2Hex(Val(TextBoxW_PHASENumberRecords.Text), 1)

            If RadioButtonW_PHASEActionDSPWrite.Checked = True Or RadioButtonW_PHASEActionNVMWrite.Checked = True Or RadioButtonW_PHASEActionDSPTableWrite.Checked = True Then
                'Data depends on the Indexed value table for the Particular Element and hence this is "In-line" data , returned at command and not from an array pointer location
                'User enters the data into the table with spaces as read from the commanded PCS response
                strData = TextBoxW_PHASEData.Text
                ' Each pass removes the first space, CR or LF it finds and starts again, and the
                ' outer loop stops after a pass that finds none, so "AB CD" followed by CRLF and
                ' "EF" becomes "ABCDEF".
                intStrLen = 1
                Do While intStrLen <> 0
                    intStrLen = 0
                    strData = Trim(strData)
                    intLineLength = Len(strData)
                    intLoop = 0
                    Do While intLoop <= intLineLength
                        intLoop = intLoop + 1
                        If Mid(strData, intLoop, 1) = " " Or Mid(strData, intLoop, 1) = Chr(10) Or Mid(strData, intLoop, 1) = Chr(13) Then
                            strData = Mid(strData, 1, intLoop - 1) & Mid(strData, intLoop + 1, intLineLength)
                            intStrLen = 1
                            Exit Do
                        End If
                    Loop
                Loop

                ' The cleaned data must be whole bytes, two hex characters each, and its byte
                ' count becomes the two-byte length field.
                If Len(strData) Mod 2 <> 0 Then
                    IntResponse = MsgBox("Invalid Data Length", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' Len / 2 is a Double division, but the odd-length check above ensures it is a
                ' whole number, such as 3 for "ABCDEF".
                strLength = Dec2Hex(Len(strData) / 2, 2)
                TextBoxW_PHASELength.Text = Len(strData) / 2

            Else
                ' Read requests send no length or data fields.
                strLength = ""
                strData = ""
                TextBoxW_PHASELength.Text = "0"
            End If

            HexIn = strFlags & strElementID & strRecordNumber & strNumberRecords & strLength & strData
            CommP2K("W_PHASE", AnsP2K, HexIn, HexOut, True)

            If RadioButtonW_PHASEActionNVMRead.Checked = True Then
                'Returned Data format has first two bytes as the length of the rest and the rest as the data
                TextBoxW_PHASELength.Text = Hex2Dec(Mid(HexOut, 1, 4), False)  'Number of actual bytes for data field
                HexOut = Mid(HexOut, 5)
                intPacketSize = Len(HexOut)
                ' The data is shown as rows of 32 hex characters, each split into eight groups of
                ' four; for example, 70 characters give two full rows plus a third row for the 6
                ' left over.
                intNumBytes = CType(Int(intPacketSize / 32), Integer)
                intWriteChar = intPacketSize Mod 32
                If intWriteChar <> 0 Then intNumBytes = intNumBytes + 1

                TextBoxW_PHASEData.Text = ""  'Wipe out display of "In-Line" table data
                For intNumPackets = 1 To intNumBytes

                    strTempPacket = Mid(HexOut, ((intNumPackets - 1) * 32) + 1, 32)
                    strWriteLine = ""

                    For intLine = 1 To 8
                        ' On a short final row, Mid returns empty strings, so that row ends in
                        ' bare separators.
                        strWriteLine = strWriteLine & "  " & Mid(strTempPacket, ((intLine - 1) * 4) + 1, 4)
                    Next intLine
                    TextBoxW_PHASEData.Text = TextBoxW_PHASEData.Text & strWriteLine & Chr(13) & Chr(10)

                Next intNumPackets

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    ''' <summary>
    ''' Sends the RX and TX frequency IDs, with no range check, and shows each ID divided by 5 as a
    ''' frequency. For example, ID 10700 is shown as 2140.
    ''' </summary>
    Private Sub ButtonWLOAD_SYN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWLOAD_SYN.Click

        Try

            Dim strRXFreqID As String
            Dim strTXFreqID As String

            strRXFreqID = Dec2Hex(Val(TextBoxWLOAD_SYNRXFreqID.Text), 2)
            strTXFreqID = Dec2Hex(Val(TextBoxWLOAD_SYNTXFreqID.Text), 2)

            TextBoxWLOAD_SYNRXFreq.Text = Val(TextBoxWLOAD_SYNRXFreqID.Text) / 5
            TextBoxWLOAD_SYNTXFreq.Text = Val(TextBoxWLOAD_SYNTXFreqID.Text) / 5

            ' An empty string is passed for the reply, so no response is shown for this command.
            CommP2K("WLOAD_SYN", AnsP2K, strRXFreqID & strTXFreqID, "", True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

End Class
