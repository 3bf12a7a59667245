' Event handlers for one tab set of the form build hex command strings from the on-screen
' controls, send them through CommP2K under a command name (MSG_RT, RDWR_IO, WLAN, BATCH), and
' show the reply from HexOut. The shared fields HexIn, HexOut, AnsP2K, IntResponse,
' Poll_After_Command and PollingHexData are declared elsewhere in the class, and every execute
' handler overwrites HexIn and reads HexOut. The option and combo change handlers enable or
' disable fields. The execute handlers then test those Enabled flags to decide which fields to
' validate and which bytes to append, so the change handlers must have run for the current
' selection. Each handler catches any exception and passes it to ErrorHandler.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class Form3G_5
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 

    ''' <summary>
    ''' Sends MSG_RT as one selection byte followed by the port list text as ASCII hex, space-padded
    ''' to 320 bytes. Bits of the decoded reply then fill the result and fail index boxes. A blank
    ''' port list stops with a message before anything is sent.
    ''' </summary>
    Private Sub cmdMSG_RT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMSG_RT.Click

        Dim LocalMSGRTSendInHex As String
        Dim LocalMSGRTSelectionPort As String
        Dim LocalMSGRTTxtBuffer As String
        Dim LocalMSGRTSelection As String
        Dim Index As Short

        Try

            ' Each local starts empty, so if no selection option is checked the command begins
            ' directly with the port bytes.
            LocalMSGRTSelection = ""
            LocalMSGRTSendInHex = ""
            LocalMSGRTSelectionPort = ""
            LocalMSGRTTxtBuffer = ""
            Index = 0

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            If optMSG_RTSelectionPowerUp.Checked = True Then LocalMSGRTSelection = "00"
            ' The three options map to the codes 00, 40 and 80. When several are checked, the last
            ' test that matches wins.
            If optMSG_RTSelectionImmediate.Checked = True Then LocalMSGRTSelection = "40"
            If optMSG_RTSelectionBoth.Checked = True Then LocalMSGRTSelection = "80"

            LocalMSGRTSelectionPort = txtMSG_RTPortList.Text
            If Len(LocalMSGRTSelectionPort) = 0 Then
                IntResponse = CShort(MsgBox("Must specify a Port List", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            For Index = 1 To Len(LocalMSGRTSelectionPort)
                ' Asc gives the character code and Hex returns it without leading zeros, so codes
                ' below 16 come back as one digit. For example, a tab (9) gives "9", which the
                ' next line pads to "09" so that every character takes exactly two hex digits.
                LocalMSGRTTxtBuffer = Hex(Asc(Mid(LocalMSGRTSelectionPort, Index, 1)))
                ' Note: Need to make it hex byte size no matter what
                LocalMSGRTTxtBuffer = New String("0", 2 - Len(LocalMSGRTTxtBuffer)) + LocalMSGRTTxtBuffer
                LocalMSGRTSendInHex = LocalMSGRTSendInHex & LocalMSGRTTxtBuffer
            Next Index

            ' 640 hex digits are 320 bytes. Every character adds two digits, so the length is
            ' always even and Len/2 is the exact byte count.
            If Len(LocalMSGRTSendInHex) <> 640 Then
                ' The loop starts one past the current byte count and adds "20" per byte up to
                ' 320. For the list "AB", the hex is "4142" (2 bytes), so the loop runs from 3 to
                ' 320 and appends 318 bytes, giving 640 digits. A list already 320 characters or
                ' longer leaves From greater than To, so nothing is appended.
                For Index = CShort(Len(LocalMSGRTSendInHex) / 2 + 1) To 320
                    LocalMSGRTSendInHex = LocalMSGRTSendInHex & "20"
                Next Index
            End If

            ' The selection code must come first because the padding above only covers the port
            ' bytes.
            HexIn = LocalMSGRTSelection + LocalMSGRTSendInHex
            ' CommP2K fills HexOut with the reply. When it comes back empty, the result and fail
            ' index boxes keep their earlier contents.
            Call CommP2K("MSG_RT", AnsP2K, HexIn, HexOut, True)

            If HexOut <> "" Then

                ' The reply is converted hex to decimal to a binary string by Dec2Bin. Characters
                ' 9 to 11 of that string are shown as the result.
                txtMSG_RTResult.Text = Mid(Dec2Bin(CLng(Hex2Dec(HexOut, False))), 9, 3)
                ' A result of "000" clears the fail index. Any other value shows every binary
                ' digit from position 12 onward.
                If Mid(Dec2Bin(CLng(Hex2Dec(HexOut, False))), 9, 3) = "000" Then
                    txtFailIndex.Text = ""
                Else
                    txtFailIndex.Text = Mid(Dec2Bin(CLng(Hex2Dec(HexOut, False))), 12)
                End If

            End If

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try

    End Sub

	''' <summary>
	''' Writes the Generic DSP response box to a file through SaveDisplayToFileRTF. This button is
	''' only enabled while the Reply option is selected.
	''' </summary>
	Private Sub cmdSaveDSPData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveDSPData.Click
        Try

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            Call SaveDisplayToFileRTF(Form3G_5Ptr.txtGenericDSP, 3, "")

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

	''' <summary>
	''' Runs when the No Reply option changes. The guard on Form3G_5Ptr skips the work while the
	''' form is still loading. Only the newly checked option acts, so the unchecking event of the
	''' paired option does nothing.
	''' </summary>
	Private Sub optGENERIC_DSPNoReply_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGENERIC_DSPNoReply.CheckedChanged
		
        Try
            'ensure that this function isn't called during form_load
            If Form3G_5Ptr Is Nothing Then Exit Sub
            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            If eventSender.Checked Then

                ' With no reply expected, the response box is disabled and cleared and saving is
                ' turned off, so stale data cannot be saved.
                lblGenericDSPResponse.Enabled = False
                txtGenericDSP.Enabled = False
                txtGenericDSP.Text = ""
                cmdSaveDSPData.Enabled = False

            End If

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try

    End Sub

	''' <summary>
	''' Mirror of the No Reply handler. It re-enables the response box and the save button and
	''' clears the box so that only new responses appear.
	''' </summary>
	Private Sub optGENERIC_DSPReply_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGENERIC_DSPReply.CheckedChanged

        Try
            'ensure that this function isn't called during form_load
            If Form3G_5Ptr Is Nothing Then Exit Sub

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            If eventSender.Checked Then

                lblGenericDSPResponse.Enabled = True
                txtGenericDSP.Enabled = True
                txtGenericDSP.Text = ""
                cmdSaveDSPData.Enabled = True

            End If

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

	''' <summary>
	''' Modify is the only harmonic mode that enables the MSB and LSB fields. It resets both to "00"
	''' each time it is selected.
	''' </summary>
	Private Sub optRDWR_HARMModeModify_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRDWR_HARMModeModify.CheckedChanged
        Try
            'ensure that this function isn't called during form_load
            If Form3G_5Ptr Is Nothing Then Exit Sub

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            If eventSender.Checked Then

                lblRDWR_HARMFieldMSB.Enabled = True
                txtRDWR_HARMFieldMSB.Enabled = True
                lblRDWR_HARMFieldLSB.Enabled = True
                txtRDWR_HARMFieldLSB.Enabled = True

                txtRDWR_HARMFieldMSB.Text = "00"
                txtRDWR_HARMFieldLSB.Text = "00"

            End If

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

	''' <summary>
	''' Read mode disables the MSB and LSB fields but leaves their text as it was.
	''' </summary>
	Private Sub optRDWR_HARMModeRead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRDWR_HARMModeRead.CheckedChanged
        Try
            'ensure that this function isn't called during form_load
            If Form3G_5Ptr Is Nothing Then Exit Sub
            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            If eventSender.Checked Then

                lblRDWR_HARMFieldMSB.Enabled = False
                txtRDWR_HARMFieldMSB.Enabled = False
                lblRDWR_HARMFieldLSB.Enabled = False
                txtRDWR_HARMFieldLSB.Enabled = False

            End If

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

	''' <summary>
	''' Write mode disables the same MSB and LSB fields as Read mode.
	''' </summary>
	Private Sub optRDWR_HARMModeWrite_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRDWR_HARMModeWrite.CheckedChanged
        Try
            'ensure that this function isn't called during form_load
            If Form3G_5Ptr Is Nothing Then Exit Sub
            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            If eventSender.Checked Then

                lblRDWR_HARMFieldMSB.Enabled = False
                txtRDWR_HARMFieldMSB.Enabled = False
                lblRDWR_HARMFieldLSB.Enabled = False
                txtRDWR_HARMFieldLSB.Enabled = False

            End If

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try
    End Sub

	''' <summary>
	''' Enables the signal, read and write controls to match the action code in the first two
	''' characters of the selected item. cmdSPIExecute later tests these Enabled flags. A
	''' SelectedIndex of -1 means nothing is selected, so the handler exits.
	''' </summary>
	Private Sub ComboIOAction_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboIOAction.SelectedIndexChanged

        Dim ActionHexCode As String
        Try
            'ensure that this function isn't called during form_load
            If ComboIOAction.SelectedIndex = -1 Then Exit Sub
            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************
            ActionHexCode = Mid(ComboIOAction.Text, 1, 2) ' Pull out "00h" of "00h:  READ"

            ' Code 00 (read) needs a signal and shows read data. Code 01 (write) needs a signal
            ' and write data. Any other code uses neither.
            Select Case ActionHexCode
                Case "00"
                    lblIOSignal.Enabled = True
                    ComboIOSignal.Enabled = True
                    lblIOReadData.Enabled = True
                    lblIOWriteData.Enabled = False
                    txtIOWriteData.Enabled = False
                Case "01"
                    lblIOSignal.Enabled = True
                    ComboIOSignal.Enabled = True
                    lblIOReadData.Enabled = False
                    lblIOWriteData.Enabled = True
                    txtIOWriteData.Enabled = True
                Case Else
                    lblIOSignal.Enabled = False
                    ComboIOSignal.Enabled = False
                    lblIOReadData.Enabled = False
                    lblIOWriteData.Enabled = False
                    txtIOWriteData.Enabled = False
            End Select

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

	''' <summary>
	''' Validates the selections, then sends RDWR_IO. For action 00 or 01 the command is action
	''' byte, reserved 00, signal byte, data byte. For example, action 01 with signal item "50h:
	''' CTS" and write data 1 gives "01005001". Actions 02 and 03 send only their own byte.
	''' </summary>
	Private Sub cmdSPIExecute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPIExecute.Click

        Dim LocalIOAction As String
        Dim LocalIOSignal As String
        Dim LocalIOWrite As String
        Try

            LocalIOSignal = "" ' init local variables

            ' first check that everything is selected
            If ComboIOAction.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for IO Action", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' The signal and write-data checks apply only to controls that
            ' ComboIOAction_SelectedIndexChanged left enabled.
            If ComboIOSignal.Enabled = True Then
                If ComboIOSignal.SelectedIndex = -1 Then
                    IntResponse = CShort(MsgBox("Not a Valid Selection for IO Signal", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
            End If

            If txtIOWriteData.Enabled = True Then
                If Len(txtIOWriteData.Text) = 0 Then
                    IntResponse = CShort(MsgBox("Not a Valid Entry for Write Data", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
            End If

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            LocalIOAction = Mid(ComboIOAction.Text, 1, 2) ' Pull out "00h" of "00h:  READ"

            If LocalIOAction = "00" Or LocalIOAction = "01" Then

                ' Build the input string for RDWR_IO
                HexIn = Mid(ComboIOAction.Text, 1, 2) ' Get everything so far CH {00,01}
                ' Note: Need to make it hex byte size no matter what
                HexIn = New String("0", 2 - Len(HexIn)) + HexIn
                HexIn = HexIn & "00" ' CL - Reserved, always 00

                LocalIOSignal = Mid(ComboIOSignal.Text, 1, 2) ' Pull out "50" of "50h:  CTS"

                ' The signal item starting with "99" asks for the value by hand. It loops until a
                ' value of at most two characters is entered, which is then left-padded with "0".
                ' An empty answer, whether from Cancel or a blank OK, exits without sending.
                If LocalIOSignal = "99" Then
                    Do
                        InputAnswer = InputBox("Enter RDWR_IO Signal (1 Byte Hex)", "RDWR_IO Signal Manual Entry")
                        'If cancel button is selected, exit the subroutine
                        If InputAnswer = "" Then Exit Sub
                        'Validate the input before continuing
                        Select Case Len(InputAnswer)
                            Case 0, 1, 2
                                LocalIOSignal = New String("0", 2 - Len(InputAnswer)) + InputAnswer
                                Exit Do
                            Case Else
                                IntResponse = CShort(MsgBox("Invalid RDWR_IO Signal Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                        End Select
                    Loop
                Else
                    LocalIOSignal = Mid(ComboIOSignal.Text, 1, 2) ' Pull out "50" of "50h:  CTS"
                    ' Note: Need to make it hex byte size no matter what
                    LocalIOSignal = New String("0", 2 - Len(LocalIOSignal)) + LocalIOSignal
                End If

                HexIn = HexIn & LocalIOSignal ' Append it to our hex input to P2000 (and sub for manual input of values >= 4B)

                ' Note: Need to make it hex byte size no matter what
                If txtIOWriteData.Enabled = True Then
                    LocalIOWrite = txtIOWriteData.Text
                    ' The string is compared against the numbers 0 and 1 under Option Strict Off,
                    ' so it is converted to a number first. Text such as "01" matches 1, while
                    ' non-numeric text raises a conversion exception that ends in ErrorHandler.
                    Select Case LocalIOWrite
                        Case 0
                            HexIn = HexIn & "00"
                        Case 1
                            HexIn = HexIn & "01"
                        Case Else
                            IntResponse = CShort(MsgBox("Not a Valid Entry for Write Data", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                            Exit Sub
                    End Select
                Else
                    ' In read mode the data byte is still sent, as 00, so the read and write
                    ' commands have the same length.
                    HexIn = HexIn & "00"
                End If
            ElseIf LocalIOAction = "02" Then
                HexIn = "02"
            ElseIf LocalIOAction = "03" Then
                HexIn = "03"
            End If

            Call CommP2K("RDWR_IO", AnsP2K, HexIn, HexOut, True)

            ' Only a read shows a result, taken from the first reply byte. A reply shorter than
            ' two hex digits leaves the box unchanged.
            Select Case Mid(ComboIOAction.Text, 1, 2) 'Evaluate the first two digits "00h:  READ" = 00

                Case "00"
                    If Len(HexOut) >= 2 Then
                        txtIOReadData.Text = Mid(HexOut, 1, 2)
                    End If

            End Select

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try

    End Sub

	''' <summary>
	''' Items 3 and 4 send their input through Ascii2Hex in cmdWLANExecute_Click, so the label says
	''' the text is ASCII. Every other item takes the box contents as hex.
	''' </summary>
	Private Sub ComboWLAN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboWLAN.SelectedIndexChanged

        Try
            'ensure that this function isn't called during form_load
            If ComboWLAN.SelectedIndex = -1 Then Exit Sub
            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************
            Select Case ComboWLAN.SelectedIndex
                Case 3, 4
                    lblWLANIn.Text = "Data TO Radio(ASCII):"
                Case Else
                    lblWLANIn.Text = "Data TO Radio:"
            End Select
            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

    End Sub

	''' <summary>
	''' Builds the WLAN command by combining a fixed hex prefix for the selected index with the
	''' input box where that index needs data, then sends it and shows the reply. The output box is
	''' cleared first so a failed or empty exchange leaves no old reply.
	''' </summary>
	Private Sub cmdWLANExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWLANExecute.Click

        Try

            txtWLANOut.Text = "" ' init screen data

            If ComboWLAN.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for WLAN Command", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************

            Select Case ComboWLAN.SelectedIndex

                Case 0 ' WLAN INIT
                    ' Item 0 appends the input text unchecked, while items 7, 9, 11 and 14 require
                    ' an exact number of hex digits.
                    HexIn = "0000" & txtWLANIn.Text
                Case 1 ' WLAN HOST STATUS
                    HexIn = "00010000"
                Case 2 ' WLAN HOST COMMAND
                    HexIn = "00010001"
                Case 3 ' WLAN HOST COMMAND
                    With txtWLANIn
                        ' The ASCII text is converted to hex before being appended, unlike the
                        ' items that append the box contents directly.
                        HexIn = "00010002" + Ascii2Hex(.Text)
                    End With
                Case 4 ' WLAN HOST COMMAND
                    With txtWLANIn
                        HexIn = "00010003" + Ascii2Hex(.Text)
                    End With
                Case 5
                    HexIn = "00020000" ' WLAN HOST RESET
                Case 6
                    HexIn = "0003" ' 4. WLAN HP Init
                Case 7
                    ' The required length is two hex digits per data byte, so 20 bytes means 40
                    ' characters. Items 9 and 11 need 8 characters (4 bytes) and item 14 needs 72
                    ' characters (36 bytes).
                    If Len(txtWLANIn.Text) <> 40 Then
                        IntResponse = CShort(MsgBox("Must have 20 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                        Exit Sub
                    End If
                    HexIn = "0005" & txtWLANIn.Text
                Case 8
                    HexIn = "0006" ' 6. WLAN HP Term
                Case 9
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = CShort(MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                        Exit Sub
                    End If
                    HexIn = "0007" & txtWLANIn.Text
                Case 10
                    HexIn = "0008"
                Case 11
                    If Len(txtWLANIn.Text) <> 8 Then
                        IntResponse = CShort(MsgBox("Must have 4 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                        Exit Sub
                    End If
                    HexIn = "0009" & txtWLANIn.Text
                Case 12
                    HexIn = "000A"
                Case 13
                    HexIn = "000B"
                Case 14
                    If Len(txtWLANIn.Text) <> 72 Then
                        IntResponse = CShort(MsgBox("Must have 36 data bytes for this command.  See test command doc for useage.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                        Exit Sub
                    End If
                    HexIn = "000C" & txtWLANIn.Text
            End Select

            ' Poll_After_Command is raised only when the poll box is checked and is cleared right
            ' after the call. It is therefore True only for the duration of this CommP2K call.
            If chkWLAN.CheckState = CheckState.Checked Then
                Poll_After_Command = True
            End If

            Call CommP2K("WLAN", AnsP2K, HexIn, HexOut, True)
            txtWLANOut.Text = HexOut

            If chkWLAN.CheckState = CheckState.Checked Then
                ' PollingHexData is filled outside this file. It is copied here after the call,
                ' while the poll box is still checked.
                txtWLANPollData.Text = PollingHexData
                Poll_After_Command = False
            End If

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try

    End Sub

	''' <summary>
	''' Sets which batch fields are usable from the four-digit action code at the start of the item.
	''' Clearing the selection (index -1) shows an error message instead. Action 0000 uses logging,
	''' repeat count and data. Actions 0003 and 0005 use only data, and 0001, 0002 and 0004 use none
	''' of them.
	''' </summary>
	Private Sub ComboBoxBatchAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBatchAction.SelectedIndexChanged
		
        Dim ActionHexCode As String
        Try
            ' first check that everything is selected
            If ComboBoxBatchAction.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Batch Action Parameter", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************
            ActionHexCode = Mid(ComboBoxBatchAction.Text, 1, 4) ' Pull out "00xx" of "00xxh:  Action"

            Select Case ActionHexCode
                Case "0000"
                    ComboBoxBatchLogging.Enabled = True
                    LabelBatchRepeatCount.Enabled = True
                    TextBoxBatchRepeatCount.Enabled = True
                    LabelBatchData.Enabled = True
                    TextBoxBatchData.Enabled = True
                Case "0003", "0005"
                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchRepeatCount.Enabled = False
                    TextBoxBatchRepeatCount.Enabled = False
                    LabelBatchData.Enabled = True
                    TextBoxBatchData.Enabled = True
                Case "0001", "0002", "0004"
                    ComboBoxBatchLogging.Enabled = False
                    LabelBatchRepeatCount.Enabled = False
                    TextBoxBatchRepeatCount.Enabled = False
                    LabelBatchData.Enabled = False
                    TextBoxBatchData.Enabled = False
            End Select

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************
        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)
        End Try

	End Sub
	
	''' <summary>
	''' Sends BATCH as a single concatenation in this order: action, logging, repeat count, data and
	''' input data. Parts an action does not use stay empty, so they add nothing.
	''' TextBoxBatchReturnData is cleared first, so a failed call leaves it blank.
	''' </summary>
	Private Sub ButtonBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBatch.Click

        Dim LocalBatchAction As String
        Dim LocalBatchLogging As String
        Dim LocalBatchRepeatCount As String
        Dim LocalBatchData As String
        Dim LocalBatchInputData As String
        Try
            'init local variables
            LocalBatchAction = ""
            LocalBatchLogging = ""
            LocalBatchRepeatCount = ""
            LocalBatchData = ""
            LocalBatchInputData = ""

            'init screen output
            TextBoxBatchReturnData.Text = ""

            'first check screen input
            If ComboBoxBatchAction.SelectedIndex = -1 Then
                IntResponse = CShort(MsgBox("Not a Valid Selection for Batch Action Parameter", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' Logging is checked only when enabled, which ComboBoxBatchAction_SelectedIndexChanged
            ' allows for action 0000 alone.
            If ComboBoxBatchLogging.Enabled = True Then
                If ComboBoxBatchLogging.SelectedIndex = -1 Then
                    IntResponse = CShort(MsgBox("Not a Valid Selection for Batch Logging Parameter", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
            End If

            ' ******************************************************
            ' Body of function begins here
            ' ******************************************************
            ' Build command in accordance with screen inputs
            LocalBatchAction = Mid(ComboBoxBatchAction.Text, 1, 4) ' Pull out "00xxh" of "00xxh:  Action"

            Select Case LocalBatchAction
                Case "0000" ' <GO>
                    LocalBatchLogging = Mid(ComboBoxBatchLogging.Text, 1, 4)
                    ' Val gives 0 for empty or non-numeric text, so a blank repeat count is sent
                    ' as zero through Dec2Hex with argument 2.
                    LocalBatchRepeatCount = Dec2Hex(Val(TextBoxBatchRepeatCount.Text), 2)
                    ' The text is converted by Ascii2UnicodeHex and ended with "0000". The input
                    ' data box is appended afterwards without any conversion.
                    LocalBatchData = Ascii2UnicodeHex(TextBoxBatchData.Text) + "0000"
                    LocalBatchInputData = TextBoxBatchInputData.Text

                Case "0003", "0005" ' Store or Append to Batch Message
                    ' For store and append, the converted text is put into the logging slot
                    ' because it directly follows the action. The command is then the action code,
                    ' the text hex and "0000".
                    LocalBatchLogging = Ascii2UnicodeHex(TextBoxBatchData.Text) + "0000"
                    LocalBatchRepeatCount = ""
                    LocalBatchData = ""
                    LocalBatchInputData = ""

                Case "0001", "0002", "0004" ' <SHOW>, <ABORT>, <HELP>
                    LocalBatchLogging = ""
                    LocalBatchRepeatCount = ""
                    LocalBatchData = ""
                    LocalBatchInputData = ""

            End Select

            ' Unlike the WLAN handler, batch commands always set Poll_After_Command around the
            ' call, whatever any check box says.
            Poll_After_Command = True
            ' An action code that matches no Case leaves every part empty, so only the four action
            ' digits are sent.
            Call CommP2K("BATCH", AnsP2K, LocalBatchAction & LocalBatchLogging & LocalBatchRepeatCount & LocalBatchData & LocalBatchInputData, HexOut, True)
            TextBoxBatchReturnData.Text = HexOut
            Poll_After_Command = False

            ' ******************************************************
            ' Body of function ends here
            ' ******************************************************

        Catch excep As Exception

            ErrorHandler(excep, "", Nothing, Nothing)

        End Try

	End Sub
End Class
